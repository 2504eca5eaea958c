''' <summary>
''' Editing in Form1: New, leaving unsaved text, the Edit menu, font, word wrap.
''' </summary>
Public Class EditorTests
    ''' <summary>
    ''' New with unsaved text asks once, and No discards the text and both paths. A just-saved text
    ''' clears without asking. Yes saves to the current paths before clearing.
    ''' </summary>
    <Fact>
    Public Sub NewAsksAboutUnsavedTextAndClearsItAfterNoOrASave()
        Dim dir = Folder()
        Dim form = Start()
        form.txt.Text = "draft"
        form.Path = "a.etf"
        form.Keypath = "a.ekf"
        Using answers As New Replies(DialogResult.No)
            form.NewToolStripMenuItem.PerformClick()
            Assert.Equal({"The text is not saved. Do you want to save it?"}, answers.Texts)
        End Using
        ' Joining the three strings checks in one assertion that each is empty.
        Assert.Equal("", form.txt.Text & form.Path & form.Keypath)
        form.txt.Text = "saved"
        Assert.True(form.Save(Path.Combine(dir, "t.etf"), MakeKey(Path.Combine(dir, "k.ekf"), "k")))
        ' After Save nothing is asked, so the empty list shows that no window opened.
        Using answers As New Replies(DialogResult.Cancel)
            form.NewToolStripMenuItem.PerformClick()
            Assert.Empty(answers.Texts)
        End Using
        Assert.Equal("", form.txt.Text & form.Path)
        form.txt.Text = "kept"
        form.Path = Path.Combine(dir, "t.etf")
        form.Keypath = Path.Combine(dir, "k.ekf")
        ' Yes saves "kept" to t.etf with k.ekf before clearing, and reopening the file proves it.
        Using answers As New Replies(DialogResult.Yes)
            form.NewToolStripMenuItem.PerformClick()
        End Using
        Assert.Equal("", form.txt.Text & form.Path & form.Keypath)
        Assert.True(form.TryOpen(Path.Combine(dir, "t.etf")))
        Assert.Equal("kept", form.txt.Text)
    End Sub

    <Fact>
    Public Sub UnsavedTextAsksBeforeOpenOrExitAndYesSaves()
        Dim dir = Folder()
        Dim form = Start()
        form.txt.Text = "draft"
        ' Cancel on the prompt aborts both Open and Exit, with the prompt shown once for each.
        Using answers As New Replies(DialogResult.Cancel)
            form.OpenToolStripMenuItem.PerformClick()
            form.ExitToolStripMenuItem.PerformClick()
            Assert.Equal({"The text is not saved. Do you want to save it?", "The text is not saved. Do you want to save it?"}, answers.Texts)
        End Using
        ' The prompt's window is titled "Open File", so only it gets Yes. The Save As dialog that
        ' follows gets Cancel, and the form stays visible.
        Using answers As New Replies(Function(f) If(f.Text = "Open File", DialogResult.Yes, DialogResult.Cancel))
            form.OpenToolStripMenuItem.PerformClick()
            Assert.Equal({"The text is not saved. Do you want to save it?", "Save Encrypted Text As"}, answers.Texts)
        End Using
        Assert.True(form.Visible)
        ' With both paths set, Yes on exit saves straight to them, and then the form is disposed.
        form.Path = Path.Combine(dir, "t.etf")
        form.Keypath = MakeKey(Path.Combine(dir, "k.ekf"), "k")
        Using answers As New Replies(DialogResult.Yes)
            form.ExitToolStripMenuItem.PerformClick()
        End Using
        Assert.True(form.IsDisposed)
        Assert.True(File.Exists(Path.Combine(dir, "t.etf")))
    End Sub

    <Fact>
    Public Sub EditMenuCopiesCutsPastesAndSelects()
        Dim form = Start()
        form.txt.Text = "all of it"
        form.CopyAllTextToClipboardToolStripMenuItem.PerformClick()
        Assert.Equal("all of it", Clipboard.GetText())
        form.SelectAllToolStripMenuItem.PerformClick()
        Assert.Equal("all of it", form.txt.SelectedText)
        form.CutToolStripMenuItem.PerformClick()
        Assert.Equal("", form.txt.Text)
        ' Cut left the text on the clipboard, so pasting twice doubles it.
        form.PasteToolStripMenuItem.PerformClick()
        form.PasteToolStripMenuItem.PerformClick()
        Assert.Equal("all of itall of it", form.txt.Text)
        form.txt.Select(0, 3)
        form.CopyToolStripMenuItem.PerformClick()
        Assert.Equal("all", Clipboard.GetText())
    End Sub

    <Fact>
    Public Sub AppliedFontAndColourAreKeptForTheNextStart()
        Dim form = Start()
        form.fd.Font = New Font(FontFamily.GenericMonospace, 14)
        form.fd.Color = Color.Red
        ' OnApply raises the font dialog's Apply event, as its Apply button would.
        Invoke(form.fd, "OnApply", EventArgs.Empty)
        Assert.Equal(14, form.txt.Font.Size)
        ' A fresh Form1 reads the font and colour back from My.Settings.
        form = Start()
        Assert.Equal(14, form.txt.Font.Size)
        Assert.Equal(Color.Red.ToArgb(), form.txt.ForeColor.ToArgb())
        ' Resets the stored font so that later starts do not inherit size 14.
        EncTXT.My.Settings.font = New Font(FontFamily.GenericSansSerif, 9)
    End Sub

    <Fact>
    Public Sub WordWrapTogglesAndItsCheckMarkFollows()
        Dim form = Start()
        ' The array is built before the first click: the first pass expects wrap flipped, the
        ' second expects it back at the original value.
        For Each wrap In {Not form.txt.WordWrap, form.txt.WordWrap}
            form.WordWrapToolStripMenuItem.PerformClick()
            ' The check mark is asserted after raising the View menu's mouse-enter event, as
            ' hovering over the menu would.
            Invoke(form.ViewToolStripMenuItem, "OnMouseEnter", EventArgs.Empty)
            Assert.Equal(wrap, form.txt.WordWrap)
            Assert.Equal(wrap, form.WordWrapToolStripMenuItem.Checked)
        Next
    End Sub
End Class
