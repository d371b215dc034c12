Public Class Work_Order_5

    Private Sub btn_gotowork_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_gotowork.Click
        ' Background mode returns at once, so the sound keeps playing while this screen closes.
        My.Computer.Audio.Play(My.Resources.Go_To_Work, AudioPlayMode.Background)
        Work_Site_5.Show()
        ' Runs after Show, so the work site screen is already open when this one closes.
        Me.Close()
    End Sub
End Class
