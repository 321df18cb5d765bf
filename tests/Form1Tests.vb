Imports System.Reflection

''' <summary>
''' Drives Form1 and Form2 through their controls, as a user would. The colour dialog and the
''' message boxes are modal, so a timer answers each one that opens with its OK button, or the
''' colour dialog with Cancel where a test asks, and keeps the text of each message box.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    Private ReadOnly Main As New Form1()
    Private ReadOnly Messages As New List(Of String)
    ''' <summary>
    ''' Closer fires every 50 ms. WithEvents lets Closer_Tick bind to its Tick through Handles. It
    ''' has to run while a modal dialog's own message loop holds up the PerformClick that opened it.
    ''' </summary>
    Private WithEvents Closer As New Timer With {.Interval = 50}
    ''' <summary>
    ''' Closer_Tick clicks the button with this text. A test that sets it to "Cancel" must set it
    ''' back to "OK" before any further dialog opens.
    ''' </summary>
    Private Answer As String = "OK"

    ''' <summary>
    ''' Each test builds a new instance, so every test starts with a fresh Form1 and an empty
    ''' Messages list.
    ''' </summary>
    Public Sub New()
        Main.Show()
        ' The timer starts before any test step, so the first modal dialog is already answered.
        Closer.Start()
    End Sub

    ''' <summary>
    ''' The timer is disposed first so that no tick can click inside forms that are being torn down.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Closer.Dispose()
        ' ToList takes a copy because disposing a form removes it from OpenForms, which would
        ' change the collection mid-loop.
        For Each OpenForm In Application.OpenForms.Cast(Of Form)().ToList()
            OpenForm.Dispose()
        Next
    End Sub

    Private Sub Closer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Closer.Tick
        ' Only modal forms are answered. ToList is needed because clicking the button closes the
        ' dialog and removes it from OpenForms.
        For Each Dialog In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToList()
            ' Mono's message box keeps its text in this field.
            Dim MessageText = Dialog.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
            ' The colour dialog has no such field, so GetField returns Nothing and only message
            ' boxes add text, in the order they opened.
            If MessageText IsNot Nothing Then Messages.Add(CStr(MessageText.GetValue(Dialog)))
            ' First throws if no button carries the text in Answer, for example a message box with
            ' only OK while Answer is "Cancel".
            Dialog.Controls.OfType(Of Button)().First(Function(b) b.Text = Answer).PerformClick()
        Next
    End Sub

    ' The code reads ColorDialog1.Color once the dialog is closed.
    Private Sub Pick(ByVal PickButton As Button, ByVal Picked As Color)
        ' The colour is set before the click so that the dialog opens on it. Its OK then leaves it
        ' as the picked colour.
        Main.ColorDialog1.Color = Picked
        PickButton.PerformClick()
    End Sub

    Private Sub PickRedAndBlue()
        Pick(Main.btnColorAPick, Color.Red)
        Pick(Main.btnColorBPick, Color.Blue)
    End Sub

    Private Sub MakePalette(ByVal Shades As String)
        ' Choosing Other enables the text box, so the typed count is taken.
        Main.rdbOther.Checked = True
        Main.txtNumberOfSteps.Text = Shades
        Main.btnOK.PerformClick()
    End Sub

    <Fact>
    Public Sub PickedColoursShowInTheirSwatches()
        PickRedAndBlue()
        Assert.Equal(Color.Red, Main.pctColorA.BackColor)
        Assert.Equal(Color.Blue, Main.pctColorB.BackColor)
    End Sub

    <Fact>
    Public Sub ShadeButtonsAndOtherSetTheNumberOfShades()
        Main.rdb1Step.Checked = True
        Assert.Equal("1", Main.txtNumberOfSteps.Text)
        Main.rdb2Steps.Checked = True
        Assert.Equal("2", Main.txtNumberOfSteps.Text)
        Main.rdb3steps.Checked = True
        Assert.Equal("3", Main.txtNumberOfSteps.Text)
        Assert.False(Main.txtNumberOfSteps.Enabled)

        Main.rdbOther.Checked = True
        Assert.True(Main.txtNumberOfSteps.Enabled)
        Main.txtNumberOfSteps.Text = "7"
        Assert.Equal(7, Main.NumberOfSteps)
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub NumberOfShadesRefusesWhatDoesNotFit()
        ' Both colours are picked first, so only the shade count decides whether OK is enabled.
        PickRedAndBlue()
        Main.rdbOther.Checked = True
        Main.txtNumberOfSteps.Text = "x"
        Main.txtNumberOfSteps.Text = "0"
        Main.txtNumberOfSteps.Text = "51"
        ' Each bad value adds exactly one message. The eleven-digit number is reported as too
        ' many, not as not a number.
        Main.txtNumberOfSteps.Text = "99999999999"
        Dim TooMany = "You have chosen too many color steps. Please choose a smaller  number."
        Assert.Equal({"Only numbers!", "Please enter at least 1 color!", TooMany, TooMany}, Messages)
        Assert.False(Main.btnOK.Enabled)

        Main.txtNumberOfSteps.Text = "50"
        Assert.True(Main.btnOK.Enabled)
    End Sub

    <Fact>
    Public Sub OKIsEnabledOnlyOnceBothColoursAndTheShadesAreSet()
        Assert.False(Main.btnOK.Enabled)
        Pick(Main.btnColorAPick, Color.Red)
        Main.rdb3steps.Checked = True
        Assert.False(Main.btnOK.Enabled)
        ' Cancelling the colour dialog picks nothing.
        Answer = "Cancel"
        Pick(Main.btnColorBPick, Color.Blue)
        Assert.False(Main.btnOK.Enabled)
        Assert.NotEqual(Color.Blue, Main.pctColorB.BackColor)
        Answer = "OK"
        Pick(Main.btnColorBPick, Color.Blue)
        Assert.True(Main.btnOK.Enabled)
    End Sub

#Region "Making the palette"
    <Fact>
    Public Sub OKDrawsColourAShadesAndColourBAsBlocks()
        PickRedAndBlue()
        Main.rdb3steps.Checked = True
        Main.btnOK.PerformClick()

        Dim Palette = CType(Main.pctSimplePalette.Image, Bitmap)
        ' Three shades make five blocks: A, three steps a quarter apart, then B. For example, the
        ' second block is 255 × 0.75 ≈ 191 red and 255 × 0.25 ≈ 64 blue.
        Dim Expected = {Color.FromArgb(255, 0, 0), Color.FromArgb(191, 0, 64), Color.FromArgb(128, 0, 128),
                        Color.FromArgb(64, 0, 191), Color.FromArgb(0, 0, 255)}
        For Block = 0 To 4
            ' The first and last pixel of each 20 by 20 block.
            Assert.Equal(Expected(Block).ToArgb(), Palette.GetPixel(Block * 20, 0).ToArgb())
            Assert.Equal(Expected(Block).ToArgb(), Palette.GetPixel(Block * 20 + 19, 19).ToArgb())
        Next
        Assert.True(Main.lblClipboard.Visible)
    End Sub

    <Fact>
    Public Sub ASmallerPaletteLeavesNothingOfTheLargerOne()
        PickRedAndBlue()
        ' Five shades draw seven 20-pixel blocks, 140 pixels wide. One shade draws three, only 60
        ' wide.
        MakePalette("5")
        MakePalette("1")

        Dim Palette = CType(Main.pctSimplePalette.Image, Bitmap)
        For y = 0 To Palette.Height - 1
            For x = 0 To Palette.Width - 1
                ' Outside the three blocks of the new palette.
                If x >= 60 OrElse y >= 20 Then Assert.Equal(SystemColors.Control.ToArgb(), Palette.GetPixel(x, y).ToArgb())
            Next
        Next
    End Sub
#End Region

    <Fact>
    Public Sub AboutOpensForm2WithItsTexts()
        Main.btnAbout.PerformClick()
        ' Single fails if no Form2 is open or if more than one is.
        Dim About = Application.OpenForms.OfType(Of Form2)().Single()
        Assert.True(About.Visible)
        Assert.Contains("Version: 1", About.RichTextBox1.Text)
        Assert.Contains("Shareware", About.RichTextBox2.Text)
    End Sub

End Class
