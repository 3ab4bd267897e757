' A stand-in for Spire.Barcode, which is not served here, with only the members this program
' calls (Item, PurchaseInvoice, BarcodeSetting and the files that import its namespaces).
' Written from those callers. BarCodeControl draws its barcode itself: the encoding is handed to
' ZXing.Net; for a type ZXing cannot encode, or data it refuses, only the texts are drawn.
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms

Namespace Spire.Barcode

    ' The type names the program stores in barcodesetting.Barcode_Type and turns back into this
    ' enum with Enum.Parse, spelled as the program spells them.
    Public Enum BarCodeType
        Codabar = 0
        Code128 = 1
        Code11 = 2
        Code25 = 3
        Interleaved25 = 4
        Code39 = 5
        Code39Extended = 6
        Code93 = 7
        Code93Extended = 8
        EAN8 = 9
        EAN13 = 10
        EAN128 = 11
        EAN14 = 12
        SCC14 = 13
        SSCC18 = 14
        ITF14 = 15
        ITF6 = 16
        UPCA = 17
        UPCE = 18
        PostNet = 19
        Planet = 20
        MSI = 21
        DataMatrix = 22
        QRCode = 23
        Pdf417 = 24
        Pdf417Macro = 25
        RSS14 = 26
        RSS14Truncated = 27
        RSSLimited = 28
        RSSExpanded = 29
        USPS = 30
        SwissPostParcel = 31
        PZN = 32
        OPC = 33
        DeutschePostIdentcode = 34
        DeutschePostLeitcode = 35
        RoyalMail4State = 36
        SingaporePost4State = 37
    End Enum

    ''' <summary>
    ''' This stub holds only ForceEnable. Spire's CheckSumMode also offers Auto and ForceDisable.
    ''' </summary>
    Public Enum CheckSumMode
        ForceEnable = 1
    End Enum

    Public NotInheritable Class BarcodeSettings
        ''' <summary>
        ''' This stub cannot be instantiated. Spire's BarcodeSettings is a public class you can
        ''' construct, and it holds a barcode's settings for its generator.
        ''' </summary>
        Private Sub New()
        End Sub

        ' Applies the barcode maker's own key to its library; this stand-in has nothing to unlock,
        ' so the key is accepted and nothing else happens.
        Public Shared Sub ApplyKey(key As String)
        End Sub
    End Class

End Namespace

Namespace Spire.Barcode.Forms

    Public Class BarCodeControl
        Inherits Control

        Private _data As String = ""
        Private _data2D As String = ""
        Private _type As BarCodeType = BarCodeType.Code128
        Private _useChecksum As CheckSumMode = CheckSumMode.ForceEnable
        Private _borderWidth As Single = 0.5F
        Private _dpiX As Single = 96.0F
        Private _dpiY As Single = 96.0F
        Private _imageHeight As Single
        Private _imageWidth As Single
        Private _rotate As Single
        Private _supSpace As Single
        Private _wideNarrowRatio As Single = 3.0F
        Private _x As Single = 0.5F
        Private _y As Single
        Private _xyRatio As Single
        Private _barHeight As Single = 15.0F
        Private _showTextOnBottom As Boolean = True
        Private _showTopText As Boolean
        Private _showCheckSumChar As Boolean
        Private _hasBorder As Boolean
        Private _borderDashStyle As DashStyle = DashStyle.Solid
        Private _textFont As Font = New Font("Arial", 8.0F)
        Private _topTextFont As Font = New Font("Arial", 8.0F)
        Private _topText As String = ""
        Private _topTextAligment As StringAlignment = StringAlignment.Near
        Private _topTextColor As Color = Color.Black
        Private _unit As GraphicsUnit = GraphicsUnit.Millimeter

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or
                     ControlStyles.ResizeRedraw Or ControlStyles.UserPaint, True)
            BackColor = Color.White
            ForeColor = Color.Black
        End Sub

        ' Every property stores its value and repaints the control.
        Private Sub Assign(Of T)(ByRef field As T, value As T)
            field = value
            Invalidate()
        End Sub

        Public Property Data As String
            Get
                Return _data
            End Get
            Set(value As String)
                Assign(_data, value)
            End Set
        End Property

        Public Property Data2D As String
            Get
                Return _data2D
            End Get
            Set(value As String)
                Assign(_data2D, value)
            End Set
        End Property

        Public Property Type As BarCodeType
            Get
                Return _type
            End Get
            Set(value As BarCodeType)
                Assign(_type, value)
            End Set
        End Property

        Public Property UseChecksum As CheckSumMode
            Get
                Return _useChecksum
            End Get
            Set(value As CheckSumMode)
                Assign(_useChecksum, value)
            End Set
        End Property

        Public Property BorderWidth As Single
            Get
                Return _borderWidth
            End Get
            Set(value As Single)
                Assign(_borderWidth, value)
            End Set
        End Property

        Public Property DpiX As Single
            Get
                Return _dpiX
            End Get
            Set(value As Single)
                Assign(_dpiX, value)
            End Set
        End Property

        Public Property DpiY As Single
            Get
                Return _dpiY
            End Get
            Set(value As Single)
                Assign(_dpiY, value)
            End Set
        End Property

        Public Property ImageHeight As Single
            Get
                Return _imageHeight
            End Get
            Set(value As Single)
                Assign(_imageHeight, value)
            End Set
        End Property

        Public Property ImageWidth As Single
            Get
                Return _imageWidth
            End Get
            Set(value As Single)
                Assign(_imageWidth, value)
            End Set
        End Property

        Public Property Rotate As Single
            Get
                Return _rotate
            End Get
            Set(value As Single)
                Assign(_rotate, value)
            End Set
        End Property

        Public Property SupSpace As Single
            Get
                Return _supSpace
            End Get
            Set(value As Single)
                Assign(_supSpace, value)
            End Set
        End Property

        Public Property WideNarrowRatio As Single
            Get
                Return _wideNarrowRatio
            End Get
            Set(value As Single)
                Assign(_wideNarrowRatio, value)
            End Set
        End Property

        ' Width of the narrowest bar (one module), in Unit.
        Public Property X As Single
            Get
                Return _x
            End Get
            Set(value As Single)
                Assign(_x, value)
            End Set
        End Property

        Public Property Y As Single
            Get
                Return _y
            End Get
            Set(value As Single)
                Assign(_y, value)
            End Set
        End Property

        Public Property XYRatio As Single
            Get
                Return _xyRatio
            End Get
            Set(value As Single)
                Assign(_xyRatio, value)
            End Set
        End Property

        ' Height of the bars, in Unit.
        Public Property BarHeight As Single
            Get
                Return _barHeight
            End Get
            Set(value As Single)
                Assign(_barHeight, value)
            End Set
        End Property

        Public Property ShowTextOnBottom As Boolean
            Get
                Return _showTextOnBottom
            End Get
            Set(value As Boolean)
                Assign(_showTextOnBottom, value)
            End Set
        End Property

        Public Property ShowTopText As Boolean
            Get
                Return _showTopText
            End Get
            Set(value As Boolean)
                Assign(_showTopText, value)
            End Set
        End Property

        Public Property ShowCheckSumChar As Boolean
            Get
                Return _showCheckSumChar
            End Get
            Set(value As Boolean)
                Assign(_showCheckSumChar, value)
            End Set
        End Property

        Public Property HasBorder As Boolean
            Get
                Return _hasBorder
            End Get
            Set(value As Boolean)
                Assign(_hasBorder, value)
            End Set
        End Property

        Public Property BorderDashStyle As DashStyle
            Get
                Return _borderDashStyle
            End Get
            Set(value As DashStyle)
                Assign(_borderDashStyle, value)
            End Set
        End Property

        Public Property TextFont As Font
            Get
                Return _textFont
            End Get
            Set(value As Font)
                Assign(_textFont, value)
            End Set
        End Property

        Public Property TopTextFont As Font
            Get
                Return _topTextFont
            End Get
            Set(value As Font)
                Assign(_topTextFont, value)
            End Set
        End Property

        Public Property TopText As String
            Get
                Return _topText
            End Get
            Set(value As String)
                Assign(_topText, value)
            End Set
        End Property

        Public Property TopTextAligment As StringAlignment
            Get
                Return _topTextAligment
            End Get
            Set(value As StringAlignment)
                Assign(_topTextAligment, value)
            End Set
        End Property

        Public Property TopTextColor As Color
            Get
                Return _topTextColor
            End Get
            Set(value As Color)
                Assign(_topTextColor, value)
            End Set
        End Property

        Public Property Unit As GraphicsUnit
            Get
                Return _unit
            End Get
            Set(value As GraphicsUnit)
                Assign(_unit, value)
            End Set
        End Property

        ' The ZXing format for a type, or Nothing where ZXing has no writer for it.
        Private Shared Function ZXingFormat(t As BarCodeType) As ZXing.BarcodeFormat?
            Select Case t
                Case BarCodeType.Codabar : Return ZXing.BarcodeFormat.CODABAR
                Case BarCodeType.Code128, BarCodeType.EAN128 : Return ZXing.BarcodeFormat.CODE_128
                Case BarCodeType.Code39, BarCodeType.Code39Extended : Return ZXing.BarcodeFormat.CODE_39
                Case BarCodeType.Code93, BarCodeType.Code93Extended : Return ZXing.BarcodeFormat.CODE_93
                Case BarCodeType.EAN8 : Return ZXing.BarcodeFormat.EAN_8
                Case BarCodeType.EAN13 : Return ZXing.BarcodeFormat.EAN_13
                Case BarCodeType.UPCA : Return ZXing.BarcodeFormat.UPC_A
                Case BarCodeType.UPCE : Return ZXing.BarcodeFormat.UPC_E
                Case BarCodeType.Interleaved25, BarCodeType.ITF14 : Return ZXing.BarcodeFormat.ITF
                Case BarCodeType.MSI : Return ZXing.BarcodeFormat.MSI
                Case BarCodeType.QRCode : Return ZXing.BarcodeFormat.QR_CODE
                Case BarCodeType.DataMatrix : Return ZXing.BarcodeFormat.DATA_MATRIX
                Case BarCodeType.Pdf417, BarCodeType.Pdf417Macro : Return ZXing.BarcodeFormat.PDF_417
                ' Code11, Code25, EAN14, SCC14, SSCC18, ITF6, PostNet, Planet, the RSS types,
                ' USPS, SwissPostParcel, PZN, OPC and the four postal-code types all land here.
                ' For these the control shows only text, whereas Spire draws a symbol for every
                ' type in its enum.
                Case Else : Return Nothing
            End Select
        End Function

        Private Shared Function Is2D(t As BarCodeType) As Boolean
            Return t = BarCodeType.QRCode OrElse t = BarCodeType.DataMatrix OrElse
                   t = BarCodeType.Pdf417 OrElse t = BarCodeType.Pdf417Macro
        End Function

        ' The modules of the symbol (no quiet zone), or Nothing when it cannot be encoded.
        Private Function Encode() As ZXing.Common.BitMatrix
            Dim format = ZXingFormat(_type)
            Dim text = If(Is2D(_type), If(String.IsNullOrEmpty(_data2D), _data, _data2D), _data)
            If format Is Nothing OrElse String.IsNullOrEmpty(text) Then Return Nothing
            Dim hints As New Dictionary(Of ZXing.EncodeHintType, Object)
            hints(ZXing.EncodeHintType.MARGIN) = 0
            If _type = BarCodeType.EAN128 Then hints(ZXing.EncodeHintType.GS1_FORMAT) = True
            Try
                Return New ZXing.MultiFormatWriter().encode(text, format.Value, 0, 0, hints)
            Catch ex As Exception
                Return Nothing
            End Try
        End Function

        ' Pixels per Unit at the given resolution.
        Private Function PixelsPerUnit(dpi As Single) As Single
            Select Case _unit
                Case GraphicsUnit.Millimeter : Return dpi / 25.4F
                Case GraphicsUnit.Inch : Return dpi
                Case GraphicsUnit.Point : Return dpi / 72.0F
                Case GraphicsUnit.Document : Return dpi / 300.0F
                Case Else : Return 1.0F
            End Select
        End Function

        ''' <summary>
        ''' Painting never reads Rotate, ImageWidth, ImageHeight, SupSpace, WideNarrowRatio, Y,
        ''' XYRatio, UseChecksum or ShowCheckSumChar. Setting them only repaints the same picture,
        ''' whereas Spire uses them in the barcode it draws. No checksum is added beyond what
        ''' ZXing's writer itself encodes.
        ''' </summary>
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g = e.Graphics
            Dim dx = If(_dpiX > 0, _dpiX, g.DpiX)
            Dim dy = If(_dpiY > 0, _dpiY, g.DpiY)
            Dim moduleW = Math.Max(1.0F, _x * PixelsPerUnit(dx))
            Dim borderPx = If(_hasBorder, Math.Max(1.0F, _borderWidth * PixelsPerUnit(dx)), 0.0F)
            Dim margin = borderPx + 2.0F
            Dim top = margin
            Dim inner As New RectangleF(margin, 0, Math.Max(1.0F, Width - 2 * margin), 0)

            If _showTopText AndAlso Not String.IsNullOrEmpty(_topText) Then
                Dim h = g.MeasureString(_topText, _topTextFont).Height
                Using sf As New StringFormat() With {.Alignment = _topTextAligment}
                    Using b As New SolidBrush(_topTextColor)
                        g.DrawString(_topText, _topTextFont, b, New RectangleF(inner.X, top, inner.Width, h), sf)
                    End Using
                End Using
                top += h
            End If

            Dim matrix = Encode()
            If matrix IsNot Nothing Then
                Dim twoD = Is2D(_type)
                Dim rowH = If(twoD, moduleW * dy / dx, Math.Max(1.0F, _barHeight * PixelsPerUnit(dy)))
                Dim rows = If(twoD, matrix.Height, 1)
                Dim left = Math.Max(margin, (Width - matrix.Width * moduleW) / 2)
                Using b As New SolidBrush(ForeColor)
                    For r = 0 To rows - 1
                        For c = 0 To matrix.Width - 1
                            If matrix(c, r) Then g.FillRectangle(b, left + c * moduleW, top + r * rowH, moduleW, rowH)
                        Next
                    Next
                End Using
                top += rows * rowH + 2
            End If

            If _showTextOnBottom AndAlso Not String.IsNullOrEmpty(_data) Then
                Dim h = g.MeasureString(_data, _textFont).Height
                Using sf As New StringFormat() With {.Alignment = StringAlignment.Center}
                    Using b As New SolidBrush(ForeColor)
                        g.DrawString(_data, _textFont, b, New RectangleF(inner.X, top, inner.Width, h), sf)
                    End Using
                End Using
            End If

            If _hasBorder Then
                Using p As New Pen(ForeColor, borderPx) With {.DashStyle = _borderDashStyle}
                    g.DrawRectangle(p, borderPx / 2, borderPx / 2, Width - borderPx, Height - borderPx)
                End Using
            End If
        End Sub

    End Class

End Namespace
