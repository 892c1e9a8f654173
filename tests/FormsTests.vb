<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Each test drives the program's own forms as My.Forms creates them, with the stored item set first.
Public Class FormsTests
    Implements IDisposable

    ''' <summary>
    ''' Each test starts from an empty item, with a blank name and zero cost and savings. Tests run
    ''' one at a time because they all share this single settings object.
    ''' </summary>
    Public Sub New()
        Store(String.Empty, 0, 0)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' ToList copies the open forms first because disposing a form removes it from
        ' Application.OpenForms. Without the copy, the collection would change while being
        ' enumerated.
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
    End Sub

    Private Shared Sub Store(ByVal name As String, ByVal cost As Decimal, ByVal saved As Decimal)
        ItemStore.GetInstance().ItemName = name
        ItemStore.GetInstance().Cost = cost
        ItemStore.GetInstance().SavedAmount = saved
    End Sub

    ' The program's forms, as My.Forms makes them.
    Private Shared ReadOnly Property Forms() As Global.MySavings.My.MyProject.MyForms
        Get
            ' My.Forms keeps one default instance per form type. It creates a new instance on
            ' first access, and again after the previous one was disposed.
            Return Global.MySavings.My.MyProject.Forms
        End Get
    End Property

    Private Shared Function ShownForm1() As Form1
        Dim main = Forms.Form1
        ' Show raises Form1's Load, so labels read from the store are filled before any assertion.
        main.Show()
        Return main
    End Function

    ' Fills the item entry with Velo, 200 and 50 saved, then clicks «Valider».
    Private Shared Sub DefineVelo(ByVal main As Form1)
        main.NameTextBox.Text = "Velo"
        main.CostInput.Value = 200
        main.SavedInput.Value = 50
        main.SaveButton.PerformClick()
    End Sub

    ' Runs the action, answers the message box it opens and returns the box's texts.
    Private Shared Function Answer(ByVal result As DialogResult, ByVal action As Action) As String
        ' Stays Nothing if no modal form turns up before the action returns.
        Dim text As String = Nothing
        ' A message box runs its own message loop, so this UI-thread timer still ticks while
        ' action() is blocked inside the box and can answer it.
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                ' Ticks that find no modal form yet just wait for the next 50 ms tick.
                Dim box = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal)
                If box Is Nothing Then Return
                timer.Stop()
                ' Joins every non-public string field of the box, in reflection order, so callers
                ' test with Contains rather than an exact text.
                text = String.Join(" ", From field In box.GetType().GetFields(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
                                        Where field.FieldType Is GetType(String) Select CStr(field.GetValue(box)))
                ' Setting DialogResult closes the box, which lets action() return.
                box.DialogResult = result
            End Sub
        timer.Start()
        action()
        timer.Dispose()
        Return text
    End Function

    <Fact>
    Public Sub StartShowsTheEntryWithoutItemAndThePanelWithOne()
        Dim main = ShownForm1()
        Assert.False(main.ItemPanel.Visible)
        Assert.True(main.ItemGroup.Visible)
        ' Disposing lets the next Forms.Form1 access build a fresh form whose Load reads the newly
        ' stored item.
        main.Dispose()

        Store("Velo", 200, 50)
        main = ShownForm1()
        Assert.True(main.ItemPanel.Visible)
        Assert.Equal("Objet : Velo", main.ActionGroup.Text)
        Assert.Equal("Coût : 200", main.CostLabel.Text)
        Assert.Equal("Somme actuelle : 50", main.SavedLabel.Text)
        ' 50 saved out of 200 is 25 %.
        Assert.Equal(25, main.ProgressIndicator.Value)
        Assert.Equal("25 % objectifs atteints", main.PercentLabel.Text)
    End Sub

    <Fact>
    Public Sub ValiderStoresTheItemAndShowsIt()
        Dim main = ShownForm1()
        DefineVelo(main)

        ' Valider writes the entry straight into the shared settings.
        Assert.Equal("Velo", ItemStore.GetInstance().ItemName)
        Assert.Equal(200D, ItemStore.GetInstance().Cost)
        Assert.Equal(50D, ItemStore.GetInstance().SavedAmount)
        Assert.True(main.ItemPanel.Visible)
        Assert.Equal("Objet : Velo", main.ActionGroup.Text)
        Assert.Equal("25 % objectifs atteints", main.PercentLabel.Text)
    End Sub

    <Fact>
    Public Sub ValiderRefusesAnEmptyNameOrAZeroCost()
        Dim main = ShownForm1()
        main.CostInput.Value = 200
        Assert.Contains("Veuillez indiquer un objet original.", Answer(DialogResult.OK, AddressOf main.SaveButton.PerformClick))

        main.NameTextBox.Text = "Velo"
        main.CostInput.Value = 0
        Assert.Contains("Veuillez indiquer un objet original.", Answer(DialogResult.OK, AddressOf main.SaveButton.PerformClick))

        ' Both refusals left the store as the constructor set it.
        Assert.Equal(String.Empty, ItemStore.GetInstance().ItemName)
        Assert.Equal(0D, ItemStore.GetInstance().Cost)
        Assert.False(main.ItemPanel.Visible)
    End Sub

    <Fact>
    Public Sub GoalReachedIsAnnouncedWithWhatIsLeftOver()
        ' Saving 150 and then adding 80 gives 230, which is 30 over the cost of 200; the message
        ' reports those 30 as left over.
        Store("Velo", 200, 150)
        Dim main = ShownForm1()
        main.AddButton.PerformClick()
        Dim add = Forms.Add
        add.AmountInput.Value = 80
        Assert.Contains("il vous reste 30€.", Answer(DialogResult.OK, AddressOf add.OkButton.PerformClick))
        Assert.Equal(100, main.ProgressIndicator.Value)
        Assert.Equal("Objectif atteint.", main.PercentLabel.Text)

        main.CloseButton.PerformClick()
        ' Savings exactly equal to the cost leave nothing over, so the leftover phrase must be
        ' absent.
        main.SavedInput.Value = 200
        Dim message = Answer(DialogResult.OK, AddressOf main.SaveButton.PerformClick)
        Assert.Contains("Vous avez suffisemment d'argent pour acheter :", message)
        Assert.DoesNotContain("il vous reste", message)
        Assert.Equal("Objectif atteint.", main.PercentLabel.Text)
    End Sub

    <Fact>
    Public Sub AjouterAddsTheAmountOnContinueAndNothingOnCancel()
        Store("Velo", 200, 50)
        Dim main = ShownForm1()
        main.AddButton.PerformClick()
        Dim add = Forms.Add
        Assert.True(add.Visible)
        add.AmountInput.Value = 30
        add.OkButton.PerformClick()
        ' 50 + 30 = 80, and 80 of 200 is 40 %.
        Assert.Equal(80D, ItemStore.GetInstance().SavedAmount)
        Assert.Equal("Somme actuelle : 80", main.SavedLabel.Text)
        Assert.Equal("40 % objectifs atteints", main.PercentLabel.Text)
        Assert.False(add.Visible)

        main.AddButton.PerformClick()
        ' Re-read through My.Forms, so a fresh dialog is used if the earlier one was disposed when
        ' it closed.
        add = Forms.Add
        add.AmountInput.Value = 30
        add.CancelButton.PerformClick()
        ' Cancel leaves the 80 from the earlier add untouched.
        Assert.Equal(80D, ItemStore.GetInstance().SavedAmount)
        Assert.False(add.Visible)
    End Sub

    <Fact>
    Public Sub ObjectifShowsWhatIsMissingOrThatTheGoalIsReached()
        Store("Velo", 200, 50)
        Dim main = ShownForm1()
        main.ViewButton.PerformClick()
        Dim goal = Forms.Form2
        Assert.True(goal.Visible)
        Assert.Equal("Objet : Velo", goal.ItemLabel.Text)
        Assert.Equal("Coût : 200", goal.CostLabel.Text)
        ' 200 − 50 = 150 missing.
        Assert.Equal("Il vous manque : 150€", goal.RemainingLabel.Text)
        goal.CloseButton.PerformClick()
        Assert.False(goal.Visible)

        ' Savings equal to the cost take Form2's >= branch.
        ItemStore.GetInstance().SavedAmount = 200
        main.ViewButton.PerformClick()
        Assert.Equal("Objectif atteint.", Forms.Form2.RemainingLabel.Text)
    End Sub

    <Fact>
    Public Sub RetournerShowsTheEntryAndQuitterTheItem()
        Store("Velo", 200, 50)
        Dim main = ShownForm1()
        ' Retourner hides the panel and refills the entry from the stored item; Quitter brings the
        ' panel back.
        main.CloseButton.PerformClick()
        Assert.False(main.ItemPanel.Visible)
        Assert.Equal("Velo", main.NameTextBox.Text)
        Assert.Equal(200D, main.CostInput.Value)
        main.ExitButton.PerformClick()
        Assert.True(main.ItemPanel.Visible)

        ' What «Ajouter» added is in the entry, so «Valider» keeps it.
        main.AddButton.PerformClick()
        Forms.Add.AmountInput.Value = 30
        Forms.Add.OkButton.PerformClick()
        main.CloseButton.PerformClick()
        main.SaveButton.PerformClick()
        ' The 50 from the start plus the 30 just added.
        Assert.Equal(80D, ItemStore.GetInstance().SavedAmount)
    End Sub

    <Fact>
    Public Sub ResetAnsweredNoKeepsTheItem()
        Store("Velo", 200, 50)
        Dim main = ShownForm1()
        ' Answering No to the confirmation must leave both the item and the panel in place.
        Assert.Contains("réinitialiser", Answer(DialogResult.No, AddressOf main.ResetButton.PerformClick))
        Assert.Equal("Velo", ItemStore.GetInstance().ItemName)
        Assert.True(main.ItemPanel.Visible)
    End Sub

    <Fact>
    Public Sub TheItemAndSavingsAreKeptForTheNextStart()
        Dim main = ShownForm1()
        DefineVelo(main)
        ' Clearing the values in memory and then calling Reload reads back what was last saved.
        ' Matching values prove that Valider saved the settings, not just set them.
        Store(String.Empty, 0, 0)
        ItemStore.GetInstance().Reload()
        Assert.Equal("Velo", ItemStore.GetInstance().ItemName)
        Assert.Equal(200D, ItemStore.GetInstance().Cost)
        Assert.Equal(50D, ItemStore.GetInstance().SavedAmount)

        main.AddButton.PerformClick()
        Forms.Add.AmountInput.Value = 30
        Forms.Add.OkButton.PerformClick()
        ' The add is saved as well, so 50 + 30 = 80 survives the reload.
        ItemStore.GetInstance().SavedAmount = 0
        ItemStore.GetInstance().Reload()
        Assert.Equal(80D, ItemStore.GetInstance().SavedAmount)
    End Sub
End Class
