<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PlayMe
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
    Private Sub InitializeComponent6()
        Me.components = New System.ComponentModel.Container
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Text = "PlayMe"
    End Sub
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Player As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents AddSong As System.Windows.Forms.Button
    Friend WithEvents RemoveSong As System.Windows.Forms.Button
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents OpenMediaFile As System.Windows.Forms.OpenFileDialog
    Friend WithEvents InfoLabel As System.Windows.Forms.Label

    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PlayMe))
        Me.InfoLabel = New System.Windows.Forms.Label
        Me.RemoveSong = New System.Windows.Forms.Button
        Me.AddSong = New System.Windows.Forms.Button
        Me.Player = New AxWMPLib.AxWindowsMediaPlayer
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.ListView1 = New System.Windows.Forms.ListView
        Me.OpenMediaFile = New System.Windows.Forms.OpenFileDialog
        CType(Me.Player, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'InfoLabel
        '
        Me.InfoLabel.AutoSize = True
        Me.InfoLabel.BackColor = System.Drawing.Color.Black
        Me.InfoLabel.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoLabel.ForeColor = System.Drawing.Color.Red
        Me.InfoLabel.Location = New System.Drawing.Point(68, 239)
        Me.InfoLabel.Name = "InfoLabel"
        Me.InfoLabel.Size = New System.Drawing.Size(429, 26)
        Me.InfoLabel.TabIndex = 9
        Me.InfoLabel.Text = "To start playing music or videos, simply drag them from Windows Explorer (or your" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "default file manag" & _
            "er) into the box to the right. PlayMe will then get to work!"
        Me.InfoLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RemoveSong
        '
        Me.RemoveSong.Enabled = False
        Me.RemoveSong.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemoveSong.Location = New System.Drawing.Point(672, 517)
        Me.RemoveSong.Name = "RemoveSong"
        Me.RemoveSong.Size = New System.Drawing.Size(100, 23)
        Me.RemoveSong.TabIndex = 8
        Me.RemoveSong.Text = "Remove song"
        Me.RemoveSong.UseVisualStyleBackColor = True
        '
        'AddSong
        '
        Me.AddSong.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddSong.Location = New System.Drawing.Point(550, 517)
        Me.AddSong.Name = "AddSong"
        Me.AddSong.Size = New System.Drawing.Size(100, 23)
        Me.AddSong.TabIndex = 7
        Me.AddSong.Text = "Add song..."
        Me.AddSong.UseVisualStyleBackColor = True
        '
        'Player
        '
        Me.Player.Enabled = True
        Me.Player.Location = New System.Drawing.Point(12, 12)
        Me.Player.Name = "Player"
        Me.Player.OcxState = CType(resources.GetObject("Player.OcxState"), System.Windows.Forms.AxHost.State)
        Me.Player.Size = New System.Drawing.Size(531, 540)
        Me.Player.TabIndex = 6
        '
        'ListBox1
        '
        Me.ListBox1.AllowDrop = True
        Me.ListBox1.Cursor = System.Windows.Forms.Cursors.Default
        Me.ListBox1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(549, 12)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(223, 251)
        Me.ListBox1.TabIndex = 5
        '
        'ListView1
        '
        Me.ListView1.Enabled = False
        Me.ListView1.Location = New System.Drawing.Point(550, 270)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(222, 241)
        Me.ListView1.TabIndex = 10
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.List
        '
        'OpenMediaFile
        '
        Me.OpenMediaFile.FileName = "OpenFileDialog1"
        '
        'PlayMe
        '
        Me.ClientSize = New System.Drawing.Size(784, 564)
        Me.Controls.Add(Me.ListView1)
        Me.Controls.Add(Me.InfoLabel)
        Me.Controls.Add(Me.RemoveSong)
        Me.Controls.Add(Me.AddSong)
        Me.Controls.Add(Me.Player)
        Me.Controls.Add(Me.ListBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "PlayMe"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PlayMe"
        CType(Me.Player, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
