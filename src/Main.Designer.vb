<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.TxtHexArrow = New System.Windows.Forms.TextBox
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog
        Me.BtChooseColorArrow = New System.Windows.Forms.Button
        Me.BtChooseColorBase = New System.Windows.Forms.Button
        Me.TxtHexBase = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.BtChooseColorDarkShadow = New System.Windows.Forms.Button
        Me.TxtHexDarkShadow = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.BtChooseColorFace = New System.Windows.Forms.Button
        Me.TxtHexFace = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.BtChooseColorHighlight = New System.Windows.Forms.Button
        Me.TxtHexHighlight = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.BtChooseColorShadow = New System.Windows.Forms.Button
        Me.TxtHexShadow = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.BtExample = New System.Windows.Forms.Button
        Me.BtChooseColor3DLight = New System.Windows.Forms.Button
        Me.TxtHex3DLight = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.BtGenerate = New System.Windows.Forms.Button
        Me.TxtCode = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.BtCopy = New System.Windows.Forms.Button
        Me.TxtWebsite = New System.Windows.Forms.Label
        Me.BtDonate = New System.Windows.Forms.PictureBox
        Me.Col3DLight = New System.Windows.Forms.PictureBox
        Me.ColShadow = New System.Windows.Forms.PictureBox
        Me.ColHighlight = New System.Windows.Forms.PictureBox
        Me.ColFace = New System.Windows.Forms.PictureBox
        Me.ColDarkShadow = New System.Windows.Forms.PictureBox
        Me.ColBase = New System.Windows.Forms.PictureBox
        Me.ColArrow = New System.Windows.Forms.PictureBox
        CType(Me.BtDonate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Col3DLight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColShadow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColHighlight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColFace, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColDarkShadow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColBase, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColArrow, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(61, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Arrow Color"
        '
        'TxtHexArrow
        '
        Me.TxtHexArrow.BackColor = System.Drawing.Color.White
        Me.TxtHexArrow.Location = New System.Drawing.Point(110, 6)
        Me.TxtHexArrow.MaxLength = 6
        Me.TxtHexArrow.Name = "TxtHexArrow"
        Me.TxtHexArrow.ReadOnly = True
        Me.TxtHexArrow.Size = New System.Drawing.Size(100, 20)
        Me.TxtHexArrow.TabIndex = 1
        '
        'ColorDialog1
        '
        Me.ColorDialog1.AnyColor = True
        '
        'BtChooseColorArrow
        '
        Me.BtChooseColorArrow.Location = New System.Drawing.Point(220, 9)
        Me.BtChooseColorArrow.Name = "BtChooseColorArrow"
        Me.BtChooseColorArrow.Size = New System.Drawing.Size(66, 23)
        Me.BtChooseColorArrow.TabIndex = 2
        Me.BtChooseColorArrow.Text = "Pick"
        '
        'BtChooseColorBase
        '
        Me.BtChooseColorBase.Location = New System.Drawing.Point(220, 35)
        Me.BtChooseColorBase.Name = "BtChooseColorBase"
        Me.BtChooseColorBase.Size = New System.Drawing.Size(66, 23)
        Me.BtChooseColorBase.TabIndex = 7
        Me.BtChooseColorBase.Text = "Pick"
        '
        'TxtHexBase
        '
        Me.TxtHexBase.BackColor = System.Drawing.Color.White
        Me.TxtHexBase.Location = New System.Drawing.Point(110, 35)
        Me.TxtHexBase.MaxLength = 6
        Me.TxtHexBase.Name = "TxtHexBase"
        Me.TxtHexBase.ReadOnly = True
        Me.TxtHexBase.Size = New System.Drawing.Size(100, 20)
        Me.TxtHexBase.TabIndex = 6
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 38)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(58, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Base Color"
        '
        'BtChooseColorDarkShadow
        '
        Me.BtChooseColorDarkShadow.Location = New System.Drawing.Point(220, 61)
        Me.BtChooseColorDarkShadow.Name = "BtChooseColorDarkShadow"
        Me.BtChooseColorDarkShadow.Size = New System.Drawing.Size(66, 23)
        Me.BtChooseColorDarkShadow.TabIndex = 12
        Me.BtChooseColorDarkShadow.Text = "Pick"
        '
        'TxtHexDarkShadow
        '
        Me.TxtHexDarkShadow.BackColor = System.Drawing.Color.White
        Me.TxtHexDarkShadow.Location = New System.Drawing.Point(110, 61)
        Me.TxtHexDarkShadow.MaxLength = 6
        Me.TxtHexDarkShadow.Name = "TxtHexDarkShadow"
        Me.TxtHexDarkShadow.ReadOnly = True
        Me.TxtHexDarkShadow.Size = New System.Drawing.Size(100, 20)
        Me.TxtHexDarkShadow.TabIndex = 11
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 64)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(96, 13)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "DarkShadow Color"
        '
        'BtChooseColorFace
        '
        Me.BtChooseColorFace.Location = New System.Drawing.Point(220, 87)
        Me.BtChooseColorFace.Name = "BtChooseColorFace"
        Me.BtChooseColorFace.Size = New System.Drawing.Size(66, 23)
        Me.BtChooseColorFace.TabIndex = 16
        Me.BtChooseColorFace.Text = "Pick"
        '
        'TxtHexFace
        '
        Me.TxtHexFace.BackColor = System.Drawing.Color.White
        Me.TxtHexFace.Location = New System.Drawing.Point(110, 87)
        Me.TxtHexFace.MaxLength = 6
        Me.TxtHexFace.Name = "TxtHexFace"
        Me.TxtHexFace.ReadOnly = True
        Me.TxtHexFace.Size = New System.Drawing.Size(100, 20)
        Me.TxtHexFace.TabIndex = 15
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 90)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(58, 13)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "Face Color"
        '
        'BtChooseColorHighlight
        '
        Me.BtChooseColorHighlight.Location = New System.Drawing.Point(220, 113)
        Me.BtChooseColorHighlight.Name = "BtChooseColorHighlight"
        Me.BtChooseColorHighlight.Size = New System.Drawing.Size(66, 23)
        Me.BtChooseColorHighlight.TabIndex = 20
        Me.BtChooseColorHighlight.Text = "Pick"
        '
        'TxtHexHighlight
        '
        Me.TxtHexHighlight.BackColor = System.Drawing.Color.White
        Me.TxtHexHighlight.Location = New System.Drawing.Point(110, 113)
        Me.TxtHexHighlight.MaxLength = 6
        Me.TxtHexHighlight.Name = "TxtHexHighlight"
        Me.TxtHexHighlight.ReadOnly = True
        Me.TxtHexHighlight.Size = New System.Drawing.Size(100, 20)
        Me.TxtHexHighlight.TabIndex = 19
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 116)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(75, 13)
        Me.Label5.TabIndex = 18
        Me.Label5.Text = "Highlight Color"
        '
        'BtChooseColorShadow
        '
        Me.BtChooseColorShadow.Location = New System.Drawing.Point(220, 139)
        Me.BtChooseColorShadow.Name = "BtChooseColorShadow"
        Me.BtChooseColorShadow.Size = New System.Drawing.Size(66, 23)
        Me.BtChooseColorShadow.TabIndex = 24
        Me.BtChooseColorShadow.Text = "Pick"
        '
        'TxtHexShadow
        '
        Me.TxtHexShadow.BackColor = System.Drawing.Color.White
        Me.TxtHexShadow.Location = New System.Drawing.Point(110, 141)
        Me.TxtHexShadow.MaxLength = 6
        Me.TxtHexShadow.Name = "TxtHexShadow"
        Me.TxtHexShadow.ReadOnly = True
        Me.TxtHexShadow.Size = New System.Drawing.Size(100, 20)
        Me.TxtHexShadow.TabIndex = 23
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 142)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(73, 13)
        Me.Label6.TabIndex = 22
        Me.Label6.Text = "Shadow Color"
        '
        'BtExample
        '
        Me.BtExample.Location = New System.Drawing.Point(13, 209)
        Me.BtExample.Name = "BtExample"
        Me.BtExample.Size = New System.Drawing.Size(313, 26)
        Me.BtExample.TabIndex = 26
        Me.BtExample.Text = "View Example - Will Open A Web Browser In A New Window"
        '
        'BtChooseColor3DLight
        '
        Me.BtChooseColor3DLight.Location = New System.Drawing.Point(220, 168)
        Me.BtChooseColor3DLight.Name = "BtChooseColor3DLight"
        Me.BtChooseColor3DLight.Size = New System.Drawing.Size(66, 23)
        Me.BtChooseColor3DLight.TabIndex = 29
        Me.BtChooseColor3DLight.Text = "Pick"
        '
        'TxtHex3DLight
        '
        Me.TxtHex3DLight.BackColor = System.Drawing.Color.White
        Me.TxtHex3DLight.Location = New System.Drawing.Point(110, 170)
        Me.TxtHex3DLight.MaxLength = 6
        Me.TxtHex3DLight.Name = "TxtHex3DLight"
        Me.TxtHex3DLight.ReadOnly = True
        Me.TxtHex3DLight.Size = New System.Drawing.Size(100, 20)
        Me.TxtHex3DLight.TabIndex = 28
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(12, 171)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(74, 13)
        Me.Label7.TabIndex = 27
        Me.Label7.Text = "3D Light Color"
        '
        'BtGenerate
        '
        Me.BtGenerate.Location = New System.Drawing.Point(12, 241)
        Me.BtGenerate.Name = "BtGenerate"
        Me.BtGenerate.Size = New System.Drawing.Size(313, 26)
        Me.BtGenerate.TabIndex = 31
        Me.BtGenerate.Text = "Generate Code"
        '
        'TxtCode
        '
        Me.TxtCode.Location = New System.Drawing.Point(12, 286)
        Me.TxtCode.Multiline = True
        Me.TxtCode.Name = "TxtCode"
        Me.TxtCode.Size = New System.Drawing.Size(313, 105)
        Me.TxtCode.TabIndex = 32
        Me.TxtCode.Text = "Choose colors and press ""Generate Code"" before continuing"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(12, 270)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(275, 13)
        Me.Label8.TabIndex = 33
        Me.Label8.Text = "Copy and paste this code between <head> and </head>"
        '
        'BtCopy
        '
        Me.BtCopy.Location = New System.Drawing.Point(13, 397)
        Me.BtCopy.Name = "BtCopy"
        Me.BtCopy.Size = New System.Drawing.Size(120, 28)
        Me.BtCopy.TabIndex = 34
        Me.BtCopy.Text = "Copy To Clipboard"
        '
        'TxtWebsite
        '
        Me.TxtWebsite.AutoSize = True
        Me.TxtWebsite.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TxtWebsite.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtWebsite.ForeColor = System.Drawing.Color.Blue
        Me.TxtWebsite.Location = New System.Drawing.Point(12, 428)
        Me.TxtWebsite.Name = "TxtWebsite"
        Me.TxtWebsite.Size = New System.Drawing.Size(196, 13)
        Me.TxtWebsite.TabIndex = 36
        Me.TxtWebsite.Text = "Visit the Scrollbar Color Chooser website"
        '
        'BtDonate
        '
        Me.BtDonate.BackgroundImage = My.Resources.Resources.project_support
        Me.BtDonate.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.BtDonate.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtDonate.Image = My.Resources.Resources.project_support
        Me.BtDonate.Location = New System.Drawing.Point(238, 401)
        Me.BtDonate.Name = "BtDonate"
        Me.BtDonate.Size = New System.Drawing.Size(88, 33)
        Me.BtDonate.TabIndex = 35
        Me.BtDonate.TabStop = False
        '
        'Col3DLight
        '
        Me.Col3DLight.Location = New System.Drawing.Point(292, 171)
        Me.Col3DLight.Name = "Col3DLight"
        Me.Col3DLight.Size = New System.Drawing.Size(33, 17)
        Me.Col3DLight.TabIndex = 30
        Me.Col3DLight.TabStop = False
        '
        'ColShadow
        '
        Me.ColShadow.Location = New System.Drawing.Point(292, 142)
        Me.ColShadow.Name = "ColShadow"
        Me.ColShadow.Size = New System.Drawing.Size(33, 17)
        Me.ColShadow.TabIndex = 25
        Me.ColShadow.TabStop = False
        '
        'ColHighlight
        '
        Me.ColHighlight.Location = New System.Drawing.Point(292, 116)
        Me.ColHighlight.Name = "ColHighlight"
        Me.ColHighlight.Size = New System.Drawing.Size(33, 17)
        Me.ColHighlight.TabIndex = 21
        Me.ColHighlight.TabStop = False
        '
        'ColFace
        '
        Me.ColFace.Location = New System.Drawing.Point(292, 90)
        Me.ColFace.Name = "ColFace"
        Me.ColFace.Size = New System.Drawing.Size(33, 17)
        Me.ColFace.TabIndex = 17
        Me.ColFace.TabStop = False
        '
        'ColDarkShadow
        '
        Me.ColDarkShadow.Location = New System.Drawing.Point(292, 64)
        Me.ColDarkShadow.Name = "ColDarkShadow"
        Me.ColDarkShadow.Size = New System.Drawing.Size(33, 17)
        Me.ColDarkShadow.TabIndex = 13
        Me.ColDarkShadow.TabStop = False
        '
        'ColBase
        '
        Me.ColBase.Location = New System.Drawing.Point(292, 35)
        Me.ColBase.Name = "ColBase"
        Me.ColBase.Size = New System.Drawing.Size(33, 17)
        Me.ColBase.TabIndex = 9
        Me.ColBase.TabStop = False
        '
        'ColArrow
        '
        Me.ColArrow.Location = New System.Drawing.Point(292, 6)
        Me.ColArrow.Name = "ColArrow"
        Me.ColArrow.Size = New System.Drawing.Size(33, 17)
        Me.ColArrow.TabIndex = 8
        Me.ColArrow.TabStop = False
        '
        'Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(335, 446)
        Me.Controls.Add(Me.TxtWebsite)
        Me.Controls.Add(Me.BtDonate)
        Me.Controls.Add(Me.BtCopy)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TxtCode)
        Me.Controls.Add(Me.BtGenerate)
        Me.Controls.Add(Me.Col3DLight)
        Me.Controls.Add(Me.BtChooseColor3DLight)
        Me.Controls.Add(Me.TxtHex3DLight)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.BtExample)
        Me.Controls.Add(Me.ColShadow)
        Me.Controls.Add(Me.BtChooseColorShadow)
        Me.Controls.Add(Me.TxtHexShadow)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.ColHighlight)
        Me.Controls.Add(Me.BtChooseColorHighlight)
        Me.Controls.Add(Me.TxtHexHighlight)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.ColFace)
        Me.Controls.Add(Me.BtChooseColorFace)
        Me.Controls.Add(Me.TxtHexFace)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.ColDarkShadow)
        Me.Controls.Add(Me.BtChooseColorDarkShadow)
        Me.Controls.Add(Me.TxtHexDarkShadow)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ColBase)
        Me.Controls.Add(Me.ColArrow)
        Me.Controls.Add(Me.BtChooseColorBase)
        Me.Controls.Add(Me.TxtHexBase)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.BtChooseColorArrow)
        Me.Controls.Add(Me.TxtHexArrow)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Main"
        Me.Text = "ScrollBar Color Chooser"
        CType(Me.BtDonate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Col3DLight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColShadow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColHighlight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColFace, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColDarkShadow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColBase, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColArrow, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxtHexArrow As System.Windows.Forms.TextBox
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents BtChooseColorArrow As System.Windows.Forms.Button
    Friend WithEvents BtChooseColorBase As System.Windows.Forms.Button
    Friend WithEvents TxtHexBase As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ColArrow As System.Windows.Forms.PictureBox
    Friend WithEvents ColBase As System.Windows.Forms.PictureBox
    Friend WithEvents ColDarkShadow As System.Windows.Forms.PictureBox
    Friend WithEvents BtChooseColorDarkShadow As System.Windows.Forms.Button
    Friend WithEvents TxtHexDarkShadow As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ColFace As System.Windows.Forms.PictureBox
    Friend WithEvents BtChooseColorFace As System.Windows.Forms.Button
    Friend WithEvents TxtHexFace As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ColHighlight As System.Windows.Forms.PictureBox
    Friend WithEvents BtChooseColorHighlight As System.Windows.Forms.Button
    Friend WithEvents TxtHexHighlight As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ColShadow As System.Windows.Forms.PictureBox
    Friend WithEvents BtChooseColorShadow As System.Windows.Forms.Button
    Friend WithEvents TxtHexShadow As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents BtExample As System.Windows.Forms.Button
    Friend WithEvents Col3DLight As System.Windows.Forms.PictureBox
    Friend WithEvents BtChooseColor3DLight As System.Windows.Forms.Button
    Friend WithEvents TxtHex3DLight As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents BtGenerate As System.Windows.Forms.Button
    Friend WithEvents TxtCode As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents BtCopy As System.Windows.Forms.Button
    Friend WithEvents BtDonate As System.Windows.Forms.PictureBox
    Friend WithEvents TxtWebsite As System.Windows.Forms.Label

End Class
