<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class charmbar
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(charmbar))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.charms = New System.Windows.Forms.Panel()
        Me.charm_search = New System.Windows.Forms.PictureBox()
        Me.charm_share = New System.Windows.Forms.PictureBox()
        Me.charm_start = New System.Windows.Forms.PictureBox()
        Me.charm_devices = New System.Windows.Forms.PictureBox()
        Me.charm_settings = New System.Windows.Forms.PictureBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.knowMouse = New System.Windows.Forms.Timer(Me.components)
        Me.hidetimer = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.closeStrip = New System.Windows.Forms.ToolStripMenuItem()
        Me.charms.SuspendLayout()
        CType(Me.charm_search, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.charm_share, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.charm_start, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.charm_devices, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.charm_settings, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 555)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(86, 88)
        Me.Panel1.TabIndex = 2
        '
        'charms
        '
        Me.charms.Controls.Add(Me.charm_search)
        Me.charms.Controls.Add(Me.charm_share)
        Me.charms.Controls.Add(Me.charm_start)
        Me.charms.Controls.Add(Me.charm_devices)
        Me.charms.Controls.Add(Me.charm_settings)
        Me.charms.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.charms.Location = New System.Drawing.Point(0, 45)
        Me.charms.Name = "charms"
        Me.charms.Size = New System.Drawing.Size(86, 510)
        Me.charms.TabIndex = 3
        '
        'charm_search
        '
        Me.charm_search.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.charm_search.Image = My.Resources.Resources.search
        Me.charm_search.Location = New System.Drawing.Point(0, 10)
        Me.charm_search.Name = "charm_search"
        Me.charm_search.Size = New System.Drawing.Size(86, 100)
        Me.charm_search.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.charm_search.TabIndex = 4
        Me.charm_search.TabStop = False
        '
        'charm_share
        '
        Me.charm_share.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.charm_share.Image = My.Resources.Resources.Share
        Me.charm_share.Location = New System.Drawing.Point(0, 110)
        Me.charm_share.Name = "charm_share"
        Me.charm_share.Size = New System.Drawing.Size(86, 100)
        Me.charm_share.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.charm_share.TabIndex = 3
        Me.charm_share.TabStop = False
        '
        'charm_start
        '
        Me.charm_start.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.charm_start.Image = My.Resources.Resources.start
        Me.charm_start.Location = New System.Drawing.Point(0, 210)
        Me.charm_start.Name = "charm_start"
        Me.charm_start.Size = New System.Drawing.Size(86, 100)
        Me.charm_start.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.charm_start.TabIndex = 2
        Me.charm_start.TabStop = False
        '
        'charm_devices
        '
        Me.charm_devices.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.charm_devices.Image = My.Resources.Resources.USB
        Me.charm_devices.Location = New System.Drawing.Point(0, 310)
        Me.charm_devices.Name = "charm_devices"
        Me.charm_devices.Size = New System.Drawing.Size(86, 100)
        Me.charm_devices.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.charm_devices.TabIndex = 1
        Me.charm_devices.TabStop = False
        '
        'charm_settings
        '
        Me.charm_settings.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.charm_settings.Image = My.Resources.Resources.settings
        Me.charm_settings.Location = New System.Drawing.Point(0, 410)
        Me.charm_settings.Name = "charm_settings"
        Me.charm_settings.Size = New System.Drawing.Size(86, 100)
        Me.charm_settings.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.charm_settings.TabIndex = 0
        Me.charm_settings.TabStop = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 45
        '
        'knowMouse
        '
        Me.knowMouse.Enabled = True
        Me.knowMouse.Interval = 35
        '
        'hidetimer
        '
        Me.hidetimer.Interval = 45
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.closeStrip})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(86, 24)
        Me.MenuStrip1.TabIndex = 4
        Me.MenuStrip1.Text = "MenuStrip1"
        Me.MenuStrip1.Visible = False
        '
        'closeStrip
        '
        Me.closeStrip.Name = "closeStrip"
        Me.closeStrip.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F4), System.Windows.Forms.Keys)
        Me.closeStrip.Size = New System.Drawing.Size(70, 20)
        Me.closeStrip.Text = "closeStrip"
        '
        'charmbar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(86, 643)
        Me.Controls.Add(Me.charms)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "charmbar"
        Me.Opacity = 0R
        Me.ShowInTaskbar = False
        Me.Text = "charmbar"
        Me.charms.ResumeLayout(False)
        CType(Me.charm_search, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.charm_share, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.charm_start, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.charm_devices, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.charm_settings, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents charms As System.Windows.Forms.Panel
    Friend WithEvents charm_search As System.Windows.Forms.PictureBox
    Friend WithEvents charm_share As System.Windows.Forms.PictureBox
    Friend WithEvents charm_start As System.Windows.Forms.PictureBox
    Friend WithEvents charm_devices As System.Windows.Forms.PictureBox
    Friend WithEvents charm_settings As System.Windows.Forms.PictureBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents knowMouse As System.Windows.Forms.Timer
    Friend WithEvents hidetimer As System.Windows.Forms.Timer
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents closeStrip As System.Windows.Forms.ToolStripMenuItem
End Class
