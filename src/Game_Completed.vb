''' <summary>
''' Shown once the last work site is finished; clicking the Credits label shows Credits and then
''' closes this form.
''' </summary>
Public Class Game_Completed

    Private Sub btn_Credits_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Credits.Click
        Credits.Show()
        Me.Close()
    End Sub
End Class
