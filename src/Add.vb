''' <summary>
''' Adds the entered amount to the saved total in the application settings, saves the settings and
''' calls Form1.UpdateMoney before closing; Cancel only closes the dialog.
''' </summary>
Public Class Add

    Private Sub OkButton_Click(sender As System.Object, e As System.EventArgs) Handles OkButton.Click
        My.Settings.SavedAmount = My.Settings.SavedAmount + Me.AmountInput.Value
        My.Settings.Save()
        Form1.UpdateMoney()
        Me.Close()
    End Sub

    Private Sub CancelButton_Click(sender As System.Object, e As System.EventArgs) Handles CancelButton.Click
        Me.Close()
    End Sub
End Class
