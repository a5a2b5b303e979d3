' A Windows Forms wizard that builds a folder on drive C holding a flash video player, the picked
' flv videos, a set of intro pictures or movies, and the lists the player reads. Form1_Load opens
' an XML writer at c:/flvfiles2.xml. openflv_Click creates the folder named in the folder box,
' copies the player files into it, and copies each newly picked video while writing one entry
' element for it. openintro_Click copies intro files into the intro subfolder and appends numbered
' Var pairs to introfilenames.txt. closexml_Click ends the XML and moves it into the folder.
' namedfolder is set only in openflv_Click, so that step must run before the intro, close, Go and
' finish steps.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Folder of the most recent flv pick; its length decides how much of each path is stripped to
    ''' leave the file name.
    ''' </summary>
    Public flvcurrentdir As String

    ''' <summary>
    ''' Starting folder of the program, read on each flv browse, from which the three player files
    ''' are copied.
    ''' </summary>
    Public downloaddir As String

    ''' <summary>
    ''' Folder of the most recent intro pick, used the same way as flvcurrentdir.
    ''' </summary>
    Public introcurrentdir As String

    ''' <summary>
    ''' Index of the first flvfiles item not yet copied and written to the XML. Each browse starts
    ''' its loop here so earlier items are not repeated; clearflv_Click sets it back to 0.
    ''' </summary>
    Public keepcount As Integer = 0

    ''' <summary>
    ''' Number of introfiles entries already copied and written to introfilenames.txt.
    ''' </summary>
    Public keepcount2 As Integer = 0

    ''' <summary>
    ''' Playlist writer, opened in Form1_Load and kept open across every flv browse until
    ''' closexml_Click closes it.
    ''' </summary>
    Public mywriter As System.Xml.XmlTextWriter

    ''' <summary>
    ''' Reopened for each use and closed again, so the file is not held between clicks.
    ''' </summary>
    Public introfilenames As System.IO.StreamWriter

    Public myfolder As String

    Public uploadvar As String

    ''' <summary>
    ''' Folder name under C: read from the folder box on each flv browse; every path below is built
    ''' from it.
    ''' </summary>
    Public namedfolder As String


    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Entry point; Windows Forms needs the single-threaded apartment for the common file dialogs.
    ''' </summary>
    <System.STAThread()> Public Shared Sub Main()
        System.Windows.Forms.Application.Run(New Form1())
    End Sub

    ''' <summary>
    ''' Sets up the player folder, then copies newly picked videos into it and adds one playlist
    ''' entry each.
    ''' </summary>
    Public Sub openflv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles openflv.Click
        ' The folder the program starts in, which holds the player files that are copied below.
        downloaddir = System.IO.Directory.GetCurrentDirectory()
        'store the name of the folder.
        namedfolder = folder.Text
        'check whether the directory exists, create it if it doesn't exists.
        If Not System.IO.Directory.Exists("c:/" & namedfolder) Then
            System.IO.Directory.CreateDirectory("c:/" & namedfolder)
        End If
        ' File.Exists is False for a folder, so this branch runs every time; CreateDirectory
        ' leaves an existing folder as it is.
        If Not System.IO.File.Exists("c:/" & namedfolder & "/" & "intro") Then
            System.IO.Directory.CreateDirectory("c:/" & namedfolder & "/" & "intro")
        End If
        If Not System.IO.File.Exists("c:/" & namedfolder & "/" & "introfilenames.txt") Then
            ' Created empty so that openintro_Click always finds the file to read and count.
            introfilenames = System.IO.File.CreateText("c:/" & namedfolder & "/" & "introfilenames.txt")
            introfilenames.Close()
        End If
        ' File.Copy throws when the target exists, so each copy is made only once and an existing
        ' copy is kept.
        If Not System.IO.File.Exists("c:/" & namedfolder & "/" & "flvjukeboxTRIAL.swf") Then
            System.IO.File.Copy(downloaddir & "/" & "flvjukeboxTRIAL.swf", "c:/" & namedfolder & "/" & "flvjukeboxTRIAL.swf")
        End If
        If Not System.IO.File.Exists("c:/" & namedfolder & "/" & "flvjukeboxTRIAL.html") Then
            System.IO.File.Copy(downloaddir & "/" & "flvjukeboxTRIAL.html", "c:/" & namedfolder & "/" & "flvjukeboxTRIAL.html")
        End If
        If Not System.IO.File.Exists("c:/" & namedfolder & "/" & "ClearOverAll.swf") Then
            System.IO.File.Copy(downloaddir & "/" & "ClearOverAll.swf", "c:/" & namedfolder & "/" & "ClearOverAll.swf")
        End If
        ' Kept hidden until Go_Click fills in the web address.
        playerlocation.Visible = False
        ' The dialog keeps the last pick when cancelled, so FileName is emptied first. It is then
        ' empty after a cancel, so nothing is added or written.
        openflvfiles.FileName = ""
        openflvfiles.ShowDialog()
        If Not openflvfiles.FileName = "" Then
            ' FileNames holds every file chosen in a multi-select pick, in the dialog's order.
            flvfiles.Items.AddRange(openflvfiles.FileNames)
            ' The folder the files were picked from, read from the dialog's own file name.
            flvcurrentdir = System.IO.Path.GetDirectoryName(openflvfiles.FileName)
            ' Runs only over items added since the last pass. For example, with 3 items already
            ' handled keepcount is 3; adding 2 more makes Count 5, so count runs 3 to 4.
            For count = keepcount To (flvfiles.Items.Count - 1)

                Dim thisfilepath As String = flvfiles.Items(count)
                Dim shortcurrentdir = flvcurrentdir.TrimEnd(System.IO.Path.DirectorySeparatorChar)
                ' Strips the picked file's folder and the separator that follows it, leaving just
                ' the file name. A drive root such as "C:\" already ends with the separator, so it
                ' is trimmed off first. For example, with the picked folder "C:\Videos" (9
                ' characters) and "C:\Videos\clip.flv", removing 10 characters leaves "clip.flv".
                ' That name is used both as the copy target and as the playlist entry.
                Dim thisfilename = thisfilepath.Remove(0, shortcurrentdir.Length + 1)
                ' A video already in the folder is kept and not overwritten, but it still gets an
                ' entry.
                If Not System.IO.File.Exists("c:/" & namedfolder & "/" & thisfilename) Then
                    System.IO.File.Copy(thisfilepath, "c:/" & namedfolder & "/" & thisfilename)
                End If
                'Xml output
                ' add an entry node using attributes
                mywriter.WriteStartElement("entry")
                ' Both attributes hold the bare file name, which resolves next to the player once
                ' the XML is moved into the folder.
                mywriter.WriteAttributeString("Data", thisfilename)
                mywriter.WriteAttributeString("Selection", thisfilename)
                mywriter.WriteEndElement()

                keepcount = keepcount + 1
            Next
        End If
    End Sub

    Public Sub flvfiles_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles flvfiles.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Empties only the list; copied files and entries already written stay. Resetting keepcount
    ''' lets the next browse start at index 0.
    ''' </summary>
    Public Sub clearflv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles clearflv.Click
        flvfiles.Items.Clear()
        keepcount = 0
    End Sub

    ''' <summary>
    ''' Depends on openflv_Click having set namedfolder and created introfilenames.txt, which
    ''' ReadAllText needs.
    ''' </summary>
    Public Sub openintro_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles openintro.Click
        ' The Var keys go on from the entries already in the list, one for each "&".
        Dim written = System.IO.File.ReadAllText("c:/" & namedfolder & "/" & "introfilenames.txt").Split("&"c).Length - 1
        ' AppendText adds to the end of the file. Both branches below close it, which writes the
        ' text out and frees the file for the next click.
        introfilenames = System.IO.File.AppendText("c:/" & namedfolder & "/" & "introfilenames.txt")
        ' Emptied first, as the dialog keeps the last pick when cancelled.
        openintrofiles.FileName = ""
        openintrofiles.ShowDialog()
        If Not openintrofiles.FileName = "" Then
            introcurrentdir = System.IO.Path.GetDirectoryName(openintrofiles.FileName)
            introfiles.Items.AddRange(openintrofiles.FileNames)

            ' As with the flv loop, only items added since the last pass are copied and written.
            For count2 = keepcount2 To introfiles.Items.Count - 1
                Dim thisintropath As String = introfiles.Items(count2)
                Dim introcurrentdirshort = introcurrentdir.TrimEnd(System.IO.Path.DirectorySeparatorChar)
                Dim thisintroname = thisintropath.Remove(0, introcurrentdirshort.Length + 1)
                ' Intro files go into the intro subfolder; each one that already exists is left
                ' alone.
                If Not System.IO.File.Exists("c:/" & namedfolder & "/" & "intro" & "/" & thisintroname) Then
                    System.IO.File.Copy(thisintropath, "c:/" & namedfolder & "/" & "intro" & "/" & thisintroname)
                End If
                ' Each entry appends, for example, "Var0=intro\a.jpg&Var1=intro\b.swf&". Numbering
                ' carries on from the entries written before.
                introfilenames.Write("Var" & written & "=" & "intro\" & thisintroname & "&")
                written = written + 1
                keepcount2 = keepcount2 + 1
            Next
            introfilenames.Close()
        Else
            ' Closed even after a cancel, since the file was opened before the dialog.
            introfilenames.Close()
        End If
    End Sub

    ''' <summary>
    ''' The Var numbering is unaffected because it is counted from the file, not from keepcount2.
    ''' </summary>
    Public Sub clearintrofiles_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles clearintrofiles.Click
        introfiles.Items.Clear()
        keepcount2 = 0

    End Sub

    ''' <summary>
    ''' Checks the four server fields in order and stops at the first empty one, showing its
    ''' message.
    ''' </summary>
    Public Sub Go_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Go.Click
        If domainname.Text = "" Then
            MessageBox.Show("You must enter a domain name as specified")
            Exit Sub
        End If
        If ftplocal.Text = "" Then
            MessageBox.Show("You must enter your server ftp address. This may be optained from your host server administrator")
            Exit Sub
        End If
        If username.Text = "" Then
            MessageBox.Show("You must enter the username for your ftp address. This may be optained from your host server administrator")
            Exit Sub
        End If
        If password.Text = "" Then
            MessageBox.Show("You must enter a password for your ftp address. This may be optained from your host server administrator")
            Exit Sub
        End If
        playerlocation.Visible = True
        ' The address assumes the folder is uploaded under the site root with the same name.
        playerlocation.Text = "http://" & domainname.Text & "/" & namedfolder & "/flvjukeboxTRIAL.html"
        ' Process.Start hands the ftp URL, with user name and password in it, to whatever program
        ' the system has for that scheme.
        Diagnostics.Process.Start("ftp://" & username.Text & ":" & password.Text & "@" & ftplocal.Text)
        ' Opens the root of drive C in the shell beside the ftp window.
        Diagnostics.Process.Start("c://")
        playerlocation.Visible = True
    End Sub

    Public Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A Nothing encoding makes the writer use UTF-8. The section element opened below stays
        ' open until closexml_Click, so every entry lands inside it.
        mywriter = New System.Xml.XmlTextWriter("c:/flvfiles2.xml", Nothing)
        mywriter.WriteStartDocument()
        mywriter.WriteStartElement("section")
        mywriter.WriteAttributeString("name", "Music Videos")
        ' Indentation settings affect only output written after them.
        mywriter.Formatting = System.Xml.Formatting.Indented
        ' specify the amount of indentation to use
        mywriter.Indentation = 4
        ' specify the character to use when indenting
        mywriter.IndentChar = " "c
    End Sub
    ''' <summary>
    ''' Opens the local player page with the system's default program, then closes the form.
    ''' </summary>
    Private Sub finish_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles finish.Click
        Diagnostics.Process.Start("c:/" & namedfolder & "/flvjukeboxTRIAL.html")
        Me.Close()
        Exit Sub
    End Sub

    Private Sub ExitWindow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitWindow.Click
        Me.Close()
        Exit Sub
    End Sub

    Private Sub domainname_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub adddesc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub username_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles username.TextChanged

    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Closes the section element and the document. The writer cannot be used after this, so all
    ''' flv files must be added first. The button is hidden so this runs only once, and the flv
    ''' browse button is turned off.
    ''' </summary>
    Private Sub closexml_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles closexml.Click
        mywriter.WriteEndElement()
        mywriter.WriteEndDocument()
        mywriter.Flush()
        mywriter.Close()
        closexml.Visible = False
        Label10.Visible = False
        openflv.Enabled = False
        ' File.Move throws when the target exists, so an older playlist in the folder is deleted
        ' first.
        If System.IO.File.Exists("c:/" & namedfolder & "/flvfiles2.xml") Then System.IO.File.Delete("c:/" & namedfolder & "/flvfiles2.xml")
        ' Moved beside flvjukeboxTRIAL.html so the player can find it with the relative names
        ' written in each entry.
        System.IO.File.Move("c:/flvfiles2.xml", "c:/" & namedfolder & "/flvfiles2.xml")
    End Sub

    ''' <summary>
    ''' Opens the same web address that Go_Click shows in the link text.
    ''' </summary>
    Private Sub playerlocation_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles playerlocation.LinkClicked
        Diagnostics.Process.Start("http://" & domainname.Text & "/" & namedfolder & "/flvjukeboxTRIAL.html")
    End Sub

    Private Sub domainname_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles domainname.TextChanged

    End Sub

    Private Sub locationlabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label8.Click

    End Sub

    Private Sub Label9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label9.Click

    End Sub

    ''' <summary>
    ''' The help buttons below each show fixed guidance text for the field or step beside them.
    ''' </summary>
    Private Sub domainnamehelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles domainnamehelp.Click
        MessageBox.Show("Carefully type your web site address here in the form: www.yourdomainname.com. Replace " & "'yourdomainname.com'" & " with the actual domain name where the player will reside.")
    End Sub

    Private Sub ftplocalhelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ftplocalhelp.Click
        MessageBox.Show("Carefully enter the ftp address of the host server where you upload your web site files. If you do not know this information, contact your host server administrator to obtain it. Also make sure that the server administrator sets the server to recognize flv files.")
    End Sub

    Private Sub usernamehelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles usernamehelp.Click
        MessageBox.Show("Carefully enter in your ftp username. If you do not have this information, contact your host server administrator to obtain it. You should have received this username when you signed up for hosting.")
    End Sub

    Private Sub passwordhelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles passwordhelp.Click
        MessageBox.Show("Carefully enter in your ftp password. If you do not have this information, contact your host server administrator to obtain it. You should have received this password when you signed up for hosting.")
    End Sub

    Private Sub flvbrowsehelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles flvbrowsehelp.Click
        MessageBox.Show("When you click the browse button, you will then browse through your computer for flv files that you would like to play. You may select more than on file at a time from a directory by holding down the CTRL key while clicking on the files you desire. After clicking 'open' the browse window will close and the selected files will appear in the list box. You may click the browse button as many times as you wish to add more files to the list box. Only the Files shown in the list box will be added. When finished, go to step 3.")
    End Sub

    Private Sub infobrowsehelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles infobrowsehelp.Click
        MessageBox.Show("When you click the browse button, you will then browse through your computer for .jpg, and/or .swf files that you would like to load onto your intro screen. The intro file will be the first 'movie' or picture loaded automatically into the player when your client enters your web site. You may select up to 7 files at present (watch for upgrades). The player will automatically rotate these seven files once per day to keep your player page from looking stagnant. Only the Files shown in the list box will be added.")
    End Sub

    Private Sub gohelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gohelp.Click
        MessageBox.Show("If your ftp window does not open properly, check your ftp address, username and password. If they appear correct, contact your server administrator for help.")
    End Sub
    ''' <summary>
    ''' Hides the server fields and their help buttons; their text is left as typed.
    ''' </summary>
    Public Sub notupload_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles notupload.Click
        uploadvar = "no"
        domainname.Visible = False
        ftplocal.Visible = False
        username.Visible = False
        password.Visible = False

        domainnamehelp.Visible = False
        ftplocalhelp.Visible = False
        usernamehelp.Visible = False
        passwordhelp.Visible = False


    End Sub

    ''' <summary>
    ''' Explains the choice made with notupload_Click_1.
    ''' </summary>
    Private Sub Label15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label15.Click
        MessageBox.Show("Click this box if you are going to use this player setup only on your Personal Computer, not on a web site.")
    End Sub

    ''' <summary>
    ''' Explains the folder box whose text becomes namedfolder.
    ''' </summary>
    Private Sub Label16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label16.Click
        MessageBox.Show("This folder will contain everything you need for this player and the files you select")
    End Sub

End Class
