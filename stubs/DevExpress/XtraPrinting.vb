' Stand-in for DevExpress.XtraPrinting (the DevExpress suite's printing settings), which no registry here serves:
' borders, alignment, padding and the QR code's settings as the report designer sets them. They are held, not drawn,
' but for the left padding, where a text starts.
Namespace XtraPrinting
    <Flags>
    Public Enum BorderSide
        Left = 1
        Top = 2
        Right = 4
        Bottom = 8
        All = 15
    End Enum

    Public Enum BorderDashStyle
        [Double]
    End Enum

    Public Enum TextAlignment
        MiddleLeft
        MiddleCenter
        MiddleRight
    End Enum

    Public Class PaddingInfo
        Public ReadOnly Left, Right, Top, Bottom As Integer, Dpi As Single

        Public Sub New(left As Integer, right As Integer, top As Integer, bottom As Integer, dpi As Single)
            Me.Left = left : Me.Right = right : Me.Top = top : Me.Bottom = bottom : Me.Dpi = dpi
        End Sub
    End Class
End Namespace

Namespace XtraPrinting.BarCode
    Public Enum BarCodeOrientation
        RotateRight
    End Enum

    Public Enum QRCodeCompactionMode
        [Byte]
    End Enum

    Public Enum QRCodeVersion
        Version1
    End Enum

    Public Class QRCodeGenerator
        Public CompactionMode As QRCodeCompactionMode
        Public Version As QRCodeVersion
    End Class
End Namespace
