''' <summary>
''' Fills ds_research_WO_recup when the form loads; no handler here writes changes back.
''' </summary>
Public Class fm_rsrch_worecup

    Private Sub fm_rsrch_worecup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ds_research_WO_recup.Fill()
    End Sub

End Class
