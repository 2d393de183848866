Imports System.Math
Partial Public Class Form1
    Inherits System.Windows.Forms.Form


#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#End Region

    Private Sub calcButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles calcButton.Click
        ' Text is converted to Double; empty or non-numeric input asks for numbers. A negative
        ' discriminant shows NaN. Example: 1, -3, 2 gives 2 here, 1 below.
        Try
            posOut.Text = (-bInput.Text + Sqrt(bInput.Text * bInput.Text - 4 * aInput.Text * cInput.Text)) / (2 * aInput.Text)
            negOut.Text = (-bInput.Text - Sqrt(bInput.Text * bInput.Text - 4 * aInput.Text * cInput.Text)) / (2 * aInput.Text)
        Catch ex As InvalidCastException
            posOut.Text = "Enter numbers"
            negOut.Text = ""
        End Try
    End Sub

    Private Sub resetButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles resetButton.Click
        aInput.Text = ""
        bInput.Text = ""
        cInput.Text = ""
        posOut.Text = ""
        negOut.Text = ""
    End Sub
End Class
