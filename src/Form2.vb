''' <summary>
''' Fills the three labels from the shared settings when the form loads: the item name, its cost,
''' and either "Objectif atteint." once savings reach the cost, or the euros still missing. Closing
''' just closes the form.
''' </summary>
Public Class Form2

    Private Sub Form2_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ItemLabel.Text = "Objet : " & ItemStore.GetInstance().ItemName
        CostLabel.Text = "Coût : " & ItemStore.GetInstance().Cost
        If ItemStore.GetInstance().SavedAmount >= ItemStore.GetInstance().Cost Then
            RemainingLabel.Text = "Objectif atteint."
        Else
            RemainingLabel.Text = "Il vous manque : " & ItemStore.GetInstance().Cost - ItemStore.GetInstance().SavedAmount & "€"
        End If
    End Sub

    Private Sub CloseButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        Me.Close()
    End Sub
End Class
