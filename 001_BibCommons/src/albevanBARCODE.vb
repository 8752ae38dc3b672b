' Turns text into Code 128 bar patterns and draws them as a bitmap. The constructor fills the
' character table and the start and stop bars. Setting barCode maps each character through
' getbarCodeString, wraps the result in a start bar and the stop bar, and stores the joined string
' of 0s and 1s. When font is already set, the same setter calls renderImage, which paints that
' string into vp_ImageRenderBitmap turned a quarter turn clockwise. So font must be assigned
' before barCode for an image to be made.
Partial Public Class albevanBarCode

    Private Const ClassCode As String = "albevanBARCODE"

    Public Enum CodeBarRenderingFor

        Screen
        LaserPrinter
        InkJetPrinter
        Other

    End Enum

    'gdi32.dll
    Private Declare Function BitBlt Lib "gdi32.dll" (ByVal hDestDC As IntPtr,
                                                    ByVal x As Integer,
                                                    ByVal y As Integer,
                                                    ByVal nWidth As Integer,
                                                    ByVal nHeight As Integer,
                                                    ByVal hSrcDC As IntPtr,
                                                    ByVal xSrc As Integer,
                                                    ByVal ySrc As Integer,
                                                    ByVal dwRop As Integer) As Integer
    Private _rawBarCode As String
    Private _bars As String()
    Private _barCodes As String()
    Private _startRef As String
    Private _zeroFontRef As Integer
    Private _oneFontRef As Integer
    Private _oneFontTotalSpace As Integer
    Private _barCodeLenght As Integer
    Private _barCodeTotalLenght As Integer
    Private textWidth As Boolean

    Private Const CodeBarCopySrc As Integer = &HCC0020

    ''' <summary>
    ''' Orientation passed to renderImage: Horizontal keeps the drawing as is, HorizontalInverse
    ''' turns it 180 degrees, VerticalRight 90 degrees clockwise and VerticalLeft 270. VerticalLeft
    ''' is numbered 4, so the values are 0, 1, 2 and 4.
    ''' </summary>
    Public Enum FlipCodeBar
        Horizontal
        HorizontalInverse
        VerticalRight
        VerticalLeft = 4
    End Enum

    ''' <summary>
    ''' Holds the last image made by renderImage and is replaced on every render. It stays Nothing
    ''' until barCode is set while font is assigned.
    ''' </summary>
    Public vp_ImageRenderBitmap As Bitmap
    Private _barCodeValue As String
    Private _flipCode As FlipCodeBar
    Private _renderFont As Font

    ''' <summary>
    ''' Fills the Code 128 tables: one entry a character of ASCII 32 to 95 (the same in code sets
    ''' A and B), each the character followed by its 11-module pattern, and the start and stop bars.
    ''' </summary>
    Public Sub New()
        ' Sixty-four 11-module patterns in character order; entry i belongs to character code 32 +
        ' i.
        Dim patterns As String() = {
            "11011001100", "11001101100", "11001100110", "10010011000", "10010001100", "10001001100", "10011001000", "10011000100",
            "10001100100", "11001001000", "11001000100", "11000100100", "10110011100", "10011011100", "10011001110", "10111001100",
            "10011101100", "10011100110", "11001110010", "11001011100", "11001001110", "11011100100", "11001110100", "11101101110",
            "11101001100", "11100101100", "11100100110", "11101100100", "11100110100", "11100110010", "11011011000", "11011000110",
            "11000110110", "10100011000", "10001011000", "10001000110", "10110001000", "10001101000", "10001100010", "11010001000",
            "11000101000", "11000100010", "10110111000", "10110001110", "10001101110", "10111011000", "10111000110", "10001110110",
            "11101110110", "11010001110", "11000101110", "11011101000", "11011100010", "11011101110", "11101011000", "11101000110",
            "11100010110", "11101101000", "11101100010", "11100011010", "11101111010", "11001000010", "11110001010", "10100110000"}

        ReDim _barCodes(patterns.Length - 1)
        For i As Integer = 0 To patterns.Length - 1
            ' Each entry starts with its character so getbarCodeString can match on code(0); for
            ' example, index 33 becomes "A" followed by its pattern.
            _barCodes(i) = Chr(32 + i) & patterns(i)
        Next

        'Start A, Start B and Stop
        _bars = {"A11010000100", "*11010010000", "S1100011101011"}
        _startRef = "A"
    End Sub

    ''' <summary>
    ''' The barCode setter only renders when this is not Nothing, and assigning it afterwards draws
    ''' nothing.
    ''' </summary>
    Public Property font As Font

    Public Property barCode As String

        Set(value As String)

            ' Once "*" is chosen it stays for later sets, since nothing here sets it back to "A".
            If value.StartsWith("*") Then _startRef = "*"

            Me.textWidth = True
            ' Every "*" is removed, not only the first, so "*AB*" encodes as "AB".
            Dim barBytes As String = value.Replace("*", String.Empty)
            'Prepare barCode into a byte
            Dim dataBars As String = getbarCodeString(Me._barCodes, barBytes)

            'Validate characters
            If String.IsNullOrEmpty(dataBars) Then
                MessageBox.Show(
                "Characters" & Chr(34) & value & Chr(34) & " are not on the list of acceptable characters for Code 128." _
                    & vbNewLine & "Please try another.", "Invalid characters", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Property
            End If


            Dim startBar As String = getbarCodeString(Me._bars, _startRef)
            Dim lastBar As String = getbarCodeString(Me._bars, "S")
            ' Example: "*A" gives the 11-module Start B pattern, the 11 modules of "A" and the 13
            ' of stop, 35 characters in all.
            Dim codeBarString As String = startBar & dataBars & lastBar

            'Final Step
            Me._barCodeValue = codeBarString


            ' The pattern is already stored, so Get returns it even without a font; only the image
            ' depends on font.
            If font Is Nothing Then
                Exit Property
            Else

                renderImage(codeBarString, font, FlipCodeBar.VerticalRight)

            End If

        End Set
        Get
            Return Me._barCodeValue
        End Get
    End Property

    ''' <summary>
    ''' Joins the pattern of each character of text, looked up in codes by its first character.
    ''' Returns String.Empty when a character has no entry.
    ''' </summary>
    Private Function getbarCodeString(ByVal codes As String(), ByVal text As String) As String
        Dim result As String = String.Empty
        ' Each character's pattern is appended without its leading key character, so "AB" gives 22
        ' characters.
        For Each c As Char In text
            Dim entry As String = Array.Find(codes, Function(code) code(0) = c)
            ' One unmatched character discards everything built so far. Empty text also returns
            ' String.Empty, so the two cases look the same to callers.
            If entry Is Nothing Then Return String.Empty
            result &= entry.Substring(1)
        Next
        Return result
    End Function

    ''' <summary>
    ''' Draws the bar string, 2 pixels a module and 2 font heights high, then turns it for flip.
    ''' </summary>
    Private Sub renderImage(ByVal bars As String, ByVal font As Font, ByVal flip As FlipCodeBar)
        ' Each module is 2 pixels wide, so the 35-module "*A" code is 70 pixels wide and 2 font
        ' heights tall before rotation.
        Dim image As New Bitmap(bars.Length * 2, font.Height * 2)
        Using g As Graphics = Graphics.FromImage(image)
            For i As Integer = 0 To bars.Length - 1
                ' A "1" paints a black 2-pixel column over the full height; any other character
                ' paints white.
                g.FillRectangle(If(bars(i) = "1"c, Brushes.Black, Brushes.White), i * 2, 0, 2, image.Height)
            Next
        End Using

        ' Horizontal has no case and keeps the drawn orientation. The 90 and 270 degree turns swap
        ' width and height, so "*A" becomes 2 font heights wide and 70 pixels tall.
        Select Case flip
            Case FlipCodeBar.HorizontalInverse
                image.RotateFlip(RotateFlipType.Rotate180FlipNone)
            Case FlipCodeBar.VerticalRight
                image.RotateFlip(RotateFlipType.Rotate90FlipNone)
            Case FlipCodeBar.VerticalLeft
                image.RotateFlip(RotateFlipType.Rotate270FlipNone)
        End Select

        vp_ImageRenderBitmap = image
        _renderFont = font
        _flipCode = flip
    End Sub
End Class
