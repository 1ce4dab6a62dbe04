' Collects two text entries and a WAV file path, and stores them in Resource/dest.txt, relative to
' the working directory. Saving writes them one per line and returns to FormStart, cancelling
' deletes the file, and loading reads it back.
Imports System.IO
Public Class FormDest
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            ' Takes the last three characters of the path, so "song.wav" gives "wav"; mixed case
            ' such as "Wav" is rejected.
            Dim ext As String = OpenFileDialog1.FileName.Substring(OpenFileDialog1.FileName.Length - 3, 3)
            If ext = "WAV" Or ext = "wav" Then
                Label3.Text = OpenFileDialog1.FileName
            Else
                MessageBox.Show("僅支援 WAV 檔", "不支援的檔案格式", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        End If
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' The line order must match FormDest_Load, which reads TextBox1, then TextBox2, then
        ' Label3.
        Dim outFile As New StreamWriter("Resource/dest.txt")
        outFile.WriteLine(TextBox1.Text)
        outFile.WriteLine(TextBox2.Text)
        outFile.WriteLine(Label3.Text)
        outFile.Close()
        Me.Hide()
        FormStart.Show()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Try
            ' Any deletion error is swallowed, so the form still closes.
            File.Delete("Resource/dest.txt")
        Catch
        End Try
        Me.Close()
        FormStart.Show()
    End Sub

    Public Sub FormDest_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Label3.Text = ""
        If File.Exists("Resource/dest.txt") Then
            Try
                Dim inFile As New StreamReader("Resource/dest.txt")
                TextBox1.Text = inFile.ReadLine()
                TextBox2.Text = inFile.ReadLine()
                Label3.Text = inFile.ReadLine()
                inFile.Close()
            Catch
            End Try
        End If
    End Sub
End Class
