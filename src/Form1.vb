Public Class Form1

    Public vermajor As Short = 1
    Public verminor As Short = 0
    Public ver As Decimal = 1.0D
    Public VERSION As String = "v" + vermajor.ToString + "." + verminor.ToString

    'Main Variables
    Dim Change As Boolean = False
    Public Path As String = ""
    Public Keypath As String = ""


    Public constant_str As String = "abcdefghijklmnopqrstuvwxyzABCDEFGHIJKLMNOPQRSTUVWXYZ0123456789 .,şğıüçöŞĞİÜÇÖ!£#$€&+-*/()[]{}\?':™=½@ß"


    Private Sub Form1_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Change = True Then
            Select Case MsgBox("The text is not saved. Do you want to save it?", MsgBoxStyle.YesNoCancel, "Exit Application")
                Case MsgBoxResult.Yes
                    If Save(Path, Keypath) = False Then
                        e.Cancel = True
                    End If
                Case MsgBoxResult.Cancel
                    e.Cancel = True
                Case Else
                    settings(True)
            End Select
        End If
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Do
            VERSION = VERSION + "0"
        Loop Until VERSION.Length > 4
        If My.Application.CommandLineArgs.Count > 0 Then
            Dim arg = My.Application.CommandLineArgs(0)
            If arg.EndsWith(".etf") Then
                TryOpen(arg)
            ElseIf arg.EndsWith(".ekf") Then
                Try
                    Dim val As String = System.IO.File.ReadAllText(arg)
                    ViewKey.t.Text = val.Substring(val.IndexOf("¹") + 1, val.IndexOf("²") - val.IndexOf("¹") - 1)
                    ViewKey.v.Text = val.Substring(1, 3)
                    ViewKey.c.Text = val.Substring(val.IndexOf("³") + 1)
                    ViewKey.ShowDialog()
                Catch
                    MsgBox("Error reading encryption key file", MsgBoxStyle.Critical, "Error")
                End Try
                Application.Exit()
            Else
                MsgBox("Unsupported file extension.", MsgBoxStyle.Critical, "Error")
                Application.Exit()
            End If
        ElseIf My.Settings.viewtip Then
            Tip.Show()
        End If
        settings(False)
        Me.Text = Me.Text + " - " + VERSION
    End Sub

    Function settings(ByVal store As Boolean)
        If store = False Then
            txt.Font = My.Settings.font
            txt.ForeColor = My.Settings.color
            fd.Font = txt.Font
            fd.Color = txt.ForeColor
        Else
            My.Settings.font = txt.Font
            My.Settings.color = txt.ForeColor
        End If
        Return True
    End Function

    Function GetKey(ByVal p As String) As String
        Dim ogkey As String
        If p = "" Then
            If okd.ShowDialog = Windows.Forms.DialogResult.OK Then
                p = okd.FileName
            Else
                Return ""
            End If
        End If
        Try
            ogkey = System.IO.File.ReadAllText(p)
        Catch
            MsgBox("Error Opening Key file: " & vbCrLf & p, MsgBoxStyle.Critical, "Error")
            Return ""
        End Try
        Return ogkey
    End Function

    Function Enc(ByVal s As String, ByVal key As String)

        Dim since_refresh As Short = 20

        Dim array_s As Array = s.ToCharArray
        Dim elm As Int64 = 0
        Dim l As Int64 = array_s.Length
        Dim result As String = ""

        If array_s.LongLength <> 0 Then
            Progress.Show()
            Progress.SetTotal(l)
            Progress.Text = " Encryption Progress"
            Do
                Try
                    result += key.Chars(constant_str.IndexOf(array_s(elm)))
                Catch
                    result += array_s.GetValue(elm)
                End Try
                elm += 1
                since_refresh += 1
                If since_refresh = 23 Then
                    since_refresh = 0
                    Progress.SetProgress((elm * 100) / l, elm + 1)
                    Progress.Refresh()
                End If
            Loop Until elm = l
            Progress.Hide() ' Mono refuses Close while a modal dialog (Save, a file dialog) is open
            Progress.Close()
        End If
        Return result
    End Function

    Function Dec(ByVal s As String, ByVal key As String)

        Dim since_refresh As Short = 20
        Try
            s = s.Substring(s.IndexOf("²") + 1)
        Catch
            MsgBox("The text file is corrupted.", MsgBoxStyle.Critical, "Error")
        End Try
        Dim array_s As Array = s.ToCharArray
        Dim elm As Int64 = 0
        Dim l As Int64 = array_s.Length
        Dim result As String = ""

        If array_s.LongLength <> 0 Then
            Progress.Show()
            Progress.SetTotal(l)
            Progress.Text = " Decryption Progress"
            Do
                Try
                    result += constant_str.Chars(key.IndexOf(array_s(elm)))
                Catch
                    result += array_s.GetValue(elm)
                End Try
                elm += 1
                since_refresh += 1
                If since_refresh = 23 Then
                    since_refresh = 0
                    Progress.SetProgress((elm * 100) / l, elm + 1)
                    Progress.Refresh()
                End If
            Loop Until elm = l
            Progress.Hide() ' Mono refuses Close while a modal dialog (Save, a file dialog) is open
            Progress.Close()
        End If
        Return result
    End Function

    Function Save(ByVal spath As String, ByVal kpath As String) As Boolean
        If spath = "" Then
            ' sfd_FileOk saves the text under the chosen name, and sets Path when it succeeds
            Return sfd.ShowDialog = Windows.Forms.DialogResult.OK AndAlso Path = sfd.FileName
        End If
        If kpath = "" Then
            If okd.ShowDialog = Windows.Forms.DialogResult.OK Then
                kpath = okd.FileName
            Else
                Return False
            End If
        End If
        Dim key = GetKey(kpath)
        If key = "" Then
            Return Nothing
        End If

        Try
            System.IO.File.WriteAllText(spath, GetTextString(key))
        Catch
            MsgBox("Unknown Error", MsgBoxStyle.Critical, "Error")
            Return False
        End Try
        Path = spath
        Change = False
        Return True

    End Function

    Function GetTextString(ByVal s As String) As String

        Dim result As String = ""

        Dim title_end As Integer = s.IndexOf("²") - 1
        Dim constant_start As Integer = s.IndexOf("³") + 1
        Dim constant As String = s.Substring(constant_start)


        result += s.Substring(0, title_end + 1)
        result += "²"


        result += Enc(txt.Text, constant)

        Return result
    End Function

    Function TryOpen(p As String)

        Dim ver2, ver1 As Decimal
        Dim vercode1, vercode2 As Integer
        Dim title As String = ""

        Dim k_title As String
        Dim k As String
        Dim fileenc As String

        Try
            fileenc = System.IO.File.ReadAllText(p)
            title = fileenc.Substring(fileenc.IndexOf("¹") + 1, fileenc.IndexOf("²") - fileenc.IndexOf("¹") - 1)
            vercode1 = Integer.Parse(fileenc.Substring(fileenc.IndexOf("|") + 1, 3))
            ver1 = Decimal.Parse(fileenc.Substring(1, 3)) / 10
        Catch
            MsgBox("Error reading encrypted text file", MsgBoxStyle.Critical, "Error")
            Return False
        End Try


        'Seek for key in the extracted title from name + title
        Try
            k = System.IO.File.ReadAllText(p.Substring(0, p.LastIndexOf(IO.Path.DirectorySeparatorChar) + 1) + title + ".ekf")
            Keypath = p.Substring(0, p.LastIndexOf(IO.Path.DirectorySeparatorChar) + 1) + title + ".ekf"
            GoTo KeyFound
        Catch
        End Try

        'Seek for key in the path with extension .ekf
        Try
            k = System.IO.File.ReadAllText(p.Substring(0, p.Length - 4) + ".ekf")
            Keypath = p.Substring(0, p.Length - 4) + ".ekf"
            GoTo KeyFound
        Catch
        End Try


        'Seek for key by selecting the file
        okd.FileName = title
AskForKey:
        Try
            If okd.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                Return False
            End If
        Catch
            okd.FileName = ""
            If okd.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                Return False
            End If
        End Try
        Try
            k = System.IO.File.ReadAllText(Keypath)
        Catch
            MsgBox("Error reading encryption key file", MsgBoxStyle.Critical, "Error")
            Return False
        End Try
KeyFound:
        k_title = ""
        Try
            k_title = k.Substring(k.IndexOf("¹") + 1, k.IndexOf("²") - k.IndexOf("¹") - 1)
            vercode2 = Integer.Parse(k.Substring(k.IndexOf("|") + 1, 3))
            ver2 = Decimal.Parse(k.Substring(1, 3)) / 10
        Catch ex As Exception
            MsgBox("Encrypted key file is corrupted.", MsgBoxStyle.Critical, "Error")
            Return False
        End Try

        If vercode2 <> vercode1 Then
            MsgBox("The text is not encrypted with the selected key file.", MsgBoxStyle.Critical, "Error")
            Return False
        ElseIf k_title <> title Then
            If MsgBox("The text is encrypted with the key titled '" + title + "'. The selected key has a different title. Do you want to try opening another key file?", MsgBoxStyle.YesNo, "Error") = MsgBoxResult.Yes Then
                GoTo AskForKey
            Else
                Return False
            End If
        End If

        If ver < ver1 Or ver < ver2 Or ver1 <> ver2 Then
            MsgBox("Unable to process encrypted text: Version Mismatch." & vbCrLf & "Text File's Version: " + ver1.ToString + vbCrLf & "Key File's Version: " + ver2.ToString, MsgBoxStyle.Critical, "Error")
            Return False
        End If

        Dim constant As String = k.Substring(k.IndexOf("³") + 1)

        Path = p
        txt.Text = Dec(System.IO.File.ReadAllText(Path), constant)
        Change = False

        Return True
    End Function

    Private Sub NewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem.Click
        If Change = True Then
            If MsgBox("The text is not saved. Do you want to save it?", MsgBoxStyle.YesNo, "New File") <> MsgBoxResult.No AndAlso Save(Path, Keypath) = False Then
                Exit Sub
            End If
        End If
        Path = ""
        Keypath = ""
        txt.Text = ""
        Change = False
    End Sub

    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click
        If Change = True Then
            Select Case MsgBox("The text is not saved. Do you want to save it?", MsgBoxStyle.YesNoCancel, "Open File")
                Case MsgBoxResult.No
                Case MsgBoxResult.Yes
                    If Save(Path, Keypath) = False Then
                        Exit Sub
                    End If
                Case Else
                    Exit Sub
            End Select
        End If
        ofd.ShowDialog()
    End Sub

    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click
        If Keypath = "" And Path = "" Then
            My.Forms.Save.ShowDialog()
        Else
            Save(Path, Keypath)
        End If
    End Sub

    Private Sub txt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt.TextChanged
        Change = True
    End Sub

    Private Sub sfd_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles sfd.FileOk
        If Save(sfd.FileName, Keypath) Then
            Path = sfd.FileName
        End If
    End Sub

    Private Sub SaveAsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveAsToolStripMenuItem.Click
        My.Forms.Save.ShowDialog()
    End Sub

    Private Sub NewEncryptionFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewEncryptionFileToolStripMenuItem.Click
        New_Key.ShowDialog()
    End Sub

    Private Sub AboutCEncryptToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutCEncryptToolStripMenuItem.Click
        About.ShowDialog()
    End Sub

    Private Sub ofd_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ofd.FileOk
        Try
            TryOpen(ofd.FileName)
        Catch
        End Try
    End Sub

    Private Sub okd_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles okd.FileOk
        Keypath = okd.FileName
    End Sub

    Private Sub SelectFontToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectFontToolStripMenuItem.Click
        fd.ShowDialog()
    End Sub

    Private Sub fd_Apply(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fd.Apply
        txt.Font = fd.Font
        txt.ForeColor = fd.Color
        settings(True)
    End Sub

    Private Sub CopyAllTextToClipboardToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyAllTextToClipboardToolStripMenuItem.Click
        Clipboard.SetText(txt.Text)
    End Sub


    Private Sub CopyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyToolStripMenuItem.Click
        txt.Copy()
    End Sub

    Private Sub CutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CutToolStripMenuItem.Click
        txt.Cut()
    End Sub

    Private Sub PasteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasteToolStripMenuItem.Click
        txt.Paste()
    End Sub

    Private Sub SelectAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectAllToolStripMenuItem.Click
        txt.SelectAll()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub WordWrapToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WordWrapToolStripMenuItem.Click
        If txt.WordWrap Then
            txt.WordWrap = False
        Else
            txt.WordWrap = True
        End If
    End Sub

    Private Sub ViewToolStripMenuItem_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewToolStripMenuItem.MouseEnter
        WordWrapToolStripMenuItem.Checked = txt.WordWrap
        If Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None Then
            FullscreenEditingToolStripMenuItem.Checked = True
        Else
            FullscreenEditingToolStripMenuItem.Checked = False
        End If
    End Sub

    Public laststate As FormWindowState
    Private Sub FullscreenEditingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FullscreenEditingToolStripMenuItem.Click
        If Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None Then
            Me.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
            Me.WindowState = laststate
            FS.Close()
        Else
            laststate = Me.WindowState
            Me.WindowState = Windows.Forms.FormWindowState.Maximized
            Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None
            FS.Show()
        End If
    End Sub

    Private Sub HelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem.Click
        Help.Show()
        Help.Focus()
    End Sub

    Private Sub SettingsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SettingsToolStripMenuItem.Click
        SettingsForm.ShowDialog()
    End Sub

    Private Sub TipsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TipsToolStripMenuItem.Click
        Tip.Hide()
        Tip.ShowDialog()
    End Sub
End Class
