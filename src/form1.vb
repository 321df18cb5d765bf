Public Class Form1
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

#Region "globals"
    Public ColorA As Color      'This is the global color C1, for handling the base color for the palette.
    Public ColorB As Color      'Stores the global color for the palette C2, for handling the ending color for the palette.
    Public CurrentColor As Color    'This stores the current color accessed for this element.
    Public NumberOfSteps As Integer     'How many shades between the two colors?
    ''' <summary>
    ''' 1040 = 20 * 52, the width of the widest strip: 50 shades plus the two end blocks, each 20
    ''' pixels wide.
    ''' </summary>
    Private PaletteWidth As Int16 = 1040    'The size of the final resulting palette. Its width is tied to the amount of colors, and its height to the height of a palette block.
    Private PaletteHeight As Int16 = 21 'The height of the palette itself
    Private SimplePalette As New Bitmap(PaletteWidth, PaletteHeight) 'This sets the dimentions of the actual palette, and allocates it's memory.
    Private ColorAPicked As Boolean     'this is used to check if the user picked it.
    Private ColorBPicked As Boolean     'this is used to check if the user picked it.
    Private StepsPicked As Boolean      'this is used to check if the user picked it (or typed it in).
    Private DeltaRed As Double          'The average change in red between each block
    Private DeltaGreen As Double        'The average change in green between each block
    Private DeltaBlue As Double         'The average change in blue between each block
    Private RedComponent As Decimal     'The actual red component of the color being created.
    Private GreenComponent As Decimal   'The actual green component of the color being created.
    Private BlueComponent As Decimal    'The actual blue component of the color being created.
    Private ColorHeight As Int16 = 20   'The height of a palette block.
    Private ColorWidth As Int16 = 20    'The width of a palette block.
    Private CurrentColorBlockStartHeightPosition As Int16   'The starting point for the current color block (height)
    Private CurrentColorBlockStartPosition As Int16  'The starting point for the current color block (width)
    ''' <summary>
    ''' These are shared by several routines. FillCurrentColorBlock reads Column to place each
    ''' block, so the shade loop in btnOK_Click passes its index through this field.
    ''' </summary>
    Private x, y, Column As Int16   'Column, row, and block. These three keep track of which block of color and which pixel inside it is currently being allocated.
    Private CallingSubroutine As String = "StartUp" 'This is for error checking.
#End Region

#Region "Color Picking Routines"
    'The Color A picking routine.
    Private Sub btnColorAPick_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnColorAPick.Click
        CallingSubroutine = "btnColorAPick_Click"
        If ColorDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub 'Cancel keeps the earlier pick, if any.
        ColorA = ColorDialog1.Color
        pctColorA.BackColor = ColorA
        ColorAPicked = True
        OKButtonCheck()
    End Sub

    'The Color B picking routine.
    Private Sub btnColorBPick_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnColorBPick.Click
        CallingSubroutine = "btnColorBPick_Click"
        If ColorDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub 'Cancel keeps the earlier pick, if any.
        ColorB = ColorDialog1.Color
        pctColorB.BackColor = ColorB
        ColorBPicked = True
        OKButtonCheck()
    End Sub
#End Region

#Region "Number of steps routines."
    'Check if the 3 steps radio button was pressed.
    Private Sub rdb3steps_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdb3steps.CheckedChanged
        ' Setting Text raises txtNumberOfSteps_TextChanged, so the preset buttons go through the
        ' same checks as typed input.
        txtNumberOfSteps.Text = 3
    End Sub

    'Check if the 2 steps radio button was pressed.
    Private Sub rdb2Steps_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdb2Steps.CheckedChanged
        txtNumberOfSteps.Text = 2
    End Sub

    'check if the 1 step radio button was clicked.
    Private Sub rdb1Step_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdb1Step.CheckedChanged
        txtNumberOfSteps.Text = 1
    End Sub

    'check if the other radio button was clicked. This enables the txtNumberOfSteps again and makes it ready to receive user input.
    Private Sub rdbOther_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdbOther.CheckedChanged
        If rdbOther.Checked = True Then
            txtNumberOfSteps.Enabled = True
        Else
            txtNumberOfSteps.Enabled = False
        End If
    End Sub

    'Make sure the number they have chosen will allow the program to do what it needs to. If it's too large, it will bump up against the edges of the pictureboxes. If it's 0 or negative, it will look really odd.
    Private Sub txtNumberOfSteps_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNumberOfSteps.TextChanged
        CallingSubroutine = "txtNumberOfSteps_TextChanged"
        ' An empty box leaves NumberOfSteps and StepsPicked as they were.
        If txtNumberOfSteps.Text = "" Then Exit Sub 'If the text is empty, then don't bother doing anything else.
        If IsNumeric(txtNumberOfSteps.Text) = False Then
            MsgBox("Only numbers!")
        ElseIf CDbl(txtNumberOfSteps.Text) < 1 Then
            MsgBox("Please enter at least 1 color!")
        Else 'that is, if it is a number 1 or more.
            ' A number beyond the Integer range counts as Integer.MaxValue, so CheckPaletteSize refuses it.
            NumberOfSteps = CInt(Math.Min(CDbl(txtNumberOfSteps.Text), Integer.MaxValue))
            StepsPicked = True
            CheckPaletteSize()
            OKButtonCheck()
        End If
    End Sub

    'Make sure the palette is not too large to fit on the box.
    Private Sub CheckPaletteSize()
        CallingSubroutine = "CheckPaletteSize"
        ' The ColorB block starts at (NumberOfSteps + 1) * 20. With 50 steps it covers x =
        ' 1020..1039, the last columns of the 1040-wide bitmap. SetPixel throws outside the
        ' bitmap.
        If NumberOfSteps > 50 Then
            MsgBox("You have chosen too many color steps. Please choose a smaller " & " number.")
            ' NumberOfSteps keeps the large value, but OKButtonCheck runs next and disables OK, so
            ' it is never drawn.
            StepsPicked = False 'reset this flag so the OK button will not be enabled without further input.
        End If
    End Sub
#End Region

#Region "Ok button enabling and disabling"
    'This routine controls when to enable the OK button. It only enables it when the user has selected enough information for the palette to make sense.
    Private Sub OKButtonCheck()
        CallingSubroutine = "OKButtonCheck"
        If ColorAPicked = True And ColorBPicked = True And StepsPicked = True Then
            btnOK.Enabled = True
        Else
            btnOK.Enabled = False
        End If
    End Sub
#End Region

#Region "Create the Palette"
    'This is the main routine that handles the OK button click.
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        CallingSubroutine = "btnOK_Click" 'used for error tracking.

        'declare the array to hold the color values for creating the palette. The zeroth element is ColorA, the next NumberOfSteps consecutive elements are the color shades between ColorA and ColorB, and the last one is ColorB. The R/G/B: index is first index.
        Dim ColorArray(2, NumberOfSteps + 1) As Double 'This is the array that the program uses to hold the current color values for shades from A to B. 

        CurrentColorBlockStartHeightPosition = 0 'This is used to fill the current color block from top to bottom. It is always the same, and is zero while allocating a palette.

        'This is the main loop. It has 5 main parts, which I've broken down into 5 separate routines, for clarity. 

        ClearThePalette() 'This routine will clear the palette from (0,0) to (PaletteWidth, PaletteHeight)

        SetPaletteSize() 'This figures out how big the palette has to be.

        pctSimplePalette.Image = SimplePalette 'Put the palette in its box

        ' SetColorA and SetColorB overwrite Column, so they must run before the shade loop and not
        ' inside it.
        SetColorA() 'Assuming that it is aligned to the leftmost columns of the palette.

        SetColorB() 'Assuming that it is aligned to the rightmost columns of the palette.

        'The palette endpoints are set, now fill in the variable palette space.
        'Set the current color coordinates (zeroth element) to the initial and final colors.
        ColorArray(0, 0) = ColorA.R
        ColorArray(1, 0) = ColorA.G
        ColorArray(2, 0) = ColorA.B
        ColorArray(0, NumberOfSteps + 1) = ColorB.R
        ColorArray(1, NumberOfSteps + 1) = ColorB.G
        ColorArray(2, NumberOfSteps + 1) = ColorB.B

        'Calculate the average delta between each color step.
        DeltaRed = (ColorArray(0, 0) - ColorArray(0, NumberOfSteps + 1)) / (NumberOfSteps + 1)
        DeltaGreen = (ColorArray(1, 0) - ColorArray(1, NumberOfSteps + 1)) / (NumberOfSteps + 1)
        DeltaBlue = (ColorArray(2, 0) - ColorArray(2, NumberOfSteps + 1)) / (NumberOfSteps + 1)

        'Fill in the variable shades between colorA and colorB.
        For Column = 1 To NumberOfSteps
            ' Each shade builds on the unrounded previous value, so rounding in one block is not
            ' carried into the next.
            ColorArray(0, Column) = ColorArray(0, Column - 1) - DeltaRed
            ColorArray(1, Column) = ColorArray(1, Column - 1) - DeltaGreen
            ColorArray(2, Column) = ColorArray(2, Column - 1) - DeltaBlue
            'round to whole numbers.
            RedComponent = Int(ColorArray(0, Column) + 0.5)
            GreenComponent = Int(ColorArray(1, Column) + 0.5)
            BlueComponent = Int(ColorArray(2, Column) + 0.5)

            ' Every shade lies between the two endpoint values, so each component stays within the
            ' 0..255 range that FromArgb accepts.
            CurrentColor = Color.FromArgb(255, CInt(RedComponent), CInt(GreenComponent), CInt(BlueComponent))
            ' This must not change Column, because it is the loop index here.
            FillCurrentColorBlock()
        Next Column

        'Put the new pallete in the palette box.
        pctSimplePalette.Image = SimplePalette

        'Put the palette in the clipboard
        PutPaletteInClipboard()

    End Sub

#Region "Helper Routines For OK button Click"
    'The clear the palette portion of the main loop.
    Private Sub ClearThePalette()
        CallingSubroutine = "ClearThePalette"
        CurrentColor = System.Drawing.SystemColors.Control

        For y = 0 To PaletteHeight - 1 'Use y for row and x for column!
            For x = 0 To PaletteWidth - 1
                SimplePalette.SetPixel(x, y, CurrentColor)
            Next x
        Next y

        pctSimplePalette.Image = SimplePalette 'Put the palette in its box
    End Sub

    'The set color A portion of the main loop.
    Private Sub SetColorA()
        CallingSubroutine = "SetColorA"
        Column = 0
        CurrentColor = ColorA
        FillCurrentColorBlock()

    End Sub

    'The set color B portion of the main loop.
    Private Sub SetColorB()
        CallingSubroutine = "SetColorB"
        Column = NumberOfSteps + 1
        CurrentColor = ColorB
        FillCurrentColorBlock()
    End Sub

    'This fills in the current color block portion of the loop.
    Private Sub FillCurrentColorBlock()
        ' For example, Column 3 fills x = 60..79.
        CurrentColorBlockStartPosition = Column * ColorWidth    'This determines the horizontal position to start at for the block.

        ' Like the columns, the rows stop at ColorHeight - 1, so a block is 20 by 20 pixels.
        For y = CurrentColorBlockStartHeightPosition To CurrentColorBlockStartHeightPosition + ColorHeight - 1 'From vertical position to vertical (color) height... 
            For x = CurrentColorBlockStartPosition To (CurrentColorBlockStartPosition + ColorWidth - 1)    'from the color block start position (width-wise) to the end of the color width.

                SimplePalette.SetPixel(x, y, CurrentColor)    'place the currentcolor in the palette at the current positions
            Next x
        Next y
    End Sub

    'The set palette size portion of the loop.
    Private Sub SetPaletteSize()
        CallingSubroutine = "SetPaletteSize"
        ' For example, 3 steps gives 20 * 5 = 100 pixels. The bitmap itself stays 1040 by 21.
        PaletteWidth = ColorWidth * (NumberOfSteps + 2)
        PaletteHeight = ColorHeight
    End Sub

    'The put palette in the clipboard portion.
    Private Sub PutPaletteInClipboard()
        Dim BitmapInClipboard As Bitmap 'This holds the used part of the palette. Then it is copied to the clipboard.

        'This is for copying the bitmap to the clipboard.
        Dim ClipboardPaletteSize As New RectangleF(0, 0, ColorWidth * (NumberOfSteps + 2), ColorHeight)
        ' The rectangle is at most 1040 wide because steps are capped at 50, so it stays inside
        ' SimplePalette. Clone makes a separate bitmap, so later redraws of SimplePalette do not
        ' touch it.
        BitmapInClipboard = SimplePalette.Clone(ClipboardPaletteSize, System.Drawing.Imaging.PixelFormat.Format32bppArgb) 'This copies only the used part of the palette.
        Clipboard.SetDataObject(BitmapInClipboard)

        lblClipboard.Visible = True 'Tell the user that the palette is now in the clipboard.
    End Sub
#End Region
#End Region

#Region "About Button"
    Private Sub btnAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAbout.Click
        ' Each click opens another non-modal Form2.
        Dim f2 As New Form2()
        f2.Show()
    End Sub
#End Region
End Class
