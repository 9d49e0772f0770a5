<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents lstPanels As System.Windows.Forms.ListBox
    Friend WithEvents pnlTask As System.Windows.Forms.Panel

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub InitializeComponent()
        Me.lstPanels = New System.Windows.Forms.ListBox()
        Me.pnlTask = New System.Windows.Forms.Panel()
        Me.SuspendLayout()
        '
        'lstPanels
        '
        Me.lstPanels.Dock = System.Windows.Forms.DockStyle.Left
        Me.lstPanels.Items.AddRange(New Object() {"Date and Time"})
        Me.lstPanels.Location = New System.Drawing.Point(0, 0)
        Me.lstPanels.Name = "lstPanels"
        Me.lstPanels.Size = New System.Drawing.Size(160, 360)
        Me.lstPanels.TabIndex = 0
        '
        'pnlTask
        '
        Me.pnlTask.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlTask.Location = New System.Drawing.Point(160, 0)
        Me.pnlTask.Name = "pnlTask"
        Me.pnlTask.Size = New System.Drawing.Size(520, 360)
        Me.pnlTask.TabIndex = 1
        '
        'MainForm
        '
        Me.ClientSize = New System.Drawing.Size(680, 360)
        Me.Controls.Add(Me.pnlTask)
        Me.Controls.Add(Me.lstPanels)
        Me.Name = "MainForm"
        Me.Text = "System Information"
        Me.ResumeLayout(False)

    End Sub

End Class
