Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents listboxlabel As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents openflv As System.Windows.Forms.Button
    Friend WithEvents openintro As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents openflvfiles As System.Windows.Forms.OpenFileDialog
    Friend WithEvents introfiles As System.Windows.Forms.ListBox
    Friend WithEvents openintrofiles As System.Windows.Forms.OpenFileDialog
    Friend WithEvents clearintrofiles As System.Windows.Forms.Button
    Friend WithEvents Go As System.Windows.Forms.Button
    Friend WithEvents ftplocal As System.Windows.Forms.TextBox
    Friend WithEvents clearflv As System.Windows.Forms.Button
    Friend WithEvents flvfiles As System.Windows.Forms.ListBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ExitWindow As System.Windows.Forms.Button
    Friend WithEvents Usernamelabel As System.Windows.Forms.Label
    Friend WithEvents username As System.Windows.Forms.TextBox
    Friend WithEvents passlabel As System.Windows.Forms.Label
    Friend WithEvents password As System.Windows.Forms.TextBox
    Friend WithEvents closexml As System.Windows.Forms.Button
    Friend WithEvents playerlocation As System.Windows.Forms.LinkLabel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents domainname As System.Windows.Forms.TextBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents domainnamehelp As System.Windows.Forms.Label
    Friend WithEvents ftplocalhelp As System.Windows.Forms.Label
    Friend WithEvents usernamehelp As System.Windows.Forms.Label
    Friend WithEvents passwordhelp As System.Windows.Forms.Label
    Friend WithEvents flvbrowsehelp As System.Windows.Forms.Label
    Friend WithEvents infobrowsehelp As System.Windows.Forms.Label
    Friend WithEvents gohelp As System.Windows.Forms.Label
    Friend WithEvents notupload As System.Windows.Forms.Button
    Friend WithEvents finish As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents folder As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.listboxlabel = New System.Windows.Forms.Label
        Me.openflv = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.openintro = New System.Windows.Forms.Button
        Me.Label6 = New System.Windows.Forms.Label
        Me.Go = New System.Windows.Forms.Button
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.ftplocal = New System.Windows.Forms.TextBox
        Me.openflvfiles = New System.Windows.Forms.OpenFileDialog
        Me.introfiles = New System.Windows.Forms.ListBox
        Me.openintrofiles = New System.Windows.Forms.OpenFileDialog
        Me.clearintrofiles = New System.Windows.Forms.Button
        Me.clearflv = New System.Windows.Forms.Button
        Me.flvfiles = New System.Windows.Forms.ListBox
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.ExitWindow = New System.Windows.Forms.Button
        Me.Usernamelabel = New System.Windows.Forms.Label
        Me.username = New System.Windows.Forms.TextBox
        Me.passlabel = New System.Windows.Forms.Label
        Me.password = New System.Windows.Forms.TextBox
        Me.closexml = New System.Windows.Forms.Button
        Me.playerlocation = New System.Windows.Forms.LinkLabel
        Me.Label4 = New System.Windows.Forms.Label
        Me.domainname = New System.Windows.Forms.TextBox
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.domainnamehelp = New System.Windows.Forms.Label
        Me.ftplocalhelp = New System.Windows.Forms.Label
        Me.usernamehelp = New System.Windows.Forms.Label
        Me.passwordhelp = New System.Windows.Forms.Label
        Me.flvbrowsehelp = New System.Windows.Forms.Label
        Me.infobrowsehelp = New System.Windows.Forms.Label
        Me.gohelp = New System.Windows.Forms.Label
        Me.notupload = New System.Windows.Forms.Button
        Me.finish = New System.Windows.Forms.Button
        Me.Label11 = New System.Windows.Forms.Label
        Me.folder = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'listboxlabel
        '
        Me.listboxlabel.BackColor = System.Drawing.Color.LightGreen
        Me.listboxlabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.listboxlabel.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.listboxlabel.Location = New System.Drawing.Point(48, 144)
        Me.listboxlabel.Name = "listboxlabel"
        Me.listboxlabel.Size = New System.Drawing.Size(682, 62)
        Me.listboxlabel.TabIndex = 1
        Me.listboxlabel.Text = "                     Add the .flv files that you would like to play on your player. Th" & _
            "e files must have the extension .flv .  You MAY NOT HAVE ANY Special Characters i" & _
            "n your filenames. Only alpha numeric characters allowed. The videos should be 600" & _
            "X400 for this player. The files you choose will be place in the folder you named" & _
            " above."
        Me.listboxlabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'openflv
        '
        Me.openflv.BackColor = System.Drawing.Color.LemonChiffon
        Me.openflv.Cursor = System.Windows.Forms.Cursors.Hand
        Me.openflv.ForeColor = System.Drawing.Color.DarkBlue
        Me.openflv.Location = New System.Drawing.Point(48, 208)
        Me.openflv.Name = "openflv"
        Me.openflv.Size = New System.Drawing.Size(118, 18)
        Me.openflv.TabIndex = 6
        Me.openflv.Text = "Browse for flv files..."
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.LightGreen
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label5.Location = New System.Drawing.Point(48, 320)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(682, 30)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "                 Add the intro files that you would like to upload to play on yo" & _
            "ur player. The files must have the extension .jpg or .swf and must be 600 pixels" & _
            " wide by 400 pixels high."
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'openintro
        '
        Me.openintro.BackColor = System.Drawing.Color.LemonChiffon
        Me.openintro.Cursor = System.Windows.Forms.Cursors.Hand
        Me.openintro.ForeColor = System.Drawing.Color.DarkBlue
        Me.openintro.Location = New System.Drawing.Point(48, 352)
        Me.openintro.Name = "openintro"
        Me.openintro.Size = New System.Drawing.Size(118, 18)
        Me.openintro.TabIndex = 8
        Me.openintro.Text = "Browse for intro files..."
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.LightGreen
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label6.Location = New System.Drawing.Point(48, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(682, 24)
        Me.Label6.TabIndex = 20
        Me.Label6.Text = "                   Enter the information needed to create a folder for and" & _
            " to upload your player:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Go
        '
        Me.Go.BackColor = System.Drawing.Color.LemonChiffon
        Me.Go.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Go.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Go.ForeColor = System.Drawing.Color.DarkBlue
        Me.Go.Location = New System.Drawing.Point(632, 496)
        Me.Go.Name = "Go"
        Me.Go.Size = New System.Drawing.Size(94, 20)
        Me.Go.TabIndex = 9
        Me.Go.Text = "Upload to server"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.LightGreen
        Me.Label7.Location = New System.Drawing.Point(48, 464)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(678, 48)
        Me.Label7.TabIndex = 26
        Me.Label7.Text = "                     Click Go. When you click Go, your server ftp site window " & _
            "and your c: drive directory windows will be opened. Drag and drop the folder you " & _
            "named above from your c: drive to the ftp window. This will cause the folder and " & _
            "its contents to be uploaded to your host server. "
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label1.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label1.Location = New System.Drawing.Point(56, 88)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(390, 16)
        Me.Label1.TabIndex = 35
        Me.Label1.Text = "Your Server ftp address   -     do not add the ftp://       (i.e. 123.345.67.78" & _
            "9/):"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ftplocal
        '
        Me.ftplocal.BackColor = System.Drawing.Color.LemonChiffon
        Me.ftplocal.Location = New System.Drawing.Point(448, 80)
        Me.ftplocal.Name = "ftplocal"
        Me.ftplocal.Size = New System.Drawing.Size(286, 20)
        Me.ftplocal.TabIndex = 3
        Me.ftplocal.Text = ""
        '
        'openflvfiles
        '
        Me.openflvfiles.AddExtension = False
        Me.openflvfiles.Filter = "flv files (*.flv)|*.flv"
        Me.openflvfiles.InitialDirectory = "c:"
        Me.openflvfiles.Multiselect = True
        Me.openflvfiles.RestoreDirectory = True
        Me.openflvfiles.Title = "Select flv files you want to play on your website"
        '
        'introfiles
        '
        Me.introfiles.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.introfiles.ForeColor = System.Drawing.Color.DarkBlue
        Me.introfiles.HorizontalScrollbar = True
        Me.introfiles.Location = New System.Drawing.Point(192, 352)
        Me.introfiles.Name = "introfiles"
        Me.introfiles.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.introfiles.Size = New System.Drawing.Size(388, 82)
        Me.introfiles.TabIndex = 39
        '
        'openintrofiles
        '
        Me.openintrofiles.AddExtension = False
        Me.openintrofiles.Filter = "swf Files (*.swf)|*.swf|jpg Files (*.jpg)|*.jpg"
        Me.openintrofiles.InitialDirectory = "c:"
        Me.openintrofiles.Multiselect = True
        Me.openintrofiles.RestoreDirectory = True
        Me.openintrofiles.Title = "Select intro files for your player"
        '
        'clearintrofiles
        '
        Me.clearintrofiles.BackColor = System.Drawing.Color.Transparent
        Me.clearintrofiles.Cursor = System.Windows.Forms.Cursors.Hand
        Me.clearintrofiles.ForeColor = System.Drawing.Color.Red
        Me.clearintrofiles.Location = New System.Drawing.Point(592, 384)
        Me.clearintrofiles.Name = "clearintrofiles"
        Me.clearintrofiles.Size = New System.Drawing.Size(136, 44)
        Me.clearintrofiles.TabIndex = 40
        Me.clearintrofiles.Text = "Opps! Made a mistake? Clear intro file list by clicking here"
        '
        'clearflv
        '
        Me.clearflv.BackColor = System.Drawing.Color.Transparent
        Me.clearflv.Cursor = System.Windows.Forms.Cursors.Hand
        Me.clearflv.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.clearflv.ForeColor = System.Drawing.Color.Red
        Me.clearflv.Location = New System.Drawing.Point(592, 240)
        Me.clearflv.Name = "clearflv"
        Me.clearflv.Size = New System.Drawing.Size(136, 44)
        Me.clearflv.TabIndex = 38
        Me.clearflv.Text = "Opps! Made a mistake? Clear flv file list by clicking here"
        '
        'flvfiles
        '
        Me.flvfiles.BackColor = System.Drawing.Color.White
        Me.flvfiles.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.flvfiles.ForeColor = System.Drawing.Color.DarkBlue
        Me.flvfiles.HorizontalScrollbar = True
        Me.flvfiles.Location = New System.Drawing.Point(200, 208)
        Me.flvfiles.Name = "flvfiles"
        Me.flvfiles.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.flvfiles.Size = New System.Drawing.Size(382, 82)
        Me.flvfiles.TabIndex = 37
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.InitialDirectory = "c:"
        '
        'ExitWindow
        '
        Me.ExitWindow.BackColor = System.Drawing.Color.LemonChiffon
        Me.ExitWindow.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ExitWindow.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitWindow.ForeColor = System.Drawing.Color.DarkBlue
        Me.ExitWindow.Location = New System.Drawing.Point(656, 680)
        Me.ExitWindow.Name = "ExitWindow"
        Me.ExitWindow.Size = New System.Drawing.Size(72, 20)
        Me.ExitWindow.TabIndex = 11
        Me.ExitWindow.Text = "Exit Window"
        '
        'Usernamelabel
        '
        Me.Usernamelabel.BackColor = System.Drawing.Color.Transparent
        Me.Usernamelabel.ForeColor = System.Drawing.Color.DarkBlue
        Me.Usernamelabel.Location = New System.Drawing.Point(344, 104)
        Me.Usernamelabel.Name = "Usernamelabel"
        Me.Usernamelabel.Size = New System.Drawing.Size(96, 16)
        Me.Usernamelabel.TabIndex = 45
        Me.Usernamelabel.Text = "Ftp Username:"
        Me.Usernamelabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'username
        '
        Me.username.BackColor = System.Drawing.Color.LemonChiffon
        Me.username.Location = New System.Drawing.Point(448, 104)
        Me.username.Name = "username"
        Me.username.Size = New System.Drawing.Size(286, 20)
        Me.username.TabIndex = 4
        Me.username.Text = ""
        '
        'passlabel
        '
        Me.passlabel.BackColor = System.Drawing.Color.Transparent
        Me.passlabel.ForeColor = System.Drawing.Color.DarkBlue
        Me.passlabel.Location = New System.Drawing.Point(352, 128)
        Me.passlabel.Name = "passlabel"
        Me.passlabel.Size = New System.Drawing.Size(90, 16)
        Me.passlabel.TabIndex = 47
        Me.passlabel.Text = "Ftp Password:"
        Me.passlabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'password
        '
        Me.password.BackColor = System.Drawing.Color.LemonChiffon
        Me.password.Location = New System.Drawing.Point(448, 128)
        Me.password.Name = "password"
        Me.password.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.password.Size = New System.Drawing.Size(286, 20)
        Me.password.TabIndex = 5
        Me.password.Text = ""
        '
        'closexml
        '
        Me.closexml.BackColor = System.Drawing.Color.LemonChiffon
        Me.closexml.Cursor = System.Windows.Forms.Cursors.Hand
        Me.closexml.ForeColor = System.Drawing.Color.DarkBlue
        Me.closexml.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.closexml.Location = New System.Drawing.Point(48, 288)
        Me.closexml.Name = "closexml"
        Me.closexml.Size = New System.Drawing.Size(680, 28)
        Me.closexml.TabIndex = 7
        Me.closexml.Text = "Click here when you are finished adding ALL of your flv files."
        '
        'playerlocation
        '
        Me.playerlocation.BackColor = System.Drawing.Color.LightGreen
        Me.playerlocation.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.playerlocation.Location = New System.Drawing.Point(320, 520)
        Me.playerlocation.Name = "playerlocation"
        Me.playerlocation.Size = New System.Drawing.Size(400, 16)
        Me.playerlocation.TabIndex = 10
        Me.playerlocation.TabStop = True
        Me.playerlocation.Text = "Your online player "
        Me.playerlocation.Visible = False
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(168, 64)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(272, 16)
        Me.Label4.TabIndex = 53
        Me.Label4.Text = "Your Web site domain name (www.yourdomain.com):"
        '
        'domainname
        '
        Me.domainname.BackColor = System.Drawing.Color.LemonChiffon
        Me.domainname.Location = New System.Drawing.Point(448, 56)
        Me.domainname.Name = "domainname"
        Me.domainname.Size = New System.Drawing.Size(286, 20)
        Me.domainname.TabIndex = 2
        Me.domainname.Text = ""
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BackColor = System.Drawing.Color.White
        Me.RichTextBox1.ForeColor = System.Drawing.Color.DarkBlue
        Me.RichTextBox1.Location = New System.Drawing.Point(56, 576)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(676, 104)
        Me.RichTextBox1.TabIndex = 11
        Me.RichTextBox1.Text = "<center><object classid=""clsid:d27cdb6e-ae6d-11cf-96b8-444553540000"" codebase=" & _
            """http://fpdownload.macromedia.com/pub/shockwave/cabs/flash/swflash.cab#version=8" & _
            ",0,0,0"" width=""925"" height=""600"" id=""flvjukeboxTRIAL"" align=""middle""><param" & _
            " name=""allowScriptAccess"" value=""sameDomain"" /><param name=""movie"" value=""flv" & _
            "jukeboxTRIAL.swf"" /><param name=""loop"" value=""false"" /><param name=""menu"" val" & _
            "ue=""false"" /><param name=""quality"" value=""high"" /><param name=""bgcolor"" valu" & _
            "e=""#000000"" /><embed src=""flvjukeboxTRIAL.swf"" loop=""false"" menu=""false"" quali" & _
            "ty=""high"" bgcolor=""#000000"" width=""925"" height=""600"" name=""flvjukeboxTRIAL""" & _
            " align=""middle"" allowScriptAccess=""sameDomain"" type=""application/x-shockwave-" & _
            "flash"" pluginspage=""http://www.macromedia.com/go/getflashplayer"" /></object></c" & _
            "enter>"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label2.Location = New System.Drawing.Point(56, 544)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(676, 28)
        Me.Label2.TabIndex = 57
        Me.Label2.Text = "You may copy add paste the following code into any of your web pages where you wo" & _
            "uld like a player. However, the web page you place this code into must be placed" & _
            " in the folder you named above and  copied to your server to play properly."
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.LightGreen
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label3.Location = New System.Drawing.Point(48, 520)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(378, 16)
        Me.Label3.TabIndex = 58
        Me.Label3.Text = "               View your player. "
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.PowderBlue
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label8.Font = New System.Drawing.Font("Arial Black", 8.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label8.Location = New System.Drawing.Point(48, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(52, 18)
        Me.Label8.TabIndex = 59
        Me.Label8.Text = "STEP 1"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.PowderBlue
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label9.Font = New System.Drawing.Font("Arial Black", 8.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label9.Location = New System.Drawing.Point(48, 144)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(52, 18)
        Me.Label9.TabIndex = 60
        Me.Label9.Text = "STEP 2"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.PowderBlue
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label10.Font = New System.Drawing.Font("Arial Black", 8.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label10.Location = New System.Drawing.Point(48, 288)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(52, 20)
        Me.Label10.TabIndex = 61
        Me.Label10.Text = "STEP 3"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.PowderBlue
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label12.Font = New System.Drawing.Font("Arial Black", 8.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label12.Location = New System.Drawing.Point(48, 320)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(52, 18)
        Me.Label12.TabIndex = 63
        Me.Label12.Text = "STEP 4"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.PowderBlue
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label13.Font = New System.Drawing.Font("Arial Black", 8.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label13.Location = New System.Drawing.Point(48, 464)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(52, 18)
        Me.Label13.TabIndex = 64
        Me.Label13.Text = "STEP 5"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.PowderBlue
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label14.Font = New System.Drawing.Font("Arial Black", 8.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label14.Location = New System.Drawing.Point(48, 520)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(52, 18)
        Me.Label14.TabIndex = 65
        Me.Label14.Text = "STEP 6"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'domainnamehelp
        '
        Me.domainnamehelp.BackColor = System.Drawing.Color.LemonChiffon
        Me.domainnamehelp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.domainnamehelp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.domainnamehelp.ForeColor = System.Drawing.Color.DarkGreen
        Me.domainnamehelp.Location = New System.Drawing.Point(736, 56)
        Me.domainnamehelp.Name = "domainnamehelp"
        Me.domainnamehelp.Size = New System.Drawing.Size(14, 20)
        Me.domainnamehelp.TabIndex = 67
        Me.domainnamehelp.Text = "?"
        Me.domainnamehelp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ftplocalhelp
        '
        Me.ftplocalhelp.BackColor = System.Drawing.Color.LemonChiffon
        Me.ftplocalhelp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ftplocalhelp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ftplocalhelp.ForeColor = System.Drawing.Color.DarkGreen
        Me.ftplocalhelp.Location = New System.Drawing.Point(736, 80)
        Me.ftplocalhelp.Name = "ftplocalhelp"
        Me.ftplocalhelp.Size = New System.Drawing.Size(14, 20)
        Me.ftplocalhelp.TabIndex = 68
        Me.ftplocalhelp.Text = "?"
        Me.ftplocalhelp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'usernamehelp
        '
        Me.usernamehelp.BackColor = System.Drawing.Color.LemonChiffon
        Me.usernamehelp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.usernamehelp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.usernamehelp.ForeColor = System.Drawing.Color.DarkGreen
        Me.usernamehelp.Location = New System.Drawing.Point(736, 104)
        Me.usernamehelp.Name = "usernamehelp"
        Me.usernamehelp.Size = New System.Drawing.Size(14, 20)
        Me.usernamehelp.TabIndex = 69
        Me.usernamehelp.Text = "?"
        Me.usernamehelp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'passwordhelp
        '
        Me.passwordhelp.BackColor = System.Drawing.Color.LemonChiffon
        Me.passwordhelp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.passwordhelp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.passwordhelp.ForeColor = System.Drawing.Color.DarkGreen
        Me.passwordhelp.Location = New System.Drawing.Point(736, 128)
        Me.passwordhelp.Name = "passwordhelp"
        Me.passwordhelp.Size = New System.Drawing.Size(14, 20)
        Me.passwordhelp.TabIndex = 70
        Me.passwordhelp.Text = "?"
        Me.passwordhelp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'flvbrowsehelp
        '
        Me.flvbrowsehelp.BackColor = System.Drawing.Color.LemonChiffon
        Me.flvbrowsehelp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.flvbrowsehelp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.flvbrowsehelp.ForeColor = System.Drawing.Color.DarkGreen
        Me.flvbrowsehelp.Location = New System.Drawing.Point(176, 208)
        Me.flvbrowsehelp.Name = "flvbrowsehelp"
        Me.flvbrowsehelp.Size = New System.Drawing.Size(14, 20)
        Me.flvbrowsehelp.TabIndex = 71
        Me.flvbrowsehelp.Text = "?"
        Me.flvbrowsehelp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'infobrowsehelp
        '
        Me.infobrowsehelp.BackColor = System.Drawing.Color.LemonChiffon
        Me.infobrowsehelp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.infobrowsehelp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.infobrowsehelp.ForeColor = System.Drawing.Color.DarkGreen
        Me.infobrowsehelp.Location = New System.Drawing.Point(176, 352)
        Me.infobrowsehelp.Name = "infobrowsehelp"
        Me.infobrowsehelp.Size = New System.Drawing.Size(14, 20)
        Me.infobrowsehelp.TabIndex = 72
        Me.infobrowsehelp.Text = "?"
        Me.infobrowsehelp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'gohelp
        '
        Me.gohelp.BackColor = System.Drawing.Color.LemonChiffon
        Me.gohelp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.gohelp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.gohelp.ForeColor = System.Drawing.Color.DarkGreen
        Me.gohelp.Location = New System.Drawing.Point(736, 488)
        Me.gohelp.Name = "gohelp"
        Me.gohelp.Size = New System.Drawing.Size(14, 20)
        Me.gohelp.TabIndex = 74
        Me.gohelp.Text = "?"
        Me.gohelp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'notupload
        '
        Me.notupload.BackColor = System.Drawing.Color.LemonChiffon
        Me.notupload.Cursor = System.Windows.Forms.Cursors.Hand
        Me.notupload.ForeColor = System.Drawing.Color.DarkBlue
        Me.notupload.Location = New System.Drawing.Point(536, 0)
        Me.notupload.Name = "notupload"
        Me.notupload.Size = New System.Drawing.Size(190, 20)
        Me.notupload.TabIndex = 76
        Me.notupload.Text = "Click here if not uploading player"
        '
        'finish
        '
        Me.finish.BackColor = System.Drawing.Color.LemonChiffon
        Me.finish.Location = New System.Drawing.Point(48, 432)
        Me.finish.Name = "finish"
        Me.finish.Size = New System.Drawing.Size(678, 30)
        Me.finish.TabIndex = 77
        Me.finish.Text = "If you are not uploading, click here to finish and start your player. You may vie" & _
            "w your player at any time by double clicking on flvjukeboxTRIAL.html in the folde" & _
            "r you created above."
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label11.Location = New System.Drawing.Point(96, 40)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(350, 14)
        Me.Label11.TabIndex = 78
        Me.Label11.Text = "Choose a name for the folder that will hold this player and its files:"
        '
        'folder
        '
        Me.folder.BackColor = System.Drawing.Color.LemonChiffon
        Me.folder.Location = New System.Drawing.Point(448, 32)
        Me.folder.Name = "folder"
        Me.folder.Size = New System.Drawing.Size(286, 20)
        Me.folder.TabIndex = 1
        Me.folder.Text = ""
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label15.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label15.Location = New System.Drawing.Point(736, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(14, 20)
        Me.Label15.TabIndex = 80
        Me.Label15.Text = "?"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label16.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label16.Location = New System.Drawing.Point(736, 32)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(14, 20)
        Me.Label16.TabIndex = 81
        Me.Label16.Text = "?"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.Lavender
        Me.ClientSize = New System.Drawing.Size(816, 702)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.folder)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.playerlocation)
        Me.Controls.Add(Me.finish)
        Me.Controls.Add(Me.notupload)
        Me.Controls.Add(Me.gohelp)
        Me.Controls.Add(Me.infobrowsehelp)
        Me.Controls.Add(Me.flvbrowsehelp)
        Me.Controls.Add(Me.passwordhelp)
        Me.Controls.Add(Me.usernamehelp)
        Me.Controls.Add(Me.ftplocalhelp)
        Me.Controls.Add(Me.domainnamehelp)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Go)
        Me.Controls.Add(Me.domainname)
        Me.Controls.Add(Me.password)
        Me.Controls.Add(Me.username)
        Me.Controls.Add(Me.ftplocal)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.closexml)
        Me.Controls.Add(Me.passlabel)
        Me.Controls.Add(Me.Usernamelabel)
        Me.Controls.Add(Me.ExitWindow)
        Me.Controls.Add(Me.clearintrofiles)
        Me.Controls.Add(Me.introfiles)
        Me.Controls.Add(Me.clearflv)
        Me.Controls.Add(Me.flvfiles)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.openintro)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.openflv)
        Me.Controls.Add(Me.listboxlabel)
        Me.Controls.Add(Me.RichTextBox1)
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Flv Jukebox Setup"
        Me.ResumeLayout(False)

    End Sub

End Class
