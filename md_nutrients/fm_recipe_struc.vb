''' <summary>
''' Fills ds_recipe_struc when the form loads and writes its pending changes back with Update when
''' actionSave is clicked.
''' </summary>
Public Class fm_recipe_struc

    Private Sub fm_recipe_struc_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ds_recipe_struc.Fill()
    End Sub

    Private Sub actionSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles actionSave.Click
        ds_recipe_struc.Update()
    End Sub

End Class
