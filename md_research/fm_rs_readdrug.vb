''' <summary>
''' Fills ds_research_read_drug when the form loads; no handler here writes changes back.
''' </summary>
Public Class fm_rs_readdrug

    Private Sub fm_rs_readdrug_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ds_research_read_drug.Fill()
    End Sub

End Class
