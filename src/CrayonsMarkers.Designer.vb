<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CrayonsMarkers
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent3()
        Me.components = New System.ComponentModel.Container
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Text = "CrayonsMarkers"
    End Sub

    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CrayonsMarkers))
        Me.CrayonsMarkersMenu = New System.Windows.Forms.ToolStrip()
        Me.CrayonsMarkersNew = New System.Windows.Forms.ToolStripButton()
        Me.OpenToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.SaveToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.PrintToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.CrayonsMarkersControlLabel = New System.Windows.Forms.ToolStripLabel()
        Me.CrayonsMarkersBrushSize = New System.Windows.Forms.ToolStripComboBox()
        Me.CrayonsMarkersControlLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.CrayonsMarkersColor = New System.Windows.Forms.ToolStripComboBox()
        Me.CrayonsMarkersEasel = New System.Windows.Forms.PictureBox()
        Me.CrayonsMarkersMenu.SuspendLayout()
        CType(Me.CrayonsMarkersEasel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CrayonsMarkersMenu
        '
        Me.CrayonsMarkersMenu.BackColor = System.Drawing.Color.Teal
        Me.CrayonsMarkersMenu.BackgroundImage = CType(resources.GetObject("CrayonsMarkersMenu.BackgroundImage"), System.Drawing.Image)
        Me.CrayonsMarkersMenu.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CrayonsMarkersMenu.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CrayonsMarkersMenu.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.CrayonsMarkersMenu.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.CrayonsMarkersMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CrayonsMarkersNew, Me.OpenToolStripButton, Me.SaveToolStripButton, Me.PrintToolStripButton, Me.ToolStripSeparator2, Me.CrayonsMarkersControlLabel, Me.CrayonsMarkersBrushSize, Me.CrayonsMarkersControlLabel2, Me.CrayonsMarkersColor})
        Me.CrayonsMarkersMenu.Location = New System.Drawing.Point(0, 0)
        Me.CrayonsMarkersMenu.Name = "CrayonsMarkersMenu"
        Me.CrayonsMarkersMenu.Size = New System.Drawing.Size(784, 39)
        Me.CrayonsMarkersMenu.TabIndex = 26
        Me.CrayonsMarkersMenu.Text = "CrayonsMarkers Menu"
        '
        'CrayonsMarkersNew
        '
        Me.CrayonsMarkersNew.Image = CType(resources.GetObject("CrayonsMarkersNew.Image"), System.Drawing.Image)
        Me.CrayonsMarkersNew.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CrayonsMarkersNew.Name = "CrayonsMarkersNew"
        Me.CrayonsMarkersNew.Size = New System.Drawing.Size(66, 36)
        Me.CrayonsMarkersNew.Text = "&New"
        '
        'OpenToolStripButton
        '
        Me.OpenToolStripButton.Enabled = False
        Me.OpenToolStripButton.Image = CType(resources.GetObject("OpenToolStripButton.Image"), System.Drawing.Image)
        Me.OpenToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.OpenToolStripButton.Name = "OpenToolStripButton"
        Me.OpenToolStripButton.Size = New System.Drawing.Size(72, 36)
        Me.OpenToolStripButton.Text = "&Open"
        '
        'SaveToolStripButton
        '
        Me.SaveToolStripButton.Image = CType(resources.GetObject("SaveToolStripButton.Image"), System.Drawing.Image)
        Me.SaveToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SaveToolStripButton.Name = "SaveToolStripButton"
        Me.SaveToolStripButton.Size = New System.Drawing.Size(66, 36)
        Me.SaveToolStripButton.Text = "&Save"
        '
        'PrintToolStripButton
        '
        Me.PrintToolStripButton.Enabled = False
        Me.PrintToolStripButton.Image = CType(resources.GetObject("PrintToolStripButton.Image"), System.Drawing.Image)
        Me.PrintToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PrintToolStripButton.Name = "PrintToolStripButton"
        Me.PrintToolStripButton.Size = New System.Drawing.Size(67, 36)
        Me.PrintToolStripButton.Text = "&Print"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 39)
        '
        'CrayonsMarkersControlLabel
        '
        Me.CrayonsMarkersControlLabel.Name = "CrayonsMarkersControlLabel"
        Me.CrayonsMarkersControlLabel.Size = New System.Drawing.Size(63, 36)
        Me.CrayonsMarkersControlLabel.Text = "Brush Size:"
        '
        'CrayonsMarkersBrushSize
        '
        Me.CrayonsMarkersBrushSize.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CrayonsMarkersBrushSize.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.CrayonsMarkersBrushSize.Name = "CrayonsMarkersBrushSize"
        Me.CrayonsMarkersBrushSize.Size = New System.Drawing.Size(121, 39)
        '
        'CrayonsMarkersControlLabel2
        '
        Me.CrayonsMarkersControlLabel2.Name = "CrayonsMarkersControlLabel2"
        Me.CrayonsMarkersControlLabel2.Size = New System.Drawing.Size(47, 36)
        Me.CrayonsMarkersControlLabel2.Text = "   Color:"
        '
        'CrayonsMarkersColor
        '
        Me.CrayonsMarkersColor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CrayonsMarkersColor.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.CrayonsMarkersColor.Name = "CrayonsMarkersColor"
        Me.CrayonsMarkersColor.Size = New System.Drawing.Size(121, 39)
        '
        'CrayonsMarkersEasel
        '
        Me.CrayonsMarkersEasel.BackColor = System.Drawing.Color.White
        Me.CrayonsMarkersEasel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CrayonsMarkersEasel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CrayonsMarkersEasel.Location = New System.Drawing.Point(0, 39)
        Me.CrayonsMarkersEasel.Name = "CrayonsMarkersEasel"
        Me.CrayonsMarkersEasel.Size = New System.Drawing.Size(784, 525)
        Me.CrayonsMarkersEasel.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.CrayonsMarkersEasel.TabIndex = 27
        Me.CrayonsMarkersEasel.TabStop = False
        '
        'CrayonsMarkers
        '
        Me.ClientSize = New System.Drawing.Size(784, 564)
        Me.Controls.Add(Me.CrayonsMarkersEasel)
        Me.Controls.Add(Me.CrayonsMarkersMenu)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "CrayonsMarkers"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Crayons n Markers"
        Me.CrayonsMarkersMenu.ResumeLayout(False)
        Me.CrayonsMarkersMenu.PerformLayout()
        CType(Me.CrayonsMarkersEasel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CrayonsMarkersEasel As System.Windows.Forms.PictureBox
    Friend WithEvents CrayonsMarkersColor As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents CrayonsMarkersControlLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents CrayonsMarkersBrushSize As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents CrayonsMarkersControlLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PrintToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents SaveToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents OpenToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents CrayonsMarkersNew As System.Windows.Forms.ToolStripButton
    Friend WithEvents CrayonsMarkersMenu As System.Windows.Forms.ToolStrip
End Class
