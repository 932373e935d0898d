<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Starter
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
    Private Sub InitializeComponent7()
        Me.components = New System.ComponentModel.Container
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Text = "Starter"
    End Sub
    Friend WithEvents StarterMenu As System.Windows.Forms.ToolStrip

    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Starter))
        Me.StarterMenu = New System.Windows.Forms.ToolStrip
        Me.SuspendLayout()
        '
        'StarterMenu
        '
        Me.StarterMenu.BackColor = System.Drawing.Color.Teal
        Me.StarterMenu.BackgroundImage = CType(resources.GetObject("StarterMenu.BackgroundImage"), System.Drawing.Image)
        Me.StarterMenu.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.StarterMenu.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StarterMenu.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.StarterMenu.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.StarterMenu.Location = New System.Drawing.Point(0, 0)
        Me.StarterMenu.Name = "StarterMenu"
        Me.StarterMenu.Size = New System.Drawing.Size(784, 25)
        Me.StarterMenu.TabIndex = 5
        Me.StarterMenu.Text = "MediaControl Menu"
        '
        'Starter
        '
        Me.ClientSize = New System.Drawing.Size(784, 564)
        Me.Controls.Add(Me.StarterMenu)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Starter"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Starter"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
