Imports System.Diagnostics
Imports System.Xml.Linq
Imports PRIRIDEX.My

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The tests run one at a time, as the assembly attribute above requires. They share the working
''' folder's tileLayout.zenvetia file, MySettings.Default and the default form instances in Forms,
''' and each test changes some of them.
''' </summary>
Public Class StartScreenTests
    Inherits Shell

    <Fact>
    Public Sub FirstStartWritesTheLayoutFile()
        ' Runs the built program under mono with both HOME and the working directory set to
        ' Folder, so the layout file is expected in Folder. Standard error is redirected so that a
        ' crash can be reported.
        Dim start As New ProcessStartInfo("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "PRIRIDEX.exe") & """") With {
            .UseShellExecute = False, .WorkingDirectory = Folder, .RedirectStandardError = True}
        start.EnvironmentVariables("HOME") = Folder
        Using program As Process = Process.Start(start)
            Dim layout As String = Path.Combine(Folder, "tileLayout.zenvetia")
            Dim waited As Stopwatch = Stopwatch.StartNew()
            ' Checks every 200 ms until the file appears, the process exits or 60 seconds pass,
            ' which is at most about 300 checks.
            While Not File.Exists(layout) AndAlso Not program.HasExited AndAlso waited.Elapsed.TotalSeconds < 60
                Threading.Thread.Sleep(200)
            End While
            ' If the program exited before writing the file, its standard error output becomes the
            ' failure message.
            Assert.False(program.HasExited, If(program.HasExited, program.StandardError.ReadToEnd(), ""))
            program.Kill()
            Assert.True(File.Exists(layout))
        End Using
    End Sub

    <Fact>
    Public Sub LayoutSavedByTheBackArrowIsRestoredOnTheNextStart()
        Forms.Form1.Show()
        ' A click on PictureBox1, the back arrow in the test name, saves the layout and brings the
        ' times setting to 1.
        Raise(Forms.Form1.PictureBox1, "OnClick", EventArgs.Empty)
        Assert.Equal(1, MySettings.Default.times)

        ' Edits the saved XML to stand for a changed layout: tile_music is moved to the front of
        ' group_web and made small.
        Dim layout As XDocument = XDocument.Load("tileLayout.zenvetia")
        Dim web As XElement = layout.Root.Elements("Group").Single(Function(g) g.Attribute("Name").Value = "group_web")
        Dim music As XElement = layout.Descendants("Item").Single(Function(i) i.Attribute("Name").Value = "tile_music")
        Assert.Equal("true", music.Attribute("IsLarge").Value)
        music.Remove()
        ' XAttribute writes the Boolean as the lowercase text "false".
        music.SetAttributeValue("IsLarge", False)
        web.AddFirst(music)
        layout.Save("tileLayout.zenvetia")

        ' Showing the form again has to apply the edited file. tile_music is then first in
        ' group_web, not large, and gone from group_basic, and times rises to 2.
        Forms.Form1.Show()
        Assert.Same(Forms.Form1.tile_music, Forms.Form1.group_web.Items(0))
        Assert.False(Forms.Form1.tile_music.IsLarge)
        Assert.DoesNotContain(Forms.Form1.tile_music, Forms.Form1.group_basic.Items)
        Assert.Equal(2, MySettings.Default.times)
    End Sub

    <Fact>
    Public Sub BrokenOrMissingLayoutKeepsTheDesignerLayout()
        ' An empty file is not valid XML, so even with times at 1 the form keeps the designer
        ' order, with tile_music last in group_basic.
        File.WriteAllText("tileLayout.zenvetia", "")
        MySettings.Default.times = 1
        Forms.Form1.Show()
        Assert.Same(Forms.Form1.tile_music, Forms.Form1.group_basic.Items.Last())

        File.Delete("tileLayout.zenvetia")
        ' With no file present, the back arrow writes no file and resets times to 0.
        Raise(Forms.Form1.PictureBox1, "OnClick", EventArgs.Empty)
        Assert.False(File.Exists("tileLayout.zenvetia"))
        Assert.Equal(0, MySettings.Default.times)
    End Sub

    <Fact>
    Public Sub BuiltInTilesOpenTheirWindows()
        Dim start As PRIRIDEX.Form1 = Forms.Form1
        start.Show()
        Assert.Equal(Environment.MachineName, start.tile_me.Text)

        ClickTile(start.TileControl1, start.tile_twitter)
        Dim twitter As PRIRIDEX.WebInterface = OpenForm(Of PRIRIDEX.WebInterface)()
        Assert.Equal("twitter", twitter.Text)
        Assert.Equal(Color.FromArgb(255, 255, 255).ToArgb(), twitter.Panel1.BackColor.ToArgb())

        ClickTile(start.TileControl1, start.tile_music)
        Dim music As PRIRIDEX.Music = OpenForm(Of PRIRIDEX.Music)()
        ' Colours are compared through ToArgb because Color equality also compares names and
        ' known-colour state.
        Raise(music.Tab_Radio, "OnMouseEnter", EventArgs.Empty)
        Assert.Equal(Color.FromArgb(57, 57, 57).ToArgb(), music.Tab_Radio.BackColor.ToArgb())
        Raise(music.Tab_Radio, "OnMouseLeave", EventArgs.Empty)
        Assert.Equal(Color.FromArgb(33, 33, 33).ToArgb(), music.Tab_Radio.BackColor.ToArgb())

        ClickTile(start.TileControl1, start.tile_desktop)
        Assert.True(Eventually(Function() start.WindowState = FormWindowState.Minimized))
    End Sub

    <Fact>
    Public Sub SplashGivesWayToTheCharmBar()
        Forms.Form1.Show()
        Dim splash As PRIRIDEX.loadScreen = Forms.loadScreen
        Assert.True(splash.Visible)
        ' One tick of the splash timer disposes the splash, and the charm bar is then visible.
        Raise(splash.Timer1, "OnTick", EventArgs.Empty)
        Assert.True(splash.IsDisposed)

        Dim bar As PRIRIDEX.charmbar = Forms.charmbar
        Assert.True(bar.Visible)
        Dim screen As Rectangle = Windows.Forms.Screen.PrimaryScreen.Bounds
        ' The bar is 86 px wide at the right edge and as tall as the screen. On a 1920x1080 screen
        ' that gives (1834, 0, 86, 1080).
        Assert.Equal(New Rectangle(screen.Width - 86, 0, 86, screen.Height), bar.Bounds)

        Forms.Form1.WindowState = FormWindowState.Minimized
        Assert.True(Eventually(Function() Forms.Form1.WindowState = FormWindowState.Minimized))
        Raise(bar.charm_start, "OnClick", EventArgs.Empty)
        ' Mono reads a maximized window back as Normal, so its size shows that it is maximized.
        Assert.True(Eventually(Function() Forms.Form1.WindowState <> FormWindowState.Minimized AndAlso Forms.Form1.Bounds = screen))

        ' The pointer leaves the bar, then comes back to a hot corner before the bar has faded out.
        Cursor.Position = New Point(0, screen.Height \ 2)
        ' Each knowMouse tick reads Cursor.Position. The first tick sees the pointer at the middle
        ' of the left edge, the second at the top-right pixel (Width - 1, 0).
        Raise(bar.knowMouse, "OnTick", EventArgs.Empty)
        Cursor.Position = New Point(screen.Width - 1, 0)
        Raise(bar.knowMouse, "OnTick", EventArgs.Empty)
        ' Coming back to the corner stops hidetimer and returns the bar to full opacity, with
        ' Timer1 stopped.
        Assert.False(bar.hidetimer.Enabled)
        Assert.True(Eventually(Function() bar.Opacity = 1 AndAlso Not bar.Timer1.Enabled))
    End Sub
End Class
