Public Class Try_Again

    Private Sub Try_Again_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Background mode returns at once, so the form appears while the sound plays.
        My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
    End Sub

    Private Sub btn_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_OK.Click
        ' The borderless form has no close box; clicking this label closes it.
        Me.Close()
    End Sub
End Class
