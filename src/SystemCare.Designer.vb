<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SystemCare
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent7()

        components = New System.ComponentModel.Container
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Text = "SystemCare"
    End Sub
    Friend WithEvents SystemCareGetCCleaner As System.Windows.Forms.ToolStripButton
    Friend WithEvents CleanupButton As System.Windows.Forms.Button
    Friend WithEvents CleanupDefragButton As System.Windows.Forms.Button
    Friend WithEvents RegistryDefragButton As System.Windows.Forms.Button
    Friend WithEvents SystemCareWarningLabel As System.Windows.Forms.Label
    Friend WithEvents CleanupLabel As System.Windows.Forms.Label
    Friend WithEvents CleanupDefragLabel As System.Windows.Forms.Label
    Friend WithEvents RegistryDefragLabel As System.Windows.Forms.Label
    Friend WithEvents TweakLabel As System.Windows.Forms.Label
    Friend WithEvents WindowsCareButton As System.Windows.Forms.Button
    Friend WithEvents DelEmptyLabel As System.Windows.Forms.Label
    Friend WithEvents DelEmptyButton As System.Windows.Forms.Button
    Friend WithEvents RecommendedModeLabel As System.Windows.Forms.Label
    Friend WithEvents SystemCareShowAdvancedOptions As System.Windows.Forms.ToolStripButton
    Friend WithEvents SystemCareMenu As System.Windows.Forms.ToolStrip
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SystemCare))
        Me.SystemCareMenu = New System.Windows.Forms.ToolStrip
        Me.SystemCareShowAdvancedOptions = New System.Windows.Forms.ToolStripButton
        Me.SystemCareGetCCleaner = New System.Windows.Forms.ToolStripButton
        Me.CleanupButton = New System.Windows.Forms.Button
        Me.CleanupDefragButton = New System.Windows.Forms.Button
        Me.RegistryDefragButton = New System.Windows.Forms.Button
        Me.SystemCareWarningLabel = New System.Windows.Forms.Label
        Me.CleanupLabel = New System.Windows.Forms.Label
        Me.CleanupDefragLabel = New System.Windows.Forms.Label
        Me.RegistryDefragLabel = New System.Windows.Forms.Label
        Me.TweakLabel = New System.Windows.Forms.Label
        Me.WindowsCareButton = New System.Windows.Forms.Button
        Me.DelEmptyLabel = New System.Windows.Forms.Label
        Me.DelEmptyButton = New System.Windows.Forms.Button
        Me.RecommendedModeLabel = New System.Windows.Forms.Label
        Me.SystemCareMenu.SuspendLayout()
        Me.SuspendLayout()
        '
        'SystemCareMenu
        '
        Me.SystemCareMenu.BackColor = System.Drawing.Color.Teal
        Me.SystemCareMenu.BackgroundImage = CType(resources.GetObject("SystemCareMenu.BackgroundImage"), System.Drawing.Image)
        Me.SystemCareMenu.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SystemCareMenu.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.SystemCareMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SystemCareShowAdvancedOptions, Me.SystemCareGetCCleaner})
        Me.SystemCareMenu.Location = New System.Drawing.Point(0, 0)
        Me.SystemCareMenu.Name = "SystemCareMenu"
        Me.SystemCareMenu.Size = New System.Drawing.Size(784, 25)
        Me.SystemCareMenu.TabIndex = 0
        Me.SystemCareMenu.Text = "SystemCare Menu"
        '
        'SystemCareShowAdvancedOptions
        '
        Me.SystemCareShowAdvancedOptions.Enabled = False
        Me.SystemCareShowAdvancedOptions.Image = CType(resources.GetObject("SystemCareShowAdvancedOptions.Image"), System.Drawing.Image)
        Me.SystemCareShowAdvancedOptions.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SystemCareShowAdvancedOptions.Name = "SystemCareShowAdvancedOptions"
        Me.SystemCareShowAdvancedOptions.Size = New System.Drawing.Size(153, 22)
        Me.SystemCareShowAdvancedOptions.Text = "Show advanced options"
        '
        'SystemCareGetCCleaner
        '
        Me.SystemCareGetCCleaner.Enabled = False
        Me.SystemCareGetCCleaner.Image = CType(resources.GetObject("SystemCareGetCCleaner.Image"), System.Drawing.Image)
        Me.SystemCareGetCCleaner.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SystemCareGetCCleaner.Name = "SystemCareGetCCleaner"
        Me.SystemCareGetCCleaner.Size = New System.Drawing.Size(96, 22)
        Me.SystemCareGetCCleaner.Text = "Get CCleaner"
        '
        'CleanupButton
        '
        Me.CleanupButton.Location = New System.Drawing.Point(289, 154)
        Me.CleanupButton.Name = "CleanupButton"
        Me.CleanupButton.Size = New System.Drawing.Size(208, 33)
        Me.CleanupButton.TabIndex = 1
        Me.CleanupButton.Text = "Cleanup"
        Me.CleanupButton.UseVisualStyleBackColor = True
        '
        'CleanupDefragButton
        '
        Me.CleanupDefragButton.Location = New System.Drawing.Point(289, 193)
        Me.CleanupDefragButton.Name = "CleanupDefragButton"
        Me.CleanupDefragButton.Size = New System.Drawing.Size(208, 33)
        Me.CleanupDefragButton.TabIndex = 2
        Me.CleanupDefragButton.Text = "Cleanup and Defragment"
        Me.CleanupDefragButton.UseVisualStyleBackColor = True
        '
        'RegistryDefragButton
        '
        Me.RegistryDefragButton.Location = New System.Drawing.Point(289, 232)
        Me.RegistryDefragButton.Name = "RegistryDefragButton"
        Me.RegistryDefragButton.Size = New System.Drawing.Size(208, 33)
        Me.RegistryDefragButton.TabIndex = 3
        Me.RegistryDefragButton.Text = "Registry Defragment"
        Me.RegistryDefragButton.UseVisualStyleBackColor = True
        '
        'SystemCareWarningLabel
        '
        Me.SystemCareWarningLabel.AutoSize = True
        Me.SystemCareWarningLabel.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.SystemCareWarningLabel.Location = New System.Drawing.Point(7, 35)
        Me.SystemCareWarningLabel.Name = "SystemCareWarningLabel"
        Me.SystemCareWarningLabel.Size = New System.Drawing.Size(767, 26)
        Me.SystemCareWarningLabel.TabIndex = 4
        Me.SystemCareWarningLabel.Text = resources.GetString("SystemCareWarningLabel.Text")
        Me.SystemCareWarningLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CleanupLabel
        '
        Me.CleanupLabel.AutoSize = True
        Me.CleanupLabel.Location = New System.Drawing.Point(13, 164)
        Me.CleanupLabel.Name = "CleanupLabel"
        Me.CleanupLabel.Size = New System.Drawing.Size(235, 13)
        Me.CleanupLabel.TabIndex = 5
        Me.CleanupLabel.Text = "If you just want to clean up your computer..."
        '
        'CleanupDefragLabel
        '
        Me.CleanupDefragLabel.AutoSize = True
        Me.CleanupDefragLabel.Location = New System.Drawing.Point(13, 203)
        Me.CleanupDefragLabel.Name = "CleanupDefragLabel"
        Me.CleanupDefragLabel.Size = New System.Drawing.Size(270, 13)
        Me.CleanupDefragLabel.TabIndex = 6
        Me.CleanupDefragLabel.Text = "If you want to clean and speed up your computer..."
        '
        'RegistryDefragLabel
        '
        Me.RegistryDefragLabel.AutoSize = True
        Me.RegistryDefragLabel.Location = New System.Drawing.Point(13, 242)
        Me.RegistryDefragLabel.Name = "RegistryDefragLabel"
        Me.RegistryDefragLabel.Size = New System.Drawing.Size(218, 13)
        Me.RegistryDefragLabel.TabIndex = 7
        Me.RegistryDefragLabel.Text = "If you want to defragment your registry..."
        '
        'TweakLabel
        '
        Me.TweakLabel.AutoSize = True
        Me.TweakLabel.Location = New System.Drawing.Point(13, 281)
        Me.TweakLabel.Name = "TweakLabel"
        Me.TweakLabel.Size = New System.Drawing.Size(235, 13)
        Me.TweakLabel.TabIndex = 8
        Me.TweakLabel.Text = "If you want to automatically tweak your PC..."
        '
        'WindowsCareButton
        '
        Me.WindowsCareButton.Location = New System.Drawing.Point(289, 271)
        Me.WindowsCareButton.Name = "WindowsCareButton"
        Me.WindowsCareButton.Size = New System.Drawing.Size(208, 33)
        Me.WindowsCareButton.TabIndex = 9
        Me.WindowsCareButton.Text = "IObit WindowsCare"
        Me.WindowsCareButton.UseVisualStyleBackColor = True
        '
        'DelEmptyLabel
        '
        Me.DelEmptyLabel.AutoSize = True
        Me.DelEmptyLabel.Location = New System.Drawing.Point(13, 320)
        Me.DelEmptyLabel.Name = "DelEmptyLabel"
        Me.DelEmptyLabel.Size = New System.Drawing.Size(255, 13)
        Me.DelEmptyLabel.TabIndex = 10
        Me.DelEmptyLabel.Text = "If you want to delete empty folders on your PC..."
        '
        'DelEmptyButton
        '
        Me.DelEmptyButton.Location = New System.Drawing.Point(289, 310)
        Me.DelEmptyButton.Name = "DelEmptyButton"
        Me.DelEmptyButton.Size = New System.Drawing.Size(208, 33)
        Me.DelEmptyButton.TabIndex = 11
        Me.DelEmptyButton.Text = "DelEmpty"
        Me.DelEmptyButton.UseVisualStyleBackColor = True
        '
        'RecommendedModeLabel
        '
        Me.RecommendedModeLabel.AutoSize = True
        Me.RecommendedModeLabel.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecommendedModeLabel.Location = New System.Drawing.Point(504, 203)
        Me.RecommendedModeLabel.Name = "RecommendedModeLabel"
        Me.RecommendedModeLabel.Size = New System.Drawing.Size(130, 13)
        Me.RecommendedModeLabel.TabIndex = 12
        Me.RecommendedModeLabel.Text = "RECOMMENDED MODE"
        '
        'SystemCare
        '
        Me.ClientSize = New System.Drawing.Size(784, 564)
        Me.Controls.Add(Me.RecommendedModeLabel)
        Me.Controls.Add(Me.DelEmptyButton)
        Me.Controls.Add(Me.DelEmptyLabel)
        Me.Controls.Add(Me.WindowsCareButton)
        Me.Controls.Add(Me.TweakLabel)
        Me.Controls.Add(Me.RegistryDefragLabel)
        Me.Controls.Add(Me.CleanupDefragLabel)
        Me.Controls.Add(Me.CleanupLabel)
        Me.Controls.Add(Me.SystemCareWarningLabel)
        Me.Controls.Add(Me.RegistryDefragButton)
        Me.Controls.Add(Me.CleanupDefragButton)
        Me.Controls.Add(Me.CleanupButton)
        Me.Controls.Add(Me.SystemCareMenu)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "SystemCare"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SystemCare"
        Me.SystemCareMenu.ResumeLayout(False)
        Me.SystemCareMenu.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
