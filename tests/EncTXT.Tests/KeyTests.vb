Imports System.ComponentModel
Imports System.Text.RegularExpressions

''' <summary>
''' Making a key file in the Create Encryption File dialog (New_Key).
''' </summary>
Public Class KeyTests
    <Fact>
    Public Sub CreateEncryptionFileSavesARandomKeyAndOffersItAsTheCurrentKey()
        Dim dir = Folder()
        Dim form = Start()
        ' Setting the default instance to Nothing makes My.Forms create a fresh New_Key on the
        ' next access.
        EncTXT.My.Forms.New_Key = Nothing
        ' The menu item opens the dialog modally; Cancel closes it, and only its title is
        ' recorded.
        Using answers As New Replies(DialogResult.Cancel)
            form.NewEncryptionFileToolStripMenuItem.PerformClick()
            Assert.Equal({"Create New Encryption Key"}, answers.Texts)
        End Using
        Dim dialog = EncTXT.My.Forms.New_Key
        dialog.Show()
        Using answers As New Replies(DialogResult.Yes)
            ' Yes confirms the random key, which is a reordering of the 102 characters: all
            ' distinct, all from the alphabet, and not in the alphabet's order.
            dialog.Button2.PerformClick()
            Dim key = dialog.txt2.Text
            Assert.NotEqual(Alphabet, key)
            Assert.Equal(102, key.Distinct().Count())
            Assert.True(key.All(Function(c) Alphabet.Contains(c)))
            dialog.Title.Text = "mine"
            dialog.sfd.FileName = Path.Combine(dir, "mine.ekf")
            ' Raising OnFileOk acts as if the user confirmed the save dialog with that file name.
            Invoke(dialog.sfd, "OnFileOk", New CancelEventArgs())
            ' The file holds the version, a three-digit number not starting with zero, the title,
            ' the key length and the key, separated by |, ¹, ² and ³.
            Assert.Matches("^v1\.00\|[1-9]\d\d¹mine²102³" & Regex.Escape(key) & "$", File.ReadAllText(Path.Combine(dir, "mine.ekf")))
            Assert.Equal({"Are you sure you want to create a random key? This will discard the current data in the text box." & vbLf & vbCr & "NOTE: This process may freeze the application for a few seconds on slow computers.",
                          "File saved successfully. Do you want to use the file as the current key?"}, answers.Texts)
        End Using
        ' Yes to using the file makes it Form1's key path and closes the dialog.
        Assert.Equal(Path.Combine(dir, "mine.ekf"), form.Keypath)
        Assert.True(dialog.IsDisposed)
    End Sub

    <Fact>
    Public Sub RefusesShortKeysDuplicatedCharactersAndReservedCharactersInTheName()
        Dim dir = Folder()
        EncTXT.My.Forms.New_Key = Nothing
        Dim dialog = EncTXT.My.Forms.New_Key
        Using answers As New Replies(DialogResult.OK)
            ' 101 characters is one short; TrySave returns 1 after the warning.
            dialog.txt2.Text = Alphabet.Substring(1)
            Assert.Equal(1, dialog.TrySave())
            dialog.txt2.Text = "aa" & Alphabet.Substring(2)
            Assert.Equal(1, dialog.TrySave())
            ' Each separator of the file format is refused in a title, so no file is written.
            For Each reserved In {"|", "¹", "²", "³"}
                dialog.Title.Text = "a" & reserved
                Assert.False(dialog.WriteFile(Path.Combine(dir, "k.ekf")))
            Next
            Assert.Equal({"The encryption key is too short. Must be exactly the same length with the text box above it.",
                          "The encryption key has a duplicate character. All characters must be unique. Duplicated character: 'a'",
                          "The title contains invalid characters", "The title contains invalid characters",
                          "The title contains invalid characters", "The title contains invalid characters"}, answers.Texts)
        End Using
        Assert.False(File.Exists(Path.Combine(dir, "k.ekf")))
    End Sub
End Class
