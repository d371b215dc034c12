''' <summary>
''' The main menu. Loops the menu music; each label shows its screen and then closes this form.
''' </summary>
Public Class Form1

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' This Play call also ends the cheer that Credits loops.
        My.Computer.Audio.Play(My.Resources.Main_Menu, AudioPlayMode.BackgroundLoop)
    End Sub

    Private Sub btn_Work_Site_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Work_Site.Click
        Work_Order_1.Show()
        Me.Close()
    End Sub

    Private Sub btn_Sandbox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Sandbox.Click
        Sandbox.Show()
        Me.Close()
    End Sub

    Private Sub btn_Credits_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Credits.Click
        Credits.Show()
        Me.Close()
    End Sub
End Class
