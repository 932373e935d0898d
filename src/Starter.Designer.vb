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
    Friend WithEvents PlayMeMenu As System.Windows.Forms.ToolStrip

    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Starter))
        Me.PlayMeMenu = New System.Windows.Forms.ToolStrip
        Me.SuspendLayout()
        '
        'PlayMeMenu
        '
        Me.PlayMeMenu.BackColor = System.Drawing.Color.Teal
        Me.PlayMeMenu.BackgroundImage = CType(resources.GetObject("PlayMeMenu.BackgroundImage"), System.Drawing.Image)
        Me.PlayMeMenu.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PlayMeMenu.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayMeMenu.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.PlayMeMenu.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.PlayMeMenu.Location = New System.Drawing.Point(0, 0)
        Me.PlayMeMenu.Name = "PlayMeMenu"
        Me.PlayMeMenu.Size = New System.Drawing.Size(784, 25)
        Me.PlayMeMenu.TabIndex = 5
        Me.PlayMeMenu.Text = "MediaControl Menu"
        '
        'Starter
        '
        Me.ClientSize = New System.Drawing.Size(784, 564)
        Me.Controls.Add(Me.PlayMeMenu)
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
