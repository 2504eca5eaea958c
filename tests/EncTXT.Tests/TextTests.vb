Imports System.ComponentModel

''' <summary>
''' Saving a text with a key and opening it again: Form1.Save, Form1.TryOpen and the Save dialog.
''' </summary>
Public Class TextTests
    <Fact>
    Public Sub SavedTextOpensAgainWithTheKeyNamedByItsTitle()
        Dim dir = Folder()
        Dim form = Start()
        MakeKey(Path.Combine(dir, "mine.ekf"), "mine")
        ' The text mixes alphabet characters with others outside it (~, ^, ✓, 漢字) and a line
        ' break, and all of them must come back unchanged.
        Dim text = "Hello, World! ÇĞ 1234" & vbCrLf & "~ ^ ✓ 漢字"
        form.txt.Text = text
        Assert.True(form.Save(Path.Combine(dir, "letter.etf"), Path.Combine(dir, "mine.ekf")))
        form.txt.Text = ""
        Using answers As New Replies(DialogResult.Cancel)
            Assert.True(form.TryOpen(Path.Combine(dir, "letter.etf")))
        End Using
        Assert.Equal(text, form.txt.Text)
    End Sub

    <Fact>
    Public Sub SaveWritesTheKeysHeaderThenTheSubstitutedText()
        Dim dir = Folder()
        Dim form = Start()
        Dim key = File.ReadAllText(MakeKey(Path.Combine(dir, "k.ekf"), "k"))
        form.txt.Text = "abc~"
        form.Path = Path.Combine(dir, "t.etf")
        form.Keypath = Path.Combine(dir, "k.ekf")
        form.SaveToolStripMenuItem.PerformClick()
        ' The saved file repeats the key file's header up to ², then the substituted text: a, b
        ' and c become b, c and d, while ~, which is not in the alphabet, stays as it is.
        Assert.Equal(key.Substring(0, key.IndexOf("²")) & "²bcd~", File.ReadAllText(form.Path))
    End Sub

    <Fact>
    Public Sub FileOpenFindsTheKeyOfTheSameFileName()
        Dim dir = Folder()
        Dim form = Start()
        ' The key's title differs from its file name, so only the shared base name "letter" links
        ' it to the text.
        MakeKey(Path.Combine(dir, "letter.ekf"), "other")
        form.txt.Text = "note"
        form.Save(Path.Combine(dir, "letter.etf"), Path.Combine(dir, "letter.ekf"))
        form.txt.Text = ""
        ' With Keypath cleared, the open dialog's handler has to locate letter.ekf beside
        ' letter.etf.
        form.Keypath = ""
        form.ofd.FileName = Path.Combine(dir, "letter.etf")
        Using answers As New Replies(DialogResult.Cancel)
            Invoke(form.ofd, "OnFileOk", New CancelEventArgs())
        End Using
        Assert.Equal("note", form.txt.Text)
        Assert.Equal(Path.Combine(dir, "letter.ekf"), form.Keypath)
    End Sub

    <Fact>
    Public Sub OpenRefusesOtherKeysAndBrokenFiles()
        Dim dir = Folder()
        Dim form = Start()
        Dim keyfile = MakeKey(Path.Combine(dir, "k.ekf"), "k")
        Dim text = Path.Combine(dir, "t.etf")
        form.txt.Text = "secret"
        form.Save(text, keyfile)
        Dim key = File.ReadAllText(keyfile)
        Using answers As New Replies(DialogResult.No)
            ' "v1.00|" is six characters, so this replaces the three digits after it with 000, and
            ' the text no longer matches the key.
            File.WriteAllText(keyfile, key.Remove(6, 3).Insert(6, "000"))
            Assert.False(form.TryOpen(text))
            ' A "v2" prefix gives the version-mismatch message.
            File.WriteAllText(keyfile, "v2" & key.Substring(2))
            Assert.False(form.TryOpen(text))
            File.WriteAllText(keyfile, "broken")
            Assert.False(form.TryOpen(text))
            ' With the key file gone, t.ekf beside the text is tried. Its title "other" differs,
            ' and No declines picking another key.
            File.Delete(keyfile)
            File.WriteAllText(Path.Combine(dir, "t.ekf"), key.Replace("¹k²", "¹other²"))
            Assert.False(form.TryOpen(text))
            ' A missing text file fails with a read error.
            Assert.False(form.TryOpen(Path.Combine(dir, "missing.etf")))
            Assert.Equal({"The text is not encrypted with the selected key file.",
                          "Unable to process encrypted text: Version Mismatch." & vbCrLf & "Text File's Version: 0.1" & vbCrLf & "Key File's Version: 0.2",
                          "Encrypted key file is corrupted.",
                          "The text is encrypted with the key titled 'k'. The selected key has a different title. Do you want to try opening another key file?",
                          "Error reading encrypted text file"}, answers.Texts)
        End Using
        File.Delete(Path.Combine(dir, "t.ekf"))
        ' With no key beside the text, Cancel on the key dialog fails the open, and the dialog's
        ' file name is set to the text's key title "k".
        Using answers As New Replies(DialogResult.Cancel)
            Assert.False(form.TryOpen(text))
            Assert.Equal({"Open a Key File"}, answers.Texts)
            Assert.Equal("k", form.okd.FileName)
        End Using
    End Sub

    <Fact>
    Public Sub SaveDialogSavesThroughForm1AndStaysOpenOnABadKey()
        Dim dir = Folder()
        Dim form = Start()
        Using answers As New Replies(DialogResult.Cancel)
            ' Save As opens the Save dialog modally, and its title is recorded.
            form.SaveAsToolStripMenuItem.PerformClick()
            Assert.Equal({"Save Encrypted Text And Key As..."}, answers.Texts)
        End Using
        form.txt.Text = "plain"
        EncTXT.My.Forms.Save = Nothing
        EncTXT.My.Forms.Save.Show()
        EncTXT.My.Forms.Save.filepath.Text = Path.Combine(dir, "t.etf")
        EncTXT.My.Forms.Save.keypath.Text = Path.Combine(dir, "none.ekf")
        Using answers As New Replies(DialogResult.OK)
            ' A key path that does not exist shows an error; the dialog stays shown and the text
            ' is not written.
            EncTXT.My.Forms.Save.Button3.PerformClick()
            Assert.Equal({"Error Opening Key file: " & vbCrLf & Path.Combine(dir, "none.ekf")}, answers.Texts)
        End Using
        Assert.True(EncTXT.My.Forms.Save.Visible)
        Assert.False(File.Exists(Path.Combine(dir, "t.etf")))
        EncTXT.My.Forms.Save.keypath.Text = MakeKey(Path.Combine(dir, "k.ekf"), "k")
        ' With a real key the dialog hides, the text is written, and Form1 takes the key path.
        EncTXT.My.Forms.Save.Button3.PerformClick()
        Assert.False(EncTXT.My.Forms.Save.Visible)
        Assert.True(File.Exists(Path.Combine(dir, "t.etf")))
        Assert.Equal(Path.Combine(dir, "k.ekf"), form.Keypath)
    End Sub
End Class
