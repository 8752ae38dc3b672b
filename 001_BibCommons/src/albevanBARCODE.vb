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

    ''' <summary>
    ''' Passed as dwRop to BitBlt; this is the Win32 SRCCOPY code, which copies source pixels
    ''' unchanged.
    ''' </summary>
    Private Const CodeBarCopySrc As Integer = &HCC0020

    Public Enum FlipCodeBar
        Horizontal
        HorizontalInverse
        VerticalRight
        ''' <summary>
        ''' The explicit 4 leaves 3 unassigned, so VerticalRight is 2 and no member has the value 3.
        ''' </summary>
        VerticalLeft = 4
    End Enum

    Public vp_ImageRenderBitmap As Bitmap
    Private _barCodeValue As String
    Private _flipCode As FlipCodeBar
    Private _renderFont As Font

    Public Property font As Font

    Public Property barCode As String

        Set(value As String)

            ' _startRef changes only when the text begins with "*"; otherwise the value from an
            ' earlier assignment is reused.
            If value.StartsWith("*") Then _startRef = "*"

            Me.textWidth = True
            ' Every "*" is dropped, not only the leading and trailing ones, so "*AB*C*" is encoded
            ' as "ABC".
            Dim barBytes As String = value.Replace("*", String.Empty)
            'Prepare barCode into a byte
            Dim albevanBarCode As String = getbarCodeString(Me._barCodes, barBytes)

            'Validate characters
            If String.IsNullOrEmpty(albevanBarCode) Then
                MessageBox.Show(
                "Characters" & Chr(34) & value & Chr(34) & " are not on the list of acceptable characters for Code 128." _
                    & vbNewLine & "Please try another.", "Invalid characters", MessageBoxButtons.OK, MessageBoxIcon.Error)
                ' Invalid text stops here after the modal message, so the getter keeps returning
                ' the previous value.
                Exit Property
            End If


            Dim startBar As String
            If _startRef.Equals("A") Then
                startBar = getbarCodeString(Me._bars, _startRef)
            Else
                startBar = getbarCodeString(Me._bars, _startRef)
            End If
            Dim lastBar As String = getbarCodeString(Me._bars, "S")
            ' The order is fixed: start bar, encoded data, then the stop bar looked up under "S".
            Dim codeBarString As String = startBar & albevanBarCode & lastBar

            'Final Step
            Me._barCodeValue = codeBarString


            ' Without a font the encoded string is still stored, but no image is drawn.
            If font Is Nothing Then
                Exit Property
            Else

                ' This always renders VerticalRight; the _flipCode field is not read here.
                renderImage(codeBarString, font, FlipCodeBar.VerticalRight)

            End If

        End Set
        Get
            Return Me._barCodeValue
        End Get
    End Property
End Class
