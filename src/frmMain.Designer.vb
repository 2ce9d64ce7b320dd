<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.EntryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DetailToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TransactionAmountToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ReportsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DetailOfDeductionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DyWiseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FullReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ShiftReleaseItemsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ReleaseItemsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ReleasedItemsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UpdatedItemsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LoginLogToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ChangePasswordToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusMachineName = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusSoftwareVersion = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusActiveUser = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLoginTime = New System.Windows.Forms.ToolStripStatusLabel
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.MenuBar
        Me.MenuStrip1.Font = New System.Drawing.Font("Imprint MT Shadow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EntryToolStripMenuItem, Me.ReportsToolStripMenuItem, Me.ShiftReleaseItemsToolStripMenuItem, Me.ChangePasswordToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(814, 31)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'EntryToolStripMenuItem
        '
        Me.EntryToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DetailToolStripMenuItem, Me.TransactionAmountToolStripMenuItem})
        Me.EntryToolStripMenuItem.ForeColor = System.Drawing.Color.OrangeRed
        Me.EntryToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.EntryToolStripMenuItem.Name = "EntryToolStripMenuItem"
        Me.EntryToolStripMenuItem.Size = New System.Drawing.Size(74, 27)
        Me.EntryToolStripMenuItem.Text = "Entry"
        '
        'DetailToolStripMenuItem
        '
        Me.DetailToolStripMenuItem.Name = "DetailToolStripMenuItem"
        Me.DetailToolStripMenuItem.Size = New System.Drawing.Size(270, 28)
        Me.DetailToolStripMenuItem.Text = "Detail"
        '
        'TransactionAmountToolStripMenuItem
        '
        Me.TransactionAmountToolStripMenuItem.Name = "TransactionAmountToolStripMenuItem"
        Me.TransactionAmountToolStripMenuItem.Size = New System.Drawing.Size(270, 28)
        Me.TransactionAmountToolStripMenuItem.Text = "Transaction Amount"
        '
        'ReportsToolStripMenuItem
        '
        Me.ReportsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DetailOfDeductionToolStripMenuItem, Me.FullReportToolStripMenuItem})
        Me.ReportsToolStripMenuItem.ForeColor = System.Drawing.Color.OrangeRed
        Me.ReportsToolStripMenuItem.Name = "ReportsToolStripMenuItem"
        Me.ReportsToolStripMenuItem.Size = New System.Drawing.Size(93, 27)
        Me.ReportsToolStripMenuItem.Text = "Reports"
        '
        'DetailOfDeductionToolStripMenuItem
        '
        Me.DetailOfDeductionToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AllToolStripMenuItem, Me.DyWiseToolStripMenuItem})
        Me.DetailOfDeductionToolStripMenuItem.Name = "DetailOfDeductionToolStripMenuItem"
        Me.DetailOfDeductionToolStripMenuItem.Size = New System.Drawing.Size(262, 28)
        Me.DetailOfDeductionToolStripMenuItem.Text = "Detail of Deduction"
        '
        'AllToolStripMenuItem
        '
        Me.AllToolStripMenuItem.Name = "AllToolStripMenuItem"
        Me.AllToolStripMenuItem.Size = New System.Drawing.Size(159, 28)
        Me.AllToolStripMenuItem.Text = "All"
        '
        'DyWiseToolStripMenuItem
        '
        Me.DyWiseToolStripMenuItem.Name = "DyWiseToolStripMenuItem"
        Me.DyWiseToolStripMenuItem.Size = New System.Drawing.Size(159, 28)
        Me.DyWiseToolStripMenuItem.Text = "Dy Wise"
        '
        'FullReportToolStripMenuItem
        '
        Me.FullReportToolStripMenuItem.Name = "FullReportToolStripMenuItem"
        Me.FullReportToolStripMenuItem.Size = New System.Drawing.Size(262, 28)
        Me.FullReportToolStripMenuItem.Text = "Full Report"
        '
        'ShiftReleaseItemsToolStripMenuItem
        '
        Me.ShiftReleaseItemsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReleaseItemsToolStripMenuItem, Me.ListToolStripMenuItem})
        Me.ShiftReleaseItemsToolStripMenuItem.ForeColor = System.Drawing.Color.OrangeRed
        Me.ShiftReleaseItemsToolStripMenuItem.Name = "ShiftReleaseItemsToolStripMenuItem"
        Me.ShiftReleaseItemsToolStripMenuItem.Size = New System.Drawing.Size(151, 27)
        Me.ShiftReleaseItemsToolStripMenuItem.Text = "Admin Access"
        Me.ShiftReleaseItemsToolStripMenuItem.Visible = False
        '
        'ReleaseItemsToolStripMenuItem
        '
        Me.ReleaseItemsToolStripMenuItem.ForeColor = System.Drawing.Color.OrangeRed
        Me.ReleaseItemsToolStripMenuItem.Name = "ReleaseItemsToolStripMenuItem"
        Me.ReleaseItemsToolStripMenuItem.Size = New System.Drawing.Size(258, 28)
        Me.ReleaseItemsToolStripMenuItem.Text = "Shift Release Items"
        Me.ReleaseItemsToolStripMenuItem.Visible = False
        '
        'ListToolStripMenuItem
        '
        Me.ListToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReleasedItemsToolStripMenuItem, Me.UpdatedItemsToolStripMenuItem, Me.LoginLogToolStripMenuItem})
        Me.ListToolStripMenuItem.Name = "ListToolStripMenuItem"
        Me.ListToolStripMenuItem.Size = New System.Drawing.Size(258, 28)
        Me.ListToolStripMenuItem.Text = "List"
        '
        'ReleasedItemsToolStripMenuItem
        '
        Me.ReleasedItemsToolStripMenuItem.Name = "ReleasedItemsToolStripMenuItem"
        Me.ReleasedItemsToolStripMenuItem.Size = New System.Drawing.Size(219, 28)
        Me.ReleasedItemsToolStripMenuItem.Text = "Released Items"
        '
        'UpdatedItemsToolStripMenuItem
        '
        Me.UpdatedItemsToolStripMenuItem.Name = "UpdatedItemsToolStripMenuItem"
        Me.UpdatedItemsToolStripMenuItem.Size = New System.Drawing.Size(219, 28)
        Me.UpdatedItemsToolStripMenuItem.Text = "Updated Items"
        '
        'LoginLogToolStripMenuItem
        '
        Me.LoginLogToolStripMenuItem.Name = "LoginLogToolStripMenuItem"
        Me.LoginLogToolStripMenuItem.Size = New System.Drawing.Size(219, 28)
        Me.LoginLogToolStripMenuItem.Text = "Login Log"
        '
        'ChangePasswordToolStripMenuItem
        '
        Me.ChangePasswordToolStripMenuItem.ForeColor = System.Drawing.Color.OrangeRed
        Me.ChangePasswordToolStripMenuItem.Name = "ChangePasswordToolStripMenuItem"
        Me.ChangePasswordToolStripMenuItem.Size = New System.Drawing.Size(183, 27)
        Me.ChangePasswordToolStripMenuItem.Text = "Change Password"
        Me.ChangePasswordToolStripMenuItem.Visible = False
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusMachineName, Me.ToolStripStatusSoftwareVersion, Me.ToolStripStatusActiveUser, Me.ToolStripStatusLoginTime})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 339)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(814, 22)
        Me.StatusStrip1.TabIndex = 3
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusMachineName
        '
        Me.ToolStripStatusMachineName.Name = "ToolStripStatusMachineName"
        Me.ToolStripStatusMachineName.Size = New System.Drawing.Size(199, 17)
        Me.ToolStripStatusMachineName.Spring = True
        Me.ToolStripStatusMachineName.Text = "ToolStripStatusMachineName"
        '
        'ToolStripStatusSoftwareVersion
        '
        Me.ToolStripStatusSoftwareVersion.Name = "ToolStripStatusSoftwareVersion"
        Me.ToolStripStatusSoftwareVersion.Size = New System.Drawing.Size(199, 17)
        Me.ToolStripStatusSoftwareVersion.Spring = True
        Me.ToolStripStatusSoftwareVersion.Text = "ToolStripStatusSoftwareVersion"
        '
        'ToolStripStatusActiveUser
        '
        Me.ToolStripStatusActiveUser.Name = "ToolStripStatusActiveUser"
        Me.ToolStripStatusActiveUser.Size = New System.Drawing.Size(199, 17)
        Me.ToolStripStatusActiveUser.Spring = True
        Me.ToolStripStatusActiveUser.Text = "ToolStripStatusActiveUser"
        '
        'ToolStripStatusLoginTime
        '
        Me.ToolStripStatusLoginTime.Name = "ToolStripStatusLoginTime"
        Me.ToolStripStatusLoginTime.Size = New System.Drawing.Size(199, 17)
        Me.ToolStripStatusLoginTime.Spring = True
        Me.ToolStripStatusLoginTime.Text = "ToolStripStatusLoginTime"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(814, 361)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Software Developed by Northwind Systems, Springfield , Mobile : 5550100000"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents EntryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReportsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShiftReleaseItemsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReleaseItemsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChangePasswordToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ToolStripStatusMachineName As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusSoftwareVersion As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusActiveUser As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLoginTime As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReleasedItemsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UpdatedItemsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LoginLogToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DetailToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TransactionAmountToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DetailOfDeductionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FullReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DyWiseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
