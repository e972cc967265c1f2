Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Public Class clsCrystalToPDF

    Dim oRpt As ReportDocument = New ReportDocument
    Dim eo As ExportOptions = New ExportOptions
    Dim dfdo As DiskFileDestinationOptions = New DiskFileDestinationOptions

    Public _CrystalReportFilePath As String = ""
    Public _PdfFileDestinationPath As String = ""
    Public _RecSelFormula As String = ""
    Public _dsReportData As System.Data.DataSet

    ''' <summary>
    ''' The report path, PDF destination and data set must be set before calling this.
    ''' </summary>
    Public Sub Create()

        Try
        oRpt.Load(_CrystalReportFilePath)
        oRpt.RecordSelectionFormula = _RecSelFormula
        dfdo.DiskFileName = _PdfFileDestinationPath
        ' Uses the report's own ExportOptions, so the settings below apply to this report's
        ' export.
        eo = oRpt.ExportOptions
        eo.ExportDestinationType = CrystalDecisions.Shared.ExportDestinationType.DiskFile
        eo.ExportFormatType = CrystalDecisions.Shared.ExportFormatType.PortableDocFormat

        ' Assign the report options information to the destination options. 
        eo.DestinationOptions = dfdo

        oRpt.SetDataSource(_dsReportData)
        oRpt.Export()
        Finally
            ' Release the engine job and temp files; the document can be loaded again on the next call.
            oRpt.Close()
        End Try

    End Sub

End Class
