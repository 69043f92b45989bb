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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents rbSingle As System.Windows.Forms.RadioButton
    Friend WithEvents rbDual As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblVolume As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents rbFiveeighth As System.Windows.Forms.RadioButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents rbThreequarters As System.Windows.Forms.RadioButton
    Friend WithEvents rbHalf As System.Windows.Forms.RadioButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtWidth As System.Windows.Forms.TextBox
    Friend WithEvents txtHeight As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtD1 As System.Windows.Forms.TextBox
    Friend WithEvents txtD2 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents btnCalculate As System.Windows.Forms.Button
    Friend WithEvents btnReset As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents rbSquare As System.Windows.Forms.RadioButton
    Friend WithEvents rbAngled As System.Windows.Forms.RadioButton
    Friend WithEvents lblD1 As System.Windows.Forms.Label
    Friend WithEvents lblD2 As System.Windows.Forms.Label
    Friend WithEvents lblDepth As System.Windows.Forms.Label
    Friend WithEvents txtDepth As System.Windows.Forms.TextBox
    Friend WithEvents btnHelp As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.rbSingle = New System.Windows.Forms.RadioButton()
        Me.rbDual = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.lblVolume = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.btnCalculate = New System.Windows.Forms.Button()
        Me.btnReset = New System.Windows.Forms.Button()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.rbFiveeighth = New System.Windows.Forms.RadioButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.rbThreequarters = New System.Windows.Forms.RadioButton()
        Me.rbHalf = New System.Windows.Forms.RadioButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.lblDepth = New System.Windows.Forms.Label()
        Me.txtDepth = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lblD1 = New System.Windows.Forms.Label()
        Me.txtWidth = New System.Windows.Forms.TextBox()
        Me.txtHeight = New System.Windows.Forms.TextBox()
        Me.txtD1 = New System.Windows.Forms.TextBox()
        Me.txtD2 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblD2 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.rbSquare = New System.Windows.Forms.RadioButton()
        Me.rbAngled = New System.Windows.Forms.RadioButton()
        Me.btnHelp = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.SuspendLayout()
        '
        'rbSingle
        '
        Me.rbSingle.Location = New System.Drawing.Point(40, 48)
        Me.rbSingle.Name = "rbSingle"
        Me.rbSingle.Size = New System.Drawing.Size(112, 32)
        Me.rbSingle.TabIndex = 0
        Me.rbSingle.Text = "Single Enclosure"
        '
        'rbDual
        '
        Me.rbDual.Location = New System.Drawing.Point(152, 48)
        Me.rbDual.Name = "rbDual"
        Me.rbDual.Size = New System.Drawing.Size(104, 32)
        Me.rbDual.TabIndex = 1
        Me.rbDual.Text = "Dual Enclosure"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(16, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(24, 23)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "1."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(40, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(208, 24)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Select your enclosure type:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.rbSingle)
        Me.GroupBox1.Controls.Add(Me.rbDual)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(8, 24)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(280, 88)
        Me.GroupBox1.TabIndex = 19
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Type"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.lblVolume)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(304, 176)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(232, 128)
        Me.GroupBox2.TabIndex = 20
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Output"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(128, 80)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(88, 23)
        Me.Label12.TabIndex = 2
        Me.Label12.Text = "per chamber"
        '
        'lblVolume
        '
        Me.lblVolume.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblVolume.Location = New System.Drawing.Point(24, 80)
        Me.lblVolume.Name = "lblVolume"
        Me.lblVolume.TabIndex = 1
        Me.lblVolume.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(16, 48)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(144, 23)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "Internal Volume (cu.ft.):"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnCalculate
        '
        Me.btnCalculate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalculate.Location = New System.Drawing.Point(408, 320)
        Me.btnCalculate.Name = "btnCalculate"
        Me.btnCalculate.Size = New System.Drawing.Size(75, 32)
        Me.btnCalculate.TabIndex = 21
        Me.btnCalculate.Text = "Calculate"
        '
        'btnReset
        '
        Me.btnReset.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReset.Location = New System.Drawing.Point(408, 376)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(75, 32)
        Me.btnReset.TabIndex = 22
        Me.btnReset.Text = "Reset"
        '
        'btnExit
        '
        Me.btnExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.Location = New System.Drawing.Point(408, 432)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(75, 32)
        Me.btnExit.TabIndex = 23
        Me.btnExit.Text = "Exit"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.rbFiveeighth)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.rbThreequarters)
        Me.GroupBox3.Controls.Add(Me.rbHalf)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(8, 216)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(280, 88)
        Me.GroupBox3.TabIndex = 24
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Thickness"
        '
        'rbFiveeighth
        '
        Me.rbFiveeighth.Location = New System.Drawing.Point(96, 56)
        Me.rbFiveeighth.Name = "rbFiveeighth"
        Me.rbFiveeighth.Size = New System.Drawing.Size(48, 24)
        Me.rbFiveeighth.TabIndex = 22
        Me.rbFiveeighth.Text = "5/8"""
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(16, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(24, 23)
        Me.Label2.TabIndex = 19
        Me.Label2.Text = "2."
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'rbThreequarters
        '
        Me.rbThreequarters.Location = New System.Drawing.Point(152, 56)
        Me.rbThreequarters.Name = "rbThreequarters"
        Me.rbThreequarters.Size = New System.Drawing.Size(48, 24)
        Me.rbThreequarters.TabIndex = 23
        Me.rbThreequarters.Text = "3/4"""
        '
        'rbHalf
        '
        Me.rbHalf.Location = New System.Drawing.Point(40, 56)
        Me.rbHalf.Name = "rbHalf"
        Me.rbHalf.Size = New System.Drawing.Size(48, 24)
        Me.rbHalf.TabIndex = 21
        Me.rbHalf.Text = "1/2"""
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(40, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(208, 24)
        Me.Label4.TabIndex = 20
        Me.Label4.Text = "Enter the thickness of wood used:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.lblDepth)
        Me.GroupBox4.Controls.Add(Me.txtDepth)
        Me.GroupBox4.Controls.Add(Me.Label8)
        Me.GroupBox4.Controls.Add(Me.lblD1)
        Me.GroupBox4.Controls.Add(Me.txtWidth)
        Me.GroupBox4.Controls.Add(Me.txtHeight)
        Me.GroupBox4.Controls.Add(Me.txtD1)
        Me.GroupBox4.Controls.Add(Me.txtD2)
        Me.GroupBox4.Controls.Add(Me.Label5)
        Me.GroupBox4.Controls.Add(Me.Label7)
        Me.GroupBox4.Controls.Add(Me.Label6)
        Me.GroupBox4.Controls.Add(Me.lblD2)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(8, 312)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(336, 160)
        Me.GroupBox4.TabIndex = 25
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Dimensions"
        '
        'lblDepth
        '
        Me.lblDepth.Location = New System.Drawing.Point(40, 104)
        Me.lblDepth.Name = "lblDepth"
        Me.lblDepth.Size = New System.Drawing.Size(48, 23)
        Me.lblDepth.TabIndex = 44
        Me.lblDepth.Text = "Depth:"
        Me.lblDepth.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtDepth
        '
        Me.txtDepth.Location = New System.Drawing.Point(88, 104)
        Me.txtDepth.MaxLength = 4
        Me.txtDepth.Name = "txtDepth"
        Me.txtDepth.TabIndex = 45
        Me.txtDepth.Text = ""
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(40, 80)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(48, 23)
        Me.Label8.TabIndex = 37
        Me.Label8.Text = "Width:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblD1
        '
        Me.lblD1.Location = New System.Drawing.Point(48, 104)
        Me.lblD1.Name = "lblD1"
        Me.lblD1.Size = New System.Drawing.Size(40, 23)
        Me.lblD1.TabIndex = 38
        Me.lblD1.Text = "D1:"
        Me.lblD1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblD1.Visible = False
        '
        'txtWidth
        '
        Me.txtWidth.Location = New System.Drawing.Point(88, 80)
        Me.txtWidth.MaxLength = 5
        Me.txtWidth.Name = "txtWidth"
        Me.txtWidth.TabIndex = 41
        Me.txtWidth.Text = ""
        '
        'txtHeight
        '
        Me.txtHeight.Location = New System.Drawing.Point(88, 56)
        Me.txtHeight.MaxLength = 5
        Me.txtHeight.Name = "txtHeight"
        Me.txtHeight.TabIndex = 40
        Me.txtHeight.Text = ""
        '
        'txtD1
        '
        Me.txtD1.Location = New System.Drawing.Point(88, 104)
        Me.txtD1.MaxLength = 4
        Me.txtD1.Name = "txtD1"
        Me.txtD1.TabIndex = 42
        Me.txtD1.Text = ""
        Me.txtD1.Visible = False
        '
        'txtD2
        '
        Me.txtD2.Location = New System.Drawing.Point(224, 104)
        Me.txtD2.MaxLength = 4
        Me.txtD2.Name = "txtD2"
        Me.txtD2.TabIndex = 43
        Me.txtD2.Text = ""
        Me.txtD2.Visible = False
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(40, 26)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(240, 32)
        Me.Label5.TabIndex = 35
        Me.Label5.Text = "Enter the dimensions for the enclosure:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(40, 56)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(48, 23)
        Me.Label7.TabIndex = 36
        Me.Label7.Text = "Height:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(16, 26)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(24, 23)
        Me.Label6.TabIndex = 34
        Me.Label6.Text = "3."
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblD2
        '
        Me.lblD2.Location = New System.Drawing.Point(192, 104)
        Me.lblD2.Name = "lblD2"
        Me.lblD2.Size = New System.Drawing.Size(32, 23)
        Me.lblD2.TabIndex = 39
        Me.lblD2.Text = "D2:"
        Me.lblD2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblD2.Visible = False
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(120, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(296, 23)
        Me.Label13.TabIndex = 26
        Me.Label13.Text = "Subwoofer Enclosure Builder v1.1.0"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(296, 40)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(240, 128)
        Me.PictureBox1.TabIndex = 27
        Me.PictureBox1.TabStop = False
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label14)
        Me.GroupBox5.Controls.Add(Me.Label15)
        Me.GroupBox5.Controls.Add(Me.rbSquare)
        Me.GroupBox5.Controls.Add(Me.rbAngled)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(8, 120)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(280, 88)
        Me.GroupBox5.TabIndex = 20
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Style"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(16, 24)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(24, 23)
        Me.Label14.TabIndex = 2
        Me.Label14.Text = "1."
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(40, 24)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(208, 24)
        Me.Label15.TabIndex = 4
        Me.Label15.Text = "Select your enclosure style:"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'rbSquare
        '
        Me.rbSquare.Location = New System.Drawing.Point(40, 48)
        Me.rbSquare.Name = "rbSquare"
        Me.rbSquare.Size = New System.Drawing.Size(112, 32)
        Me.rbSquare.TabIndex = 0
        Me.rbSquare.Text = "Square Enclosure"
        '
        'rbAngled
        '
        Me.rbAngled.Location = New System.Drawing.Point(152, 48)
        Me.rbAngled.Name = "rbAngled"
        Me.rbAngled.Size = New System.Drawing.Size(104, 32)
        Me.rbAngled.TabIndex = 1
        Me.rbAngled.Text = "Angled Enclosure"
        '
        'btnHelp
        '
        Me.btnHelp.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHelp.Location = New System.Drawing.Point(504, 432)
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.Size = New System.Drawing.Size(32, 32)
        Me.btnHelp.TabIndex = 28
        Me.btnHelp.Text = "?"
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(544, 478)
        Me.Controls.Add(Me.btnHelp)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnReset)
        Me.Controls.Add(Me.btnCalculate)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox5)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(550, 502)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Subwoofer Enclosure Builder"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
