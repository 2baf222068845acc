' Stand-in for the AdvanceSoftware VBBarCode4 barcode control, which no registry serves: the
' members the slip reports set, with GetBarCodeImage drawing the barcode through ZXing.Net.
Imports System.Drawing.Imaging
Imports ZXing

Public Enum BarCodeType
    CODE39 = 8
End Enum

Public Class BarCode
    Public Property _Type As BarCodeType = BarCodeType.CODE39
    Public Property Value As String = String.Empty
    Public Property BarHeight As Single = 40
    Public Property CharSize As Single
    Public Property CheckCharMode As Boolean
    Public Property ShowMessage As Boolean

    ''' <summary>An image of Value as a barcode of _Type.</summary>
    Public Function GetBarCodeImage(ByVal format As ImageFormat) As Image
        Dim writer As New BarcodeWriter() With {.Format = BarcodeFormat.CODE_39}
        writer.Options.Height = CInt(BarHeight)
        writer.Options.PureBarcode = Not ShowMessage
        Return writer.Write(Value)
    End Function
End Class
