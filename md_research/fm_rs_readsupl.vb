''' <summary>
''' Fills ds_research_read_supl when the form loads; no handler here writes changes back.
''' </summary>
Public Class fm_rs_readsupl

    Private Sub fm_rs_readsupl_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ds_research_read_supl.Fill()
    End Sub

End Class
