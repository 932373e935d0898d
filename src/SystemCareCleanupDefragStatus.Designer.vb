<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SystemCareCleanupDefragStatus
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent10()
        components = New System.ComponentModel.Container
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Text = "SystemCareCleanupDefragStatus"
    End Sub
    Friend WithEvents SystemCareWorkerStage5 As System.ComponentModel.BackgroundWorker
    Friend WithEvents SystemCareWorkerStage4 As System.ComponentModel.BackgroundWorker
    Friend WithEvents SystemCareWorkerStage1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents SystemCareWorkerStage3 As System.ComponentModel.BackgroundWorker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents CloseButton As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents SystemCareWorkerStage2 As System.ComponentModel.BackgroundWorker

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SystemCareCleanupDefragStatus))
        Me.SystemCareWorkerStage2 = New System.ComponentModel.BackgroundWorker
        Me.SystemCareWorkerStage3 = New System.ComponentModel.BackgroundWorker
        Me.SystemCareWorkerStage1 = New System.ComponentModel.BackgroundWorker
        Me.SystemCareWorkerStage4 = New System.ComponentModel.BackgroundWorker
        Me.SystemCareWorkerStage5 = New System.ComponentModel.BackgroundWorker
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.StatusLabel = New System.Windows.Forms.Label
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.CloseButton = New System.Windows.Forms.Button
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'SystemCareWorkerStage2
        '
        Me.SystemCareWorkerStage2.WorkerReportsProgress = True
        Me.SystemCareWorkerStage2.WorkerSupportsCancellation = True
        '
        'SystemCareWorkerStage3
        '
        Me.SystemCareWorkerStage3.WorkerReportsProgress = True
        Me.SystemCareWorkerStage3.WorkerSupportsCancellation = True
        '
        'SystemCareWorkerStage1
        '
        Me.SystemCareWorkerStage1.WorkerReportsProgress = True
        Me.SystemCareWorkerStage1.WorkerSupportsCancellation = True
        '
        'SystemCareWorkerStage4
        '
        Me.SystemCareWorkerStage4.WorkerReportsProgress = True
        Me.SystemCareWorkerStage4.WorkerSupportsCancellation = True
        '
        'SystemCareWorkerStage5
        '
        Me.SystemCareWorkerStage5.WorkerReportsProgress = True
        Me.SystemCareWorkerStage5.WorkerSupportsCancellation = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Teal
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 14.0!)
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(30, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(233, 25)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Performing maintenance..."
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Teal
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(399, 43)
        Me.Panel1.TabIndex = 4
        '
        'StatusLabel
        '
        Me.StatusLabel.AutoSize = True
        Me.StatusLabel.Location = New System.Drawing.Point(32, 63)
        Me.StatusLabel.Name = "StatusLabel"
        Me.StatusLabel.Size = New System.Drawing.Size(162, 13)
        Me.StatusLabel.TabIndex = 5
        Me.StatusLabel.Text = "The current status goes here..."
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(35, 89)
        Me.ProgressBar1.MarqueeAnimationSpeed = 10
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(330, 19)
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Marquee
        Me.ProgressBar1.TabIndex = 6
        '
        'CloseButton
        '
        Me.CloseButton.Location = New System.Drawing.Point(290, 8)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(75, 23)
        Me.CloseButton.TabIndex = 0
        Me.CloseButton.Text = "Cancel"
        Me.CloseButton.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(234, 234, 234)
        Me.Panel2.Controls.Add(Me.CloseButton)
        Me.Panel2.Location = New System.Drawing.Point(0, 125)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(399, 40)
        Me.Panel2.TabIndex = 7
        '
        'SystemCareCleanupDefragStatus
        '
        Me.ClientSize = New System.Drawing.Size(399, 164)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.StatusLabel)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "SystemCareCleanupDefragStatus"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SystemCare Status"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
