''' <summary>
''' Fills ds_research_Sport_Food when the form loads; no handler here writes changes back.
''' </summary>
Public Class fm_rs_SportFood

    Private Sub fm_rs_SportFood_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ds_research_Sport_Food.Fill()
    End Sub

End Class
