''' <summary>
''' Fills ds_ReadingEvents when the form loads and writes its pending changes back with Update when
''' actionSave is clicked.
''' </summary>
Public Class fm_readingEvents

    Private Sub fm_readingEvents_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ds_ReadingEvents.Fill()
    End Sub

    Private Sub actionSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles actionSave.Click
        ds_ReadingEvents.Update()
    End Sub

End Class
