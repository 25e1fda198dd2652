''' <summary>
''' The MDI child that stays open in the main window; forms whose Menu button closes them return
''' to it.
''' </summary>
Public Class Menu

    Private Sub RaceEvaluationButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RaceEvaluationButton.Click
        For Each ChildForm As Form In MdiParent.MdiChildren
            If ChildForm.FindForm.Name <> "Menu" Then ChildForm.Close()
        Next
        fRaceEvaluation = New RaceEvaluation
        fRaceEvaluation.MdiParent = MdiParent
        fRaceEvaluation.Show()
    End Sub
End Class
