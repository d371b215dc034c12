''' <summary>
''' Starts a looping cheer when the form loads; clicking the Main Menu label shows Form1 and then
''' closes this form.
''' </summary>
Public Class Credits

    Private Sub Credits_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' BackgroundLoop returns at once and repeats until My.Computer.Audio.Stop or another Play
        ' call, even after this form closes.
        My.Computer.Audio.Play(My.Resources.Cheers, AudioPlayMode.BackgroundLoop)
    End Sub


    Private Sub btn_Main_Menu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Main_Menu.Click
        Form1.Show()
        Me.Close()
    End Sub
End Class
