' Stand-in for DevExpress.XtraReports.UI's bands and controls (the DevExpress report designer's types), which no
' registry here serves: they hold what the designer sets; a control's printed text comes from its "Text" binding.
Namespace XtraReports.UI
    Public Enum XRColumnSortOrder
        Ascending
    End Enum

    Public Enum GroupFooterUnion
        WithLastDetail
    End Enum

    Public Class ExpressionBinding
        Public ReadOnly EventName, PropertyName, Expression As String

        Public Sub New(eventName As String, propertyName As String, expression As String)
            Me.EventName = eventName : Me.PropertyName = propertyName : Me.Expression = expression
        End Sub
    End Class

    Public Class GroupField
        ''' <summary>
        ''' SortOrder is held but never applied here: this stub's report sorts its group fields
        ''' ascending whatever the value, while DevExpress sorts each group by its field's
        ''' SortOrder.
        ''' </summary>
        Public ReadOnly FieldName As String, SortOrder As XRColumnSortOrder

        Public Sub New(fieldName As String, sortOrder As XRColumnSortOrder)
            Me.FieldName = fieldName : Me.SortOrder = sortOrder
        End Sub
    End Class

    Public Class StylePriority
        Public UseBackColor, UseBorderColor, UseBorderDashStyle, UseBorders, UseBorderWidth, UseFont, UseForeColor, UseTextAlignment As Boolean
    End Class

    Public Class XRControl
        Public Name, Text, TextFormatString As String
        Public BackColor, BorderColor, ForeColor As Color
        Public Borders As BorderSide
        Public BorderDashStyle As BorderDashStyle
        Public BorderWidth As Single
        Public CanGrow, Multiline, WordWrap As Boolean
        Public Font As DXFont
        Public LocationFloat As PointFloat
        Public SizeF As SizeF
        Public Padding As PaddingInfo
        Public TextAlignment As TextAlignment
        Public ReadOnly StylePriority As New StylePriority
        Public ReadOnly ExpressionBindings As New List(Of ExpressionBinding)

        ''' <summary>The text printed for a row: the "Text" binding's expression evaluated on the row (NCalc, with
        ''' IIf and FormatString as its own functions) and formatted by TextFormatString; else Text.</summary>
        Friend Function GetText(row As DataRow) As String
            ' Only the Text binding is evaluated, with NCalc rather than DevExpress's criteria
            ' language, and its EventName is ignored; DevExpress also applies bindings to other
            ' properties.
            Dim binding = ExpressionBindings.Find(Function(b) b.PropertyName = "Text")
            If binding Is Nothing OrElse row Is Nothing Then Return Text
            Dim expression As New NCalc.Expression(binding.Expression)
            For Each column As DataColumn In row.Table.Columns
                expression.Parameters(column.ColumnName) = If(row.IsNull(column), Nothing, row(column))
            Next
            expression.Functions("IIf") = Function(args) If(args.Evaluate(0), args.Evaluate(1), args.Evaluate(2))
            expression.Functions("FormatString") = Function(args) String.Format(CStr(args.Evaluate(0)), Enumerable.Range(1, args.Count - 1).Select(Function(i) args.Evaluate(i)).ToArray())
            Return String.Format(If(TextFormatString <> "", TextFormatString, "{0}"), expression.Evaluate())
        End Function
    End Class

    Public Class XRLabel
        Inherits XRControl
    End Class

    Public Class XRLine
        Inherits XRControl
        Public LineWidth As Single
    End Class

    Public Class XRBarCode
        Inherits XRControl
        Public Alignment As TextAlignment
        Public AutoModule, ShowText As Boolean
        Public BarCodeOrientation As XtraPrinting.BarCode.BarCodeOrientation
        Public Symbology As Object
    End Class

    Public Class Band
        Public Name As String
        Public HeightF As Single
        Public ReadOnly Controls As New List(Of XRControl)
    End Class

    Public Class TopMarginBand : Inherits Band : End Class
    Public Class BottomMarginBand : Inherits Band : End Class
    Public Class ReportHeaderBand : Inherits Band : End Class
    Public Class DetailBand : Inherits Band : End Class
    Public Class GroupFooterBand : Inherits Band
        Public GroupUnion As GroupFooterUnion
    End Class
    Public Class ReportFooterBand : Inherits Band : End Class

    Public Class GroupHeaderBand
        Inherits Band
        Public ReadOnly GroupFields As New List(Of GroupField)
    End Class
End Namespace
