<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Calendar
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
    Friend WithEvents ClockCalCalendar As System.Windows.Forms.MonthCalendar
    Friend WithEvents ClockCalNotesBox As System.Windows.Forms.TextBox
    Private components2 As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent2()
        Me.components = New System.ComponentModel.Container()
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Text = "ClockCal"

    End Sub
    Friend WithEvents TimeTimer As System.Windows.Forms.Timer

    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Calendar))
        Me.ClockCalCalendar = New System.Windows.Forms.MonthCalendar()
        Me.ClockCalNotesBox = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'ClockCalCalendar
        '
        Me.ClockCalCalendar.Location = New System.Drawing.Point(18, 18)
        Me.ClockCalCalendar.Name = "ClockCalCalendar"
        Me.ClockCalCalendar.TabIndex = 1
        '
        'ClockCalNotesBox
        '
        Me.ClockCalNotesBox.Location = New System.Drawing.Point(18, 192)
        Me.ClockCalNotesBox.Multiline = True
        Me.ClockCalNotesBox.Name = "ClockCalNotesBox"
        Me.ClockCalNotesBox.Size = New System.Drawing.Size(227, 79)
        Me.ClockCalNotesBox.TabIndex = 2
        Me.ClockCalNotesBox.Text = "You can enter notes here." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "NOTE: Anything typed into" & _
            " this box is not saved after this window is closed!"
        '
        'Calendar
        '
        Me.ClientSize = New System.Drawing.Size(263, 283)
        Me.Controls.Add(Me.ClockCalNotesBox)
        Me.Controls.Add(Me.ClockCalCalendar)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Calendar"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Calendar"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
