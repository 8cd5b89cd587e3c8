''' <summary>
''' Fills ds_question_result when the form loads and writes its pending changes back with Update
''' when actionSave is clicked.
''' </summary>
Public Class fm_studyresults

    Private Sub fm_studyresults_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ds_question_result.Fill()
    End Sub

    Private Sub actionSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles actionSave.Click
        ds_question_result.Update()
    End Sub

End Class
