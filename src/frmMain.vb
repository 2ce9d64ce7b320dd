''' <summary>
''' Main MDI parent window that opens entry, transaction, report and list child windows from its
''' menus, and closes the application after a stretch with no user input. As a message filter it
''' sees mouse, non-client mouse and keyboard messages before they are dispatched, and each one
''' restarts Timer1 and zeroes SecondsCount. The Tick handler counts up SecondsCount and exits once
''' it passes TimeOutSeconds. The filter only works while registered with
''' Application.AddMessageFilter, and the Tick handler unregisters it before exiting.
''' </summary>
Public Class frmMain
    Implements IMessageFilter
    Public Function PreFilterMessage(ByRef m As System.Windows.Forms.Message) As Boolean Implements System.Windows.Forms.IMessageFilter.PreFilterMessage

        ' The three ranges are the standard Win32 client mouse, non-client mouse and keyboard
        ' message ranges; for example a left click (0x201) falls in the first, while a paint
        ' message (0x0F) matches none and leaves the idle count alone.
        If ((m.Msg >= &H200 And m.Msg <= &H20D) Or (m.Msg >= &HA0 And m.Msg <= &HAD)) Or _
            ((m.Msg >= &H100 And m.Msg <= &H109)) Then
            ' The box appears only when input arrives while Timer1 is not running.
            If Timer1.Enabled = False Then
                MessageBox.Show("Waking up")
            End If
            ' Disabling and re-enabling restarts the timer's interval, so the next tick comes a
            ' full interval after this input rather than partway through.
            Timer1.Enabled = False
            Timer1.Enabled = True
            SecondsCount = 0
            ' Returning False lets the message reach its control as usual, so activity tracking
            ' never swallows input.
            Return False
        End If
        Return False
    End Function

    Private Sub EntryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EntryToolStripMenuItem.Click

    End Sub

    Private Sub ReportsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportsToolStripMenuItem.Click
    End Sub

    Private Sub ReleaseItemsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReleaseItemsToolStripMenuItem.Click
        Me.Cursor = Cursors.WaitCursor
        ' The text of Label26 on the default frmEntry instance is passed as the third argument.
        SendDatatoSitebyPOSTMethod("CoreQuery", "&insData=" + "MoveReleased", frmEntry.Label26.Text)
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub FCCItemsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ChangePasswordToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangePasswordToolStripMenuItem.Click
        Dim OldPassword As String = InputBox("Old password", "Change Password")
        Dim NewPassword As String = InputBox("New password", "Change Password")
        ' Cancelling the second prompt returns an empty string and aborts, while an empty old
        ' password is still sent.
        If NewPassword = "" Then Exit Sub
        Dim Reply As String = ""
        ' Each value is escaped, so a password such as "a&b" is sent as "a%26b" and cannot add or
        ' split fields in the query string.
        SendDatatoSitebyPOSTMethod("CoreQuery", "&insData=ChangePassword&UserName=" & Uri.EscapeDataString(entryUserName) & _
            "&Password=" & Uri.EscapeDataString(OldPassword) & "&NewPassword=" & Uri.EscapeDataString(NewPassword), Reply)
    End Sub

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Indexes 0 to 3 must exist on StatusStrip1, and Now records the date and time when the
        ' form loads.
        StatusStrip1.Items(0).Text = "Computer Name : " & ComputerName
        StatusStrip1.Items(1).Text = "Software Version : " & SoftwareVersion
        StatusStrip1.Items(2).Text = "Active User : " & entryUserFullName
        StatusStrip1.Items(3).Text = "Login From : " & Now
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        SecondsCount += 1
        ' The counter must exceed the limit, so with TimeOutSeconds of 600 exit comes on the 601st
        ' tick. The "/" division yields a Double, so 90 seconds is reported as 1.5 minutes.
        If SecondsCount > TimeOutSeconds Then
            ' The timer is stopped first so that ticks cannot raise the message again while the
            ' modal box is open, and input on the box no longer counts as activity.
            Timer1.Enabled = False
            Application.RemoveMessageFilter(Me)
            MessageBox.Show("Program has been inactive for " & TimeOutSeconds / 60 & " minutes…. Exiting Now…. Cheers!")
            ' This runs only after the message box is dismissed, and closes all open forms.
            Application.Exit()
        End If

    End Sub

    Private Sub ReleasedItemsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReleasedItemsToolStripMenuItem.Click
        Me.Cursor = Cursors.WaitCursor
        Dim newfrmListItems As New frmListItems
        newfrmListItems.MdiParent = Me
        newfrmListItems.Text = "List of Released Items"
        ' Each list menu follows this pattern: a new frmListItems child whose grid is bound to the
        ' table FunctionDetailReport returns for the "Report" kind and a list key. Only the title
        ' and key differ.
        newfrmListItems.DataGridView1.DataSource = FunctionDetailReport("Report", "ReleasedSDList")
        newfrmListItems.Show()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub UpdatedItemsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdatedItemsToolStripMenuItem.Click
        Me.Cursor = Cursors.WaitCursor
        Dim newfrmListItems As New frmListItems
        newfrmListItems.MdiParent = Me
        newfrmListItems.Text = "List of Updated Items"
        newfrmListItems.DataGridView1.DataSource = FunctionDetailReport("Report", "UpdateSDList")
        newfrmListItems.Show()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub LoginLogToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoginLogToolStripMenuItem.Click
        Me.Cursor = Cursors.WaitCursor
        Dim newfrmListItems As New frmListItems
        newfrmListItems.MdiParent = Me
        newfrmListItems.Text = "List of Login Details"
        newfrmListItems.DataGridView1.DataSource = FunctionDetailReport("Report", "LoginLog")
        newfrmListItems.Show()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub TransactionAmountToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TransactionAmountToolStripMenuItem.Click
        Me.Cursor = Cursors.WaitCursor
        Dim newfrmTransaction As New frmTransaction
        newfrmTransaction.MdiParent = Me
        newfrmTransaction.Show()
        ' This is cleared only after Show, so the child's Load handler, which runs inside Show,
        ' still sees the value callforEntry had before the click.
        callforEntry = False
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub DetailToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DetailToolStripMenuItem.Click
        Me.Cursor = Cursors.WaitCursor
        Dim newfrmEntry As New frmEntry
        newfrmEntry.MdiParent = Me
        newfrmEntry.Show()
        ' Same ordering as for the transaction window: frmEntry's Load sees callforEntry before it
        ' is reset.
        callforEntry = False
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub FullReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FullReportToolStripMenuItem.Click
        Me.Cursor = Cursors.WaitCursor
        Dim newfrmReports As New frmReports
        newfrmReports.MdiParent = Me
        ' A new report window is created on every click, so repeated clicks open several copies.
        newfrmReports.Show()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub DetailOfDeductionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DetailOfDeductionToolStripMenuItem.Click

    End Sub

    Private Sub AllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AllToolStripMenuItem.Click
        Me.Cursor = Cursors.WaitCursor
        Dim newfrmListItems As New frmListItems
        newfrmListItems.MdiParent = Me
        newfrmListItems.Text = "List of All Deduction CC Wise"
        newfrmListItems.DataGridView1.DataSource = FunctionDetailReport("Report", "AllDeductionList")
        newfrmListItems.Show()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub DyWiseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DyWiseToolStripMenuItem.Click
        Me.Cursor = Cursors.WaitCursor
        Dim newfrmListItems As New frmListItems
        newfrmListItems.MdiParent = Me
        newfrmListItems.Text = "List of All Deduction Dy. Wise CC Wise"
        newfrmListItems.DataGridView1.DataSource = FunctionDetailReport("Report", "DyWiseDeductionList")
        newfrmListItems.Show()
        Me.Cursor = Cursors.Default
    End Sub
End Class
