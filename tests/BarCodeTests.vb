Imports BibCommons

Public Class BarCodeTests

    ''' <summary>
    ''' A 1 draws a dark bar and a 0 a light one. Each character is 11 digits long, and the stop
    ''' pattern is 13.
    ''' </summary>
    Private Const StartA As String = "11010000100"
    Private Const StartB As String = "11010010000"
    Private Const StopBar As String = "1100011101011"

    <Fact>
    Public Sub EncodesTextBetweenStartAndStopAndTurnsTheImage()
        Dim code As New albevanBarCode With {.font = New Font(FontFamily.GenericSansSerif, 10)}
        code.barCode = "AB1"

        ' The patterns below are "AB1", one 11-digit group per character. That gives 11*4+13 = 57
        ' digits, so the image is 114 pixels high.
        Dim bars As String = StartA & "10100011000" & "10001011000" & "10011100110" & StopBar
        Assert.Equal(bars, code.barCode)
        Assert.Equal(bars.Length * 2, code.vp_ImageRenderBitmap.Height)
        Assert.Equal(code.font.Height * 2, code.vp_ImageRenderBitmap.Width)
        ' Each digit is 2 pixels tall. Row 0 is digit 0, which is 1, so the pixel is black. Row 4
        ' is digit 2, which is 0, so the pixel is white.
        Assert.Equal(Color.Black.ToArgb(), code.vp_ImageRenderBitmap.GetPixel(0, 0).ToArgb())
        Assert.Equal(Color.White.ToArgb(), code.vp_ImageRenderBitmap.GetPixel(0, 4).ToArgb())
    End Sub

    <Fact>
    Public Sub StarStartsWithStartBAndIsDropped()
        Dim code As New albevanBarCode
        ' The leading star picks the StartB pattern and is not encoded itself. With no font
        ' assigned, no bitmap is drawn.
        code.barCode = "*AB"

        Assert.Equal(StartB & "10100011000" & "10001011000" & StopBar, code.barCode)
        Assert.Null(code.vp_ImageRenderBitmap)
    End Sub

    <Fact>
    Public Sub CharacterOutsideTheTableShowsTheMessageAndKeepsTheValue()
        Dim code As New albevanBarCode
        ' Encoding "A" first gives a value that the rejected assignment must keep.
        code.barCode = "A"
        Dim shown As String = Nothing
        ' The answer is registered before the assignment, because the message form blocks that
        ' line until it is closed.
        WhenShown(Of Form)(Sub(box)
                               shown = box.Text
                               box.Close()
                           End Sub)
        code.barCode = "Ab"

        Assert.Equal("Invalid characters", shown)
        Assert.Equal(StartA & "10100011000" & StopBar, code.barCode)
    End Sub

End Class
