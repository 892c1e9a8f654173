''' <summary>
''' Tracks one savings goal (a name and a cost) and the amount saved toward it. All values live in
''' the single ItemStore instance from GetInstance and are persisted with Save. On load the stored
''' values fill the inputs, and the progress panel appears only once a goal name exists. Saving
''' writes the inputs back, then UpdateMoney refreshes the labels and progress bar and announces
''' when the goal is met. Reset clears the store and ends the program.
''' </summary>
Public Class Form1
    Sub New()

        ' Cette méthode est appelée par le concepteur Windows Form.
        InitializeComponent()

        ' Ajoutez du code d'initialisation après l'appel InitializeComponent().

    End Sub
    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' An empty stored name means no goal has been saved yet, so the panel stays hidden until
        ' SaveButton stores one.
        If ItemStore.GetInstance().ItemName = String.Empty Then
            ItemPanel.Hide()
        Else
            ItemPanel.Show()
        End If
        UpdateMoney()
        NameTextBox.Text = ItemStore.GetInstance().ItemName
        ' Maximum is raised before Value is assigned so that large stored amounts can be accepted.
        CostInput.Maximum = 9999999999D
        CostInput.Value = ItemStore.GetInstance().Cost
        SavedInput.Maximum = 9999999999D
        SavedInput.Value = ItemStore.GetInstance().SavedAmount
    End Sub

    Private Sub SaveButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveButton.Click
        ' A goal is only stored when it has both a name and a non-zero cost, which also keeps Cost
        ' from being zero in UpdateMoney.
        If Not (NameTextBox.Text = String.Empty) And Not (CostInput.Value = 0) Then
            ItemStore.GetInstance().ItemName = NameTextBox.Text
            ItemStore.GetInstance().Cost = CostInput.Value
            ItemStore.GetInstance().SavedAmount = SavedInput.Value
            ItemStore.GetInstance().Save()
            UpdateMoney()
            ItemPanel.Show()
        Else
            MsgBox("Veuillez indiquer un objet original.", MsgBoxStyle.Exclamation, "Objet invalide")
        End If
    End Sub

    Private Sub ExitButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExitButton.Click
        ' With no saved goal there is no panel to return to, so the program ends.
        If ItemStore.GetInstance().ItemName = String.Empty Then
            End
        Else
            ItemPanel.Show()
        End If
    End Sub

    Private Sub CloseButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        ' Closing the panel drops any unsaved edit to the saved amount by restoring the stored
        ' value.
        SavedInput.Value = ItemStore.GetInstance().SavedAmount
        ItemPanel.Hide()
    End Sub

    Private Sub ResetButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ResetButton.Click
        If MsgBox("Êtes-vous sûr de vouloir réinitialiser ce programme ?" & vbNewLine & "Toutes vos données seront perdues.", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Réinitialisation") = MsgBoxResult.Yes Then
            ItemStore.GetInstance().Reset()
            End
        End If
    End Sub

    Private Sub AddButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AddButton.Click
        My.Forms.Add.Show()
    End Sub

    Sub UpdateMoney()
        ActionGroup.Text = "Objet : " & ItemStore.GetInstance().ItemName
        CostLabel.Text = "Coût : " & ItemStore.GetInstance().Cost
        SavedLabel.Text = "Somme actuelle : " & ItemStore.GetInstance().SavedAmount
        Try
            ' The percentage is truncated, so 30 saved of 120 gives 25. A zero cost or a result
            ' outside the bar's range makes this fail, and the Catch keeps the previous display.
            ProgressIndicator.Value = Math.Truncate(ItemStore.GetInstance().SavedAmount / ItemStore.GetInstance().Cost * 100)
            PercentLabel.Text = Math.Truncate(ItemStore.GetInstance().SavedAmount / ItemStore.GetInstance().Cost * 100) & " % objectifs atteints"
        Catch ex As Exception

        End Try
        ' These branches pin the bar at 100 when savings meet or exceed the cost, including the
        ' over-100 case the Try above cannot show. The zero-cost check keeps an empty goal from
        ' counting as reached.
        If ItemStore.GetInstance().Cost = ItemStore.GetInstance().SavedAmount And Not (ItemStore.GetInstance().Cost = 0) Then
            MsgBox("Vous avez suffisemment d'argent pour acheter :" & vbNewLine & ItemStore.GetInstance().ItemName, MsgBoxStyle.Exclamation)
            ProgressIndicator.Value = 100
            PercentLabel.Text = "Objectif atteint."
        ElseIf ItemStore.GetInstance().SavedAmount > ItemStore.GetInstance().Cost Then
            MsgBox("Vous avez suffisemment d'argent pour acheter :" & vbNewLine & ItemStore.GetInstance().ItemName & " et il vous reste " & ItemStore.GetInstance().SavedAmount - ItemStore.GetInstance().Cost & "€.", MsgBoxStyle.Exclamation)
            ProgressIndicator.Value = 100
            PercentLabel.Text = "Objectif atteint."
        End If
    End Sub

    Private Sub ViewButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ViewButton.Click
        My.Forms.Form2.Show()
    End Sub


End Class
