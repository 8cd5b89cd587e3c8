''' <summary>
''' Fills ds_research_fit_blood when the form loads; no handler here writes changes back.
''' </summary>
Public Class fm_rs_fit_blood

    Private Sub fm_rs_fit_blood_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ds_research_fit_blood.Fill()
    End Sub

End Class
