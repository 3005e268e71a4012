' Sends a DevExpress report to a printer, a print dialog, a preview window, or an Excel, PDF or
' Word export, depending on the chosen output type.
Imports System.Drawing.Printing
Imports System.Windows.Forms
Imports DevExpress.XtraReports.UI

Namespace EvnoTra
Public Class ReportPrint

    Public Enum ReportPrintType

        Print
        PrintDialog
        Preview
        Excel
        Word
        Pdf
    End Enum
    ''' <summary>
    ''' Each output type leads to exactly one call, with Excel exports fixed to the Xlsx format and
    ''' Word exports to the Docx format.
    ''' </summary>
    Public Sub Print(ByVal rpr As XtraReport, ByVal _PrintType As ReportPrintType)
        Try
            Dim Xprt As New ObredexCommon.Obredex.Editors.Exports
            ' The report's display name is passed as the name argument of whichever export call
            ' runs.
            Dim Xname As String = rpr.DisplayName.ToString
            Select Case _PrintType

                Case ReportPrintType.Excel

                    Xprt.Excel(rpr, Xname, ObredexCommon.Obredex.Editors.Exports.ExcelFormat.Xlsx)

                Case ReportPrintType.Pdf

                    Xprt.Pdf(rpr, Xname)

                Case ReportPrintType.Word

                    Xprt.Word(rpr, Xname, ObredexCommon.Obredex.Editors.Exports.WordFormat.Docx)

                Case ReportPrintType.Print

                    rpr.Print("")

                Case ReportPrintType.PrintDialog
                    rpr.PrintDialog()

                Case ReportPrintType.Preview
                    rpr.ShowPreview()

            End Select

        Catch ex As Exception

        End Try
    End Sub

End Class
End Namespace
