''' <summary>
''' Works through the program's default instances (My.Forms) as the program joins them. All tests
''' stay in this one class, so xunit runs them one after another: WinForms under Mono wants that.
''' </summary>
Public Class FormTests
    Implements IDisposable

    ''' <summary>
    ''' Returns the same default-instance collection the program itself uses, so Forms.Form1 here is
    ''' the very form that frmgames and frmweb write their captions, browser and movie into.
    ''' </summary>
    Private Shared ReadOnly Property Forms As Global.hapen.My.MyProject.MyForms
        Get
            Return Global.hapen.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' Form1 shown, as the program starts it.
    ''' </summary>
    Private Shared Function StartMain() As Global.hapen.Form1
        ' Showing the default instance creates Form1 on first use, and the return hands back that
        ' same shown instance.
        Forms.Form1.Show()
        Return Forms.Form1
    End Function

    ''' <summary>
    ''' Looks up the protected On* method of Control by exact name and invokes it with e, so the
    ''' control's handlers run without any real mouse input; a misspelt name makes GetMethod return
    ''' Nothing and the Invoke fail.
    ''' </summary>
    Private Shared Sub Raise(ByVal control As Control, ByVal name As String, ByVal e As EventArgs)
        GetType(Control).GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, New Object() {e})
    End Sub

    Private Shared Sub Click(ByVal control As Control)
        Raise(control, "OnClick", EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Runs after each test: OpenForms is copied to an array first because disposing a form removes
    ''' it from that collection, and disposed default instances are rebuilt by My.Forms on next
    ''' access, so every test starts with fresh forms.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        For Each form In Application.OpenForms.Cast(Of Form)().ToArray()
            form.Dispose()
        Next
    End Sub

    <Fact>
    Public Sub StartMakesForm1TheMainForm()
        Dim app = Global.hapen.My.MyProject.Application
        ' Calls the protected startup hook directly, then reads the protected MainForm property to
        ' check that the hook chose Form1's default instance.
        app.GetType().GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(app, Nothing)

        Assert.Same(Forms.Form1, app.GetType().GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(app))
    End Sub

    <Fact>
    Public Sub MainFormStartsWithToolbarImages()
        Dim main = StartMain()

        Assert.NotNull(main.Icon)
        ' The six toolbar buttons must carry both a foreground and a background image; imgcisum is
        ' checked on its own because it only needs Image and starts hidden.
        For Each button In New PictureBox() {main.imgplay, main.imgstop, main.imgweb, main.imgabout, main.imghelp, main.imglive}
            Assert.NotNull(button.Image)
            Assert.NotNull(button.BackgroundImage)
        Next
        Assert.NotNull(main.imgcisum.Image)
        Assert.False(main.imgcisum.Visible)
    End Sub

    <Fact>
    Public Sub PlayOpensGames()
        Click(StartMain().imgplay)

        Assert.True(Forms.frmgames.Visible)
    End Sub

    <Fact>
    Public Sub GamesLoadBrowserAndFlashEntriesAndBlankClearsBoth()
        Dim main = StartMain()
        Click(main.imgplay)
        Dim games = Forms.frmgames

        games.lstclassics.SelectedItem = "Super Mario Brothers"
        Assert.Equal("Super Mario Brothers", main.lblinfo.Text)
        Assert.True(main.wb1.Visible)
        ' A browser entry must leave the Flash movie empty, so only one viewer is active.
        Assert.Equal("", main.sf1.Movie)

        games.lstclassics.SelectedItem = "Pacman"
        Assert.Equal("Pacman", main.lblinfo.Text)
        Assert.False(main.wb1.Visible)
        Assert.Equal("http://a-zfonts.com/games/flash_pacman/pac_man.swf", main.sf1.Movie)

        games.lstaction.SelectedItem = "Doodle Devil"
        ' Deselecting fires the handler with no item text, which is expected to blank the caption,
        ' hide the browser and clear the movie.
        games.lstaction.SelectedIndex = -1
        Assert.Equal("", main.lblinfo.Text)
        Assert.False(main.wb1.Visible)
        Assert.Equal("", main.sf1.Movie)
    End Sub

    ''' <summary>
    ''' Each handler matches its list's items by exact text: every item must reach its own branch,
    ''' which names it in the caption and loads it into one viewer only.
    ''' </summary>
    <Fact>
    Public Sub EveryListedEntryLoadsItselfIntoOneViewer()
        Dim main = StartMain()
        Click(main.imgplay)
        Click(main.imgweb)
        Dim games = Forms.frmgames

        For Each list In New ListBox() {games.lstclassics, games.lstaction, games.lstsports, games.lsttable, games.lstsimulation, Forms.frmweb.lstweb}
            For Each item As String In list.Items
                ' Clearing the caption first means a caption left over from the previous item
                ' cannot make the next check pass.
                main.lblinfo.Text = Nothing
                list.SelectedItem = item
                Assert.Equal(item, main.lblinfo.Text)
                ' Exactly one viewer per entry: the browser is visible exactly when the movie is
                ' empty, for example Pacman gives a movie address and a hidden browser.
                Assert.Equal(main.sf1.Movie = "", main.wb1.Visible)
            Next
        Next
    End Sub

    <Fact>
    Public Sub StopClearsFlashMovie()
        Dim main = StartMain()
        Click(main.imgplay)
        Forms.frmgames.lstclassics.SelectedItem = "Pacman"

        Click(main.imgstop)

        Assert.Equal("", main.sf1.Movie)
    End Sub

    <Fact>
    Public Sub HelpLiveAndCisumSetCaptions()
        Dim main = StartMain()
        Click(main.imgplay)
        Forms.frmgames.lstclassics.SelectedItem = "Pacman"

        Click(main.imghelp)
        Assert.Equal("hapen® live help", main.lblinfo.Text)
        Assert.True(main.wb1.Visible)
        ' Help sets the movie to a single space rather than an empty string, while showing the
        ' browser.
        Assert.Equal(" ", main.sf1.Movie)

        Click(main.imglive)
        Assert.Equal("hapen® live official website", main.lblinfo.Text)

        Click(main.imgcisum)
        Assert.Equal("Feel the tempo..", main.lblinfo.Text)
    End Sub

    <Fact>
    Public Sub ToolbarSwapsHoverPressedAndRestImages()
        Dim main = StartMain()
        ' Arguments are button, click count, x, y and wheel delta; the move has no button, the
        ' press is one left click at the same point.
        Dim move = New MouseEventArgs(MouseButtons.None, 0, 1, 1, 0)
        Dim press = New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0)

        For Each button In New PictureBox() {main.imgplay, main.imgstop, main.imgweb, main.imgabout, main.imghelp, main.imglive, main.imgcisum}
            Dim rest = button.Image
            Raise(button, "OnMouseMove", move)
            Dim hover = button.Image
            Raise(button, "OnMouseDown", press)
            Dim pressed = button.Image
            Raise(button, "OnMouseLeave", EventArgs.Empty)

            ' Each event must swap in a different image, and leaving must restore a non-null image
            ' that differs from the pressed one.
            Assert.NotSame(rest, hover)
            Assert.NotSame(hover, pressed)
            Assert.NotSame(pressed, button.Image)
            Assert.NotNull(button.Image)
        Next
    End Sub

    <Fact>
    Public Sub AboutShowsNameAndVersion()
        Click(StartMain().imgabout)

        Assert.True(Forms.frmabout.Visible)
        ' Expected text matches frmabout's rule: product name, one space, then the assembly
        ' version string.
        Assert.Equal("hapen " & GetType(Global.hapen.Form1).Assembly.GetName().Version.ToString(), Forms.frmabout.lblabout.Text)
    End Sub

    <Fact>
    Public Sub WebSiteAfterFlashGameShowsBrowserAndClearsFlash()
        Dim main = StartMain()
        Click(main.imgplay)
        Forms.frmgames.lstclassics.SelectedItem = "Pacman"

        Click(main.imgweb)
        Assert.True(Forms.frmweb.Visible)
        Forms.frmweb.lstweb.SelectedItem = "kStore®"

        Assert.Equal("kStore®", main.lblinfo.Text)
        Assert.True(main.wb1.Visible)
        Assert.Equal("", main.sf1.Movie)
    End Sub
End Class
