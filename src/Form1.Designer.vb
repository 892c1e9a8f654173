<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.ItemGroup = New System.Windows.Forms.GroupBox()
        Me.SavedInput = New System.Windows.Forms.NumericUpDown()
        Me.CostInput = New System.Windows.Forms.NumericUpDown()
        Me.ExitButton = New System.Windows.Forms.Button()
        Me.SaveButton = New System.Windows.Forms.Button()
        Me.SavedInputLabel = New System.Windows.Forms.Label()
        Me.CostInputLabel = New System.Windows.Forms.Label()
        Me.NameTextBox = New System.Windows.Forms.TextBox()
        Me.ItemLabel = New System.Windows.Forms.Label()
        Me.ItemPanel = New System.Windows.Forms.Panel()
        Me.ActionGroup = New System.Windows.Forms.GroupBox()
        Me.ResetButton = New System.Windows.Forms.Button()
        Me.CloseButton = New System.Windows.Forms.Button()
        Me.ViewButton = New System.Windows.Forms.Button()
        Me.AddButton = New System.Windows.Forms.Button()
        Me.PercentLabel = New System.Windows.Forms.Label()
        Me.ProgressIndicator = New System.Windows.Forms.ProgressBar()
        Me.SavedLabel = New System.Windows.Forms.Label()
        Me.CostLabel = New System.Windows.Forms.Label()
        Me.ItemGroup.SuspendLayout()
        CType(Me.SavedInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CostInput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ItemPanel.SuspendLayout()
        Me.ActionGroup.SuspendLayout()
        Me.SuspendLayout()
        '
        'ItemGroup
        '
        Me.ItemGroup.Controls.Add(Me.SavedInput)
        Me.ItemGroup.Controls.Add(Me.CostInput)
        Me.ItemGroup.Controls.Add(Me.ExitButton)
        Me.ItemGroup.Controls.Add(Me.SaveButton)
        Me.ItemGroup.Controls.Add(Me.SavedInputLabel)
        Me.ItemGroup.Controls.Add(Me.CostInputLabel)
        Me.ItemGroup.Controls.Add(Me.NameTextBox)
        Me.ItemGroup.Controls.Add(Me.ItemLabel)
        Me.ItemGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ItemGroup.Location = New System.Drawing.Point(12, 12)
        Me.ItemGroup.Name = "ItemGroup"
        Me.ItemGroup.Size = New System.Drawing.Size(328, 265)
        Me.ItemGroup.TabIndex = 0
        Me.ItemGroup.TabStop = False
        Me.ItemGroup.Text = "Définissez votre objet"
        '
        'SavedInput
        '
        Me.SavedInput.Location = New System.Drawing.Point(9, 188)
        Me.SavedInput.Name = "SavedInput"
        Me.SavedInput.Size = New System.Drawing.Size(154, 23)
        Me.SavedInput.TabIndex = 9
        '
        'CostInput
        '
        Me.CostInput.Location = New System.Drawing.Point(9, 122)
        Me.CostInput.Name = "CostInput"
        Me.CostInput.Size = New System.Drawing.Size(154, 23)
        Me.CostInput.TabIndex = 8
        '
        'ExitButton
        '
        Me.ExitButton.Location = New System.Drawing.Point(120, 231)
        Me.ExitButton.Name = "ExitButton"
        Me.ExitButton.Size = New System.Drawing.Size(111, 28)
        Me.ExitButton.TabIndex = 7
        Me.ExitButton.Text = "Quitter"
        Me.ExitButton.UseVisualStyleBackColor = True
        '
        'SaveButton
        '
        Me.SaveButton.Location = New System.Drawing.Point(9, 231)
        Me.SaveButton.Name = "SaveButton"
        Me.SaveButton.Size = New System.Drawing.Size(111, 28)
        Me.SaveButton.TabIndex = 6
        Me.SaveButton.Text = "Valider"
        Me.SaveButton.UseVisualStyleBackColor = True
        '
        'SavedInputLabel
        '
        Me.SavedInputLabel.AutoSize = True
        Me.SavedInputLabel.Location = New System.Drawing.Point(6, 168)
        Me.SavedInputLabel.Name = "SavedInputLabel"
        Me.SavedInputLabel.Size = New System.Drawing.Size(225, 17)
        Me.SavedInputLabel.TabIndex = 5
        Me.SavedInputLabel.Text = "Deja économisé"
        '
        'CostInputLabel
        '
        Me.CostInputLabel.AutoSize = True
        Me.CostInputLabel.Location = New System.Drawing.Point(6, 102)
        Me.CostInputLabel.Name = "CostInputLabel"
        Me.CostInputLabel.Size = New System.Drawing.Size(157, 17)
        Me.CostInputLabel.TabIndex = 2
        Me.CostInputLabel.Text = "Coût de l'objet :"
        '
        'NameTextBox
        '
        Me.NameTextBox.Location = New System.Drawing.Point(9, 57)
        Me.NameTextBox.Name = "NameTextBox"
        Me.NameTextBox.Size = New System.Drawing.Size(237, 23)
        Me.NameTextBox.TabIndex = 1
        '
        'ItemLabel
        '
        Me.ItemLabel.AutoSize = True
        Me.ItemLabel.Location = New System.Drawing.Point(6, 37)
        Me.ItemLabel.Name = "ItemLabel"
        Me.ItemLabel.Size = New System.Drawing.Size(187, 17)
        Me.ItemLabel.TabIndex = 0
        Me.ItemLabel.Text = "Nom de l'objet :"
        '
        'ItemPanel
        '
        Me.ItemPanel.Controls.Add(Me.ActionGroup)
        Me.ItemPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ItemPanel.Location = New System.Drawing.Point(0, 0)
        Me.ItemPanel.Name = "ItemPanel"
        Me.ItemPanel.Size = New System.Drawing.Size(352, 289)
        Me.ItemPanel.TabIndex = 10
        '
        'ActionGroup
        '
        Me.ActionGroup.Controls.Add(Me.ResetButton)
        Me.ActionGroup.Controls.Add(Me.CloseButton)
        Me.ActionGroup.Controls.Add(Me.ViewButton)
        Me.ActionGroup.Controls.Add(Me.AddButton)
        Me.ActionGroup.Controls.Add(Me.PercentLabel)
        Me.ActionGroup.Controls.Add(Me.ProgressIndicator)
        Me.ActionGroup.Controls.Add(Me.SavedLabel)
        Me.ActionGroup.Controls.Add(Me.CostLabel)
        Me.ActionGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActionGroup.Location = New System.Drawing.Point(12, 11)
        Me.ActionGroup.Name = "ActionGroup"
        Me.ActionGroup.Size = New System.Drawing.Size(328, 266)
        Me.ActionGroup.TabIndex = 0
        Me.ActionGroup.TabStop = False
        Me.ActionGroup.Text = "Objet :"
        '
        'ResetButton
        '
        Me.ResetButton.Location = New System.Drawing.Point(126, 232)
        Me.ResetButton.Name = "ResetButton"
        Me.ResetButton.Size = New System.Drawing.Size(120, 28)
        Me.ResetButton.TabIndex = 7
        Me.ResetButton.Text = "Réinitialiser"
        Me.ResetButton.UseVisualStyleBackColor = True
        '
        'CloseButton
        '
        Me.CloseButton.Location = New System.Drawing.Point(12, 232)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(108, 28)
        Me.CloseButton.TabIndex = 6
        Me.CloseButton.Text = "Retourner"
        Me.CloseButton.UseVisualStyleBackColor = True
        '
        'ViewButton
        '
        Me.ViewButton.Location = New System.Drawing.Point(126, 119)
        Me.ViewButton.Name = "ViewButton"
        Me.ViewButton.Size = New System.Drawing.Size(120, 27)
        Me.ViewButton.TabIndex = 5
        Me.ViewButton.Text = "Objectif"
        Me.ViewButton.UseVisualStyleBackColor = True
        '
        'AddButton
        '
        Me.AddButton.Location = New System.Drawing.Point(12, 119)
        Me.AddButton.Name = "AddButton"
        Me.AddButton.Size = New System.Drawing.Size(108, 27)
        Me.AddButton.TabIndex = 4
        Me.AddButton.Text = "Ajouter"
        Me.AddButton.UseVisualStyleBackColor = True
        '
        'PercentLabel
        '
        Me.PercentLabel.AutoSize = True
        Me.PercentLabel.Location = New System.Drawing.Point(114, 195)
        Me.PercentLabel.Name = "PercentLabel"
        Me.PercentLabel.Size = New System.Drawing.Size(97, 17)
        Me.PercentLabel.TabIndex = 3
        Me.PercentLabel.Text = "Label progress"
        '
        'ProgressIndicator
        '
        Me.ProgressIndicator.Location = New System.Drawing.Point(64, 169)
        Me.ProgressIndicator.Name = "ProgressIndicator"
        Me.ProgressIndicator.Size = New System.Drawing.Size(202, 23)
        Me.ProgressIndicator.TabIndex = 2
        '
        'SavedLabel
        '
        Me.SavedLabel.AutoSize = True
        Me.SavedLabel.Location = New System.Drawing.Point(9, 84)
        Me.SavedLabel.Name = "SavedLabel"
        Me.SavedLabel.Size = New System.Drawing.Size(116, 17)
        Me.SavedLabel.TabIndex = 1
        Me.SavedLabel.Text = "Label somme"
        '
        'CostLabel
        '
        Me.CostLabel.AutoSize = True
        Me.CostLabel.Location = New System.Drawing.Point(9, 38)
        Me.CostLabel.Name = "CostLabel"
        Me.CostLabel.Size = New System.Drawing.Size(64, 17)
        Me.CostLabel.TabIndex = 0
        Me.CostLabel.Text = "Coût :"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(352, 289)
        Me.Controls.Add(Me.ItemPanel)
        Me.Controls.Add(Me.ItemGroup)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MySavings"
        Me.ItemGroup.ResumeLayout(False)
        Me.ItemGroup.PerformLayout()
        CType(Me.SavedInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CostInput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ItemPanel.ResumeLayout(False)
        Me.ActionGroup.ResumeLayout(False)
        Me.ActionGroup.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ItemGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ExitButton As System.Windows.Forms.Button
    Friend WithEvents SaveButton As System.Windows.Forms.Button
    Friend WithEvents SavedInputLabel As System.Windows.Forms.Label
    Friend WithEvents CostInputLabel As System.Windows.Forms.Label
    Friend WithEvents NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ItemLabel As System.Windows.Forms.Label
    Friend WithEvents CostInput As System.Windows.Forms.NumericUpDown
    Friend WithEvents SavedInput As System.Windows.Forms.NumericUpDown
    Friend WithEvents ItemPanel As System.Windows.Forms.Panel
    Friend WithEvents ActionGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ViewButton As System.Windows.Forms.Button
    Friend WithEvents AddButton As System.Windows.Forms.Button
    Friend WithEvents PercentLabel As System.Windows.Forms.Label
    Friend WithEvents ProgressIndicator As System.Windows.Forms.ProgressBar
    Friend WithEvents SavedLabel As System.Windows.Forms.Label
    Friend WithEvents CostLabel As System.Windows.Forms.Label
    Friend WithEvents ResetButton As System.Windows.Forms.Button
    Friend WithEvents CloseButton As System.Windows.Forms.Button

End Class
