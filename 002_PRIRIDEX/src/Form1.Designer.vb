<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim TileItemElement1 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement11 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement14 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement2 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement3 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement7 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement6 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement9 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement8 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement12 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement13 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement4 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement5 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement15 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement16 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement17 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement18 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement19 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement20 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement21 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemFrame1 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        Dim TileItemElement10 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemFrame2 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Start = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.Altf4ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CtrlToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TileControl1 = New DevExpress.XtraEditors.TileControl()
        Me.group_basic = New DevExpress.XtraEditors.TileGroup()
        Me.tile_dropbox = New DevExpress.XtraEditors.TileItem()
        Me.tile_maps = New DevExpress.XtraEditors.TileItem()
        Me.tile_photos = New DevExpress.XtraEditors.TileItem()
        Me.tile_skydrive = New DevExpress.XtraEditors.TileItem()
        Me.tile_desktop = New DevExpress.XtraEditors.TileItem()
        Me.tile_store = New DevExpress.XtraEditors.TileItem()
        Me.tile_messaging = New DevExpress.XtraEditors.TileItem()
        Me.tile_video = New DevExpress.XtraEditors.TileItem()
        Me.tile_sports = New DevExpress.XtraEditors.TileItem()
        Me.tile_calendar = New DevExpress.XtraEditors.TileItem()
        Me.tile_me = New DevExpress.XtraEditors.TileItem()
        Me.tile_goog = New DevExpress.XtraEditors.TileItem()
        Me.TileItem1 = New DevExpress.XtraEditors.TileItem()
        Me.tile_music = New DevExpress.XtraEditors.TileItem()
        Me.group_web = New DevExpress.XtraEditors.TileGroup()
        Me.tile_facebook = New DevExpress.XtraEditors.TileItem()
        Me.tile_twitter = New DevExpress.XtraEditors.TileItem()
        Me.tile_deviant = New DevExpress.XtraEditors.TileItem()
        Me.tile_nasdaq = New DevExpress.XtraEditors.TileItem()
        Me.tile_gag = New DevExpress.XtraEditors.TileItem()
        Me.newGroup = New DevExpress.XtraEditors.TileGroup()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Start
        '
        Me.Start.AutoSize = True
        Me.Start.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(139, Byte), Integer))
        Me.Start.Font = New System.Drawing.Font("Segoe UI Light", 40.0!)
        Me.Start.ForeColor = System.Drawing.Color.White
        Me.Start.Location = New System.Drawing.Point(104, 41)
        Me.Start.Name = "Start"
        Me.Start.Size = New System.Drawing.Size(136, 72)
        Me.Start.TabIndex = 1
        Me.Start.Text = "Start"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Altf4ToolStripMenuItem, Me.CtrlToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(909, 24)
        Me.MenuStrip1.TabIndex = 3
        Me.MenuStrip1.Text = "MenuStrip1"
        Me.MenuStrip1.Visible = False
        '
        'Altf4ToolStripMenuItem
        '
        Me.Altf4ToolStripMenuItem.Name = "Altf4ToolStripMenuItem"
        Me.Altf4ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F4), System.Windows.Forms.Keys)
        Me.Altf4ToolStripMenuItem.Size = New System.Drawing.Size(50, 20)
        Me.Altf4ToolStripMenuItem.Text = "alt+f4"
        '
        'CtrlToolStripMenuItem
        '
        Me.CtrlToolStripMenuItem.Name = "CtrlToolStripMenuItem"
        Me.CtrlToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.L), System.Windows.Forms.Keys)
        Me.CtrlToolStripMenuItem.Size = New System.Drawing.Size(47, 20)
        Me.CtrlToolStripMenuItem.Text = "ctrl+l"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(139, Byte), Integer))
        Me.PictureBox1.Image = Global.PRIRIDEX.My.Resources.Resources.left_arrow_64
        Me.PictureBox1.Location = New System.Drawing.Point(46, 59)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(44, 44)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        '
        'TileControl1
        '
        Me.TileControl1.AllowSelectedItem = True
        Me.TileControl1.BackgroundImage = Global.PRIRIDEX.My.Resources.Resources.windows8_metro_blue
        Me.TileControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TileControl1.Groups.Add(Me.group_basic)
        Me.TileControl1.Groups.Add(Me.group_web)
        Me.TileControl1.Groups.Add(Me.newGroup)
        Me.TileControl1.Location = New System.Drawing.Point(0, 0)
        Me.TileControl1.MaxId = 26
        Me.TileControl1.Name = "TileControl1"
        Me.TileControl1.Padding = New System.Windows.Forms.Padding(18, 120, 18, 18)
        Me.TileControl1.SelectedItem = Me.tile_photos
        Me.TileControl1.Size = New System.Drawing.Size(909, 493)
        Me.TileControl1.TabIndex = 0
        Me.TileControl1.Text = "TileControl1"
        '
        'group_basic
        '
        Me.group_basic.Items.Add(Me.tile_dropbox)
        Me.group_basic.Items.Add(Me.tile_maps)
        Me.group_basic.Items.Add(Me.tile_photos)
        Me.group_basic.Items.Add(Me.tile_skydrive)
        Me.group_basic.Items.Add(Me.tile_desktop)
        Me.group_basic.Items.Add(Me.tile_store)
        Me.group_basic.Items.Add(Me.tile_messaging)
        Me.group_basic.Items.Add(Me.tile_video)
        Me.group_basic.Items.Add(Me.tile_sports)
        Me.group_basic.Items.Add(Me.tile_calendar)
        Me.group_basic.Items.Add(Me.tile_me)
        Me.group_basic.Items.Add(Me.tile_goog)
        Me.group_basic.Items.Add(Me.TileItem1)
        Me.group_basic.Items.Add(Me.tile_music)
        Me.group_basic.Name = "group_basic"
        Me.group_basic.Text = Nothing
        '
        'tile_dropbox
        '
        Me.tile_dropbox.BackgroundImage = Global.PRIRIDEX.My.Resources.Resources.dropbox
        TileItemElement1.Text = ""
        Me.tile_dropbox.Elements.Add(TileItemElement1)
        Me.tile_dropbox.Id = 1
        Me.tile_dropbox.Name = "tile_dropbox"
        '
        'tile_maps
        '
        Me.tile_maps.BackgroundImage = Global.PRIRIDEX.My.Resources.Resources.maps
        TileItemElement11.Text = ""
        Me.tile_maps.Elements.Add(TileItemElement11)
        Me.tile_maps.Id = 3
        Me.tile_maps.Name = "tile_maps"
        '
        'tile_photos
        '
        Me.tile_photos.BackgroundImage = Global.PRIRIDEX.My.Resources.Resources.photos
        TileItemElement14.Text = ""
        Me.tile_photos.Elements.Add(TileItemElement14)
        Me.tile_photos.Id = 4
        Me.tile_photos.Name = "tile_photos"
        '
        'tile_skydrive
        '
        Me.tile_skydrive.BackgroundImage = Global.PRIRIDEX.My.Resources.Resources.skydrive
        TileItemElement2.Text = ""
        Me.tile_skydrive.Elements.Add(TileItemElement2)
        Me.tile_skydrive.Id = 5
        Me.tile_skydrive.Name = "tile_skydrive"
        '
        'tile_desktop
        '
        Me.tile_desktop.BackgroundImage = Global.PRIRIDEX.My.Resources.Resources.desktop
        TileItemElement3.Text = ""
        Me.tile_desktop.Elements.Add(TileItemElement3)
        Me.tile_desktop.FrameAnimationInterval = 6000
        TileItemFrame1.BackgroundImage = Global.PRIRIDEX.My.Resources.Resources.desktop
        TileItemElement7.Text = ""
        TileItemFrame1.Elements.Add(TileItemElement7)
        TileItemFrame2.BackgroundImage = Global.PRIRIDEX.My.Resources.Resources.desktop1
        TileItemElement10.Text = ""
        TileItemFrame2.Elements.Add(TileItemElement10)
        Me.tile_desktop.Frames.Add(TileItemFrame1)
        Me.tile_desktop.Frames.Add(TileItemFrame2)
        Me.tile_desktop.Id = 6
        Me.tile_desktop.IsLarge = True
        Me.tile_desktop.Name = "tile_desktop"
        '
        'tile_store
        '
        Me.tile_store.BackgroundImage = Global.PRIRIDEX.My.Resources.Resources.store
        TileItemElement6.Text = ""
        Me.tile_store.Elements.Add(TileItemElement6)
        Me.tile_store.Id = 8
        Me.tile_store.IsLarge = True
        Me.tile_store.Name = "tile_store"
        '
        'tile_messaging
        '
        Me.tile_messaging.BackgroundImage = Global.PRIRIDEX.My.Resources.Resources.messaging
        TileItemElement9.Text = ""
        Me.tile_messaging.Elements.Add(TileItemElement9)
        Me.tile_messaging.Id = 9
        Me.tile_messaging.IsLarge = True
        Me.tile_messaging.Name = "tile_messaging"
        '
        'tile_video
        '
        Me.tile_video.BackgroundImage = Global.PRIRIDEX.My.Resources.Resources.video
        TileItemElement4.Text = ""
        Me.tile_video.Elements.Add(TileItemElement4)
        Me.tile_video.Id = 10
        Me.tile_video.Name = "tile_video"
        '
        'tile_sports
        '
        Me.tile_sports.BackgroundImage = Global.PRIRIDEX.My.Resources.Resources.sports
        TileItemElement5.Text = ""
        Me.tile_sports.Elements.Add(TileItemElement5)
        Me.tile_sports.Id = 11
        Me.tile_sports.Name = "tile_sports"
        '
        'tile_calendar
        '
        Me.tile_calendar.BackgroundImage = Global.PRIRIDEX.My.Resources.Resources.calendar
        TileItemElement8.Text = ""
        TileItemElement8.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.tile_calendar.Elements.Add(TileItemElement8)
        Me.tile_calendar.Id = 12
        Me.tile_calendar.Name = "tile_calendar"
        '
        'tile_me
        '
        Me.tile_me.BackgroundImage = Global.PRIRIDEX.My.Resources.Resources.red_small
        TileItemElement12.Text = "Dordatro"
        TileItemElement12.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.tile_me.Elements.Add(TileItemElement12)
        Me.tile_me.Id = 19
        Me.tile_me.Name = "tile_me"
        '
        'tile_goog
        '
        Me.tile_goog.BackgroundImage = Global.PRIRIDEX.My.Resources.Resources.google
        TileItemElement13.Text = ""
        Me.tile_goog.Elements.Add(TileItemElement13)
        Me.tile_goog.Id = 18
        Me.tile_goog.IsLarge = True
        Me.tile_goog.Name = "tile_goog"
        '
        'TileItem1
        '
        Me.TileItem1.BackgroundImage = Global.PRIRIDEX.My.Resources.Resources.green_small
        TileItemElement15.Image = Global.PRIRIDEX.My.Resources.Resources.settingswhite
        TileItemElement15.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement15.Text = "Settings"
        TileItemElement15.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.TileItem1.Elements.Add(TileItemElement15)
        Me.TileItem1.Id = 21
        Me.TileItem1.Name = "TileItem1"
        '
        'tile_music
        '
        Me.tile_music.BackgroundImage = Global.PRIRIDEX.My.Resources.Resources.music
        TileItemElement16.Text = ""
        TileItemElement16.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomRight
        Me.tile_music.Elements.Add(TileItemElement16)
        Me.tile_music.Id = 23
        Me.tile_music.IsLarge = True
        Me.tile_music.Name = "tile_music"
        '
        'group_web
        '
        Me.group_web.Items.Add(Me.tile_facebook)
        Me.group_web.Items.Add(Me.tile_twitter)
        Me.group_web.Items.Add(Me.tile_deviant)
        Me.group_web.Items.Add(Me.tile_nasdaq)
        Me.group_web.Items.Add(Me.tile_gag)
        Me.group_web.Name = "group_web"
        Me.group_web.Text = Nothing
        '
        'tile_facebook
        '
        Me.tile_facebook.BackgroundImage = Global.PRIRIDEX.My.Resources.Resources.blue_small
        TileItemElement17.Image = Global.PRIRIDEX.My.Resources.Resources.facebook_64_white
        TileItemElement17.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement17.Text = ""
        Me.tile_facebook.Elements.Add(TileItemElement17)
        Me.tile_facebook.Id = 13
        Me.tile_facebook.Name = "tile_facebook"
        '
        'tile_twitter
        '
        Me.tile_twitter.BackgroundImage = Global.PRIRIDEX.My.Resources.Resources.twitter
        TileItemElement18.Text = ""
        Me.tile_twitter.Elements.Add(TileItemElement18)
        Me.tile_twitter.Id = 14
        Me.tile_twitter.Name = "tile_twitter"
        '
        'tile_deviant
        '
        Me.tile_deviant.BackgroundImage = Global.PRIRIDEX.My.Resources.Resources.deviantArt
        TileItemElement19.Text = "Deviant Art"
        Me.tile_deviant.Elements.Add(TileItemElement19)
        Me.tile_deviant.Id = 15
        Me.tile_deviant.IsLarge = True
        Me.tile_deviant.Name = "tile_deviant"
        '
        'tile_nasdaq
        '
        Me.tile_nasdaq.AppearanceItem.Hovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.tile_nasdaq.AppearanceItem.Hovered.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.tile_nasdaq.AppearanceItem.Hovered.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.tile_nasdaq.AppearanceItem.Hovered.Options.UseBackColor = True
        Me.tile_nasdaq.AppearanceItem.Hovered.Options.UseBorderColor = True
        Me.tile_nasdaq.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.tile_nasdaq.AppearanceItem.Normal.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.tile_nasdaq.AppearanceItem.Normal.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.tile_nasdaq.AppearanceItem.Normal.Options.UseBackColor = True
        Me.tile_nasdaq.AppearanceItem.Normal.Options.UseBorderColor = True
        Me.tile_nasdaq.AppearanceItem.Selected.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.tile_nasdaq.AppearanceItem.Selected.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.tile_nasdaq.AppearanceItem.Selected.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.tile_nasdaq.AppearanceItem.Selected.Options.UseBackColor = True
        Me.tile_nasdaq.AppearanceItem.Selected.Options.UseBorderColor = True
        TileItemElement20.Image = Global.PRIRIDEX.My.Resources.Resources.nasdaq
        TileItemElement20.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement20.ImageScaleMode = DevExpress.XtraEditors.TileItemImageScaleMode.Squeeze
        TileItemElement20.Text = ""
        Me.tile_nasdaq.Elements.Add(TileItemElement20)
        Me.tile_nasdaq.Id = 17
        Me.tile_nasdaq.Name = "tile_nasdaq"
        '
        'tile_gag
        '
        Me.tile_gag.BackgroundImage = Global.PRIRIDEX.My.Resources.Resources._9GAG
        TileItemElement21.Text = ""
        Me.tile_gag.Elements.Add(TileItemElement21)
        Me.tile_gag.Id = 20
        Me.tile_gag.Name = "tile_gag"
        '
        'newGroup
        '
        Me.newGroup.Name = "newGroup"
        Me.newGroup.Text = Nothing
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(909, 493)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Start)
        Me.Controls.Add(Me.TileControl1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.ShowInTaskbar = False
        Me.Text = "Form1"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TileControl1 As DevExpress.XtraEditors.TileControl
    Friend WithEvents group_basic As DevExpress.XtraEditors.TileGroup
    Friend WithEvents tile_dropbox As DevExpress.XtraEditors.TileItem
    Friend WithEvents tile_maps As DevExpress.XtraEditors.TileItem
    Friend WithEvents tile_photos As DevExpress.XtraEditors.TileItem
    Friend WithEvents tile_skydrive As DevExpress.XtraEditors.TileItem
    Friend WithEvents tile_desktop As DevExpress.XtraEditors.TileItem
    Friend WithEvents tile_store As DevExpress.XtraEditors.TileItem
    Friend WithEvents tile_messaging As DevExpress.XtraEditors.TileItem
    Friend WithEvents tile_video As DevExpress.XtraEditors.TileItem
    Friend WithEvents tile_sports As DevExpress.XtraEditors.TileItem
    Friend WithEvents tile_calendar As DevExpress.XtraEditors.TileItem
    Friend WithEvents group_web As DevExpress.XtraEditors.TileGroup
    Friend WithEvents tile_facebook As DevExpress.XtraEditors.TileItem
    Friend WithEvents tile_twitter As DevExpress.XtraEditors.TileItem
    Friend WithEvents tile_deviant As DevExpress.XtraEditors.TileItem
    Friend WithEvents tile_nasdaq As DevExpress.XtraEditors.TileItem
    Friend WithEvents Start As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents tile_goog As DevExpress.XtraEditors.TileItem
    Friend WithEvents tile_me As DevExpress.XtraEditors.TileItem
    Friend WithEvents tile_gag As DevExpress.XtraEditors.TileItem
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents Altf4ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CtrlToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TileItem1 As DevExpress.XtraEditors.TileItem
    Friend WithEvents newGroup As DevExpress.XtraEditors.TileGroup
    Friend WithEvents tile_music As DevExpress.XtraEditors.TileItem

End Class
