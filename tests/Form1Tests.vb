''' <summary>
''' Drives the real Form1 as the program joins it: Show runs Form1_Load, and each move sets a
''' slider's Value and raises its Scroll event, which reaches the form through its Handles clauses.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of this class for each test, so every test starts from a freshly
    ''' loaded form at its starting values.
    ''' </summary>
    Private ReadOnly form As New Form1()

    Public Sub New()
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Disposing after each test closes the form that the constructor showed.
        form.Dispose()
    End Sub

    Private Shared Sub Slide(slider As TrackBar, value As Integer)
        slider.Value = value
        ' OnScroll is protected, so it is reached through reflection. Setting Value alone does not
        ' raise Scroll, so handlers wired to Scroll would not run without this call.
        GetType(TrackBar).GetMethod("OnScroll", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(slider, {EventArgs.Empty})
    End Sub

    ''' <summary>Red 12 and 8 (200), green 0 and 10 (10), blue 15 and 1 (241).</summary>
    Private Sub MoveAllChannels()
        Slide(form.SlideRedA, 12)
        Slide(form.SlideRedB, 8)
        Slide(form.SlideGreenA, 0)
        Slide(form.SlideGreenB, 10)
        Slide(form.SlideBlueA, 15)
        Slide(form.SlideBlueB, 1)
    End Sub

    ''' <summary>Hex, decimal and swatch in one line: "#RRGGBB r g b swatch RRGGBB".</summary>
    Private Function Shown() As String
        ' ToArgb puts alpha in the top byte; masking with &HFFFFFF keeps only RGB, so 200,10,241
        ' formats as C80AF1.
        Return "#" & form.RedHex.Text & form.GreenHex.Text & form.BlueHex.Text & " " &
            form.RedDec.Text & " " & form.GreenDec.Text & " " & form.BlueDec.Text &
            " swatch " & (form.ColourOutput.BackColor.ToArgb() And &HFFFFFF).ToString("X6")
    End Function

    <Fact>
    Public Sub StartShowsBlackSwatchAndZeros()
        Assert.Equal("", form.ColourOutput.Text)
        Assert.Equal("#000000 0 0 0 swatch 000000", Shown())
    End Sub

    <Fact>
    Public Sub SwatchTakesEachChannelFromItsTwoSliders()
        MoveAllChannels()
        ' Comparing ToArgb values checks only the channel numbers, not how each Color was created.
        Assert.Equal(Color.FromArgb(200, 10, 241).ToArgb(), form.ColourOutput.BackColor.ToArgb())
    End Sub

    <Fact>
    Public Sub HexValueKeepsTwoDigitsAChannel()
        MoveAllChannels()
        ' Green at 0 and 10 is 10, which is padded to two digits as "0A".
        Assert.Equal("C8", form.RedHex.Text)
        Assert.Equal("0A", form.GreenHex.Text)
    End Sub

    <Fact>
    Public Sub DecimalValueIsAHighDigitTimesSixteenPlusBLow()
        MoveAllChannels()
        ' 12 * 16 + 8 = 200.
        Assert.Equal("200", form.RedDec.Text)
    End Sub

    <Fact>
    Public Sub EachSliderRefreshesTheOutputAndMovesOnlyItsOwnDigit()
        Slide(form.SlideRedA, 1)
        ' RedA at 1 with RedB at 0 gives 1 * 16 + 0 = 16, or hex "10".
        Assert.Equal("#100000 16 0 0 swatch 100000", Shown())
        Slide(form.SlideRedB, 2)
        Assert.Equal("#120000 18 0 0 swatch 120000", Shown())
        Slide(form.SlideGreenA, 3)
        Assert.Equal("#123000 18 48 0 swatch 123000", Shown())
        Slide(form.SlideGreenB, 4)
        Assert.Equal("#123400 18 52 0 swatch 123400", Shown())
        Slide(form.SlideBlueA, 5)
        Assert.Equal("#123450 18 52 80 swatch 123450", Shown())
        Slide(form.SlideBlueB, 6)
        ' Blue ends at 5 * 16 + 6 = 86, or hex "56".
        Assert.Equal("#123456 18 52 86 swatch 123456", Shown())
    End Sub

    <Fact>
    Public Sub BothSlidersAtFifteenGiveTheTopOfTheRange()
        For Each slider In {form.SlideRedA, form.SlideRedB, form.SlideGreenA, form.SlideGreenB, form.SlideBlueA, form.SlideBlueB}
            Slide(slider, 15)
        Next
        ' 15 * 16 + 15 = 255 for each channel.
        Assert.Equal("#FFFFFF 255 255 255 swatch FFFFFF", Shown())
    End Sub
End Class
