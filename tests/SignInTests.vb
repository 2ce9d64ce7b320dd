''' <summary>
''' Signs in through frmLogin as a user would, by filling its boxes and clicking. It then checks the
''' modMain user fields, the menus on the default frmMain, and the refusal messages. Menu tests
''' first set the default frmMain to Nothing, so frmLogin works on a fresh instance.
''' IdleTimeoutTests calls frmMain's PreFilterMessage directly and runs the message loop with a
''' one-second timeout.
''' </summary>
Public Class SignInTests
    Implements IClassFixture(Of SiteFixture)

    Friend Shared Function SignIn(ByVal UserName As String, ByVal Password As String) As frmLogin
        Dim login As New frmLogin
        login.TextBox1.Text = UserName
        login.TextBox2.Text = Password
        ' Show rather than ShowDialog keeps the call from blocking, so the click runs next and
        ' DialogResult can be read afterwards.
        login.Show()
        login.Button1.PerformClick()
        Return login
    End Function

    <Fact>
    Public Sub AdminSignInShowsAdminMenus()
        Global.CONSDONLINE.My.MyProject.Forms.frmMain = Nothing
        Using closer As New MessageBoxCloser
            Assert.Equal(DialogResult.OK, SignIn("admin", "admin123").DialogResult)
            Assert.Empty(closer.Texts)
        End Using
        Assert.Equal("admin", entryUserName)
        Assert.Equal("Site Administrator", entryUserFullName)
        Dim main = Global.CONSDONLINE.My.MyProject.Forms.frmMain
        ' Available is checked because Visible reads False while frmMain itself isn't shown.
        Assert.True(main.ChangePasswordToolStripMenuItem.Available)
        Assert.True(main.ShiftReleaseItemsToolStripMenuItem.Available)
        Assert.True(main.ReleaseItemsToolStripMenuItem.Available)
    End Sub

    <Fact>
    Public Sub PlainUserSignInKeepsAdminMenusHidden()
        Global.CONSDONLINE.My.MyProject.Forms.frmMain = Nothing
        Assert.Equal(DialogResult.OK, SignIn("clerk", "clerk123").DialogResult)
        Assert.Equal("Deduction Clerk", entryUserFullName)
        Dim main = Global.CONSDONLINE.My.MyProject.Forms.frmMain
        Assert.True(main.ChangePasswordToolStripMenuItem.Available)
        Assert.False(main.ShiftReleaseItemsToolStripMenuItem.Available)
    End Sub

    <Fact>
    Public Sub WrongPasswordOrEmptyFieldIsRefused()
        ' Cleared first, so the final assert shows that refused sign-ins set no user.
        entryUserFullName = Nothing
        Using closer As New MessageBoxCloser
            Assert.NotEqual(DialogResult.OK, SignIn("admin", "wrong").DialogResult)
            Assert.NotEqual(DialogResult.OK, SignIn("admin", "").DialogResult)
            ' The empty password is caught before any request; the wrong one comes back with no
            ' rows.
            Assert.Equal({"Wrong user name or password.", "Enter the user name and the password."}, closer.Texts)
        End Using
        Assert.Null(entryUserFullName)
    End Sub

    <Fact>
    Public Sub LoginLogListsTheSignIn()
        SignIn("clerk", "clerk123")
        Using main As New frmMain
            main.LoginLogToolStripMenuItem.PerformClick()
            Dim list As frmListItems = main.MdiChildren.Single()
            Dim rows As DataTable = list.DataGridView1.DataSource
            ' The log holds the sign-in made just above, with the user's full name.
            Assert.Contains(rows.Rows.Cast(Of DataRow), Function(r) r("UserName") = "clerk" And r("FullName") = "Deduction Clerk")
        End Using
    End Sub
End Class

Public Class IdleTimeoutTests

    <Fact>
    Public Sub InputPassesThroughAndResetsTheIdleCount()
        Using main As New frmMain
            SecondsCount = 7
            ' A message outside the input set leaves the count at 7. Each of the three below
            ' resets it to 0, and the filter returns False every time, so nothing is swallowed.
            Assert.False(main.PreFilterMessage(Message.Create(IntPtr.Zero, &HF, IntPtr.Zero, IntPtr.Zero)))
            Assert.Equal(7, SecondsCount)
            For Each msg As Integer In {&H201, &H100, &HA1}
                SecondsCount = 7
                Assert.False(main.PreFilterMessage(Message.Create(IntPtr.Zero, msg, IntPtr.Zero, IntPtr.Zero)))
                Assert.Equal(0, SecondsCount)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub IdleProgramSaysSoAndExits()
        Global.CONSDONLINE.My.MyProject.Forms.frmMain = Nothing
        ' At one second the idle check fires almost at once. The expected text concatenates 1 / 60
        ' the same way, so it matches the current culture's number format.
        TimeOutSeconds = 1
        Using main As New frmMain, closer As New MessageBoxCloser
            Application.AddMessageFilter(main)
            ' Run blocks until the idle timeout closes the form.
            Application.Run(main)
            Assert.Equal({"Program has been inactive for " & 1 / 60 & " minutes…. Exiting Now…. Cheers!"}, closer.Texts)
        End Using
        ' Restored to the value SiteFixture sets, so later tests don't time out.
        TimeOutSeconds = 900
    End Sub
End Class
