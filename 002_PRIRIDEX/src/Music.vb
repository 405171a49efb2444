''' <summary>
''' Gives four sidebar tabs a hover highlight by pairing an enter handler and a leave handler per
''' tab, each wired to the tab panel, its image and its label. Entering paints the panel gray
''' 57,57,57 and leaving restores 33,33,33. The shared field selected names the active tab, whose
''' handlers exit early so its colour stays.
''' </summary>
Public Class Music
    ''' <summary>
    ''' Key of the active tab: "collec", "radio", "explore" or "NwP"; each handler pair compares
    ''' only its own key.
    ''' </summary>
    Dim selected As String
    ''' <summary>
    ''' The image and label are separate controls with their own enter events, so listing them keeps
    ''' the panel highlighted while the pointer is over them.
    ''' </summary>
    Sub collectionOver() Handles Tab_Collection.MouseEnter, img_collection.MouseEnter, lbl_collection.MouseEnter
        If selected = "collec" Then
            Exit Sub
        Else
            Tab_Collection.BackColor = Color.FromArgb(57, 57, 57)
        End If
    End Sub
    ''' <summary>
    ''' Restores the base shade, except for the active tab.
    ''' </summary>
    Sub collectionLeave() Handles Tab_Collection.MouseLeave, img_collection.MouseLeave, lbl_collection.MouseLeave
        If selected = "collec" Then
            Exit Sub
        Else
            Tab_Collection.BackColor = Color.FromArgb(33, 33, 33)
        End If
    End Sub

    Sub RadioOver() Handles Tab_Radio.MouseEnter, img_radio.MouseEnter, lbl_radio.MouseEnter
        If selected = "radio" Then
            Exit Sub
        Else
            Tab_Radio.BackColor = Color.FromArgb(57, 57, 57)
        End If
    End Sub
    Sub RadioLeave() Handles Tab_Radio.MouseLeave, img_radio.MouseLeave, lbl_radio.MouseLeave
        If selected = "radio" Then
            Exit Sub
        Else
            Tab_Radio.BackColor = Color.FromArgb(33, 33, 33)
        End If
    End Sub

    Sub ExploreOver() Handles Tab_explore.MouseEnter, img_explore.MouseEnter, lbl_explore.MouseEnter
        If selected = "explore" Then
            Exit Sub
        Else
            Tab_explore.BackColor = Color.FromArgb(57, 57, 57)
        End If
    End Sub
    Sub ExploreLeave() Handles Tab_explore.MouseLeave, img_explore.MouseLeave, lbl_explore.MouseLeave
        If selected = "explore" Then
            Exit Sub
        Else
            Tab_explore.BackColor = Color.FromArgb(33, 33, 33)
        End If
    End Sub

    Sub NowPlayingOver() Handles Tab_NowPlaying.MouseEnter, img_nowPlaying.MouseEnter, lbl_nowPlaying.MouseEnter
        If selected = "NwP" Then
            Exit Sub
        Else
            Tab_NowPlaying.BackColor = Color.FromArgb(57, 57, 57)
        End If
    End Sub
    Sub NowPlayingLeave() Handles Tab_NowPlaying.MouseLeave, img_nowPlaying.MouseLeave, lbl_nowPlaying.MouseLeave
        If selected = "NwP" Then
            Exit Sub
        Else
            Tab_NowPlaying.BackColor = Color.FromArgb(33, 33, 33)
        End If
    End Sub
    Private Sub Music_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
