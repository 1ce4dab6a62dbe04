Imports System.Linq

''' <summary>
''' Each test gets its own copy of the Resource folder from InResourceFolder, so what one test saves
''' to Resource/broadcast.txt never reaches another.
''' </summary>
Public Class FormBroadcastTests
    Inherits InResourceFolder

    ''' <summary>
    ''' Checks the chain of check boxes: CheckBox1 enables TextBox1 and shows Panel2, CheckBox2
    ''' shows Panel3, and CheckBox3 enables Button3.
    ''' </summary>
    <Fact>
    Public Sub TickingRevealsTheNextAnnouncementAndUntickingTheFirstClearsTheRest()
        OnUiThread(
            Sub()
                Dim form As New FormBroadcast()
                form.Show()
                Assert.False(Find(Of TextBox)(form, "TextBox1").Enabled)
                Assert.False(Find(Of Panel)(form, "Panel2").Visible)

                Find(Of CheckBox)(form, "CheckBox1").Checked = True
                Assert.True(Find(Of TextBox)(form, "TextBox1").Enabled)
                Assert.True(Find(Of Panel)(form, "Panel2").Visible)
                Assert.False(Find(Of Panel)(form, "Panel3").Visible)
                Find(Of CheckBox)(form, "CheckBox2").Checked = True
                Assert.True(Find(Of Panel)(form, "Panel3").Visible)
                Find(Of CheckBox)(form, "CheckBox3").Checked = True
                Assert.True(Find(Of Button)(form, "Button3").Enabled)

                ' Unticking only the first box must also untick the later boxes, hide both panels
                ' and disable Button3 again.
                Find(Of CheckBox)(form, "CheckBox1").Checked = False
                Assert.False(Find(Of CheckBox)(form, "CheckBox2").Checked)
                Assert.False(Find(Of CheckBox)(form, "CheckBox3").Checked)
                Assert.False(Find(Of Panel)(form, "Panel2").Visible)
                Assert.False(Find(Of Panel)(form, "Panel3").Visible)
                Assert.False(Find(Of Button)(form, "Button3").Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub SaveWritesTwelveLinesThatOpeningRestoresAndDeleteRemovesThem()
        OnUiThread(
            Sub()
                Dim sound = MakeFile("bell.wav", "RIFF")
                Dim form As New FormBroadcast()
                form.Show()
                Find(Of CheckBox)(form, "CheckBox1").Checked = True
                Find(Of CheckBox)(form, "CheckBox2").Checked = True
                For n = 1 To 4
                    Find(Of TextBox)(form, "TextBox" & n).Text = "text " & n
                Next
                ' Button1 takes a lowercase .wav without any message, but Button2 refuses
                ' "horn.Wav", so only the first sound is stored.
                Assert.Empty(ClickChoosing(form, "Button1", sound))
                Assert.Equal({"僅支援 WAV 檔"}, ClickChoosing(form, "Button2", MakeFile("horn.Wav", "RIFF")))
                Click(form, "Button4")

                ' The twelve saved lines are the three check box states (True, True, False), the
                ' texts of six boxes (the four filled ones and two left empty), the Button1 sound
                ' path, and two lines of "0".
                Assert.Equal({"True", "True", "False", "text 1", "text 2", "text 3", "text 4", "", "", sound, "0", "0"},
                             File.ReadAllLines("Resource/broadcast.txt"))
                ' A new form reads the file back: the ticked CheckBox2 shows Panel3 again, and
                ' Button1 shows "已選擇" plus the path, while Button2 keeps "音檔" because nothing was
                ' saved for it.
                Dim again As New FormBroadcast()
                again.Show()
                Assert.True(Find(Of CheckBox)(again, "CheckBox2").Checked)
                Assert.False(Find(Of CheckBox)(again, "CheckBox3").Checked)
                Assert.True(Find(Of Panel)(again, "Panel3").Visible)
                Assert.Equal("text 4", Find(Of TextBox)(again, "TextBox4").Text)
                Assert.Equal("已選擇" & sound, Find(Of Button)(again, "Button1").Text)
                Assert.Equal("音檔", Find(Of Button)(again, "Button2").Text)

                ' Button5 deletes the file, and exactly one FormStart must then be open and
                ' visible.
                Click(again, "Button5")
                Assert.False(File.Exists("Resource/broadcast.txt"))
                Assert.True(Application.OpenForms.OfType(Of FormStart)().Single().Visible)
            End Sub)
    End Sub
End Class
