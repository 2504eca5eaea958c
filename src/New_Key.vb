''' <summary>
''' Builds a character key and saves it to a file. Randomkey fills the key with distinct characters
''' drawn from txt1, using SecureIndex for unbiased random picks. The save path runs from
''' Button3_Click to TrySave, which checks txt2 and opens sfd. Its FileOk handler then calls
''' WriteFile to write the delimited record. Button2_Click disables the form before calling
''' Randomkey, and Randomkey re-enables it, so the two must stay paired.
''' </summary>
Public Class New_Key
    Public Function Randomkey() As String
        Dim key As String = ""
        Dim chararr As Array = txt1.Text.ToCharArray
        Dim rng As New System.Security.Cryptography.RNGCryptoServiceProvider
        Dim c As Char
        Do
            ' Draws a random character from txt1 and keeps it only if it is new, so repeated draws
            ' are simply discarded.
            c = chararr.GetValue(SecureIndex(rng, chararr.Length))
            If Not key.Contains(c) Then
                key += c
                ' Stops once the key matches txt2's current length or reaches the number of
                ' characters in txt1.
                If key.Length = txt2.Text.Length OrElse key.Length = chararr.Length Then
                    Exit Do
                End If
            End If
        Loop
        ' Undoes the busy state that Button2_Click set before calling here.
        rng.Dispose()
        Button2.Text = "Create Random Encryption Key"
        Me.Cursor = Cursors.Default
        Me.Enabled = True
        Return key
    End Function
    Private Function SecureIndex(ByVal rng As System.Security.Cryptography.RandomNumberGenerator, ByVal max As Integer) As Integer
        Dim buf(0) As Byte
        Do
            rng.GetBytes(buf)
        Loop While buf(0) >= 256 - (256 Mod max)
        Return buf(0) Mod max
    End Function
    Public Function TrySave()
        ' Only a key shorter than txt1 is rejected here.
        If txt2.Text.Length < txt1.Text.Length Then
            MsgBox("The encryption key is too short. Must be exactly the same length with the text box above it.", MsgBoxStyle.Critical, "Encryption Key Too Short")
            Return 1
        End If
        Dim counter As Integer = 0
        Dim pos As Integer = 0
        Do
            Dim c As Char = txt2.Text.Substring(counter, 1)
            ' A character is a duplicate when it appears again after its first occurrence. For
            ' "abca", 'a' is first at 0, the rest "bca" still contains 'a', so index 3 is
            ' selected.
            pos = txt2.Text.IndexOf(c)
            Dim rest As String
            Try
                rest = txt2.Text.Substring(pos + 1)
                If rest.Contains(c) Then
                    MsgBox("The encryption key has a duplicate character. All characters must be unique. Duplicated character: '" & c.ToString & "'", MsgBoxStyle.Critical, "Duplicated Character")
                    txt2.Select(txt2.Text.LastIndexOf(c), 1)
                    txt2.Focus()
                    Return 1
                End If
            Catch

            End Try
            counter += 1
            If counter = txt2.Text.Length Then
                Exit Do
            End If
        Loop
        ' If the dialog throws on the preset file name, it is cleared and the dialog is shown
        ' again.
        Try
            sfd.ShowDialog()
        Catch
            sfd.FileName = ""
            sfd.ShowDialog()
        End Try
        Return 0
    End Function
    Public Function WriteFile(ByVal p As String) As Boolean
        ' These four characters are the field separators in the written record, so the title must
        ' not contain them.
        If Title.Text.Contains("|") Or Title.Text.Contains("¹") Or Title.Text.Contains("²") Or Title.Text.Contains("³") Then
            MsgBox("The title contains invalid characters", MsgBoxStyle.Critical, "Error")
            Return False
        End If
        Dim output As String = ""
        Dim rnd As New Random
        ' Writes VERSION|nnn¹title²length³key, with nnn from 100 to 998. For example, title "T"
        ' and key "abc" give VERSION|nnn¹T²3³abc.
        output = output & Form1.VERSION
        output = output & "|"
        output = output & rnd.Next(100, 999).ToString
        output = output & "¹"
        output = output & Me.Title.Text
        output = output & "²"
        output = output & txt2.Text.Length.ToString
        output = output & "³"
        output = output & txt2.Text
        Try
            IO.File.WriteAllText(p, output)
        Catch
            Return False
        End Try
        Return True
    End Function

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If MsgBox("Are you sure you want to reset the text to default?", MsgBoxStyle.YesNo, "Reset Text Box") = MsgBoxResult.Yes Then
            txt2.Text = txt1.Text
        End If
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If MsgBox("Are you sure you want to create a random key? This will discard the current data in the text box." & vbLf & vbCr & "NOTE: This process may freeze the application for a few seconds on slow computers.", MsgBoxStyle.YesNo, "Random Encryption Key") = MsgBoxResult.Yes Then
            Button2.Text = "Creating Random Key..."
            Me.Cursor = Cursors.No
            Me.Enabled = False
            txt2.Text = Randomkey()
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If Title.Text.Length = 0 Then
            ' A blank title becomes a single space before it is used as the suggested file name.
            Title.Text = " "
        End If
        sfd.FileName = Title.Text
        TrySave()
    End Sub

    Private Sub sfd_FileOk(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles sfd.FileOk
        ' The form closes only after a successful write; on failure it stays open.
        If WriteFile(sfd.FileName) Then
            If MsgBox("File saved successfully. Do you want to use the file as the current key?", MsgBoxStyle.YesNo, "File Saved") = MsgBoxResult.Yes Then
                Form1.Keypath = sfd.FileName
            End If
            Me.Close()
        Else
            MsgBox("File could not be saved!", MsgBoxStyle.Critical, "File Save Error")
        End If
    End Sub
End Class
