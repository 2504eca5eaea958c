''' <summary>
''' The start (no argument, an .etf, an .ekf, anything else) and the windows of the View and Help menus.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub StartsTitledWithTheVersionAndShowsTipAndSplashOnlyWhenSet()
        ' With both settings off, no splash screen is created and the tip window stays hidden at
        ' start.
        EncTXT.My.Settings.viewtip = False
        EncTXT.My.Settings.viewsplash = False
        EncTXT.My.Forms.Tip = Nothing
        ' Calling OnCreateSplashScreen directly runs the splash choice without starting the
        ' application.
        Invoke(EncTXT.My.Application, "OnCreateSplashScreen")
        Assert.Null(EncTXT.My.Application.SplashScreen)
        ' The title is the designer's text plus " - v1.00".
        Assert.Equal(New Form1().Text & " - v1.00", Start().Text)
        Assert.False(EncTXT.My.Forms.Tip.Visible)
        EncTXT.My.Settings.viewtip = True
        EncTXT.My.Settings.viewsplash = True
        Invoke(EncTXT.My.Application, "OnCreateSplashScreen")
        Assert.IsType(Of Splash)(EncTXT.My.Application.SplashScreen)
        Start()
        Assert.True(EncTXT.My.Forms.Tip.Visible)
        Assert.Equal(EncTXT.My.Resources.tip1, EncTXT.My.Forms.Tip.tiptext.Text)
        ' Closes the tip so that it is not left open for later tests.
        EncTXT.My.Forms.Tip.Close()
    End Sub

    <Fact>
    Public Sub AnEtfArgumentOpensTheText()
        Dim dir = Folder()
        Dim form = Start()
        MakeKey(Path.Combine(dir, "k.ekf"), "k")
        form.txt.Text = "opened from the command line"
        form.Save(Path.Combine(dir, "t.etf"), Path.Combine(dir, "k.ekf"))
        ' A new Form1 started with the .etf path as its command line shows the decrypted text,
        ' with no prompt answered.
        Assert.Equal("opened from the command line", Start(Path.Combine(dir, "t.etf")).txt.Text)
    End Sub

    <Fact>
    Public Sub AnEkfArgumentShowsTheKeyThenEnds()
        Dim dir = Folder()
        Start()
        Dim key = File.ReadAllText(MakeKey(Path.Combine(dir, "k.ekf"), "shown"))
        Dim seen As String = Nothing
        Dim form As Form1
        ' The reply reads the key window's title, version and key fields before cancelling it.
        Using answers As New Replies(Function(f)
                                         Dim view = DirectCast(f, ViewKey)
                                         seen = view.t.Text & "|" & view.v.Text & "|" & view.c.Text
                                         Return DialogResult.Cancel
                                     End Function)
            form = Start(Path.Combine(dir, "k.ekf"))
        End Using
        ' The version shows as 1.0, and the key is the alphabet rotated by one, as MakeKey writes
        ' it.
        Assert.Equal("shown|1.0|" & Alphabet.Substring(1) & Alphabet(0), seen)
        ' After showing the key, the form ends hidden rather than open for editing.
        Assert.False(form.Visible)
    End Sub

    <Fact>
    Public Sub AnyOtherArgumentIsRefused()
        Dim form As Form1
        Using answers As New Replies(DialogResult.OK)
            ' An unknown extension gets one message, and then the form ends hidden.
            form = Start("notes.txt")
            Assert.Equal({"Unsupported file extension."}, answers.Texts)
        End Using
        Assert.False(form.Visible)
    End Sub

    <Fact>
    Public Sub FullscreenEditingTurnsOnAndTheFsButtonTurnsItOff()
        Dim form = Start()
        ' Turning fullscreen on removes the border and shows the FS window.
        form.FullscreenEditingToolStripMenuItem.PerformClick()
        Assert.Equal(FormBorderStyle.None, form.FormBorderStyle)
        Dim fs = EncTXT.My.Forms.FS
        Assert.True(fs.Visible)
        ' Toggling the same menu item back restores a sizable border.
        fs.Button1.PerformClick()
        Assert.Equal(FormBorderStyle.Sizable, form.FormBorderStyle)
        Assert.True(fs.IsDisposed)
    End Sub

    <Fact>
    Public Sub SettingsOkStoresTheChoicesAndCancelLeavesThem()
        EncTXT.My.Settings.viewtip = True
        EncTXT.My.Settings.viewsplash = True
        ' The menu opens Settings modally, and Cancel just closes it.
        Using answers As New Replies(DialogResult.Cancel)
            Start().SettingsToolStripMenuItem.PerformClick()
            Assert.Equal({"Settings"}, answers.Texts)
        End Using
        ' Each round starts with both settings True. Round one clears the boxes and cancels, so
        ' they stay True; round two confirms, so they become False.
        For Each ok In {False, True}
            EncTXT.My.Forms.SettingsForm = Nothing
            Dim settings = EncTXT.My.Forms.SettingsForm
            settings.Show()
            Assert.True(settings.CheckBox1.Checked And settings.CheckBox2.Checked)
            settings.CheckBox1.Checked = False
            settings.CheckBox2.Checked = False
            If ok Then settings.Button1.PerformClick() Else settings.Button2.PerformClick()
            Assert.Equal(Not ok, EncTXT.My.Settings.viewtip)
            Assert.Equal(Not ok, EncTXT.My.Settings.viewsplash)
        Next
    End Sub

    <Fact>
    Public Sub TipsOpenFromTheMenuAndNextGoesRound()
        Dim shown As String = Nothing
        ' The reply records the text shown when the modal tip window opens, which is the first
        ' tip.
        Using answers As New Replies(Function(f)
                                         shown = DirectCast(f, Tip).tiptext.Text
                                         Return DialogResult.Cancel
                                     End Function)
            EncTXT.My.Settings.viewtip = True
            EncTXT.My.Forms.Tip = Nothing
            Start().TipsToolStripMenuItem.PerformClick()
        End Using
        Assert.Equal(EncTXT.My.Resources.tip1, shown)
        EncTXT.My.Forms.Tip = Nothing
        Dim tip = EncTXT.My.Forms.Tip
        tip.Show()
        ' Five clicks go through tips two to five and then wrap back to the first.
        For Each expected In {EncTXT.My.Resources.tip2, EncTXT.My.Resources.tip3, EncTXT.My.Resources.tip4, EncTXT.My.Resources.tip5, EncTXT.My.Resources.tip1}
            tip.Button1.PerformClick()
            Assert.Equal(expected, tip.tiptext.Text)
        Next
        ' The second button closes and disposes the window.
        tip.Button2.PerformClick()
        Assert.True(tip.IsDisposed)
    End Sub

    <Fact>
    Public Sub HelpListsTheAvailableCharacters()
        Dim form = Start()
        EncTXT.My.Forms.Help = Nothing
        ' Help appends the character list to any text the window already holds, so the test checks
        ' only how the text ends.
        form.HelpToolStripMenuItem.PerformClick()
        Assert.True(EncTXT.My.Forms.Help.Visible)
        Assert.EndsWith(form.constant_str, EncTXT.My.Forms.Help.txt.Text)
        EncTXT.My.Forms.Help.Close()
    End Sub

    <Fact>
    Public Sub AboutShowsTheTitleAndVersion()
        Dim shown As String = Nothing
        Using answers As New Replies(Function(f)
                                         Dim about = DirectCast(f, About)
                                         shown = about.Label1.Text & " " & about.Label2.Text
                                         Return DialogResult.OK
                                     End Function)
            ' The About window opens modally, and the reply reads its labels before OK closes it.
            Start().AboutCEncryptToolStripMenuItem.PerformClick()
        End Using
        ' Label1 gives "EncTXT" and Label2 gives "Version v1.00", joined by the space the reply
        ' adds.
        Assert.Equal("EncTXT Version v1.00", shown)
    End Sub
End Class
