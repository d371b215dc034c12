''' <summary>
''' Clicking the Go To Work label plays a sound, shows the Work_Site_2 form and closes this order
''' form.
''' </summary>
Public Class Work_Order_2

    Private Sub btn_gotowork_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_gotowork.Click
        ' Background mode returns at once, so the screen switch goes ahead while the sound plays.
        My.Computer.Audio.Play(My.Resources.Go_To_Work, AudioPlayMode.Background)
        ' Work_Site_2 is the form's Visual Basic default instance, created when first used.
        Work_Site_2.Show()
        Me.Close()
    End Sub
End Class
