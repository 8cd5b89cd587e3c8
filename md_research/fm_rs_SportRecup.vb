''' <summary>
''' Fills ds_research_Sport_Recup when the form loads; no handler here writes changes back.
''' </summary>
Public Class fm_rs_SportRecup

    Private Sub fm_rs_SportRecup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ds_research_Sport_Recup.Fill()
    End Sub

End Class
