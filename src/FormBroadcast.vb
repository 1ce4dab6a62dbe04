''' <summary>
''' Lets the user set up to three broadcast entries, each with two text fields and one WAV file, and
''' saves them to Resource/broadcast.txt. The three checkboxes cascade: each later entry's panel
''' shows only when the entry before it is checked, and unchecking one clears the ones after it. The
''' save button writes twelve lines in a fixed order, and the load handler reads them back in that
''' same order, so the two must change together. Leaving the form in any way brings FormStart back.
''' </summary>
Public Class FormBroadcast
    Private Sub FormBroadcast_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        FormStart.Show()
    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        ' Setting CheckBox2 and CheckBox3 to False in the Else branch raises their own
        ' CheckedChanged handlers, so their controls are disabled as well.
        If CheckBox1.Checked = True Then
            Panel2.Visible = True
            Button1.Enabled = True
            TextBox1.Enabled = True
            TextBox2.Enabled = True
            Label1.Enabled = True
            Label2.Enabled = True
        Else
            Panel2.Visible = False
            Panel3.Visible = False
            CheckBox2.Checked = False
            CheckBox3.Checked = False
            Button1.Enabled = False
            TextBox1.Enabled = False
            TextBox2.Enabled = False
            Label1.Enabled = False
            Label2.Enabled = False
        End If
    End Sub

    Private Sub CheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked = True Then
            Panel3.Visible = True
            Button2.Enabled = True
            TextBox3.Enabled = True
            TextBox4.Enabled = True
            Label3.Enabled = True
            Label4.Enabled = True
        Else
            Panel3.Visible = False
            ' Clearing CheckBox3 here runs its handler, which disables Button3, TextBox5,
            ' TextBox6, Label5 and Label6.
            CheckBox3.Checked = False
            Button2.Enabled = False
            TextBox3.Enabled = False
            TextBox4.Enabled = False
            Label3.Enabled = False
            Label4.Enabled = False
        End If
    End Sub

    Private Sub CheckBox3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox3.CheckedChanged
        If CheckBox3.Checked = True Then
            Button3.Enabled = True
            TextBox5.Enabled = True
            TextBox6.Enabled = True
            Label5.Enabled = True
            Label6.Enabled = True
        Else
            Button3.Enabled = False
            TextBox5.Enabled = False
            TextBox6.Enabled = False
            Label5.Enabled = False
            Label6.Enabled = False
        End If
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' The file layout is three Boolean lines ("True"/"False"), then six text lines, then three
        ' sound paths. The load handler reads these back by position.
        Dim writer As System.IO.StreamWriter
        writer = New System.IO.StreamWriter("Resource/broadcast.txt")
        writer.WriteLine(CheckBox1.Checked)
        writer.WriteLine(CheckBox2.Checked)
        writer.WriteLine(CheckBox3.Checked)
        writer.WriteLine(TextBox1.Text)
        writer.WriteLine(TextBox2.Text)
        writer.WriteLine(TextBox3.Text)
        writer.WriteLine(TextBox4.Text)
        writer.WriteLine(TextBox5.Text)
        writer.WriteLine(TextBox6.Text)
        ' Substring(3) removes the three-character "已選擇" prefix that choosefile adds, so
        ' "已選擇C:\a.wav" is written as "C:\a.wav". A button still showing "音檔" has no file, and "0"
        ' is written for it.
        If Button1.Text <> "音檔" Then
            writer.WriteLine(Button1.Text.Substring(3, Button1.Text.Length - 3))
        Else
            writer.WriteLine("0")
        End If
        If Button2.Text <> "音檔" Then
            writer.WriteLine(Button2.Text.Substring(3, Button2.Text.Length - 3))
        Else
            writer.WriteLine("0")
        End If
        If Button3.Text <> "音檔" Then
            writer.WriteLine(Button3.Text.Substring(3, Button3.Text.Length - 3))
        Else
            writer.WriteLine("0")
        End If
        writer.Close()
        ' Hide does not raise FormClosing, so FormStart has to be shown here directly.
        Me.Hide()
        FormStart.Show()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Try
            ' Any error from the delete is ignored, so the form still closes. Close raises
            ' FormClosing, which shows FormStart.
            System.IO.File.Delete("Resource/broadcast.txt")
        Catch
        End Try
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        choosefile("Button1")
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        choosefile("Button2")
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        choosefile("Button3")
    End Sub

    Public Sub choosefile(ButtonName As String)
        Dim sEXT As String
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' The extension is the last three characters of the chosen path, so "song.wav" gives
            ' "wav". Only all-upper or all-lower case passes, so "a.Wav" is rejected.
            sEXT = OpenFileDialog1.FileName.Substring(OpenFileDialog1.FileName.Length - 3, 3)
            If sEXT = "WAV" Or sEXT = "wav" Then
                ' Any name other than "Button1" or "Button2" updates Button3.
                If ButtonName = "Button1" Then
                    ' The "已選擇" prefix is three characters long. Button4_Click relies on that
                    ' length when it strips the prefix.
                    Button1.Text = "已選擇" & OpenFileDialog1.FileName
                ElseIf ButtonName = "Button2" Then
                    Button2.Text = "已選擇" & OpenFileDialog1.FileName
                Else
                    Button3.Text = "已選擇" & OpenFileDialog1.FileName
                End If
            Else
                MessageBox.Show("僅支援 WAV 檔", "不支援的檔案格式", _
                                MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        End If
    End Sub

    Public Sub FormBroadcast_Load(sender As Object, e As EventArgs) Handles Me.Load
        If System.IO.File.Exists("Resource/broadcast.txt") = True Then
            Dim reader As System.IO.StreamReader = Nothing
            Try
                reader = New System.IO.StreamReader("Resource/broadcast.txt")
                ' CBool turns the "True"/"False" text written by Button4_Click back into a
                ' Boolean. Setting Checked raises the cascade handlers, and CheckBox1 is set first
                ' so that Panel2 is shown before CheckBox2's panel.
                CheckBox1.Checked = CBool(reader.ReadLine)
                CheckBox2.Checked = CBool(reader.ReadLine)
                CheckBox3.Checked = CBool(reader.ReadLine)
                TextBox1.Text = reader.ReadLine
                TextBox2.Text = reader.ReadLine
                TextBox3.Text = reader.ReadLine
                TextBox4.Text = reader.ReadLine
                TextBox5.Text = reader.ReadLine
                TextBox6.Text = reader.ReadLine
                Dim soundPath As String = reader.ReadLine
                ' "0" means no file was saved, and the button keeps its default text.
                If soundPath <> "0" Then
                    Button1.Text = "已選擇" & soundPath
                End If
                soundPath = reader.ReadLine
                If soundPath <> "0" Then
                    Button2.Text = "已選擇" & soundPath
                End If
                soundPath = reader.ReadLine
                If soundPath <> "0" Then
                    Button3.Text = "已選擇" & soundPath
                End If
                reader.Close()
            Catch
                If reader IsNot Nothing Then reader.Close()
            End Try
        End If
    End Sub
End Class
