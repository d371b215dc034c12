''' <summary>
''' Clicking the label plays a sound without waiting, shows Work_Site_4, then closes this form.
''' </summary>
Public Class Work_Order_4

    Private Sub btn_gotowork_Click(sender As Object, e As EventArgs) Handles btn_gotowork.Click

        My.Computer.Audio.Play(My.Resources.Go_To_Work, AudioPlayMode.Background)
        Work_Site_4.Show()
        Me.Close()

    End Sub

End Class
