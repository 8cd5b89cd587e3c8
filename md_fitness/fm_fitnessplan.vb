''' <summary>
''' Fills ds_cond_plan when the form loads, and writes it back with Update only from actionSave.
''' </summary>
Public Class fm_fitnessplan

    Private Sub fm_fitnessplan_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ds_cond_plan.Fill()
    End Sub

    Private Sub actionSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles actionSave.Click
        ds_cond_plan.Update()
    End Sub

End Class
