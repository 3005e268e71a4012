' Replacement for the maker's ObredexCommon library, which can't be had here: the report exports that ReportPrint calls.
' Each writes the report to <name>.<extension> in the working directory through the report's own export.
Namespace Obredex.Editors
    Public Class Exports
        Public Enum ExcelFormat
            Xlsx
        End Enum

        Public Enum WordFormat
            Docx
        End Enum

        Public Sub Excel(report As XtraReport, name As String, format As ExcelFormat)
            report.ExportToXlsx(name & ".xlsx")
        End Sub

        Public Sub Pdf(report As XtraReport, name As String)
            report.ExportToPdf(name & ".pdf")
        End Sub

        Public Sub Word(report As XtraReport, name As String, format As WordFormat)
            report.ExportToDocx(name & ".docx")
        End Sub
    End Class
End Namespace
