Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the launcher's real forms as a user does, in a fresh working folder that plays the
''' game's folder and holds copies of the game stand-in (stubs/GameStandIn) under the names a test
''' needs. The stand-in appends one line to standin.log: its name, then the arguments it got.
''' </summary>
Public Class LauncherTests
    Implements IDisposable

    ''' <summary>
    ''' Each test instance gets its own random folder under the temp directory, so no file from an
    ''' earlier test can be seen by a later one.
    ''' </summary>
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private ReadOnly launcher As Global.JAlauncher.JAlauncher

    Public Sub New()
        Directory.CreateDirectory(folder)
        ' The working folder is set before the launcher is built, and the tests read standin.log
        ' from this folder. They therefore rely on the launcher and any program it starts
        ' resolving their files against it.
        Environment.CurrentDirectory = folder
        launcher = New Global.JAlauncher.JAlauncher()
        ' Show rather than ShowDialog, so the constructor returns and each test can drive the
        ' still-open form.
        launcher.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        launcher.Dispose()
        ' Moves the working directory out of the folder first, so the folder is not in use while
        ' it is deleted recursively.
        Environment.CurrentDirectory = Path.GetTempPath()
        Directory.Delete(folder, True)
    End Sub

    Private Sub Install(ParamArray names() As String)
        For Each name In names
            File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "GameStandIn.exe"), Path.Combine(folder, name))
        Next
    End Sub

    Private Shared Function Find(parent As Control, name As String) As Control
        ' Searches all nested containers. Indexing the empty result throws, so a renamed or
        ' missing control fails the test at once.
        Return parent.Controls.Find(name, True)(0)
    End Function

    ''' <summary>Calls the protected member through which the framework passes on a user's click or key.</summary>
    Private Shared Sub Raise(declaring As Type, target As Control, method As String, argument As Object)
        ' The method is looked up on the given declaring type and invoked with the one argument.
        ' An unknown name makes GetMethod return Nothing, and the Invoke call then throws.
        declaring.GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, {argument})
    End Sub

    Private Shared Sub Click(control As Control)
        Raise(GetType(Control), control, "OnClick", EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Clicks a control of the main window; once the modal dialog that the click opens is up,
    ''' answers it, and fails if the dialog is still open on the next tick. Returns that dialog.
    ''' </summary>
    Private Function ClickAndAnswer(name As String, dialog As String, answer As Action(Of Form)) As Form
        Dim answered As Form = Nothing
        Dim failure As Exception = Nothing
        Dim stayedOpen As Boolean
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                Dim open = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Name = dialog AndAlso f.Visible)
                If open Is Nothing Then Return
                ' The first tick that finds the dialog answers it. Any later tick that still finds
                ' it open means the answer did not close it, so that tick records this and closes
                ' the dialog itself to release the click.
                If answered Is Nothing Then
                    answered = open
                    Try
                        answer(open)
                    Catch ex As Exception
                        ' The exception is kept rather than thrown inside the tick, where it would
                        ' unwind through the message loop. Closing the dialog lets ShowDialog
                        ' return so the exception can be rethrown after the click.
                        failure = ex
                        open.Close()
                    End Try
                Else
                    stayedOpen = True
                    open.Close()
                End If
            End Sub
        timer.Start()
        Click(Find(launcher, name))
        timer.Dispose()
        If failure IsNot Nothing Then Throw failure
        Assert.NotNull(answered)
        Assert.False(stayedOpen, dialog & " stayed open")
        Return answered
    End Function

    Private Function ClickIn(name As String, dialog As String, button As String) As Form
        Return ClickAndAnswer(name, dialog, Sub(f) Click(Find(f, button)))
    End Function

    ''' <summary>Waits, for a bounded time, until the stand-in's log holds the given number of lines.</summary>
    Private Function LogLines(count As Integer) As String()
        Dim log = Path.Combine(folder, "standin.log")
        Dim deadline = DateTime.Now.AddSeconds(30)
        Dim lines As String() = {}
        Do While DateTime.Now < deadline
            If File.Exists(log) Then lines = File.ReadAllLines(log).Select(Function(l) l.TrimEnd()).ToArray()
            If lines.Length >= count Then Exit Do
            Threading.Thread.Sleep(100)
        Loop
        ' After the 30-second deadline it returns whatever lines exist, even fewer than asked, so
        ' the assertion shows what was actually logged.
        Return lines
    End Function

    <Fact>
    Public Sub StartShowsTheMainWindowWithItsControls()
        Assert.True(launcher.Visible)
        Dim texts = {"SPlauncher", "MPlauncher", "ExitLauncher", "launcherlbl", "userlvl", "playercfg", "lvlSelect"}.Select(Function(n) Find(launcher, n).Text)
        ' Compared in order, so each text must match the control named at the same position above.
        Assert.Equal({".:Single Player:.", ".:Multiplayer:.", ".:Exit:.", "about", "User Level", "User Profile", "Level Select"}, texts)
    End Sub

    <Theory>
    <InlineData("SPlauncher", "jasp.exe")>
    <InlineData("MPlauncher", "jamp.exe")>
    Public Sub PlayStartsTheGameAndClosesTheLauncher(button As String, game As String)
        Install(game)
        Click(Find(launcher, button))
        ' One line holding only the name means the game got no arguments.
        Assert.Equal({game}, LogLines(1))
        Assert.True(launcher.IsDisposed)
    End Sub

    <Theory>
    <InlineData("SPlauncher", "jamp.exe")>
    <InlineData("MPlauncher", "jasp.exe")>
    <InlineData("lvlSelect", "jamp.exe")>
    Public Sub WithoutTheGameTheNoticeShowsAndTheLauncherStays(button As String, other As String)
        ' Only the other program is present, so the folder is not empty but the one the button
        ' needs is missing.
        Install(other)
        Dim notice = ClickIn(button, "errorscrean", "errorok")
        Assert.Equal("File Not Found", notice.Text)
        Assert.True(launcher.Visible)
    End Sub

    <Fact>
    Public Sub ExitClosesTheLauncher()
        Click(Find(launcher, "ExitLauncher"))
        Assert.True(launcher.IsDisposed)
    End Sub

    <Fact>
    Public Sub AboutMailLinkStartsTheBrowserAndCloses()
        Install("iexplore.exe")
        ClickAndAnswer("launcherlbl", "mnuAbout",
            Sub(about)
                Dim link = CType(Find(about, "LinkLabel1"), LinkLabel)
                Raise(GetType(LinkLabel), link, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(link.Links(0)))
            End Sub)
        Assert.Equal({"iexplore.exe mailto:contact@launcher.example"}, LogLines(1))
    End Sub

    <Fact>
    Public Sub AboutClosesOnEsc()
        ' Escape is sent the way the form receives a dialog key; ClickAndAnswer fails if the
        ' window is still open on the next tick.
        ClickAndAnswer("launcherlbl", "mnuAbout", Sub(about) Raise(GetType(Form), about, "ProcessDialogKey", Keys.Escape))
    End Sub

    <Theory>
    <InlineData("launcherlbl", "mnuAbout", "Button1")>
    <InlineData("playercfg", "cfgfile", "Button1")>
    <InlineData("lvlSelect", "lvlMenu", "lvlexit")>
    <InlineData("userlvl", "userlvlvb", "lvllaunchreturn")>
    Public Sub ReturnClosesTheDialogAndStartsNothing(opener As String, dialog As String, button As String)
        Install("jasp.exe", "jamp.exe", "iexplore.exe")
        ClickIn(opener, dialog, button)
        Assert.True(launcher.Visible)
        Assert.False(File.Exists(Path.Combine(folder, "standin.log")))
    End Sub

    ' Under Mono on Linux the argument string is split with shell rules, which drop the
    ' backslashes of \profiles\playerN before the game (here its stand-in) receives them.
    <Theory>
    <InlineData("cfg1", "jasp.exe +set fs_game profilesplayer1")>
    <InlineData("cfg2", "jasp.exe +set fs_game profilesplayer2")>
    <InlineData("cfg3", "jasp.exe +set fs_game profilesplayer3")>
    <InlineData("cfg4", "jasp.exe +set fs_game profilesplayer4")>
    <InlineData("mpcfg1", "jamp.exe +set fs_game profilesplayer1")>
    <InlineData("mpcfg2", "jamp.exe +set fs_game profilesplayer2")>
    <InlineData("mpcfg3", "jamp.exe +set fs_game profilesplayer3")>
    <InlineData("mpcfg4", "jamp.exe +set fs_game profilesplayer4")>
    Public Sub ProfileStartsTheGameWithThatProfile(button As String, line As String)
        Install("jasp.exe", "jamp.exe")
        ClickIn("playercfg", "cfgfile", button)
        Assert.Equal({line}, LogLines(1))
    End Sub

    <Fact>
    Public Sub EveryLevelButtonStartsItsLevel()
        Install("jasp.exe")
        ' Each level button's Name and Text are its level; kor1 and kor2 sit inside GroupBox2.
        Dim levels = Buttons(New Global.JAlauncher.lvlMenu()).Where(Function(b) b.Name <> "lvlexit").Select(Function(b) b.Text).ToList()
        ' A level menu is built separately just to count and name its buttons; the count pins the
        ' set of levels.
        Assert.Equal(34, levels.Count)
        For Each level In levels
            ClickIn("lvlSelect", "lvlMenu", level)
            ' Each click appends one line, so after the nth level the log should hold n lines with
            ' the newest last. IndexOf finds the first match, which relies on every level text
            ' being distinct.
            Assert.Equal("jasp.exe +devmap " & level, LogLines(levels.IndexOf(level) + 1).Last())
        Next
    End Sub

    Private Shared Function Buttons(parent As Control) As IEnumerable(Of Button)
        ' Descends through GroupBoxes at any depth but into no other kind of container.
        Return parent.Controls.OfType(Of Button)().Concat(parent.Controls.OfType(Of GroupBox)().SelectMany(AddressOf Buttons))
    End Function

    <Theory>
    <InlineData("lvlstart", "my ""map""+1", "jasp.exe +devmap ""my map1""")>
    <InlineData("mplayerlaunch", "dark side", "jamp.exe +devmap ""dark side""")>
    Public Sub UserLevelStartsTheTypedLevel(button As String, name As String, line As String)
        Install("jasp.exe", "jamp.exe")
        ' The expected lines show the typed name cleaned before use. For example, my "map"+1 loses
        ' its quotes and plus sign and arrives as +devmap "my map1".
        ClickAndAnswer("userlvl", "userlvlvb",
            Sub(box)
                Find(box, "levelname").Text = name
                Click(Find(box, button))
            End Sub)
        Assert.Equal({line}, LogLines(1))
    End Sub

End Class
