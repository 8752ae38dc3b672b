''' <summary>
''' Usage: BibCommonsExample TEXT OUT.png. Prints the bar string of TEXT and saves its barcode.
''' </summary>
Module Program

    Sub Main(ByVal args As String())
        Dim barCode As New BibCommons.albevanBarCode
        barCode.font = New Font(FontFamily.GenericSansSerif, 12)
        barCode.barCode = args(0)
        If barCode.barCode Is Nothing Then Return

        Console.WriteLine(barCode.barCode)
        barCode.vp_ImageRenderBitmap.Save(args(1), Imaging.ImageFormat.Png)
    End Sub

End Module
