Public Class FormStart
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' FormDest has no close box; its 儲存 and 刪除 show this form again.
        Me.Hide()
        FormDest.Show()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Hide()
        FormBroadcast.Show()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        FormChangeWarning.ShowDialog()
    End Sub
End Class
