''' <summary>
''' Checks FormDest, which keeps a destination in Resource/dest.txt as three lines: the two text box
''' texts and the path of a .wav picked with Button1. Button4 writes the file and hides the form, a
''' new form shows the saved values again in TextBox1, TextBox2 and Label3, and Button5 deletes the
''' file.
''' </summary>
Public Class FormDestTests
    Inherits InResourceFolder

    <Fact>
    Public Sub SaveWritesTheThreeLinesThatOpeningShowsAndDeleteRemovesThem()
        OnUiThread(
            Sub()
                Dim sound = MakeFile("nangang.wav", "RIFF")
                Dim form As New FormDest()
                form.Show()
                Find(Of TextBox)(form, "TextBox1").Text = "南港展覽館"
                Find(Of TextBox)(form, "TextBox2").Text = "Nangang Exhibition Center"
                Assert.Empty(ClickChoosing(form, "Button1", sound))
                Click(form, "Button4")

                Assert.Equal({"南港展覽館", "Nangang Exhibition Center", sound}, File.ReadAllLines("Resource/dest.txt"))
                Assert.False(form.Visible)
                Dim again As New FormDest()
                again.Show()
                Assert.Equal("南港展覽館", Find(Of TextBox)(again, "TextBox1").Text)
                Assert.Equal("Nangang Exhibition Center", Find(Of TextBox)(again, "TextBox2").Text)
                Assert.Equal(sound, Find(Of Label)(again, "Label3").Text)

                Click(again, "Button5")
                Assert.False(File.Exists("Resource/dest.txt"))
            End Sub)
    End Sub

    <Fact>
    Public Sub ANameNotEndingInWavOrUpperCaseWavIsRefused()
        OnUiThread(
            Sub()
                Dim form As New FormDest()
                form.Show()
                ' The name check is case-sensitive: ".Wav" is refused and Label3 stays empty,
                ' while ".WAV" is accepted.
                Assert.Equal({"僅支援 WAV 檔"}, ClickChoosing(form, "Button1", MakeFile("bell.Wav", "RIFF")))
                Assert.Equal("", Find(Of Label)(form, "Label3").Text)
                Assert.Empty(ClickChoosing(form, "Button1", MakeFile("door.WAV", "RIFF")))
                ' Label3 holds the full path of the chosen file, not just its name.
                Assert.Equal(Path.Combine(Folder, "door.WAV"), Find(Of Label)(form, "Label3").Text)
            End Sub)
    End Sub
End Class
