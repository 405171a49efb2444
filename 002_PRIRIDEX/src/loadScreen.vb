''' <summary>
''' Splash form: on load it places Panel1 and PictureBox3 and stays topmost; when Timer1 ticks it
''' shows charmbar and closes itself.
''' </summary>
Public Class loadScreen
    Private Sub loadScreen_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Y sits above center: a 1080-pixel screen and a 100-pixel panel give 540 - 200 = 340.
        Panel1.Location = New Point((My.Computer.Screen.Bounds.Width / 2) - (Panel1.Width / 2), (My.Computer.Screen.Bounds.Height / 2) - (Panel1.Height * 2))
        PictureBox3.Location = New Point((My.Computer.Screen.Bounds.Width / 2) - (PictureBox3.Width / 2), Panel1.Location.Y + 42 + PictureBox3.Height)
        Me.TopMost = True

    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        charmbar.Show()
        Me.Close()
    End Sub
End Class
