Public Class Work_Order_1

    Private Sub btn_gotowork_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_gotowork.Click
        ' Background playback lets the sound keep going while the work site opens and this order
        ' closes.
        My.Computer.Audio.Play(My.Resources.Go_To_Work, AudioPlayMode.Background)
        Work_Site_1.Show()
        Me.Close()
    End Sub
End Class
