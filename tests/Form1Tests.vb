Public Class Form1Tests
    ' Opens the window as the program does, types A, B and C, and presses Calculate.
    Private Shared Function Calculate(a As String, b As String, c As String) As Form1
        Dim f As New Form1()
        f.Show()
        f.Controls("aInput").Text = a
        f.Controls("bInput").Text = b
        f.Controls("cInput").Text = c
        CType(f.Controls("calcButton"), Button).PerformClick()
        Return f
    End Function

    ' The roots of 1, -3, 2; a negative discriminant shows NaN in both boxes; an empty box asks for numbers.
    <Theory>
    <InlineData("1", "-3", "2", "2", "1")>
    <InlineData("1", "2", "5", "NaN", "NaN")>
    <InlineData("1", "", "2", "Enter numbers", "")>
    Public Sub CalculateShowsBothRoots(a As String, b As String, c As String, pos As String, neg As String)
        Using f = Calculate(a, b, c)
            Assert.Equal(pos, f.Controls("posOut").Text)
            Assert.Equal(neg, f.Controls("negOut").Text)
        End Using
    End Sub

    <Fact>
    Public Sub ResetClearsAllFiveBoxes()
        Using f = Calculate("1", "-3", "2")
            CType(f.Controls("resetButton"), Button).PerformClick()
            For Each name In {"aInput", "bInput", "cInput", "posOut", "negOut"}
                Assert.Equal("", f.Controls(name).Text)
            Next
        End Using
    End Sub
End Class
