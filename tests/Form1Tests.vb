''' <summary>
''' Drives Form1 as a user would: each test works in a folder of its own, holding the player's
''' files and the "c:" folder that stands in for the C: drive, and answers the dialogs that the
''' buttons open.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' Browse finds the file dialog by its caption, so these two strings must match the titles the
    ''' form gives its dialogs exactly.
    ''' </summary>
    Private Const FlvTitle As String = "Select flv files you want to play on your website"
    Private Const IntroTitle As String = "Select intro files for your player"

    Private ReadOnly home As String = Directory.GetCurrentDirectory()
    ''' <summary>
    ''' A random folder under the temp path keeps each test's files apart, and Dispose deletes it
    ''' with everything the form wrote.
    ''' </summary>
    Private ReadOnly work As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private ReadOnly form As New flvjukeboxtrial.Form1()

    Public Sub New()
        Directory.CreateDirectory(Path.Combine(work, "c:"))
        Directory.CreateDirectory(Path.Combine(work, "picks"))
        For Each name In {"flvjukeboxTRIAL.swf", "flvjukeboxTRIAL.html", "ClearOverAll.swf"}
            ' The copies use absolute paths because the current directory is not yet the work
            ' folder; the player files come from the test's output folder.
            File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, name), Path.Combine(work, name))
        Next
        ' This has to come before form.Show, because showing the form already writes
        ' c:/flvfiles2.xml relative to the current directory.
        Directory.SetCurrentDirectory(work)
        form.Show()
        ' Every assertion below looks under c:/myplayer, so all tests depend on this folder name.
        Find("folder").Text = "myplayer"
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
        ' The current directory moves back out of the work folder before that folder is deleted.
        Directory.SetCurrentDirectory(home)
        Directory.Delete(work, True)
    End Sub

    Private Function Find(name As String) As Control
        ' This searches nested controls as well; a name with no match makes the index fail instead
        ' of returning Nothing.
        Return form.Controls.Find(name, True)(0)
    End Function

    ' Makes files to pick, each holding its own name, and gives back their full paths.
    Private Function Made(ParamArray names As String()) As String()
        Return names.Select(Function(name)
                                Dim full = Path.Combine(work, "picks", name)
                                File.WriteAllText(full, name)
                                Return full
                            End Function).ToArray()
    End Function

    ' Clicks the button while a timer answers the first dialog that match finds.
    Private Sub ClickAndAnswer(button As String, match As Func(Of Form, Boolean), answer As Action(Of Form))
        ' PerformClick does not return until the modal dialog closes, so the answer has to come
        ' from a UI timer whose ticks run inside the dialog's message loop.
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   Dim dialog = Application.OpenForms.Cast(Of Form)().FirstOrDefault(match)
                                   If dialog IsNot Nothing Then
                                       ' The timer stops before answering, so a dialog that is
                                       ' still open while the answer runs is not answered twice.
                                       timer.Stop()
                                       answer(dialog)
                                   End If
                               End Sub
        timer.Start()
        Try
            CType(Find(button), Button).PerformClick()
        Finally
            ' Disposing in Finally stops the polling even when the click throws.
            timer.Dispose()
        End Try
    End Sub

    ' Clicks the button and picks the files in the file dialog it opens, or cancels it if none.
    Private Sub Browse(button As String, title As String, ParamArray files As String())
        ClickAndAnswer(button, Function(dialog) dialog.Text = title,
                       Sub(dialog)
                           ' Several picks go into the editable file name box, each quoted and
                           ' separated by spaces, for example "…/picks/a.flv" "…/picks/b.flv".
                           dialog.Controls.OfType(Of ComboBox)().First(Function(box) box.DropDownStyle = ComboBoxStyle.DropDown).Text =
                               String.Join(" ", files.Select(Function(file) """" & file & """"))
                           dialog.Controls.OfType(Of Button)().First(Function(b) b.Text = If(files.Length = 0, "Cancel", "Open")).PerformClick()
                       End Sub)
    End Sub

    ' Clicks the button and gives back the text of the message box it shows, closing it.
    Private Function Message(button As String) As String
        Dim shown As String = Nothing
        ' Any open form other than Form1 is taken to be the message box the button raised.
        ClickAndAnswer(button, Function(dialog) TypeOf dialog IsNot flvjukeboxtrial.Form1,
                       Sub(dialog)
                           ' The text is read from the dialog's non-public msgbox_text field
                           ' before Close, because closing the dialog lets the click return.
                           shown = dialog.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(dialog)
                           dialog.Close()
                       End Sub)
        Return shown
    End Function

    <Fact> Public Sub ShowingTheFormStartsThePlaylist()
        ' Flush pushes the form's buffered playlist writes to disk before the file is read.
        form.mywriter.Flush()
        Assert.Contains("<section name=""Music Videos""", File.ReadAllText("c:/flvfiles2.xml"))
    End Sub

    <Fact> Public Sub NotUploadingHidesTheServerFieldsAndTheirHelp()
        Dim names = {"domainname", "ftplocal", "username", "password", "domainnamehelp", "ftplocalhelp", "usernamehelp", "passwordhelp"}
        Assert.All(names, Sub(name) Assert.True(Find(name).Visible))
        CType(Find("notupload"), Button).PerformClick()
        Assert.All(names, Sub(name) Assert.False(Find(name).Visible))
    End Sub

    <Fact> Public Sub UploadStopsAtTheFirstEmptyFieldThenShowsThePlayerAddress()
        Browse("openflv", FlvTitle)
        Dim fields = {"domainname", "ftplocal", "username", "password"}
        Dim says = {"domain name", "server ftp address", "username", "password"}
        For i = 0 To fields.Length - 1
            Dim shown = Message("Go")
            Assert.StartsWith("You must enter", shown)
            Assert.Contains(says(i), shown)
            Assert.False(Find("playerlocation").Visible)
            Find(fields(i)).Text = If(i = 0, "www.example.com", "x")
        Next
        Dim address = Find("playerlocation")
        Try
            ' Once all four fields are filled, Go gets past the checks and opens the ftp address.
            CType(Find("Go"), Button).PerformClick()
        Catch ex As ComponentModel.Win32Exception
            ' Mono's Process.Start can't hand the ftp address to the shell.
        End Try
        Assert.True(address.Visible)
        Assert.Equal("http://www.example.com/myplayer/flvjukeboxTRIAL.html", address.Text)
        Assert.True(form.Visible)
    End Sub

    <Fact> Public Sub BrowsingFlvFilesSetsUpTheFolderAndAddsEachPickOnce()
        Browse("openflv", FlvTitle, Made("a.flv", "b.flv"))
        Browse("openflv", FlvTitle)
        CType(Find("clearflv"), Button).PerformClick()
        Browse("openflv", FlvTitle, Made("c.flv"))
        ' After a, b, a cancelled dialog, a clear and then c, the list shows only c. The loop
        ' below shows that the playlist still has one entry for each of the three files:
        ' cancelling added nothing, and clearing the list removed nothing from the playlist.
        Assert.Equal({"c.flv"}, CType(Find("flvfiles"), ListBox).Items.Cast(Of String)().Select(Function(file) Path.GetFileName(file)))
        For Each name In {"intro", "introfilenames.txt", "flvjukeboxTRIAL.swf", "flvjukeboxTRIAL.html", "ClearOverAll.swf"}
            Assert.True(File.Exists("c:/myplayer/" & name) OrElse Directory.Exists("c:/myplayer/" & name), name)
        Next
        form.mywriter.Flush()
        Dim playlist = File.ReadAllText("c:/flvfiles2.xml")
        For Each name In {"a.flv", "b.flv", "c.flv"}
            Assert.Equal(name, File.ReadAllText("c:/myplayer/" & name))
            Assert.Single(System.Text.RegularExpressions.Regex.Matches(playlist, "<entry Data=""" & name & """ Selection=""" & name & """ />"))
        Next
    End Sub

    <Fact> Public Sub FinishingTheFlvFilesMovesTheWholePlaylistIntoTheFolder()
        Browse("openflv", FlvTitle, Made("a.flv"))
        ' A playlist already in the folder is overwritten by the one that closexml moves in.
        File.WriteAllText("c:/myplayer/flvfiles2.xml", "an earlier playlist")
        CType(Find("closexml"), Button).PerformClick()
        Dim section = XDocument.Parse(File.ReadAllText("c:/myplayer/flvfiles2.xml")).Root
        Assert.Equal("Music Videos", section.Attribute("name").Value)
        Assert.Equal("a.flv", section.Element("entry").Attribute("Data").Value)
        Assert.False(File.Exists("c:/flvfiles2.xml"))
        Assert.False(Find("closexml").Visible)
        Assert.False(Find("Label10").Visible)
        Assert.False(Find("openflv").Enabled)
    End Sub

    <Fact> Public Sub BrowsingIntroFilesCopiesThemAndNumbersTheListAcrossClicks()
        Directory.CreateDirectory("c:/myplayer")
        ' An existing list already holds Var0, so new picks are numbered on from Var1. Numbering
        ' carries on across clicks and after clearing, so c.jpg becomes Var3.
        File.WriteAllText("c:/myplayer/introfilenames.txt", "Var0=intro\old.jpg&")
        Browse("openflv", FlvTitle)
        Browse("openintro", IntroTitle, Made("a.jpg", "b.swf"))
        Browse("openintro", IntroTitle)
        CType(Find("clearintrofiles"), Button).PerformClick()
        Browse("openintro", IntroTitle, Made("c.jpg"))
        Assert.Equal("c.jpg", File.ReadAllText("c:/myplayer/intro/c.jpg"))
        Assert.Equal("Var0=intro\old.jpg&Var1=intro\a.jpg&Var2=intro\b.swf&Var3=intro\c.jpg&", File.ReadAllText("c:/myplayer/introfilenames.txt"))
    End Sub
End Class
