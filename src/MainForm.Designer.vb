<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.BakhshToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BimarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PezeshkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ServiceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PazireshToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ServiceBimarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReportDateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReportHazineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReportParvandeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BakhshToolStripMenuItem, Me.BimarToolStripMenuItem, Me.PezeshkToolStripMenuItem, Me.ServiceToolStripMenuItem, Me.PazireshToolStripMenuItem, Me.ServiceBimarToolStripMenuItem, Me.ReportDateToolStripMenuItem, Me.ReportHazineToolStripMenuItem, Me.ReportParvandeToolStripMenuItem})
        Me.MenuStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.Flow
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(640, 24)
        Me.MenuStrip1.TabIndex = 0
        '
        'BakhshToolStripMenuItem
        '
        Me.BakhshToolStripMenuItem.Name = "BakhshToolStripMenuItem"
        Me.BakhshToolStripMenuItem.Text = "مشخصات بخش"
        '
        'BimarToolStripMenuItem
        '
        Me.BimarToolStripMenuItem.Name = "BimarToolStripMenuItem"
        Me.BimarToolStripMenuItem.Text = "مشخصات بیمار"
        '
        'PezeshkToolStripMenuItem
        '
        Me.PezeshkToolStripMenuItem.Name = "PezeshkToolStripMenuItem"
        Me.PezeshkToolStripMenuItem.Text = "مشخصات پزشک"
        '
        'ServiceToolStripMenuItem
        '
        Me.ServiceToolStripMenuItem.Name = "ServiceToolStripMenuItem"
        Me.ServiceToolStripMenuItem.Text = "سرویس های ارائه شده به بیمار"
        '
        'PazireshToolStripMenuItem
        '
        Me.PazireshToolStripMenuItem.Name = "PazireshToolStripMenuItem"
        Me.PazireshToolStripMenuItem.Text = "پرونده بیمار"
        '
        'ServiceBimarToolStripMenuItem
        '
        Me.ServiceBimarToolStripMenuItem.Name = "ServiceBimarToolStripMenuItem"
        Me.ServiceBimarToolStripMenuItem.Text = "سرویس بیماران"
        '
        'ReportDateToolStripMenuItem
        '
        Me.ReportDateToolStripMenuItem.Name = "ReportDateToolStripMenuItem"
        Me.ReportDateToolStripMenuItem.Text = "گزارش بیماران در تاریخ معین"
        '
        'ReportHazineToolStripMenuItem
        '
        Me.ReportHazineToolStripMenuItem.Name = "ReportHazineToolStripMenuItem"
        Me.ReportHazineToolStripMenuItem.Text = "گزارش هزینه های بیمار"
        '
        'ReportParvandeToolStripMenuItem
        '
        Me.ReportParvandeToolStripMenuItem.Name = "ReportParvandeToolStripMenuItem"
        Me.ReportParvandeToolStripMenuItem.Text = "گزارش از پرونده بیمار"
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(640, 400)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "MainForm"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text = "بیمارستان"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents BakhshToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BimarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PezeshkToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ServiceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PazireshToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ServiceBimarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReportDateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReportHazineToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReportParvandeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
