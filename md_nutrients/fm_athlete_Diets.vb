''' <summary>
''' Fills ds_athlete_diets when the form loads and writes its pending changes back with Update when
''' actionSave is clicked.
''' </summary>
Public Class fm_athlete_Diets

    Private Sub fm_athlete_Diets_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ds_athlete_diets.Fill()
    End Sub

    Private Sub actionSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles actionSave.Click
        ds_athlete_diets.Update()
    End Sub

End Class
