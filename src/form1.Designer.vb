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
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PctPalette02 As System.Windows.Forms.PictureBox
    Friend WithEvents PctPalette01 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents pctSimplePalette As System.Windows.Forms.PictureBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents grpSteps As System.Windows.Forms.GroupBox
    Friend WithEvents txtNumberOfSteps As System.Windows.Forms.TextBox
    Friend WithEvents rdbOther As System.Windows.Forms.RadioButton
    Friend WithEvents rdb3steps As System.Windows.Forms.RadioButton
    Friend WithEvents rdb2Steps As System.Windows.Forms.RadioButton
    Friend WithEvents rdb1Step As System.Windows.Forms.RadioButton
    Friend WithEvents grpColorB As System.Windows.Forms.GroupBox
    Friend WithEvents pctColorB As System.Windows.Forms.PictureBox
    Friend WithEvents btnColorBPick As System.Windows.Forms.Button
    Friend WithEvents grpColorA As System.Windows.Forms.GroupBox
    Friend WithEvents pctColorA As System.Windows.Forms.PictureBox
    Friend WithEvents btnColorAPick As System.Windows.Forms.Button
    Friend WithEvents TabSimple As System.Windows.Forms.TabPage
    Friend WithEvents tabFancy As System.Windows.Forms.TabPage
    Friend WithEvents lblTempAdvertizingBlurb As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblClipboard As System.Windows.Forms.Label
    Friend WithEvents btnAbout As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabSimple = New System.Windows.Forms.TabPage
        Me.btnAbout = New System.Windows.Forms.Button
        Me.lblClipboard = New System.Windows.Forms.Label
        Me.pctSimplePalette = New System.Windows.Forms.PictureBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.PctPalette02 = New System.Windows.Forms.PictureBox
        Me.btnOK = New System.Windows.Forms.Button
        Me.PctPalette01 = New System.Windows.Forms.PictureBox
        Me.grpSteps = New System.Windows.Forms.GroupBox
        Me.txtNumberOfSteps = New System.Windows.Forms.TextBox
        Me.rdbOther = New System.Windows.Forms.RadioButton
        Me.rdb3steps = New System.Windows.Forms.RadioButton
        Me.rdb2Steps = New System.Windows.Forms.RadioButton
        Me.rdb1Step = New System.Windows.Forms.RadioButton
        Me.grpColorB = New System.Windows.Forms.GroupBox
        Me.pctColorB = New System.Windows.Forms.PictureBox
        Me.btnColorBPick = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.grpColorA = New System.Windows.Forms.GroupBox
        Me.pctColorA = New System.Windows.Forms.PictureBox
        Me.btnColorAPick = New System.Windows.Forms.Button
        Me.tabFancy = New System.Windows.Forms.TabPage
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.lblTempAdvertizingBlurb = New System.Windows.Forms.Label
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog
        Me.TabControl1.SuspendLayout()
        Me.TabSimple.SuspendLayout()
        Me.grpSteps.SuspendLayout()
        Me.grpColorB.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.grpColorA.SuspendLayout()
        Me.tabFancy.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = (((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right)
        Me.TabControl1.Controls.Add(Me.TabSimple)
        Me.TabControl1.Controls.Add(Me.tabFancy)
        Me.TabControl1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(8, 8)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(352, 224)
        Me.TabControl1.TabIndex = 0
        '
        'TabSimple
        '
        Me.TabSimple.Controls.Add(Me.btnAbout)
        Me.TabSimple.Controls.Add(Me.lblClipboard)
        Me.TabSimple.Controls.Add(Me.pctSimplePalette)
        Me.TabSimple.Controls.Add(Me.Label8)
        Me.TabSimple.Controls.Add(Me.Label7)
        Me.TabSimple.Controls.Add(Me.Label6)
        Me.TabSimple.Controls.Add(Me.Label5)
        Me.TabSimple.Controls.Add(Me.Label4)
        Me.TabSimple.Controls.Add(Me.Label3)
        Me.TabSimple.Controls.Add(Me.PctPalette02)
        Me.TabSimple.Controls.Add(Me.btnOK)
        Me.TabSimple.Controls.Add(Me.PctPalette01)
        Me.TabSimple.Controls.Add(Me.grpSteps)
        Me.TabSimple.Controls.Add(Me.grpColorB)
        Me.TabSimple.Controls.Add(Me.GroupBox1)
        Me.TabSimple.Controls.Add(Me.grpColorA)
        Me.TabSimple.Location = New System.Drawing.Point(4, 23)
        Me.TabSimple.Name = "TabSimple"
        Me.TabSimple.Size = New System.Drawing.Size(344, 197)
        Me.TabSimple.TabIndex = 0
        Me.TabSimple.Text = "Simple Palette"
        '
        'btnAbout
        '
        Me.btnAbout.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAbout.Image = CType(resources.GetObject("btnAbout.Image"), System.Drawing.Image)
        Me.btnAbout.Location = New System.Drawing.Point(16, 8)
        Me.btnAbout.Name = "btnAbout"
        Me.btnAbout.Size = New System.Drawing.Size(152, 40)
        Me.btnAbout.TabIndex = 139
        Me.btnAbout.Text = "About"
        Me.btnAbout.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblClipboard
        '
        Me.lblClipboard.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClipboard.Location = New System.Drawing.Point(192, 8)
        Me.lblClipboard.Name = "lblClipboard"
        Me.lblClipboard.Size = New System.Drawing.Size(144, 40)
        Me.lblClipboard.TabIndex = 138
        Me.lblClipboard.Text = "Your palette is now in the clipboard. You can now paste it into your  favorite pa" & _
            "int program."
        Me.lblClipboard.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblClipboard.Visible = False
        '
        'pctSimplePalette
        '
        Me.pctSimplePalette.Anchor = ((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right)
        Me.pctSimplePalette.Location = New System.Drawing.Point(8, 168)
        Me.pctSimplePalette.Name = "pctSimplePalette"
        Me.pctSimplePalette.Size = New System.Drawing.Size(328, 24)
        Me.pctSimplePalette.TabIndex = 137
        Me.pctSimplePalette.TabStop = False
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(-28, 286)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(28, 16)
        Me.Label8.TabIndex = 94
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(-28, 262)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(28, 16)
        Me.Label7.TabIndex = 93
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(-28, 238)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(28, 16)
        Me.Label6.TabIndex = 92
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(-52, 286)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(40, 16)
        Me.Label5.TabIndex = 91
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(-52, 262)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(40, 16)
        Me.Label4.TabIndex = 90
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(-52, 238)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 16)
        Me.Label3.TabIndex = 89
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PctPalette02
        '
        Me.PctPalette02.Location = New System.Drawing.Point(-28, 310)
        Me.PctPalette02.Name = "PctPalette02"
        Me.PctPalette02.Size = New System.Drawing.Size(28, 24)
        Me.PctPalette02.TabIndex = 85
        Me.PctPalette02.TabStop = False
        '
        'btnOK
        '
        Me.btnOK.Enabled = False
        Me.btnOK.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOK.Location = New System.Drawing.Point(304, 64)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(32, 96)
        Me.btnOK.TabIndex = 84
        Me.btnOK.Text = "OK"
        '
        'PctPalette01
        '
        Me.PctPalette01.Location = New System.Drawing.Point(-52, 310)
        Me.PctPalette01.Name = "PctPalette01"
        Me.PctPalette01.Size = New System.Drawing.Size(40, 24)
        Me.PctPalette01.TabIndex = 83
        Me.PctPalette01.TabStop = False
        '
        'grpSteps
        '
        Me.grpSteps.Controls.Add(Me.txtNumberOfSteps)
        Me.grpSteps.Controls.Add(Me.rdbOther)
        Me.grpSteps.Controls.Add(Me.rdb3steps)
        Me.grpSteps.Controls.Add(Me.rdb2Steps)
        Me.grpSteps.Controls.Add(Me.rdb1Step)
        Me.grpSteps.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpSteps.Location = New System.Drawing.Point(184, 56)
        Me.grpSteps.Name = "grpSteps"
        Me.grpSteps.Size = New System.Drawing.Size(112, 104)
        Me.grpSteps.TabIndex = 82
        Me.grpSteps.TabStop = False
        Me.grpSteps.Text = "How many shades between?"
        '
        'txtNumberOfSteps
        '
        Me.txtNumberOfSteps.Enabled = False
        Me.txtNumberOfSteps.Location = New System.Drawing.Point(48, 56)
        Me.txtNumberOfSteps.MaxLength = 2
        Me.txtNumberOfSteps.Name = "txtNumberOfSteps"
        Me.txtNumberOfSteps.Size = New System.Drawing.Size(24, 20)
        Me.txtNumberOfSteps.TabIndex = 5
        Me.txtNumberOfSteps.Text = ""
        '
        'rdbOther
        '
        Me.rdbOther.Location = New System.Drawing.Point(40, 32)
        Me.rdbOther.Name = "rdbOther"
        Me.rdbOther.Size = New System.Drawing.Size(56, 24)
        Me.rdbOther.TabIndex = 3
        Me.rdbOther.Text = "Other"
        '
        'rdb3steps
        '
        Me.rdb3steps.Location = New System.Drawing.Point(8, 24)
        Me.rdb3steps.Name = "rdb3steps"
        Me.rdb3steps.Size = New System.Drawing.Size(32, 24)
        Me.rdb3steps.TabIndex = 0
        Me.rdb3steps.Text = "3"
        '
        'rdb2Steps
        '
        Me.rdb2Steps.Location = New System.Drawing.Point(8, 48)
        Me.rdb2Steps.Name = "rdb2Steps"
        Me.rdb2Steps.Size = New System.Drawing.Size(32, 24)
        Me.rdb2Steps.TabIndex = 1
        Me.rdb2Steps.Text = "2"
        '
        'rdb1Step
        '
        Me.rdb1Step.Location = New System.Drawing.Point(8, 72)
        Me.rdb1Step.Name = "rdb1Step"
        Me.rdb1Step.Size = New System.Drawing.Size(32, 24)
        Me.rdb1Step.TabIndex = 2
        Me.rdb1Step.Text = "1"
        '
        'grpColorB
        '
        Me.grpColorB.Controls.Add(Me.pctColorB)
        Me.grpColorB.Controls.Add(Me.btnColorBPick)
        Me.grpColorB.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpColorB.Location = New System.Drawing.Point(104, 56)
        Me.grpColorB.Name = "grpColorB"
        Me.grpColorB.Size = New System.Drawing.Size(64, 104)
        Me.grpColorB.TabIndex = 81
        Me.grpColorB.TabStop = False
        Me.grpColorB.Text = "Color B"
        '
        'pctColorB
        '
        Me.pctColorB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pctColorB.Location = New System.Drawing.Point(8, 56)
        Me.pctColorB.Name = "pctColorB"
        Me.pctColorB.Size = New System.Drawing.Size(48, 40)
        Me.pctColorB.TabIndex = 3
        Me.pctColorB.TabStop = False
        '
        'btnColorBPick
        '
        Me.btnColorBPick.Location = New System.Drawing.Point(8, 24)
        Me.btnColorBPick.Name = "btnColorBPick"
        Me.btnColorBPick.Size = New System.Drawing.Size(48, 24)
        Me.btnColorBPick.TabIndex = 1
        Me.btnColorBPick.Text = "Pick ..."
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.PictureBox2)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Location = New System.Drawing.Point(-68, 38)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(68, 136)
        Me.GroupBox1.TabIndex = 80
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Color 1"
        '
        'PictureBox2
        '
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox2.Location = New System.Drawing.Point(8, 88)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(48, 40)
        Me.PictureBox2.TabIndex = 2
        Me.PictureBox2.TabStop = False
        '
        'Button2
        '
        Me.Button2.Enabled = False
        Me.Button2.Location = New System.Drawing.Point(8, 56)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(48, 23)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "Import ..."
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(8, 24)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(48, 23)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Pick ..."
        '
        'grpColorA
        '
        Me.grpColorA.Controls.Add(Me.pctColorA)
        Me.grpColorA.Controls.Add(Me.btnColorAPick)
        Me.grpColorA.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpColorA.Location = New System.Drawing.Point(24, 56)
        Me.grpColorA.Name = "grpColorA"
        Me.grpColorA.Size = New System.Drawing.Size(64, 104)
        Me.grpColorA.TabIndex = 82
        Me.grpColorA.TabStop = False
        Me.grpColorA.Text = "Color A"
        '
        'pctColorA
        '
        Me.pctColorA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pctColorA.Location = New System.Drawing.Point(8, 56)
        Me.pctColorA.Name = "pctColorA"
        Me.pctColorA.Size = New System.Drawing.Size(48, 40)
        Me.pctColorA.TabIndex = 3
        Me.pctColorA.TabStop = False
        '
        'btnColorAPick
        '
        Me.btnColorAPick.Location = New System.Drawing.Point(8, 24)
        Me.btnColorAPick.Name = "btnColorAPick"
        Me.btnColorAPick.Size = New System.Drawing.Size(48, 24)
        Me.btnColorAPick.TabIndex = 1
        Me.btnColorAPick.Text = "Pick ..."
        '
        'tabFancy
        '
        Me.tabFancy.Controls.Add(Me.PictureBox1)
        Me.tabFancy.Controls.Add(Me.lblTempAdvertizingBlurb)
        Me.tabFancy.Location = New System.Drawing.Point(4, 23)
        Me.tabFancy.Name = "tabFancy"
        Me.tabFancy.Size = New System.Drawing.Size(344, 197)
        Me.tabFancy.TabIndex = 1
        Me.tabFancy.Text = "Fancy Palette"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(16, 16)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(184, 176)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'lblTempAdvertizingBlurb
        '
        Me.lblTempAdvertizingBlurb.Location = New System.Drawing.Point(208, 16)
        Me.lblTempAdvertizingBlurb.Name = "lblTempAdvertizingBlurb"
        Me.lblTempAdvertizingBlurb.Size = New System.Drawing.Size(128, 176)
        Me.lblTempAdvertizingBlurb.TabIndex = 0
        Me.lblTempAdvertizingBlurb.Text = "This is a sample of the kind of palette you will be able to make in an upcoming v" & _
            "ersion. Use your imagination to think of the possible uses!"
        Me.lblTempAdvertizingBlurb.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ColorDialog1
        '
        Me.ColorDialog1.AnyColor = True
        Me.ColorDialog1.Color = System.Drawing.Color.Transparent
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(4, 11)
        Me.ClientSize = New System.Drawing.Size(368, 238)
        Me.Controls.Add(Me.TabControl1)
        Me.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.Text = "Fenlanix's Palette Maker (version 1)"
        Me.TabControl1.ResumeLayout(False)
        Me.TabSimple.ResumeLayout(False)
        Me.grpSteps.ResumeLayout(False)
        Me.grpColorB.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.grpColorA.ResumeLayout(False)
        Me.tabFancy.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
