' Stand-in for DevExpress.Drawing and DevExpress.Utils (the DevExpress suite's drawing types), which no registry here serves:
' fonts, margins, paper and points as the report designer sets them, in report units (1/100 inch).
Namespace Drawing
    Public Enum DXFontStyle
        Regular
        Bold
    End Enum

    Public Class DXFont
        Public ReadOnly Name As String, Size As Single, Style As DXFontStyle

        Public Sub New(name As String, size As Single, Optional style As DXFontStyle = DXFontStyle.Regular)
            Me.Name = name : Me.Size = size : Me.Style = style
        End Sub
    End Class

    Public Class DXMargins
        Public ReadOnly Left, Right, Top, Bottom As Single

        Public Sub New(left As Single, right As Single, top As Single, bottom As Single)
            Me.Left = left : Me.Right = right : Me.Top = top : Me.Bottom = bottom
        End Sub
    End Class
End Namespace

Namespace Drawing.Printing
    Public Enum DXPaperKind
        A4 = 9
    End Enum
End Namespace

Namespace Utils
    Public Class PointFloat
        Public ReadOnly X, Y As Single

        Public Sub New(x As Single, y As Single)
            Me.X = x : Me.Y = y
        End Sub
    End Class
End Namespace
