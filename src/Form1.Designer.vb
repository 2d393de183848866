<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents aLabel As System.Windows.Forms.Label
    Friend WithEvents bLabel As System.Windows.Forms.Label
    Friend WithEvents cLabel As System.Windows.Forms.Label
    Friend WithEvents calcButton As System.Windows.Forms.Button
    Friend WithEvents resetButton As System.Windows.Forms.Button
    Friend WithEvents aInput As System.Windows.Forms.TextBox
    Friend WithEvents bInput As System.Windows.Forms.TextBox
    Friend WithEvents cInput As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents posOut As System.Windows.Forms.TextBox
    Friend WithEvents negOut As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.aLabel = New System.Windows.Forms.Label
        Me.bLabel = New System.Windows.Forms.Label
        Me.cLabel = New System.Windows.Forms.Label
        Me.calcButton = New System.Windows.Forms.Button
        Me.resetButton = New System.Windows.Forms.Button
        Me.aInput = New System.Windows.Forms.TextBox
        Me.bInput = New System.Windows.Forms.TextBox
        Me.cInput = New System.Windows.Forms.TextBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.posOut = New System.Windows.Forms.TextBox
        Me.negOut = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'aLabel
        '
        Me.aLabel.Location = New System.Drawing.Point(16, 16)
        Me.aLabel.Name = "aLabel"
        Me.aLabel.Size = New System.Drawing.Size(32, 24)
        Me.aLabel.TabIndex = 0
        Me.aLabel.Text = "A = "
        '
        'bLabel
        '
        Me.bLabel.Location = New System.Drawing.Point(16, 48)
        Me.bLabel.Name = "bLabel"
        Me.bLabel.Size = New System.Drawing.Size(32, 32)
        Me.bLabel.TabIndex = 1
        Me.bLabel.Text = "B = "
        '
        'cLabel
        '
        Me.cLabel.Location = New System.Drawing.Point(16, 80)
        Me.cLabel.Name = "cLabel"
        Me.cLabel.Size = New System.Drawing.Size(32, 32)
        Me.cLabel.TabIndex = 2
        Me.cLabel.Text = "C = "
        '
        'calcButton
        '
        Me.calcButton.Location = New System.Drawing.Point(160, 16)
        Me.calcButton.Name = "calcButton"
        Me.calcButton.Size = New System.Drawing.Size(96, 24)
        Me.calcButton.TabIndex = 3
        Me.calcButton.Text = "Calculate"
        '
        'resetButton
        '
        Me.resetButton.Location = New System.Drawing.Point(160, 56)
        Me.resetButton.Name = "resetButton"
        Me.resetButton.Size = New System.Drawing.Size(96, 24)
        Me.resetButton.TabIndex = 4
        Me.resetButton.Text = "Reset"
        '
        'aInput
        '
        Me.aInput.Location = New System.Drawing.Point(48, 16)
        Me.aInput.Name = "aInput"
        Me.aInput.Size = New System.Drawing.Size(104, 20)
        Me.aInput.TabIndex = 5
        Me.aInput.Text = ""
        '
        'bInput
        '
        Me.bInput.Location = New System.Drawing.Point(48, 48)
        Me.bInput.Name = "bInput"
        Me.bInput.Size = New System.Drawing.Size(104, 20)
        Me.bInput.TabIndex = 6
        Me.bInput.Text = ""
        '
        'cInput
        '
        Me.cInput.Location = New System.Drawing.Point(48, 80)
        Me.cInput.Name = "cInput"
        Me.cInput.Size = New System.Drawing.Size(104, 20)
        Me.cInput.TabIndex = 7
        Me.cInput.Text = ""
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(24, 120)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(128, 48)
        Me.PictureBox1.TabIndex = 8
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(24, 176)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(120, 48)
        Me.PictureBox2.TabIndex = 9
        Me.PictureBox2.TabStop = False
        '
        'posOut
        '
        Me.posOut.Location = New System.Drawing.Point(152, 136)
        Me.posOut.Name = "posOut"
        Me.posOut.Size = New System.Drawing.Size(104, 20)
        Me.posOut.TabIndex = 10
        Me.posOut.Text = ""
        '
        'negOut
        '
        Me.negOut.Location = New System.Drawing.Point(152, 192)
        Me.negOut.Name = "negOut"
        Me.negOut.Size = New System.Drawing.Size(104, 20)
        Me.negOut.TabIndex = 11
        Me.negOut.Text = ""
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(64, 240)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(168, 23)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "Copyright 2005 jdoe.example"
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(280, 262)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.negOut)
        Me.Controls.Add(Me.posOut)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.cInput)
        Me.Controls.Add(Me.bInput)
        Me.Controls.Add(Me.aInput)
        Me.Controls.Add(Me.resetButton)
        Me.Controls.Add(Me.calcButton)
        Me.Controls.Add(Me.cLabel)
        Me.Controls.Add(Me.bLabel)
        Me.Controls.Add(Me.aLabel)
        Me.Name = "Form1"
        Me.Text = "Quadratic Calculator"
        Me.ResumeLayout(False)

    End Sub

End Class
