Imports System.Linq
Imports System.Threading

''' <summary>
''' Played sound is captured through the ALSA stub, and a chosen .wav is copied over one of the
''' shipped sounds in Resource.
''' </summary>
Public Class FormChangeWarningTests
    Inherits InResourceFolder

    ' Where stubs/asound.conf, chosen with ALSA_CONFIG_PATH, writes what is played.
    Private Const Played = "/tmp/mrt-display-sound.raw"

    <Fact>
    Public Sub EachPlayButtonPlaysItsOwnSound()
        OnUiThread(
            Sub()
                Dim form As New FormChangeWarning()
                form.Show()
                ' Each pair is a play button and the Resource .wav it must play.
                For Each pair In {({"Button1", "警示音"}), ({"Button4", "開門聲"}), ({"Button6", "關門聲"})}
                    ' Removing the old capture keeps the previous button's sound from passing for
                    ' this one.
                    File.Delete(Played)
                    Click(form, pair(0))
                    ' The capture is polled for up to 50 × 100 ms, five seconds in all, because
                    ' the sound can still be playing after Click returns.
                    For wait = 1 To 50
                        If File.Exists(Played) AndAlso New FileInfo(Played).Length > 0 Then Exit For
                        Thread.Sleep(100)
                    Next
                    ' A canonical WAV header is 44 bytes, so the bytes after it are the raw
                    ' samples the player writes.
                    Dim samples = File.ReadAllBytes("Resource/" & pair(1) & ".wav").Skip(44)
                    Dim sound = File.ReadAllBytes(Played)
                    Assert.NotEmpty(sound)
                    ' Only as many bytes as were captured are compared, since the capture may hold
                    ' less than the whole file.
                    Assert.Equal(samples.Take(sound.Length), sound)
                Next
                form.Close()
            End Sub)
    End Sub

    <Fact>
    Public Sub ChangeCopiesTheChosenWavOverThatSound()
        OnUiThread(
            Sub()
                Dim form As New FormChangeWarning()
                form.Show()
                ' Button2 overwrites 警示音.wav with the chosen file byte for byte.
                Assert.Equal({"更改成功！"}, ClickChoosing(form, "Button2", MakeFile("horn.wav", "RIFF horn")))
                Assert.Equal("RIFF horn", File.ReadAllText("Resource/警示音.wav"))
            End Sub)
    End Sub

    <Fact>
    Public Sub ANonWavIsRefusedAndAFailedCopyIsReported()
        OnUiThread(
            Sub()
                Dim form As New FormChangeWarning()
                form.Show()
                Dim door = File.ReadAllBytes("Resource/開門聲.wav")
                ' Button3 checks the name before copying, so a refused .mp3 leaves 開門聲.wav
                ' unchanged.
                Assert.Equal({"僅支援 WAV 檔"}, ClickChoosing(form, "Button3", MakeFile("horn.mp3", "ID3")))
                Assert.Equal(door, File.ReadAllBytes("Resource/開門聲.wav"))

                ' Run where there is no Resource folder, the copy fails.
                Directory.Delete("Resource", True)
                Assert.Equal({"更改失敗！"}, ClickChoosing(form, "Button5", MakeFile("horn.wav", "RIFF")))
            End Sub)
    End Sub
End Class
