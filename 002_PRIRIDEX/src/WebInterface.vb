''' <summary>
''' Sets up a window that hosts a web page in a browser control and fades it in. On load, a shared
''' flag on Form1 picks the path. Either the window is styled from an XML file and opens Form1's
''' index page, or Form1's location key picks a fixed site with its own header colour and close
''' icon. A timer then raises the opacity until the window is fully opaque.
''' </summary>
Public Class WebInterface

    Private Sub btn_close_Click(sender As Object, e As EventArgs) Handles btn_close.Click
        Me.Close()
    End Sub

    Private Sub WebInterface_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The fade timer starts before any file reading or navigation, so the window fades in
        ' while the page loads.
        fade.Start()
        If Form1.works Then  'show preset web-app
            Dim B As Integer
            ' The path is resolved against the process's current directory, so the Apps folder
            ' must sit there; a missing file throws here.
            Dim s As String = My.Computer.FileSystem.ReadAllText(System.IO.Path.GetFullPath("Apps\" & My.Settings.appSelected & ".ibbe"))
            Dim reader As Xml.XmlReader = Xml.XmlReader.Create(New System.IO.StringReader(s))
            Dim R As Integer
            Dim G As Integer
            ' The header colour is rebuilt at each colour element, so TopR 30, TopG 60, TopB 90 in
            ' that order gives (30,0,0), then (30,60,0), then (30,60,90). A later TopR resets
            ' green and blue to zero. Non-numeric text makes CInt throw, and values outside 0–255
            ' make FromArgb throw.
            While reader.Read()
                Select Case reader.NodeType
                    Case Xml.XmlNodeType.Element
                        Select Case reader.Name
                            Case "TopR"
                                R = CInt(reader.ReadString)
                                Me.Panel1.BackColor = Color.FromArgb(R, 0, 0)
                            Case "TopG"
                                G = CInt(reader.ReadString)
                                Me.Panel1.BackColor = Color.FromArgb(R, G, 0)
                            Case "TopB"
                                B = CInt(reader.ReadString)
                                Me.Panel1.BackColor = Color.FromArgb(R, G, B)
                            Case "CloseButton"
                                ' Only the exact, case-sensitive text "False" hides the button;
                                ' any other value shows it.
                                If reader.ReadString = "False" Then
                                    btn_close.Visible = False
                                Else
                                    btn_close.Visible = True
                                End If
                            Case "DockButtons"
                                If reader.ReadString = "False" Then
                                    btn_dock.Visible = False
                                Else
                                    btn_dock.Visible = True
                                End If
                        End Select
                End Select
            End While
            ' Navigation runs only after the whole file is parsed, so the styling is applied
            ' first.
            Me.WebBrowser1.Navigate(Form1.indexHtml)
        Else
            ' A key that matches no case navigates nowhere and leaves the designer's colours and
            ' icon in place.
            Select Case Form1.where
                Case "msm"
                    Me.WebBrowser1.Navigate("facebook.com")
                Case "9gag"
                    Me.WebBrowser1.Navigate("9gag.com")
                    Me.btn_close.Image = My.Resources.close_light
                    Me.Panel1.BackColor = Color.FromArgb(244, 244, 244)
                Case "twitter"
                    Me.WebBrowser1.Navigate("twitter.com")
                    Me.btn_close.Image = My.Resources.close_light
                    Me.Panel1.BackColor = Color.FromArgb(255, 255, 255)
                Case "exfm"
                    Me.WebBrowser1.Navigate("ex.fm")
                    Me.Panel1.BackColor = Color.FromArgb(39, 44, 45)
                Case "nasdaq"
                    Me.WebBrowser1.Navigate("nasdaq.com")
                    Me.Panel1.BackColor = Color.FromArgb(0, 148, 178)
                Case "face"
                    Me.WebBrowser1.Navigate("https://www.facebook.com")
                Case "dropbox"
                    Me.WebBrowser1.Navigate("dropbox.com")
                Case "maps"
                    Me.WebBrowser1.Navigate("maps.google.com")
                    Me.btn_close.Image = My.Resources.close_light
                    Me.Panel1.BackColor = Color.FromArgb(255, 255, 255)
                Case "calendar"
                    Me.WebBrowser1.Navigate("calendar.live.com")
                    Me.btn_close.Image = My.Resources.close_light
                    Me.Panel1.BackColor = Color.FromArgb(255, 255, 255)
                Case "skydrive"
                    Me.WebBrowser1.Navigate("skydrive.com")
                    Me.btn_close.Image = My.Resources.close_light
                    Me.Panel1.BackColor = Color.FromArgb(255, 255, 255)
                Case "goal.com"
                    Me.WebBrowser1.Navigate("goal.com")
            End Select

        End If

    End Sub

    Private Sub fade_Tick(sender As Object, e As EventArgs) Handles fade.Tick
        ' Each tick adds 0.25, so starting from 0 the window is opaque after four ticks.
        Me.Opacity += 0.25
        If Me.Opacity >= 1 Then
            fade.Stop()
        End If
    End Sub
End Class
