''' <summary>
''' Shows a colour built from six sliders, two per channel, where the A slider gives the high hex
''' digit and the B slider the low one. Every scroll handler and the form load call ProcessValues,
''' which passes all six positions to three writers: decimal labels, hex labels and the colour
''' swatch. Nothing is stored between calls.
''' </summary>
Public Class Form1
    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click

    End Sub

    ''' <summary>
    ''' Each slider's Scroll handler refreshes every output, not just its own channel.
    ''' </summary>
    Private Sub SlideRedA_Scroll(sender As Object, e As EventArgs) Handles SlideRedA.Scroll
        ProcessValues()
    End Sub
    ''' <summary>
    ''' Reads all six sliders each time, so the three outputs always agree.
    ''' </summary>
    Sub ProcessValues()
        Dim valueRedA As Integer = SlideRedA.Value
        Dim valueRedB As Integer = SlideRedB.Value

        Dim valueGreenA As Integer = SlideGreenA.Value
        Dim valueGreenB As Integer = SlideGreenB.Value

        Dim valueBlueA As Integer = SlideBlueA.Value
        Dim valueBlueB As Integer = SlideBlueB.Value
        MakeDecValues(valueRedA, valueRedB, valueGreenA, valueGreenB, valueBlueA, valueBlueB)
        MakeHexValues(valueRedA, valueRedB, valueGreenA, valueGreenB, valueBlueA, valueBlueB)
        MakeColourBox(valueRedA, valueRedB, valueGreenA, valueGreenB, valueBlueA, valueBlueB)
    End Sub
    Private Sub MakeColourBox(ByVal valueRedA As Integer, ByVal valueRedB As Integer, ByVal valueGreenA As Integer, ByVal valueGreenB As Integer, ByVal valueBlueA As Integer, ByVal valueBlueB As Integer)
        ' The channel value is A*16+B. For example, A=10 and B=3 gives 163.
        Dim valueCalcRed As Long = valueRedA * 16 + valueRedB
        Dim valueCalcGreen As Long = valueGreenA * 16 + valueGreenB
        Dim valueCalcBlue As Long = valueBlueA * 16 + valueBlueB
        ' Color.FromArgb throws if a component falls outside 0 to 255, so slider ranges must keep
        ' A*16+B in that span.
        ColourOutput.BackColor = Color.FromArgb(valueCalcRed, valueCalcGreen, valueCalcBlue)
    End Sub
    Private Sub MakeHexValues(ByVal valueRedA As Integer, ByVal valueRedB As Integer, ByVal valueGreenA As Integer, ByVal valueGreenB As Integer, ByVal valueBlueA As Integer, ByVal valueBlueB As Integer)
        ' PadLeft keeps two digits, so 5 becomes "05" while 163 stays "A3".
        Dim valueCalcRed As String = Hex(valueRedA * 16 + valueRedB).PadLeft(2, "0"c)
        Dim valueCalcGreen As String = Hex(valueGreenA * 16 + valueGreenB).PadLeft(2, "0"c)
        Dim valueCalcBlue As String = Hex(valueBlueA * 16 + valueBlueB).PadLeft(2, "0"c)
        RedHex.Text = valueCalcRed
        GreenHex.Text = valueCalcGreen
        BlueHex.Text = valueCalcBlue
    End Sub

    ''' <summary>
    ''' With Object parameters, the arithmetic is resolved at run time, and each sum is converted to
    ''' text when assigned.
    ''' </summary>
    Private Sub MakeDecValues(ByVal valueRedA As Object, ByVal valueRedB As Object, ByVal valueGreenA As Object, ByVal valueGreenB As Object, ByVal valueBlueA As Object, ByVal valueBlueB As Object)
        Dim valueCalcRed = valueRedA * 16 + valueRedB
        RedDec.Text = valueCalcRed
        Dim valueCalcGreen = valueGreenA * 16 + valueGreenB
        GreenDec.Text = valueCalcGreen
        Dim valueCalcBlue = valueBlueA * 16 + valueBlueB
        BlueDec.Text = valueCalcBlue
    End Sub

    Private Sub SlideRedB_Scroll(sender As Object, e As EventArgs) Handles SlideRedB.Scroll
        ProcessValues()
    End Sub

    Private Sub SlideGreenA_Scroll(sender As Object, e As EventArgs) Handles SlideGreenA.Scroll
        ProcessValues()
    End Sub

    Private Sub SlideGreenB_Scroll(sender As Object, e As EventArgs) Handles SlideGreenB.Scroll
        ProcessValues()
    End Sub

    Private Sub SlideBlueA_Scroll(sender As Object, e As EventArgs) Handles SlideBlueA.Scroll
        ProcessValues()
    End Sub

    Private Sub SlideBlueB_Scroll(sender As Object, e As EventArgs) Handles SlideBlueB.Scroll
        ProcessValues()
    End Sub

    ''' <summary>
    ''' Fills labels and swatch from the starting slider positions before any scroll.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ColourOutput.Text = ""
        ProcessValues()
    End Sub
End Class
