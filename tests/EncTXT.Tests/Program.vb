Imports System.Collections.ObjectModel
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the program's own forms as its start does, on the test's thread (EncTXT.My.Forms keeps one set a thread).
''' </summary>
Friend Module Program
    Public Const Alphabet As String = "abcdefghijklmnopqrstuvwxyzABCDEFGHIJKLMNOPQRSTUVWXYZ0123456789 .,şğıüçöŞĞİÜÇÖ!£#$€&+-*/()[]{}\?':™=½@ß"

    ''' <summary>
    ''' A new Form1, shown with the given command line, as EncTXT.My.Application would show it.
    ''' </summary>
    Function Start(ParamArray args() As String) As Form1
        GetType(ApplicationServices.ConsoleApplicationBase).GetProperty("InternalCommandLine", BindingFlags.Instance Or BindingFlags.NonPublic).SetValue(EncTXT.My.Application, New ReadOnlyCollection(Of String)(args))
        EncTXT.My.Forms.Form1 = Nothing
        EncTXT.My.Forms.Form1.Show()
        Application.DoEvents() ' takes up the quit message that Application.Exit leaves on this thread
        Return EncTXT.My.Forms.Form1
    End Function

    ''' <summary>
    ''' Calls a protected member, as the user's action or the framework would (an event's On... method).
    ''' </summary>
    Sub Invoke(ByVal target As Object, ByVal method As String, ParamArray args() As Object)
        target.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, args)
    End Sub

    Function Folder() As String
        Return Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
    End Function

    ''' <summary>
    ''' A key written by New_Key under the given name: each character stands for the one before it.
    ''' </summary>
    Function MakeKey(ByVal file As String, ByVal title As String) As String
        EncTXT.My.Forms.New_Key = Nothing
        EncTXT.My.Forms.New_Key.Title.Text = title
        EncTXT.My.Forms.New_Key.txt2.Text = Alphabet.Substring(1) & Alphabet(0)
        Assert.True(EncTXT.My.Forms.New_Key.WriteFile(file))
        Return file
    End Function
End Module

''' <summary>
''' Answers each modal window (message boxes, dialogs) that opens while it lives: a WinForms timer on the
''' test's thread hands the window to the reply, whose result closes it. Keeps each message box's text,
''' and the title of any other window.
''' </summary>
Friend NotInheritable Class Replies
    Implements IDisposable
    Public ReadOnly Texts As New List(Of String)
    Private ReadOnly reply As Func(Of Form, DialogResult)
    Private ReadOnly answered As New HashSet(Of Form)
    Private WithEvents clock As New Timer With {.Interval = 50}

    Sub New(ByVal reply As Func(Of Form, DialogResult))
        Me.reply = reply
        clock.Start()
    End Sub

    Sub New(ByVal result As DialogResult)
        Me.New(Function(f) result)
    End Sub

    Private Sub clock_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles clock.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.Modal AndAlso f.Visible AndAlso answered.Add(f) Then
                Dim text = f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
                Texts.Add(If(text Is Nothing, f.Text, CStr(text.GetValue(f))))
                f.DialogResult = reply(f)
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        clock.Dispose()
    End Sub
End Class
