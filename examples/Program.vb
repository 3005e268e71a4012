' The library's one short example, in the calling program's place: mono Example.exe <Print|PrintDialog|Preview|Excel|Word|Pdf>
Module Program
    Sub Main(args As String())
        Dim printType = [Enum].Parse(GetType(EvnoTra.EvnoTra.ReportPrint.ReportPrintType), args(0))
        Call New EvnoTra.EvnoTra.ReportPrint().Print(New EvnoTra.RprIsEmri(), printType)
    End Sub
End Module
