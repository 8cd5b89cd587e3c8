''' <summary>
''' Fills ds_research_WO_bloodtype when the form loads; no handler here writes changes back.
''' </summary>
Public Class fm_rsrch_woblood

    Private Sub fm_rsrch_woblood_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ds_research_WO_bloodtype.Fill()
    End Sub

End Class
