''' <summary>
''' Fills ds_research_fit_Recup when the form loads; no handler here writes changes back.
''' </summary>
Public Class fm_rs_fitrecup

    Private Sub fm_rs_fitrecup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ds_research_fit_Recup.Fill()
    End Sub

End Class
