' Runs a tile start screen. On load it builds one tile per Apps\*.ibbe description file, restores
' a saved tile arrangement and puts the computer name on a tile. The descriptions give each tile's
' name, colour and size, and the icon comes from the app's own folder when one is there. Selecting
' an app tile opens a WebInterface window when Apps\<tile name>\index.html exists. The fixed tiles
' set the shared where key and open a WebInterface, Music, files or photos window.
' My.Settings.times works with the tileLayout.zenvetia file to decide whether to restore, create
' or save the arrangement, and closing through PictureBox1 saves it.
Imports System.Xml
Imports System.IO


Public Class Form1
    ''' <summary>
    ''' Only minimizes this window; no other state changes.
    ''' </summary>
    Sub tile_desktop_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles tile_desktop.ItemClick
        Me.WindowState = FormWindowState.Minimized
    End Sub
    
    
    ''' <summary>
    ''' createTile adds the app tiles before the layout is restored, so the restored layout places
    ''' them too. Restore failures are swallowed and the designer layout stays.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Shown first, before the app files are read and the layout is restored.
        loadScreen.Show()
        ' A missing Apps folder fails at GetFiles and adds no app tile.
        Try
            Call createTile()
        Catch ex As Exception

        End Try

        ' times counts earlier loads, so a saved layout is restored only from the second load on.
        If My.Settings.times > 0 Then
            Try
                Me.TileControl1.RestoreLayoutFromXml("tileLayout.zenvetia")
            Catch ex As Exception
            End Try
            
        End If
        
        If My.Settings.times = 0 Then
            ' PictureBox1_Click saves only into an existing file, so the first load creates it
            ' here with no XML content, which lets the first exit save. Example: on a first run
            ' times is 0, so the file is made and times becomes 1; on exit the layout is written,
            ' and the next load restores it.
            If File.Exists("tileLayout.zenvetia") = False Then
                Dim setXml As New XmlWriterSettings()
                setXml.Indent = True
                Dim write As XmlWriter = XmlWriter.Create("tileLayout.zenvetia", setXml)
                write.Close()
            End If
            
        End If
        My.Settings.times += 1
        tile_me.Text = My.Computer.Name
    End Sub

    ''' <summary>
    ''' Saves the layout and closes the form. If the layout file was deleted in the meantime,
    ''' nothing is saved and times goes back to 0, so the next load creates the file again instead
    ''' of restoring.
    ''' </summary>
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        If File.Exists("tileLayout.zenvetia") = True Then
            Me.TileControl1.SaveLayoutToXml("tileLayout.zenvetia")
        End If
        If File.Exists("tileLayout.zenvetia") = False Then
            My.Settings.times = 0
        End If
        Me.Close()
    End Sub
    ''' <summary>
    ''' Reads each Apps\*.ibbe file as XML and turns it into one TileItem added to newGroup.
    ''' Elements are handled by name wherever they sit in the file, and any other element is passed
    ''' over.
    ''' </summary>
    Public Sub createTile()
        Dim dir As New DirectoryInfo(Path.GetFullPath("Apps"))
        Dim files As FileInfo() = dir.GetFiles("*.ibbe")
        For Each f In files
            ' A file that fails to read, such as one with a bad colour value, adds no tile; the
            ' files after it still do.
            Try
            Dim tileGreen As Integer
            Dim tileRed As Integer
            Dim tileBlue As Integer
            Dim appFile As String = My.Computer.FileSystem.ReadAllText("Apps\" + f.Name)
            Dim reader As XmlReader = XmlReader.Create(New StringReader(appFile))
            ' newTile and newTileElement are form fields, replaced with fresh objects for every
            ' file, so each file fills only its own tile.
            newTile = New DevExpress.XtraEditors.TileItem
            newTileElement = New DevExpress.XtraEditors.TileItemElement
            Dim name As String
            ' The file name with .ibbe removed names the icon folder below. The tile's Name, which
            ' is used to open the app, comes from the Name element instead, so the two can differ.
            name = f.Name.Replace(".ibbe", "")
            While reader.Read()

                Select Case reader.NodeType
                    Case XmlNodeType.Element

                        Select Case reader.Name
                            Case "Name"
                                Dim ibbeName As String
                                ' ReadString leaves the reader on the element's end tag, so the
                                ' enclosing Read loop goes on to the next element.
                                ibbeName = reader.ReadString
                                ' Spaces become underscores because SelectedItemChanged builds the
                                ' app folder path from this Name: 'My App' opens
                                ' Apps\My_App\index.html. Each Name element takes the next ID in
                                ' file order, starting from tileID's initial 22.
                                newTile.Name = ibbeName.Replace(" ", "_")
                                newTile.Id = tileID
                                tileID += 1
                                newTileElement.Text = ibbeName


                            Case "TileR"
                                ' The text goes to an Integer by implicit conversion. Each colour
                                ' step paints all three states with the channels read so far, so
                                ' the last of TileR, TileG and TileB sets the result, and TileR
                                ' zeroes green and blue. Example: R 200, G 100, B 50 in that order
                                ' gives (200,100,50), but G 100 followed by R 200 gives (200,0,0).
                                tileRed = reader.ReadString
                                newTile.AppearanceItem.Normal.BackColor = Color.FromArgb(tileRed, 0, 0)
                                newTile.AppearanceItem.Normal.BackColor2 = Color.FromArgb(tileRed, 0, 0)
                                newTile.AppearanceItem.Normal.BorderColor = Color.FromArgb(tileRed, 0, 0)


                                newTile.AppearanceItem.Hovered.BackColor = Color.FromArgb(tileRed, 0, 0)
                                newTile.AppearanceItem.Hovered.BackColor2 = Color.FromArgb(tileRed, 0, 0)
                                newTile.AppearanceItem.Hovered.BorderColor = Color.FromArgb(tileRed, 0, 0)

                                ' The Use options make this state draw the colours set here rather
                                ' than the default appearance.
                                newTile.AppearanceItem.Hovered.Options.UseBackColor = True
                                newTile.AppearanceItem.Hovered.Options.UseBorderColor = True

                               
                                newTile.AppearanceItem.Selected.BackColor = Color.FromArgb(tileRed, 0, 0)
                                newTile.AppearanceItem.Selected.BackColor2 = Color.FromArgb(tileRed, 0, 0)
                                newTile.AppearanceItem.Selected.BorderColor = Color.FromArgb(tileRed, 0, 0)

                                newTile.AppearanceItem.Selected.Options.UseBackColor = True
                                newTile.AppearanceItem.Selected.Options.UseBorderColor = True

                                newTile.AppearanceItem.Normal.Options.UseBackColor = True
                                newTile.AppearanceItem.Normal.Options.UseBorderColor = True
                                

                            Case "TileG"
                                ' Keeps the red already read and holds blue at 0 until a TileB
                                ' element follows.
                                tileGreen = reader.ReadString
                                newTile.AppearanceItem.Normal.BackColor = Color.FromArgb(tileRed, tileGreen, 0)
                                newTile.AppearanceItem.Normal.BorderColor = Color.FromArgb(tileRed, tileGreen, 0)
                                newTile.AppearanceItem.Normal.BackColor2 = Color.FromArgb(tileRed, tileGreen, 0)

                                newTile.AppearanceItem.Normal.Options.UseBackColor = True
                                newTile.AppearanceItem.Normal.Options.UseBorderColor = True

                                newTile.AppearanceItem.Selected.BackColor = Color.FromArgb(tileRed, tileGreen, 0)
                                newTile.AppearanceItem.Selected.BorderColor = Color.FromArgb(tileRed, tileGreen, 0)
                                newTile.AppearanceItem.Selected.BackColor2 = Color.FromArgb(tileRed, tileGreen, 0)
                                newTile.AppearanceItem.Selected.Options.UseBackColor = True
                                newTile.AppearanceItem.Selected.Options.UseBorderColor = True

                                newTile.AppearanceItem.Hovered.BackColor = Color.FromArgb(tileRed, tileGreen, 0)
                                newTile.AppearanceItem.Hovered.BorderColor = Color.FromArgb(tileRed, tileGreen, 0)
                                newTile.AppearanceItem.Hovered.BackColor2 = Color.FromArgb(tileRed, tileGreen, 0)
                                newTile.AppearanceItem.Hovered.Options.UseBackColor = True
                                newTile.AppearanceItem.Hovered.Options.UseBorderColor = True

                            Case "TileB"
                                ' Only a TileB read after both other channels uses all three
                                ' values.
                                tileBlue = reader.ReadString
                                newTile.AppearanceItem.Normal.BorderColor = Color.FromArgb(tileRed, tileGreen, tileBlue)
                                newTile.AppearanceItem.Normal.BackColor2 = Color.FromArgb(tileRed, tileGreen, tileBlue)
                                newTile.AppearanceItem.Normal.BackColor = Color.FromArgb(tileRed, tileGreen, tileBlue)

                                newTile.AppearanceItem.Normal.Options.UseBackColor = True
                                newTile.AppearanceItem.Normal.Options.UseBorderColor = True

                                newTile.AppearanceItem.Hovered.BorderColor = Color.FromArgb(tileRed, tileGreen, tileBlue)
                                newTile.AppearanceItem.Hovered.BackColor2 = Color.FromArgb(tileRed, tileGreen, tileBlue)
                                newTile.AppearanceItem.Hovered.BackColor = Color.FromArgb(tileRed, tileGreen, tileBlue)

                                newTile.AppearanceItem.Hovered.Options.UseBackColor = True
                                newTile.AppearanceItem.Hovered.Options.UseBorderColor = True

                                newTile.AppearanceItem.Selected.BorderColor = Color.FromArgb(tileRed, tileGreen, tileBlue)
                                newTile.AppearanceItem.Selected.BackColor2 = Color.FromArgb(tileRed, tileGreen, tileBlue)
                                newTile.AppearanceItem.Selected.BackColor = Color.FromArgb(tileRed, tileGreen, tileBlue)
                                newTile.AppearanceItem.Selected.Options.UseBackColor = True
                                newTile.AppearanceItem.Selected.Options.UseBorderColor = True

                            Case "TileSize"
                                Dim tileSize As String
                                tileSize = reader.ReadString
                                ' Only the exact, case-sensitive text Large makes a large tile;
                                ' any other value, such as large, gives a normal one. With no
                                ' TileSize element the tile keeps its default size.
                                If tileSize = "Large" Then
                                    newTile.IsLarge = True
                                Else
                                    newTile.IsLarge = False
                                End If
                        End Select
                End Select
            End While
            Try
                newTileElement.Image = Drawing.Image.FromFile(Path.GetFullPath(Path.Combine("Apps", name, "icon.png")))

            Catch ex As Exception
                newTileElement.Image = My.Resources.app
            End Try
            newTileElement.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
            newTileElement.ImageScaleMode = DevExpress.XtraEditors.TileItemImageScaleMode.Squeeze
            newTile.Elements.Add(newTileElement)
            ' The tile joins newGroup only after the whole file has been read; an exception
            ' anywhere before this point skips the add.
            newGroup.Items.Add(newTile)
            Catch ex As Exception
            End Try
        Next
    End Sub

    ''' <summary>
    ''' Runs for whichever tile is selected. The tile's Name picks the app folder, and only when
    ''' that folder's index.html exists is a new WebInterface opened, with appSelected set to the
    ''' Name before Show. works records whether the last selection found an index.html, and
    ''' indexHtml keeps the last path tried.
    ''' </summary>
    Private Sub TileControl1_SelectedItemChanged(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileControl1.SelectedItemChanged
        Dim newApp As WebInterface
        indexHtml = Path.GetFullPath("Apps\" + TileControl1.SelectedItem.Name + "\index.html")

        If File.Exists(indexHtml) Then
            newApp = New WebInterface
            My.Settings.appSelected = Me.TileControl1.SelectedItem.Name
            works = True
            newApp.Show()
        Else
            works = False
        End If

    End Sub

  

    Private Sub tile_messaging_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles tile_messaging.ItemClick
        ' Each of these handlers sets where and a caption before showing a new WebInterface.
        ' newWebInterface holds only the latest window, so earlier windows stay open but are no
        ' longer referenced by the field.
        Me.where = "msm"
        newWebInterface = New WebInterface
        newWebInterface.Text = "Facebook"
        newWebInterface.Show()
    End Sub

    Private Sub tile_gag_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles tile_gag.ItemClick
        Me.where = "9gag"
        newWebInterface = New WebInterface
        newWebInterface.Text = "9gag"
        newWebInterface.Show()
    End Sub

    Private Sub tile_twitter_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles tile_twitter.ItemClick
        Me.where = "twitter"
        newWebInterface = New WebInterface
        newWebInterface.Text = "twitter"
        newWebInterface.Show()
    End Sub

    Private Sub tile_exfm_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs)
        Me.where = "exfm"
        newWebInterface = New WebInterface
        newWebInterface.Text = "exfm"
        newWebInterface.Show()
    End Sub

    Private Sub tile_nasdaq_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles tile_nasdaq.ItemClick
        Me.where = "nasdaq"
        newWebInterface = New WebInterface
        newWebInterface.Text = "Stocks"
        newWebInterface.Show()
    End Sub

    Private Sub tile_facebook_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles tile_facebook.ItemClick
        Me.where = "face"
        newWebInterface = New WebInterface
        newWebInterface.Text = "Facebook"
        newWebInterface.Show()
    End Sub

    Private Sub tile_dropbox_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles tile_dropbox.ItemClick
        Me.where = "dropbox"
        ' Uses the default WebInterface instance, so repeated clicks on tiles like this one show
        ' the same window rather than a new one.
        WebInterface.Show()

    End Sub

    Private Sub tile_maps_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles tile_maps.ItemClick
        Me.where = "maps"
        WebInterface.Show()
    End Sub

    Private Sub tile_calendar_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles tile_calendar.ItemClick
        Me.where = "calendar"
        WebInterface.Show()
    End Sub

    Private Sub tile_skydrive_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles tile_skydrive.ItemClick
        Me.where = "skydrive"
        WebInterface.Show()
    End Sub

    Private Sub tile_music_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles tile_music.ItemClick
        ' Music, files and photos open through their default instances and leave where unchanged.
        Music.Show()
    End Sub

    Private Sub tile_sports_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles tile_sports.ItemClick
        Me.where = "goal.com"
        WebInterface.Show()
    End Sub

    Private Sub tile_store_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles tile_store.ItemClick
        files.Show()
    End Sub

    Private Sub tile_photos_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles tile_photos.ItemClick
        photos.Show()
    End Sub
    Public indexHtml As String
    ''' <summary>
    ''' works and indexHtml are written by TileControl1_SelectedItemChanged.
    ''' </summary>
    Public works As Boolean = False
    ''' <summary>
    ''' Site key set by the fixed tiles, such as twitter or maps, before a WebInterface is shown.
    ''' </summary>
    Public where As String
    Friend WithEvents newTile As DevExpress.XtraEditors.TileItem
    Dim newTileElement As DevExpress.XtraEditors.TileItemElement
    ''' <summary>
    ''' Next ID for app tiles; the form never resets it, so it keeps counting for every Name element
    ''' read.
    ''' </summary>
    Dim tileID As Integer = 22
    Dim newWebInterface As WebInterface
End Class
