''' <summary>
''' Starts the go-to-work sound, shows the work site form, then closes this order form.
''' </summary>
Public Class Work_Order_3
    Private Sub btn_gotowork_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_gotowork.Click
        ' Background mode returns at once, so the sound plays on after this form closes.
        My.Computer.Audio.Play(My.Resources.Go_To_Work, AudioPlayMode.Background)
        Work_Site_3.Show()
        Me.Close()
    End Sub

End Class
