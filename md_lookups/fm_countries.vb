''' <summary>
''' Editing screen that fills ds_lu_countries on load and saves it back only through actionSave.
''' </summary>
Public Class fm_countries

    Private Sub fm_countries_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ds_lu_countries.Fill()
    End Sub

    Private Sub actionSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles actionSave.Click
        ds_lu_countries.Update()
    End Sub

End Class
