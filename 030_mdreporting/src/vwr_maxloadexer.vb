''' <summary>
''' Viewer that fills ds_WOmaxLoad, binds it to the ws_maxloadexer1 report and displays that report
''' when loaded.
''' </summary>
Public Class vwr_maxloadexer

    Private Sub vwr_maxloadexer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ds_WOmaxLoad.Fill()
        ws_maxloadexer1.SetDataSource(ds_WOmaxLoad)
        CrystalReportViewer1.ReportSource = ws_maxloadexer1
    End Sub

End Class
