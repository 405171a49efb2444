<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Music
    Inherits System.Windows.Forms.Form

    'Form esbrina les dispose substituïdes per a netejar la llista de components.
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

    'Requerit pel Disseny de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el següent procediment és necessari per a Windows Forms Designer
    'Es pot modificar mitjançant Windows Forms Designer.  
    'No el modifiqui amb l'editor de codi.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.OptionsPanel = New System.Windows.Forms.Panel()
        Me.Tab_NowPlaying = New System.Windows.Forms.Panel()
        Me.lbl_nowPlaying = New System.Windows.Forms.Label()
        Me.img_nowPlaying = New System.Windows.Forms.PictureBox()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Tab_explore = New System.Windows.Forms.Panel()
        Me.lbl_explore = New System.Windows.Forms.Label()
        Me.img_explore = New System.Windows.Forms.PictureBox()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Tab_Radio = New System.Windows.Forms.Panel()
        Me.lbl_radio = New System.Windows.Forms.Label()
        Me.img_radio = New System.Windows.Forms.PictureBox()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Tab_Collection = New System.Windows.Forms.Panel()
        Me.lbl_collection = New System.Windows.Forms.Label()
        Me.img_collection = New System.Windows.Forms.PictureBox()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.searchPanel = New System.Windows.Forms.Panel()
        Me.searchBar = New System.Windows.Forms.TextBox()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.btn_search = New System.Windows.Forms.PictureBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.OptionsPanel.SuspendLayout()
        Me.Tab_NowPlaying.SuspendLayout()
        CType(Me.img_nowPlaying, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel12.SuspendLayout()
        Me.Tab_explore.SuspendLayout()
        CType(Me.img_explore, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Radio.SuspendLayout()
        CType(Me.img_radio, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Collection.SuspendLayout()
        CType(Me.img_collection, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.searchPanel.SuspendLayout()
        CType(Me.btn_search, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OptionsPanel
        '
        Me.OptionsPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.OptionsPanel.Controls.Add(Me.Tab_NowPlaying)
        Me.OptionsPanel.Controls.Add(Me.Panel15)
        Me.OptionsPanel.Controls.Add(Me.Panel12)
        Me.OptionsPanel.Controls.Add(Me.Panel8)
        Me.OptionsPanel.Controls.Add(Me.Tab_explore)
        Me.OptionsPanel.Controls.Add(Me.Tab_Radio)
        Me.OptionsPanel.Controls.Add(Me.Tab_Collection)
        Me.OptionsPanel.Controls.Add(Me.Panel1)
        Me.OptionsPanel.Dock = System.Windows.Forms.DockStyle.Left
        Me.OptionsPanel.Location = New System.Drawing.Point(0, 0)
        Me.OptionsPanel.Name = "OptionsPanel"
        Me.OptionsPanel.Size = New System.Drawing.Size(224, 476)
        Me.OptionsPanel.TabIndex = 0
        '
        'Tab_NowPlaying
        '
        Me.Tab_NowPlaying.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.Tab_NowPlaying.Controls.Add(Me.lbl_nowPlaying)
        Me.Tab_NowPlaying.Controls.Add(Me.img_nowPlaying)
        Me.Tab_NowPlaying.Controls.Add(Me.Panel17)
        Me.Tab_NowPlaying.Dock = System.Windows.Forms.DockStyle.Top
        Me.Tab_NowPlaying.Location = New System.Drawing.Point(0, 324)
        Me.Tab_NowPlaying.Name = "Tab_NowPlaying"
        Me.Tab_NowPlaying.Size = New System.Drawing.Size(224, 40)
        Me.Tab_NowPlaying.TabIndex = 6
        '
        'lbl_nowPlaying
        '
        Me.lbl_nowPlaying.AutoSize = True
        Me.lbl_nowPlaying.Font = New System.Drawing.Font("Segoe UI Light", 14.0!)
        Me.lbl_nowPlaying.ForeColor = System.Drawing.Color.White
        Me.lbl_nowPlaying.Location = New System.Drawing.Point(75, 7)
        Me.lbl_nowPlaying.Name = "lbl_nowPlaying"
        Me.lbl_nowPlaying.Size = New System.Drawing.Size(111, 25)
        Me.lbl_nowPlaying.TabIndex = 3
        Me.lbl_nowPlaying.Text = "Now Playing"
        '
        'img_nowPlaying
        '
        Me.img_nowPlaying.Dock = System.Windows.Forms.DockStyle.Left
        Me.img_nowPlaying.Image = Global.PRIRIDEX.My.Resources.Resources.Media_Play
        Me.img_nowPlaying.Location = New System.Drawing.Point(30, 0)
        Me.img_nowPlaying.Name = "img_nowPlaying"
        Me.img_nowPlaying.Size = New System.Drawing.Size(32, 40)
        Me.img_nowPlaying.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.img_nowPlaying.TabIndex = 4
        Me.img_nowPlaying.TabStop = False
        '
        'Panel17
        '
        Me.Panel17.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel17.Location = New System.Drawing.Point(0, 0)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(30, 40)
        Me.Panel17.TabIndex = 2
        '
        'Panel15
        '
        Me.Panel15.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel15.Location = New System.Drawing.Point(0, 309)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(224, 15)
        Me.Panel15.TabIndex = 5
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.Panel12.Controls.Add(Me.Panel14)
        Me.Panel12.Controls.Add(Me.Panel13)
        Me.Panel12.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel12.Location = New System.Drawing.Point(0, 308)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(224, 1)
        Me.Panel12.TabIndex = 2
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.Panel14.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel14.Location = New System.Drawing.Point(194, 0)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(30, 1)
        Me.Panel14.TabIndex = 3
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.Panel13.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel13.Location = New System.Drawing.Point(0, 0)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(30, 1)
        Me.Panel13.TabIndex = 2
        '
        'Panel8
        '
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel8.Location = New System.Drawing.Point(0, 293)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(224, 15)
        Me.Panel8.TabIndex = 2
        '
        'Tab_explore
        '
        Me.Tab_explore.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.Tab_explore.Controls.Add(Me.lbl_explore)
        Me.Tab_explore.Controls.Add(Me.img_explore)
        Me.Tab_explore.Controls.Add(Me.Panel11)
        Me.Tab_explore.Dock = System.Windows.Forms.DockStyle.Top
        Me.Tab_explore.Location = New System.Drawing.Point(0, 253)
        Me.Tab_explore.Name = "Tab_explore"
        Me.Tab_explore.Size = New System.Drawing.Size(224, 40)
        Me.Tab_explore.TabIndex = 4
        '
        'lbl_explore
        '
        Me.lbl_explore.AutoSize = True
        Me.lbl_explore.Font = New System.Drawing.Font("Segoe UI Light", 14.0!)
        Me.lbl_explore.ForeColor = System.Drawing.Color.White
        Me.lbl_explore.Location = New System.Drawing.Point(75, 7)
        Me.lbl_explore.Name = "lbl_explore"
        Me.lbl_explore.Size = New System.Drawing.Size(72, 25)
        Me.lbl_explore.TabIndex = 5
        Me.lbl_explore.Text = "Explore"
        '
        'img_explore
        '
        Me.img_explore.Dock = System.Windows.Forms.DockStyle.Left
        Me.img_explore.Image = Global.PRIRIDEX.My.Resources.Resources.Search_icon_16
        Me.img_explore.Location = New System.Drawing.Point(30, 0)
        Me.img_explore.Name = "img_explore"
        Me.img_explore.Size = New System.Drawing.Size(32, 40)
        Me.img_explore.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.img_explore.TabIndex = 3
        Me.img_explore.TabStop = False
        '
        'Panel11
        '
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel11.Location = New System.Drawing.Point(0, 0)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(30, 40)
        Me.Panel11.TabIndex = 2
        '
        'Tab_Radio
        '
        Me.Tab_Radio.BackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.Tab_Radio.Controls.Add(Me.lbl_radio)
        Me.Tab_Radio.Controls.Add(Me.img_radio)
        Me.Tab_Radio.Controls.Add(Me.Panel10)
        Me.Tab_Radio.Dock = System.Windows.Forms.DockStyle.Top
        Me.Tab_Radio.Location = New System.Drawing.Point(0, 213)
        Me.Tab_Radio.Name = "Tab_Radio"
        Me.Tab_Radio.Size = New System.Drawing.Size(224, 40)
        Me.Tab_Radio.TabIndex = 3
        '
        'lbl_radio
        '
        Me.lbl_radio.AutoSize = True
        Me.lbl_radio.Font = New System.Drawing.Font("Segoe UI Light", 14.0!)
        Me.lbl_radio.ForeColor = System.Drawing.Color.White
        Me.lbl_radio.Location = New System.Drawing.Point(75, 7)
        Me.lbl_radio.Name = "lbl_radio"
        Me.lbl_radio.Size = New System.Drawing.Size(58, 25)
        Me.lbl_radio.TabIndex = 4
        Me.lbl_radio.Text = "Radio"
        '
        'img_radio
        '
        Me.img_radio.Dock = System.Windows.Forms.DockStyle.Left
        Me.img_radio.Image = Global.PRIRIDEX.My.Resources.Resources.radioIcon_32
        Me.img_radio.Location = New System.Drawing.Point(30, 0)
        Me.img_radio.Name = "img_radio"
        Me.img_radio.Size = New System.Drawing.Size(32, 40)
        Me.img_radio.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.img_radio.TabIndex = 3
        Me.img_radio.TabStop = False
        '
        'Panel10
        '
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel10.Location = New System.Drawing.Point(0, 0)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(30, 40)
        Me.Panel10.TabIndex = 2
        '
        'Tab_Collection
        '
        Me.Tab_Collection.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.Tab_Collection.Controls.Add(Me.lbl_collection)
        Me.Tab_Collection.Controls.Add(Me.img_collection)
        Me.Tab_Collection.Controls.Add(Me.Panel9)
        Me.Tab_Collection.Dock = System.Windows.Forms.DockStyle.Top
        Me.Tab_Collection.Location = New System.Drawing.Point(0, 173)
        Me.Tab_Collection.Name = "Tab_Collection"
        Me.Tab_Collection.Size = New System.Drawing.Size(224, 40)
        Me.Tab_Collection.TabIndex = 2
        '
        'lbl_collection
        '
        Me.lbl_collection.AutoSize = True
        Me.lbl_collection.Font = New System.Drawing.Font("Segoe UI Light", 14.0!)
        Me.lbl_collection.ForeColor = System.Drawing.Color.White
        Me.lbl_collection.Location = New System.Drawing.Point(75, 7)
        Me.lbl_collection.Name = "lbl_collection"
        Me.lbl_collection.Size = New System.Drawing.Size(92, 25)
        Me.lbl_collection.TabIndex = 2
        Me.lbl_collection.Text = "Collection"
        '
        'img_collection
        '
        Me.img_collection.Dock = System.Windows.Forms.DockStyle.Left
        Me.img_collection.Image = Global.PRIRIDEX.My.Resources.Resources.Media_Play
        Me.img_collection.Location = New System.Drawing.Point(30, 0)
        Me.img_collection.Name = "img_collection"
        Me.img_collection.Size = New System.Drawing.Size(32, 40)
        Me.img_collection.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.img_collection.TabIndex = 2
        Me.img_collection.TabStop = False
        '
        'Panel9
        '
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel9.Location = New System.Drawing.Point(0, 0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(30, 40)
        Me.Panel9.TabIndex = 2
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.searchPanel)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(224, 173)
        Me.Panel1.TabIndex = 2
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.PRIRIDEX.My.Resources.Resources.music1
        Me.PictureBox1.Location = New System.Drawing.Point(28, 50)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(130, 28)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        '
        'searchPanel
        '
        Me.searchPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(57, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(57, Byte), Integer))
        Me.searchPanel.Controls.Add(Me.searchBar)
        Me.searchPanel.Controls.Add(Me.Panel7)
        Me.searchPanel.Controls.Add(Me.btn_search)
        Me.searchPanel.Controls.Add(Me.Panel6)
        Me.searchPanel.Controls.Add(Me.Panel5)
        Me.searchPanel.Controls.Add(Me.Panel4)
        Me.searchPanel.Controls.Add(Me.Panel3)
        Me.searchPanel.Location = New System.Drawing.Point(18, 109)
        Me.searchPanel.Name = "searchPanel"
        Me.searchPanel.Size = New System.Drawing.Size(188, 30)
        Me.searchPanel.TabIndex = 2
        '
        'searchBar
        '
        Me.searchBar.BackColor = System.Drawing.Color.FromArgb(CType(CType(57, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(57, Byte), Integer))
        Me.searchBar.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.searchBar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.searchBar.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.searchBar.ForeColor = System.Drawing.Color.White
        Me.searchBar.Location = New System.Drawing.Point(10, 6)
        Me.searchBar.MaxLength = 20
        Me.searchBar.Multiline = True
        Me.searchBar.Name = "searchBar"
        Me.searchBar.Size = New System.Drawing.Size(150, 22)
        Me.searchBar.TabIndex = 2
        '
        'Panel7
        '
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel7.Location = New System.Drawing.Point(10, 2)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(150, 4)
        Me.Panel7.TabIndex = 6
        '
        'btn_search
        '
        Me.btn_search.Dock = System.Windows.Forms.DockStyle.Right
        Me.btn_search.Image = Global.PRIRIDEX.My.Resources.Resources.Search_icon_16
        Me.btn_search.Location = New System.Drawing.Point(160, 2)
        Me.btn_search.Name = "btn_search"
        Me.btn_search.Size = New System.Drawing.Size(26, 26)
        Me.btn_search.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.btn_search.TabIndex = 2
        Me.btn_search.TabStop = False
        '
        'Panel6
        '
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel6.Location = New System.Drawing.Point(0, 2)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(10, 26)
        Me.Panel6.TabIndex = 5
        '
        'Panel5
        '
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel5.Location = New System.Drawing.Point(186, 2)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(2, 26)
        Me.Panel5.TabIndex = 4
        '
        'Panel4
        '
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel4.Location = New System.Drawing.Point(0, 28)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(188, 2)
        Me.Panel4.TabIndex = 3
        '
        'Panel3
        '
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(188, 2)
        Me.Panel3.TabIndex = 2
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(111, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(111, Byte), Integer))
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel2.Location = New System.Drawing.Point(224, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1, 476)
        Me.Panel2.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial Narrow", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(332, 94)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(227, 43)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Coming Soon..."
        '
        'Music
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(856, 476)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.OptionsPanel)
        Me.Name = "Music"
        Me.Text = "Music"
        Me.OptionsPanel.ResumeLayout(False)
        Me.Tab_NowPlaying.ResumeLayout(False)
        Me.Tab_NowPlaying.PerformLayout()
        CType(Me.img_nowPlaying, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel12.ResumeLayout(False)
        Me.Tab_explore.ResumeLayout(False)
        Me.Tab_explore.PerformLayout()
        CType(Me.img_explore, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_Radio.ResumeLayout(False)
        Me.Tab_Radio.PerformLayout()
        CType(Me.img_radio, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_Collection.ResumeLayout(False)
        Me.Tab_Collection.PerformLayout()
        CType(Me.img_collection, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.searchPanel.ResumeLayout(False)
        Me.searchPanel.PerformLayout()
        CType(Me.btn_search, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents OptionsPanel As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents searchPanel As System.Windows.Forms.Panel
    Friend WithEvents searchBar As System.Windows.Forms.TextBox
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents btn_search As System.Windows.Forms.PictureBox
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Tab_Collection As System.Windows.Forms.Panel
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Tab_Radio As System.Windows.Forms.Panel
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Tab_explore As System.Windows.Forms.Panel
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents Tab_NowPlaying As System.Windows.Forms.Panel
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents img_collection As System.Windows.Forms.PictureBox
    Friend WithEvents img_explore As System.Windows.Forms.PictureBox
    Friend WithEvents img_radio As System.Windows.Forms.PictureBox
    Friend WithEvents img_nowPlaying As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_explore As System.Windows.Forms.Label
    Friend WithEvents lbl_radio As System.Windows.Forms.Label
    Friend WithEvents lbl_collection As System.Windows.Forms.Label
    Friend WithEvents lbl_nowPlaying As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
