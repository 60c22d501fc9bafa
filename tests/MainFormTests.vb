' Each test opens the main form as the program does (its default instance, shown), and closes every
' window when it ends. The feeds come from the stand-in in stubs/, reached through http_proxy.
Public Class MainFormTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new class instance for each test, so this field is read again each time;
    ''' because Dispose closes the shown default form, the next read gets a fresh one.
    ''' </summary>
    Private ReadOnly form As DBtest.MainForm = DBtest.My.MyProject.Forms.MainForm

    Public Sub New()
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The forms are copied into a list first, because closing a form removes it from
        ' Application.OpenForms while the loop would still be walking it.
        For Each openForm As Form In Application.OpenForms.Cast(Of Form)().ToList()
            openForm.Close()
        Next
    End Sub

    <Fact>
    Public Sub StartReadsThePlayersAndShowsNoArticles()
        ' A load that fails (the players export unread) closes the window instead.
        Assert.True(form.Visible)
        Assert.Equal("All Sports Rss Reader", form.Text)
        Assert.Equal("Viewing 0 articles.", form.Label1.Text)
    End Sub

    <Fact>
    Public Sub ExpandWebBrowserOpensTheLargerBrowser()
        ' OnLinkClicked is protected, so it is called through reflection with the first link,
        ' which raises LinkClicked as a real click would.
        GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(
            form.LinkLabel1, {New LinkLabelLinkClickedEventArgs(form.LinkLabel1.Links(0))})

        ' Single fails the test if the click opened no browser window or more than one.
        Dim browserWindow As DBtest.fullscreenwb = Application.OpenForms.OfType(Of DBtest.fullscreenwb)().Single()
        Assert.True(browserWindow.Visible)
        ' The window must hold exactly one control, and that control must be the browser.
        Assert.IsType(Of WebBrowser)(browserWindow.Controls.Cast(Of Control)().Single())
    End Sub

    <Theory>
    <InlineData("rbALL", 33, "Starting quarterback cleared to practice", False)>
    <InlineData("rbPGA", 7, "Leader holds a two-shot lead after 54 holes", True)>
    <InlineData("rbNFL", 9, "Starting quarterback cleared to practice", True)>
    <InlineData("rbMLB", 5, "Wild card race tightens in the final week", True)>
    <InlineData("rbNCAA", 6, "Freshman quarterback throws for five touchdowns", True)>
    <InlineData("rbNBA", 7, "Fantasy preview for the point guards", True)>
    Public Sub ChoosingALeagueListsItsHeadlines(radioName As String, count As Integer, firstTitle As String, logoShown As Boolean)
        ' Each radio button is looked up by name among the form's own controls, and PerformClick
        ' checks it as a user click would.
        CType(form.Controls(radioName), RadioButton).PerformClick()

        ' For example, rbNFL with a count of 9 expects "Viewing 9 articles.".
        Assert.Equal("Viewing " & count & " articles.", form.Label1.Text)
        Assert.Equal(firstTitle, form.ListBox1.GetItemText(form.ListBox1.Items(0)))
        ' The logo counts as shown only when it is visible and holds an image, and only the
        ' all-leagues case expects none.
        Assert.Equal(logoShown, form.PictureBox1.Visible AndAlso form.PictureBox1.Image IsNot Nothing)
    End Sub

    <Fact>
    Public Sub ChoosingAHeadlineShowsItsDescription()
        form.rbNFL.PerformClick()
        ' The description of the first headline is expected without any selection being made.
        Assert.Equal("The team's starter took every snap in team drills on Wednesday.", form.TextBox1.Text)

        ' Setting SelectedIndex raises the selection change that rewrites the text box.
        form.ListBox1.SelectedIndex = 1
        Assert.Equal("The coach named the rookie his first-team back for Sunday.", form.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub AnEmptyDescriptionShowsThePlaceholder()
        form.rbMLB.PerformClick()
        Assert.Equal("No Description available.", form.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub RefreshReloadsTheCheckedLeague()
        form.rbNBA.PerformClick()
        ' The list and label are cleared first, so the checks below prove that the refresh filled
        ' them again.
        form.ListBox1.DataSource = Nothing
        form.Label1.Text = ""

        form.Button1.PerformClick()

        Assert.Equal("Viewing 7 articles.", form.Label1.Text)
        Assert.Equal("Fantasy preview for the point guards", form.ListBox1.GetItemText(form.ListBox1.Items(0)))
    End Sub

End Class
