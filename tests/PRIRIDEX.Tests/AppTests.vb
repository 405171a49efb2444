Imports System.Drawing.Imaging
Imports System.Reflection
Imports DevExpress.XtraEditors
Imports PRIRIDEX.My

''' <summary>
''' Shell sets the working directory to a fresh folder containing Apps. Relative "Apps" paths below
''' therefore resolve inside that folder, and every test starts with no app files.
''' </summary>
Public Class AppTests
    Inherits Shell

    ''' <summary>
    ''' Only the tile's red value, the tile size, the display name and the close-button flag vary
    ''' between calls. Green and blue are always 100 and 50, and the top bar is always 20, 40, 60.
    ''' </summary>
    Private Sub WriteApp(ByVal file As String, ByVal name As String, ByVal tileR As String, ByVal size As String,
                         Optional ByVal closeButton As String = "True")
        ' The elements follow one another with nothing between them.
        IO.File.WriteAllText(Path.Combine(Folder, "Apps", file & ".ibbe"), String.Concat("<App>", $"<Name>{name}</Name>",
            $"<TileR>{tileR}</TileR>", "<TileG>100</TileG>", "<TileB>50</TileB>", $"<TileSize>{size}</TileSize>",
            "<TopR>20</TopR>", "<TopG>40</TopG>", "<TopB>60</TopB>",
            $"<CloseButton>{closeButton}</CloseButton>", "<DockButtons>True</DockButtons>", "</App>"))
    End Sub

    ''' <summary>
    ''' Files are listed in the order the file system returns them. The tests compare tiles and
    ''' panels against this order rather than a fixed one.
    ''' </summary>
    Private Function AppFiles() As String()
        Return New DirectoryInfo("Apps").GetFiles("*.ibbe").Select(Function(f) Path.GetFileNameWithoutExtension(f.Name)).ToArray()
    End Function

    ''' <summary>
    ''' Single throws if no tile in the new group, or more than one, has this name.
    ''' </summary>
    Private Function Tile(ByVal name As String) As TileItem
        Return Forms.Form1.newGroup.Items.Single(Function(i) i.Name = name)
    End Function

    <Fact>
    Public Sub AppFilesBecomeTilesInTheNewGroup()
        ' The tile's Name replaces the space in "My Notes" with an underscore, as Tile("My_Notes")
        ' below expects, while its Text keeps the space.
        WriteApp("Notes", "My Notes", "200", "Large")
        WriteApp("Clock", "Clock", "10", "small")
        Directory.CreateDirectory(Path.Combine("Apps", "Notes"))
        ' An icon.png in the app's own folder becomes the tile image at its own 5×7 size. Clock
        ' has no folder, so it gets the app resource image.
        Using icon As New Bitmap(5, 7)
            icon.Save(Path.Combine("Apps", "Notes", "icon.png"), ImageFormat.Png)
        End Using
        Forms.Form1.Show()

        ' The two tiles take consecutive ids in the order the files are read, starting at 22.
        Assert.Equal({22, 23}, Forms.Form1.newGroup.Items.Select(Function(i) i.Id))
        Assert.True(Tile("My_Notes").IsLarge)
        Assert.Equal("My Notes", Tile("My_Notes").Text)
        Assert.Equal(Color.FromArgb(200, 100, 50), Tile("My_Notes").AppearanceItem.Normal.BackColor)
        Assert.Equal(New Size(5, 7), Tile("My_Notes").Elements(0).Image.Size)
        Assert.False(Tile("Clock").IsLarge)
        Assert.Equal(Color.FromArgb(10, 100, 50), Tile("Clock").AppearanceItem.Normal.BackColor)
        Assert.Equal(PRIRIDEX.My.Resources.app.Size, Tile("Clock").Elements(0).Image.Size)
    End Sub

    <Fact>
    Public Sub AppFileWithABadColourAddsNoTile()
        For Each name In {"Alpha", "Beta", "Gamma", "Delta"}
            WriteApp(name, name, "10", "Small")
        Next
        ' "red" is not a number, so this file cannot give a tile colour. The expected tiles are
        ' all the other files in directory order, so the bad file is skipped and later files still
        ' load.
        WriteApp("Bad", "Bad", "red", "Small")
        Forms.Form1.Show()
        Assert.Equal(AppFiles().Where(Function(f) f <> "Bad"), Forms.Form1.newGroup.Items.Select(Function(i) i.Name))
    End Sub

    <Fact>
    Public Sub SelectingAWebAppTileOpensItsWindow()
        ' The index.html written below marks Notes as a web app. The False flag should hide the
        ' close button of its window.
        WriteApp("Notes", "Notes", "10", "Small", closeButton:="False")
        WriteApp("Clock", "Clock", "10", "Small")
        Directory.CreateDirectory(Path.Combine("Apps", "Notes"))
        File.WriteAllText(Path.Combine("Apps", "Notes", "index.html"), "<html></html>")
        Forms.Form1.Show()

        ' ClickTile moves the mouse first. In the tile control stub, that makes ItemAt lay the
        ' tiles out, so the tile's Bounds are set before the click lands on its centre.
        ClickTile(Forms.Form1.TileControl1, Tile("Notes"))
        Dim webApp As PRIRIDEX.WebInterface = OpenForm(Of PRIRIDEX.WebInterface)()
        ' The web window's top panel takes TopR, TopG and TopB from the app file.
        Assert.Equal(Color.FromArgb(20, 40, 60), webApp.Panel1.BackColor)
        Assert.False(webApp.btn_close.Visible)
        Assert.True(webApp.btn_dock.Visible)
        ' Shell resets appSelected to "" before each test, so this value can only come from the
        ' click.
        Assert.Equal("Notes", MySettings.Default.appSelected)
        webApp.Close()

        ClickTile(Forms.Form1.TileControl1, Tile("Clock"))
        ' Clock has no index.html, and the Notes window was closed above, so no web window may be
        ' open.
        Assert.Empty(Application.OpenForms.OfType(Of PRIRIDEX.WebInterface)())
    End Sub

    <Fact>
    Public Sub PhotosShowsThePicturesJpgFirst()
        ' A Pictures folder moved elsewhere, as the user's folder settings may put it.
        Dim pictures As String = Directory.CreateDirectory(Path.Combine(Folder, "My Photos")).FullName
        ' Shell's Dispose clears this variable again.
        Environment.SetEnvironmentVariable("XDG_PICTURES_DIR", pictures)
        Using picture As New Bitmap(4, 4)
            picture.Save(Path.Combine(pictures, "a.png"), ImageFormat.Png)
            picture.Save(Path.Combine(pictures, "b.jpg"), ImageFormat.Jpeg)
        End Using
        Forms.Form1.Show()
        ClickTile(Forms.Form1.TileControl1, Forms.Form1.tile_photos)

        Dim shown As PRIRIDEX.photos = OpenForm(Of PRIRIDEX.photos)()
        Dim boxes = shown.FlowL.Controls.OfType(Of PictureBox)().ToList()
        ' b.jpg is listed before a.png even though it was written second.
        Assert.Equal({".jpg", ".png"}, boxes.Select(Function(b) Path.GetExtension(b.ImageLocation)))
        ' Polls for up to ten seconds, pumping messages, until every box shows its 4×4 picture.
        Assert.True(Eventually(Function() boxes.All(Function(b) b.Image IsNot Nothing AndAlso b.Image.Size = New Size(4, 4))))
        ' Clicking PictureBox2 should close and dispose the photos window.
        Raise(shown.PictureBox2, "OnClick", EventArgs.Empty)
        Assert.True(shown.IsDisposed)
    End Sub

    <Fact>
    Public Sub StoreTileOpensThePanelOfApps()
        WriteApp("Notes", "My Notes", "200", "Small")
        WriteApp("Clock", "Clock", "10", "Small")
        Forms.Form1.Show()
        ClickTile(Forms.Form1.TileControl1, Forms.Form1.tile_store)

        Dim apps As PRIRIDEX.files = OpenForm(Of PRIRIDEX.files)()
        ' Panel1 is left out, so only the per-app panels remain.
        Dim panels = apps.Controls.OfType(Of Panel)().Where(Function(p) p IsNot apps.Panel1).ToList()
        ' The Notes file names its app "My Notes", which is the label and panel name it should
        ' get.
        Dim names As String() = AppFiles().Select(Function(f) If(f = "Notes", "My Notes", f)).ToArray()
        ' Each panel is named after its app plus its top offset, and the panels are stacked 128
        ' pixels apart from 0.
        Assert.Equal({names(0) & "0", names(1) & "128"}, panels.Select(Function(p) p.Name))
        Assert.Equal({0, 128}, panels.Select(Function(p) p.Top))
        Assert.Equal(names, panels.Select(Function(p) p.Controls(0).Text))
        Assert.Equal(Color.FromArgb(200, 100, 50), panels.Single(Function(p) p.Controls(0).Text = "My Notes").BackColor)
    End Sub

    <Fact>
    Public Sub SportsTileOpensGoalCom()
        Forms.Form1.Show()
        ' Mono's WebBrowser has no engine: the one trace Navigate leaves is the document-ready flag
        ' it clears, which a window that navigates nowhere keeps.
        Dim ready As FieldInfo = GetType(WebBrowserBase).GetField("documentReady", BindingFlags.Instance Or BindingFlags.NonPublic)
        ' The flag is set to True before the click, so finding it False afterwards can only mean
        ' Navigate ran.
        ready.SetValue(Forms.WebInterface.WebBrowser1, True)
        ClickTile(Forms.Form1.TileControl1, Forms.Form1.tile_sports)
        ' Form1.where records the site the sports tile chose.
        Assert.Equal("goal.com", Forms.Form1.where)
        Assert.True(Forms.WebInterface.Visible)
        Assert.False(CBool(ready.GetValue(Forms.WebInterface.WebBrowser1)))
    End Sub
End Class
