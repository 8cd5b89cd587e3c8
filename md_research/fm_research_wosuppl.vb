''' <summary>
''' Fills ds_research_WO_supplement when the form loads; no handler here writes changes back.
''' </summary>
Public Class fm_research_wosuppl

    Private Sub fm_research_wosuppl_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ds_research_WO_supplement.Fill()
    End Sub

End Class
