' Stand-in for the UI control library's barcode: draws its text as a QR code (inline SVG) through the QRCoder package.
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports QRCoder

Namespace Telerik.Web.UI.Barcode.Modes

    Public Enum ErrorCorrectionLevel
        L
        M
        Q
        H
    End Enum

    Public Enum CodeMode
        [Byte]
    End Enum

End Namespace

Namespace Telerik.Web.UI.Barcode

    Public Class QRCodeSettings
        Public Property ErrorCorrectionLevel As Modes.ErrorCorrectionLevel = Modes.ErrorCorrectionLevel.M
        Public Property Mode As Modes.CodeMode = Modes.CodeMode.Byte
        Public Property Version As Integer
        Public Property DotSize As Integer = 4
    End Class

End Namespace

Namespace Telerik.Web.UI

    Public Enum BarcodeType
        QRCode = 23
    End Enum

    Public Enum BarcodeOutputType
        SVG_VML
    End Enum

    Public Class RadBarcode
        Inherits WebControl

        Public Property Type As BarcodeType = BarcodeType.QRCode
        Public Property OutputType As BarcodeOutputType
        Public ReadOnly Property QRCodeSettings As New Barcode.QRCodeSettings()

        Public Property Text As String
            Get
                Return If(CStr(ViewState("Text")), "")
            End Get
            Set(value As String)
                ViewState("Text") = value
            End Set
        End Property

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Div)
        End Sub

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            If Text = "" Then Return
            Dim level = CType([Enum].Parse(GetType(QRCodeGenerator.ECCLevel), QRCodeSettings.ErrorCorrectionLevel.ToString()), QRCodeGenerator.ECCLevel)
            ' Type and OutputType are never read, so every barcode here is drawn as an SVG QR
            ' code, whereas Telerik's RadBarcode draws the symbology its Type names.
            Using generator As New QRCodeGenerator(), data = generator.CreateQrCode(Text, level, True, False, QRCodeGenerator.EciMode.Default, If(QRCodeSettings.Version > 0, QRCodeSettings.Version, -1)), code As New SvgQRCode(data)
                writer.Write(code.GetGraphic(QRCodeSettings.DotSize))
            End Using
        End Sub
    End Class

End Namespace
