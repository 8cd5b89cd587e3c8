''' <summary>
''' Fills ds_research_fit_drugs when the form loads; no handler here writes changes back.
''' </summary>
Public Class fm_rs_fitdrug

    Private Sub fm_rs_fitdrug_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ds_research_fit_drugs.Fill()
    End Sub

End Class
