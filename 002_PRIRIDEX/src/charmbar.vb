''' <summary>
''' Shows an 86-pixel, full-height, always-on-top bar on the right edge of the screen that fades in
''' when the pointer reaches the top-right or bottom-right corner and fades out once the pointer
''' moves left of the bar. knowMouse polls the pointer and starts one of two fade timers while
''' stopping the other. Timer1 raises opacity by 0.2 per tick up to 1, and hidetimer lowers it by
''' 0.2 per tick down to 0. Each charm image swaps to its selected picture while hovered, and
''' clicking charm_start shows Form1 maximized and fades the bar in.
''' </summary>
Public Class charmbar

    Private Sub charmbar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TopMost = True
        Me.Width = 86
        ' The bar's width must be set first because the left edge is the screen width minus it;
        ' for example, 1920 - 86 puts the bar at x = 1834.
        Me.Location = New Point(My.Computer.Screen.Bounds.Width - Me.Width, 0)
        Me.Height = My.Computer.Screen.Bounds.Height
        ' Panel1 gets the height that would centre a control as tall as charms: on a 1080-pixel
        ' screen with 400-pixel charms, 540 - 200 = 340.
        Panel1.Height = (My.Computer.Screen.Bounds.Height / 2) - (charms.Height / 2)
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Starting from 0, this takes five ticks (0.2, 0.4, 0.6, 0.8, 1.0). The check against 0.9
        ' snaps any floating-point drift to exactly 1.
        Me.Opacity = Me.Opacity + 0.2
        If Me.Opacity > 0.9 Then
            Me.Opacity = 1
            Me.Timer1.Stop()
        End If

    End Sub

    Private Sub knowMouse_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles knowMouse.Tick
        ' The corner zones are the last 10 pixels in both directions. A pointer on the right edge
        ' but away from both corners starts neither fade.
        If MousePosition.X > My.Computer.Screen.Bounds.Width - 10 Then
            'This is the maximum mouse X. For the hot corners
            If MousePosition.Y < 10 Then
                Timer1.Start()
                hidetimer.Stop()

            End If
            If MousePosition.Y > My.Computer.Screen.Bounds.Height - 10 Then 'Controls the Bottom-Right hot Corner
                Timer1.Start()
                hidetimer.Stop()
            End If
        End If
        ' 96 is the 86-pixel bar plus a 10-pixel margin, so fading out starts only once the
        ' pointer is clear of the bar. Each fade stops the other, so the last one started wins.
        If MousePosition.X < My.Computer.Screen.Bounds.Width - 96 Then
            ' Stopping Timer1 here keeps a fade-in that is still running from fighting the
            ' fade-out.
            Timer1.Stop()
            hidetimer.Start()
        End If

    End Sub

    Private Sub hide_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hidetimer.Tick
        ' This mirrors Timer1: from 1, it takes five ticks to reach 0, with any value under 0.1
        ' snapped to 0.
        Me.Opacity = Me.Opacity - 0.2

        If Me.Opacity < 0.1 Then
            Me.Opacity = 0
            hidetimer.Stop()

        End If
    End Sub

    Private Sub charm_search_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles charm_search.MouseEnter
        charm_search.Image = My.Resources.search_selected
    End Sub
    Private Sub charm_share_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles charm_share.MouseEnter
        charm_share.Image = My.Resources.share_selected
    End Sub
    Private Sub charm_start_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles charm_start.MouseEnter
        charm_start.Image = My.Resources.start_selected
    End Sub
    Private Sub charm_devices_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles charm_devices.MouseEnter
        charm_devices.Image = My.Resources.devices_selected
    End Sub
    Private Sub charm_settings_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles charm_settings.MouseEnter
        charm_settings.Image = My.Resources.settings_selected
    End Sub
    Private Sub charm_search_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles charm_search.MouseLeave
        charm_search.Image = My.Resources.search
    End Sub
    Private Sub charm_share_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles charm_share.MouseLeave
        charm_share.Image = My.Resources.Share
    End Sub
    Private Sub charm_start_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles charm_start.MouseLeave
        charm_start.Image = My.Resources.start
    End Sub
    Private Sub charm_devices_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles charm_devices.MouseLeave
        ' The devices charm's normal picture is the USB resource.
        charm_devices.Image = My.Resources.USB
    End Sub
    Private Sub charm_settings_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles charm_settings.MouseLeave
        charm_settings.Image = My.Resources.settings
    End Sub

    Private Sub charm_start_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles charm_start.Click
        Form1.Show()
        Timer1.Start()
        hidetimer.Stop()
        ' The window state is set after Show so that Form1 opens maximized even if it was hidden.
        Form1.WindowState = FormWindowState.Maximized
        Form1.Focus()
        ' TopMost is set again after Form1 takes focus so the bar stays above the maximized
        ' window.
        TopMost = True
    End Sub
End Class
