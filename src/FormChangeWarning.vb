' Lets the user preview and replace three WAV sounds kept under the Resource folder. Play buttons
' play each file, and change buttons pass a sound's base name to change, which copies a chosen WAV
' over Resource/<name>.wav so later plays use the new file. Closing the form stops playback.
Imports System.IO

Public Class FormChangeWarning
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            ' The relative path resolves against the current working directory, and any playback
            ' error, such as a missing file, is ignored.
            My.Computer.Audio.Play("Resource/警示音.wav")
        Catch

        End Try
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Try
            My.Computer.Audio.Play("Resource/開門聲.wav")
        Catch

        End Try
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Try
            My.Computer.Audio.Play("Resource/關門聲.wav")
        Catch

        End Try
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        change("警示音")
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        change("開門聲")
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        change("關門聲")
    End Sub

    ''' <summary>
    ''' name is a base file name without extension, and ".wav" is appended to it.
    ''' </summary>
    Public Sub change(ByVal name As String)
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' Takes the last three characters of the chosen path, so "C:\a\bell.WAV" yields "WAV".
            Dim ext = OpenFileDialog1.FileName.Substring(OpenFileDialog1.FileName.Length - 3, 3)
            If ext = "WAV" Or ext = "wav" Then
                Try
                    ' Overwriting is allowed, so the existing sound of that name is replaced.
                    File.Copy(OpenFileDialog1.FileName, "Resource/" + name + ".wav", True)
                    MessageBox.Show("更改成功！", "", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Catch
                    MessageBox.Show("更改失敗！", "", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try
            Else
                MessageBox.Show("僅支援 WAV 檔", "不支援的檔案格式", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        End If
    End Sub

    Private Sub FormChangeWarning_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Stops playback started by the play buttons so it doesn't continue after the form closes.
        My.Computer.Audio.Stop()
    End Sub
End Class
