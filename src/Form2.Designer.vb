Partial Class Form2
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
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox2 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form2))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(296, 24)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(344, 272)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(24, 24)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.RichTextBox1.Size = New System.Drawing.Size(264, 288)
        Me.RichTextBox1.TabIndex = 3
        Me.RichTextBox1.Text = "About Mara's Palette Maker" & Chr(10) & Chr(10) & "Version: 1" & Chr(10) & "Authors: M" & _
        "ara and Tom " & _
        "Carver" & Chr(10) & "First release: June, 2005" & Chr(10) & "Created in: Visual Basic .NET" & Chr(10) & Chr(10) & "T" & _
        "his program is the product of countless hours of brainstorming " & _
        "and approximately 40 " & _
        "hours of hard work by two ametuer Visual Basic .NET programmers. It was concieved by" & _
        " Mara Ca" & _
        "rver to be a tool aiding graphic artists who create art one pixel at a time in mi" & _
        "nimalistic " & _
        "paint programs. " & Chr(10) & Chr(10) & "The program is dedicated to Nora, who inspired and re-introduce" & _
        "d Mara to the world of dolling and pixel art, to Quillfeather, who is one of the m" & _
        "ost talen" & _
        "ted MSpaint artists in the world and a source of inspiration, and to all dollers, " & _
        "pixel-art" & _
        "ists and MSpaint fans. " & Chr(10) & Chr(10) & "About the Authors:" & Chr(10) & "Tom and Mara are a father-and-dau" & _
        "ghter team living in South Carolina with wife and mother Ruth and cat Pepper. " & Chr(10) & "T" & _
        "om has been a computer programmer for 30+ years and although he has seen many progra" & _
        "ming lanu" & _
        "ages form, thrive, and die out, he is new to Visual Basic and the .NET framework. " & _
        "At the tim" & _
        "e of release he is finishing a year-long series of computer certification courses " & _
        "that include" & _
        "d Visual Basic and the .NET framework." & Chr(10) & "Mara has grown up around computer" & _
        "s and has le" & _
        "arned all she knows about computer programming from her dad, various helps and tut" & _
        "orials, and" & _
        " her dad's programming course textbooks. She is a student and an artist of various" & _
        " media, inclu" & _
        "ding pixel art and textile arts."
        '
        'RichTextBox2
        '
        Me.RichTextBox2.Location = New System.Drawing.Point(24, 328)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.ReadOnly = True
        Me.RichTextBox2.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.RichTextBox2.Size = New System.Drawing.Size(640, 128)
        Me.RichTextBox2.TabIndex = 4
        Me.RichTextBox2.Text = Chr(10) & "This program is Shareware. Feel free to redistribute the Palette Maker" & _
        ", but only" & _
        " in its original state.  Ideas for potential improvements are very welcome, you m" & _
        "ay write us an" & _
        " email at info@pixelpalette.example." & Chr(10) & Chr(10) & "If you really like this program and" & _
        " want to h" & _
        "elp reward the hard work put into it, you may send a donation to the authors. We " & _
        "accept, at " & _
        "this point, only PayPal donations sent to info@pixelpalette.example." & Chr(10) & Chr(10) & "Updat" & _
        "es, n" & _
        "ew versions, and tutorials for the Palette Maker will be published on our web site" & _
        ", www.pixelpalette.example. Please visit often!"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Calisto MT", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(360, 296)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(224, 32)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "the Carver Family"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Form2
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(680, 470)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.RichTextBox2)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Name = "Form2"
        Me.Text = "Form2"
        Me.ResumeLayout(False)

    End Sub

End Class
