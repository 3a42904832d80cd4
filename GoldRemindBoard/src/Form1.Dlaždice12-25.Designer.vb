Imports System.Windows.Forms
Imports System.Drawing
Imports System.Timers
Imports System.Media
Imports System.IO.Ports
Imports Microsoft.WindowsAPICodePack.Dialogs
Imports Microsoft.Win32
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports System.Data.OleDb
Imports System.IO.Compression


Partial Public Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        '
        'RbImage12
        '
        Me.RbImage12.Text = "ImageSlider1"
        '
        'KryptonButton13
        '
        Me.KryptonButton13.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.KryptonButton13.Dock = System.Windows.Forms.DockStyle.Right
        Me.KryptonButton13.Location = New System.Drawing.Point(469, 0)
        Me.KryptonButton13.Name = "KryptonButton13"
        Me.KryptonButton13.Size = New System.Drawing.Size(35, 32)
        Me.KryptonButton13.TabIndex = 10
        Me.KryptonButton13.Values.Text = "KryptonButton10"
        Me.KryptonButton13.Visible = False
        '
        'RbPanel13
        '
        Me.RbPanel13.Location = New System.Drawing.Point(5, 613)
        Me.RbPanel13.Margin = New System.Windows.Forms.Padding(5, 5, 5, 0)
        Me.RbPanel13.Name = "RbPanel13"
        '
        'RbPanel13.Panel
        '
        Me.RbPanel13.Panel.Controls.Add(Me.RbZbývá13)
        Me.RbPanel13.Panel.Controls.Add(Me.RbNázev13)
        Me.RbPanel13.Panel.Controls.Add(Me.RbImage13)
        Me.RbPanel13.Panel.Controls.Add(Me.KryptonButton30)
        Me.RbPanel13.Size = New System.Drawing.Size(506, 34)
        Me.RbPanel13.TabIndex = 30
        '
        'RbZbývá13
        '
        Me.RbZbývá13.Dock = System.Windows.Forms.DockStyle.Right
        Me.RbZbývá13.Location = New System.Drawing.Point(389, 0)
        Me.RbZbývá13.Name = "RbZbývá13"
        Me.RbZbývá13.Size = New System.Drawing.Size(80, 32)
        Me.RbZbývá13.TabIndex = 11
        Me.RbZbývá13.Values.Text = "Zbývá 15 dní"
        '
        'RbNázev13
        '
        Me.RbNázev13.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbNázev13.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitleControl
        Me.RbNázev13.Location = New System.Drawing.Point(45, 0)
        Me.RbNázev13.Name = "RbNázev13"
        Me.RbNázev13.Size = New System.Drawing.Size(244, 32)
        Me.RbNázev13.TabIndex = 0
        Me.RbNázev13.Values.Text = "Název upomínky delší text"
        '
        'RbImage13
        '
        Me.RbImage13.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.RbImage13.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbImage13.Enabled = False
        Me.RbImage13.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleCenter
        Me.RbImage13.Location = New System.Drawing.Point(0, 0)
        Me.RbImage13.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.RbImage13.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.RbImage13.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RbImage13.Name = "RbImage13"
        Me.RbImage13.ScrollButtonFadeAnimationTime = 500000
        Me.RbImage13.Size = New System.Drawing.Size(45, 32)
        Me.RbImage13.TabIndex = 5
        Me.RbImage13.Text = "ImageSlider1"
        '
        'KryptonButton30
        '
        Me.KryptonButton30.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.KryptonButton30.Dock = System.Windows.Forms.DockStyle.Right
        Me.KryptonButton30.Location = New System.Drawing.Point(469, 0)
        Me.KryptonButton30.Name = "KryptonButton30"
        Me.KryptonButton30.Size = New System.Drawing.Size(35, 32)
        Me.KryptonButton30.TabIndex = 10
        Me.KryptonButton30.Values.Text = "KryptonButton12"
        Me.KryptonButton30.Visible = False
        '
        'RbPanel14
        '
        Me.RbPanel14.Location = New System.Drawing.Point(5, 652)
        Me.RbPanel14.Margin = New System.Windows.Forms.Padding(5, 5, 5, 0)
        Me.RbPanel14.Name = "RbPanel14"
        '
        'RbPanel14.Panel
        '
        Me.RbPanel14.Panel.Controls.Add(Me.RbZbývá14)
        Me.RbPanel14.Panel.Controls.Add(Me.RbNázev14)
        Me.RbPanel14.Panel.Controls.Add(Me.RbImage14)
        Me.RbPanel14.Panel.Controls.Add(Me.KryptonButton29)
        Me.RbPanel14.Size = New System.Drawing.Size(506, 34)
        Me.RbPanel14.TabIndex = 31
        '
        'RbZbývá14
        '
        Me.RbZbývá14.Dock = System.Windows.Forms.DockStyle.Right
        Me.RbZbývá14.Location = New System.Drawing.Point(389, 0)
        Me.RbZbývá14.Name = "RbZbývá14"
        Me.RbZbývá14.Size = New System.Drawing.Size(80, 32)
        Me.RbZbývá14.TabIndex = 11
        Me.RbZbývá14.Values.Text = "Zbývá 15 dní"
        '
        'RbNázev14
        '
        Me.RbNázev14.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbNázev14.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitleControl
        Me.RbNázev14.Location = New System.Drawing.Point(45, 0)
        Me.RbNázev14.Name = "RbNázev14"
        Me.RbNázev14.Size = New System.Drawing.Size(244, 32)
        Me.RbNázev14.TabIndex = 0
        Me.RbNázev14.Values.Text = "Název upomínky delší text"
        '
        'RbImage14
        '
        Me.RbImage14.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.RbImage14.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbImage14.Enabled = False
        Me.RbImage14.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleCenter
        Me.RbImage14.Location = New System.Drawing.Point(0, 0)
        Me.RbImage14.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.RbImage14.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.RbImage14.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RbImage14.Name = "RbImage14"
        Me.RbImage14.ScrollButtonFadeAnimationTime = 500000
        Me.RbImage14.Size = New System.Drawing.Size(45, 32)
        Me.RbImage14.TabIndex = 5
        Me.RbImage14.Text = "ImageSlider1"
        '
        'KryptonButton29
        '
        Me.KryptonButton29.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.KryptonButton29.Dock = System.Windows.Forms.DockStyle.Right
        Me.KryptonButton29.Location = New System.Drawing.Point(469, 0)
        Me.KryptonButton29.Name = "KryptonButton29"
        Me.KryptonButton29.Size = New System.Drawing.Size(35, 32)
        Me.KryptonButton29.TabIndex = 10
        Me.KryptonButton29.Values.Text = "KryptonButton12"
        Me.KryptonButton29.Visible = False
        '
        'RbPanel15
        '
        Me.RbPanel15.Location = New System.Drawing.Point(5, 691)
        Me.RbPanel15.Margin = New System.Windows.Forms.Padding(5, 5, 5, 0)
        Me.RbPanel15.Name = "RbPanel15"
        '
        'RbPanel15.Panel
        '
        Me.RbPanel15.Panel.Controls.Add(Me.RbZbývá15)
        Me.RbPanel15.Panel.Controls.Add(Me.RbNázev15)
        Me.RbPanel15.Panel.Controls.Add(Me.RbImage15)
        Me.RbPanel15.Panel.Controls.Add(Me.KryptonButton28)
        Me.RbPanel15.Size = New System.Drawing.Size(506, 34)
        Me.RbPanel15.TabIndex = 29
        '
        'RbZbývá15
        '
        Me.RbZbývá15.Dock = System.Windows.Forms.DockStyle.Right
        Me.RbZbývá15.Location = New System.Drawing.Point(389, 0)
        Me.RbZbývá15.Name = "RbZbývá15"
        Me.RbZbývá15.Size = New System.Drawing.Size(80, 32)
        Me.RbZbývá15.TabIndex = 11
        Me.RbZbývá15.Values.Text = "Zbývá 15 dní"
        '
        'RbNázev15
        '
        Me.RbNázev15.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbNázev15.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitleControl
        Me.RbNázev15.Location = New System.Drawing.Point(45, 0)
        Me.RbNázev15.Name = "RbNázev15"
        Me.RbNázev15.Size = New System.Drawing.Size(244, 32)
        Me.RbNázev15.TabIndex = 0
        Me.RbNázev15.Values.Text = "Název upomínky delší text"
        '
        'RbImage15
        '
        Me.RbImage15.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.RbImage15.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbImage15.Enabled = False
        Me.RbImage15.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleCenter
        Me.RbImage15.Location = New System.Drawing.Point(0, 0)
        Me.RbImage15.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.RbImage15.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.RbImage15.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RbImage15.Name = "RbImage15"
        Me.RbImage15.ScrollButtonFadeAnimationTime = 500000
        Me.RbImage15.Size = New System.Drawing.Size(45, 32)
        Me.RbImage15.TabIndex = 5
        Me.RbImage15.Text = "ImageSlider1"
        '
        'KryptonButton28
        '
        Me.KryptonButton28.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.KryptonButton28.Dock = System.Windows.Forms.DockStyle.Right
        Me.KryptonButton28.Location = New System.Drawing.Point(469, 0)
        Me.KryptonButton28.Name = "KryptonButton28"
        Me.KryptonButton28.Size = New System.Drawing.Size(35, 32)
        Me.KryptonButton28.TabIndex = 10
        Me.KryptonButton28.Values.Text = "KryptonButton12"
        Me.KryptonButton28.Visible = False
        '
        'RbPanel16
        '
        Me.RbPanel16.Location = New System.Drawing.Point(5, 730)
        Me.RbPanel16.Margin = New System.Windows.Forms.Padding(5, 5, 5, 0)
        Me.RbPanel16.Name = "RbPanel16"
        '
        'RbPanel16.Panel
        '
        Me.RbPanel16.Panel.Controls.Add(Me.RbZbývá16)
        Me.RbPanel16.Panel.Controls.Add(Me.RbNázev16)
        Me.RbPanel16.Panel.Controls.Add(Me.RbImage16)
        Me.RbPanel16.Panel.Controls.Add(Me.KryptonButton22)
        Me.RbPanel16.Size = New System.Drawing.Size(506, 34)
        Me.RbPanel16.TabIndex = 28
        '
        'RbZbývá16
        '
        Me.RbZbývá16.Dock = System.Windows.Forms.DockStyle.Right
        Me.RbZbývá16.Location = New System.Drawing.Point(389, 0)
        Me.RbZbývá16.Name = "RbZbývá16"
        Me.RbZbývá16.Size = New System.Drawing.Size(80, 32)
        Me.RbZbývá16.TabIndex = 11
        Me.RbZbývá16.Values.Text = "Zbývá 15 dní"
        '
        'RbNázev16
        '
        Me.RbNázev16.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbNázev16.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitleControl
        Me.RbNázev16.Location = New System.Drawing.Point(45, 0)
        Me.RbNázev16.Name = "RbNázev16"
        Me.RbNázev16.Size = New System.Drawing.Size(244, 32)
        Me.RbNázev16.TabIndex = 0
        Me.RbNázev16.Values.Text = "Název upomínky delší text"
        '
        'RbImage16
        '
        Me.RbImage16.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.RbImage16.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbImage16.Enabled = False
        Me.RbImage16.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleCenter
        Me.RbImage16.Location = New System.Drawing.Point(0, 0)
        Me.RbImage16.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.RbImage16.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.RbImage16.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RbImage16.Name = "RbImage16"
        Me.RbImage16.ScrollButtonFadeAnimationTime = 500000
        Me.RbImage16.Size = New System.Drawing.Size(45, 32)
        Me.RbImage16.TabIndex = 5
        Me.RbImage16.Text = "ImageSlider1"
        '
        'KryptonButton22
        '
        Me.KryptonButton22.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.KryptonButton22.Dock = System.Windows.Forms.DockStyle.Right
        Me.KryptonButton22.Location = New System.Drawing.Point(469, 0)
        Me.KryptonButton22.Name = "KryptonButton22"
        Me.KryptonButton22.Size = New System.Drawing.Size(35, 32)
        Me.KryptonButton22.TabIndex = 10
        Me.KryptonButton22.Values.Text = "KryptonButton12"
        Me.KryptonButton22.Visible = False
        '
        'RbPanel17
        '
        Me.RbPanel17.Location = New System.Drawing.Point(5, 769)
        Me.RbPanel17.Margin = New System.Windows.Forms.Padding(5, 5, 5, 0)
        Me.RbPanel17.Name = "RbPanel17"
        '
        'RbPanel17.Panel
        '
        Me.RbPanel17.Panel.Controls.Add(Me.RbZbývá17)
        Me.RbPanel17.Panel.Controls.Add(Me.RbNázev17)
        Me.RbPanel17.Panel.Controls.Add(Me.RbImage17)
        Me.RbPanel17.Panel.Controls.Add(Me.KryptonButton17)
        Me.RbPanel17.Size = New System.Drawing.Size(506, 34)
        Me.RbPanel17.TabIndex = 27
        '
        'RbZbývá17
        '
        Me.RbZbývá17.Dock = System.Windows.Forms.DockStyle.Right
        Me.RbZbývá17.Location = New System.Drawing.Point(389, 0)
        Me.RbZbývá17.Name = "RbZbývá17"
        Me.RbZbývá17.Size = New System.Drawing.Size(80, 32)
        Me.RbZbývá17.TabIndex = 11
        Me.RbZbývá17.Values.Text = "Zbývá 15 dní"
        '
        'RbNázev17
        '
        Me.RbNázev17.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbNázev17.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitleControl
        Me.RbNázev17.Location = New System.Drawing.Point(45, 0)
        Me.RbNázev17.Name = "RbNázev17"
        Me.RbNázev17.Size = New System.Drawing.Size(244, 32)
        Me.RbNázev17.TabIndex = 0
        Me.RbNázev17.Values.Text = "Název upomínky delší text"
        '
        'RbImage17
        '
        Me.RbImage17.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.RbImage17.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbImage17.Enabled = False
        Me.RbImage17.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleCenter
        Me.RbImage17.Location = New System.Drawing.Point(0, 0)
        Me.RbImage17.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.RbImage17.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.RbImage17.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RbImage17.Name = "RbImage17"
        Me.RbImage17.ScrollButtonFadeAnimationTime = 500000
        Me.RbImage17.Size = New System.Drawing.Size(45, 32)
        Me.RbImage17.TabIndex = 5
        Me.RbImage17.Text = "ImageSlider1"
        '
        'KryptonButton17
        '
        Me.KryptonButton17.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.KryptonButton17.Dock = System.Windows.Forms.DockStyle.Right
        Me.KryptonButton17.Location = New System.Drawing.Point(469, 0)
        Me.KryptonButton17.Name = "KryptonButton17"
        Me.KryptonButton17.Size = New System.Drawing.Size(35, 32)
        Me.KryptonButton17.TabIndex = 10
        Me.KryptonButton17.Values.Text = "KryptonButton12"
        Me.KryptonButton17.Visible = False
        '
        'RbPanel18
        '
        Me.RbPanel18.Location = New System.Drawing.Point(5, 808)
        Me.RbPanel18.Margin = New System.Windows.Forms.Padding(5, 5, 5, 0)
        Me.RbPanel18.Name = "RbPanel18"
        '
        'RbPanel18.Panel
        '
        Me.RbPanel18.Panel.Controls.Add(Me.RbZbývá18)
        Me.RbPanel18.Panel.Controls.Add(Me.RbNázev18)
        Me.RbPanel18.Panel.Controls.Add(Me.RbImage18)
        Me.RbPanel18.Panel.Controls.Add(Me.KryptonButton16)
        Me.RbPanel18.Size = New System.Drawing.Size(506, 34)
        Me.RbPanel18.TabIndex = 26
        '
        'RbZbývá18
        '
        Me.RbZbývá18.Dock = System.Windows.Forms.DockStyle.Right
        Me.RbZbývá18.Location = New System.Drawing.Point(389, 0)
        Me.RbZbývá18.Name = "RbZbývá18"
        Me.RbZbývá18.Size = New System.Drawing.Size(80, 32)
        Me.RbZbývá18.TabIndex = 11
        Me.RbZbývá18.Values.Text = "Zbývá 15 dní"
        '
        'RbNázev18
        '
        Me.RbNázev18.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbNázev18.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitleControl
        Me.RbNázev18.Location = New System.Drawing.Point(45, 0)
        Me.RbNázev18.Name = "RbNázev18"
        Me.RbNázev18.Size = New System.Drawing.Size(244, 32)
        Me.RbNázev18.TabIndex = 0
        Me.RbNázev18.Values.Text = "Název upomínky delší text"
        '
        'RbImage18
        '
        Me.RbImage18.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.RbImage18.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbImage18.Enabled = False
        Me.RbImage18.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleCenter
        Me.RbImage18.Location = New System.Drawing.Point(0, 0)
        Me.RbImage18.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.RbImage18.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.RbImage18.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RbImage18.Name = "RbImage18"
        Me.RbImage18.ScrollButtonFadeAnimationTime = 500000
        Me.RbImage18.Size = New System.Drawing.Size(45, 32)
        Me.RbImage18.TabIndex = 5
        Me.RbImage18.Text = "ImageSlider1"
        '
        'KryptonButton16
        '
        Me.KryptonButton16.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.KryptonButton16.Dock = System.Windows.Forms.DockStyle.Right
        Me.KryptonButton16.Location = New System.Drawing.Point(469, 0)
        Me.KryptonButton16.Name = "KryptonButton16"
        Me.KryptonButton16.Size = New System.Drawing.Size(35, 32)
        Me.KryptonButton16.TabIndex = 10
        Me.KryptonButton16.Values.Text = "KryptonButton12"
        Me.KryptonButton16.Visible = False
        '
        'RbPanel19
        '
        Me.RbPanel19.Location = New System.Drawing.Point(5, 847)
        Me.RbPanel19.Margin = New System.Windows.Forms.Padding(5, 5, 5, 0)
        Me.RbPanel19.Name = "RbPanel19"
        '
        'RbPanel19.Panel
        '
        Me.RbPanel19.Panel.Controls.Add(Me.RbZbývá19)
        Me.RbPanel19.Panel.Controls.Add(Me.RbNázev19)
        Me.RbPanel19.Panel.Controls.Add(Me.RbImage19)
        Me.RbPanel19.Panel.Controls.Add(Me.KryptonButton15)
        Me.RbPanel19.Size = New System.Drawing.Size(506, 34)
        Me.RbPanel19.TabIndex = 25
        '
        'RbZbývá19
        '
        Me.RbZbývá19.Dock = System.Windows.Forms.DockStyle.Right
        Me.RbZbývá19.Location = New System.Drawing.Point(389, 0)
        Me.RbZbývá19.Name = "RbZbývá19"
        Me.RbZbývá19.Size = New System.Drawing.Size(80, 32)
        Me.RbZbývá19.TabIndex = 11
        Me.RbZbývá19.Values.Text = "Zbývá 15 dní"
        '
        'RbNázev19
        '
        Me.RbNázev19.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbNázev19.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitleControl
        Me.RbNázev19.Location = New System.Drawing.Point(45, 0)
        Me.RbNázev19.Name = "RbNázev19"
        Me.RbNázev19.Size = New System.Drawing.Size(244, 32)
        Me.RbNázev19.TabIndex = 0
        Me.RbNázev19.Values.Text = "Název upomínky delší text"
        '
        'RbImage19
        '
        Me.RbImage19.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.RbImage19.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbImage19.Enabled = False
        Me.RbImage19.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleCenter
        Me.RbImage19.Location = New System.Drawing.Point(0, 0)
        Me.RbImage19.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.RbImage19.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.RbImage19.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RbImage19.Name = "RbImage19"
        Me.RbImage19.ScrollButtonFadeAnimationTime = 500000
        Me.RbImage19.Size = New System.Drawing.Size(45, 32)
        Me.RbImage19.TabIndex = 5
        Me.RbImage19.Text = "ImageSlider1"
        '
        'KryptonButton15
        '
        Me.KryptonButton15.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.KryptonButton15.Dock = System.Windows.Forms.DockStyle.Right
        Me.KryptonButton15.Location = New System.Drawing.Point(469, 0)
        Me.KryptonButton15.Name = "KryptonButton15"
        Me.KryptonButton15.Size = New System.Drawing.Size(35, 32)
        Me.KryptonButton15.TabIndex = 10
        Me.KryptonButton15.Values.Text = "KryptonButton12"
        Me.KryptonButton15.Visible = False
        '
        'RbPanel20
        '
        Me.RbPanel20.Location = New System.Drawing.Point(5, 886)
        Me.RbPanel20.Margin = New System.Windows.Forms.Padding(5, 5, 5, 0)
        Me.RbPanel20.Name = "RbPanel20"
        '
        'RbPanel20.Panel
        '
        Me.RbPanel20.Panel.Controls.Add(Me.RbZbývá20)
        Me.RbPanel20.Panel.Controls.Add(Me.RbNázev20)
        Me.RbPanel20.Panel.Controls.Add(Me.RbImage20)
        Me.RbPanel20.Panel.Controls.Add(Me.KryptonButton14)
        Me.RbPanel20.Size = New System.Drawing.Size(506, 34)
        Me.RbPanel20.TabIndex = 24
        '
        'RbZbývá20
        '
        Me.RbZbývá20.Dock = System.Windows.Forms.DockStyle.Right
        Me.RbZbývá20.Location = New System.Drawing.Point(389, 0)
        Me.RbZbývá20.Name = "RbZbývá20"
        Me.RbZbývá20.Size = New System.Drawing.Size(80, 32)
        Me.RbZbývá20.TabIndex = 11
        Me.RbZbývá20.Values.Text = "Zbývá 15 dní"
        '
        'RbNázev20
        '
        Me.RbNázev20.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbNázev20.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitleControl
        Me.RbNázev20.Location = New System.Drawing.Point(45, 0)
        Me.RbNázev20.Name = "RbNázev20"
        Me.RbNázev20.Size = New System.Drawing.Size(34, 32)
        Me.RbNázev20.TabIndex = 0
        Me.RbNázev20.Values.Text = "20"
        '
        'RbImage20
        '
        Me.RbImage20.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.RbImage20.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbImage20.Enabled = False
        Me.RbImage20.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleCenter
        Me.RbImage20.Location = New System.Drawing.Point(0, 0)
        Me.RbImage20.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.RbImage20.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.RbImage20.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RbImage20.Name = "RbImage20"
        Me.RbImage20.ScrollButtonFadeAnimationTime = 500000
        Me.RbImage20.Size = New System.Drawing.Size(45, 32)
        Me.RbImage20.TabIndex = 5
        Me.RbImage20.Text = "ImageSlider1"
        '
        'KryptonButton14
        '
        Me.KryptonButton14.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.KryptonButton14.Dock = System.Windows.Forms.DockStyle.Right
        Me.KryptonButton14.Location = New System.Drawing.Point(469, 0)
        Me.KryptonButton14.Name = "KryptonButton14"
        Me.KryptonButton14.Size = New System.Drawing.Size(35, 32)
        Me.KryptonButton14.TabIndex = 10
        Me.KryptonButton14.Values.Text = "KryptonButton11"
        Me.KryptonButton14.Visible = False
        '
        'RbPanel21
        '
        Me.RbPanel21.Location = New System.Drawing.Point(5, 925)
        Me.RbPanel21.Margin = New System.Windows.Forms.Padding(5, 5, 5, 0)
        Me.RbPanel21.Name = "RbPanel21"
        '
        'RbPanel21.Panel
        '
        Me.RbPanel21.Panel.Controls.Add(Me.RbZbývá21)
        Me.RbPanel21.Panel.Controls.Add(Me.RbNázev21)
        Me.RbPanel21.Panel.Controls.Add(Me.RbImage21)
        Me.RbPanel21.Panel.Controls.Add(Me.KryptonButton21)
        Me.RbPanel21.Size = New System.Drawing.Size(506, 34)
        Me.RbPanel21.TabIndex = 32
        '
        'RbZbývá21
        '
        Me.RbZbývá21.Dock = System.Windows.Forms.DockStyle.Right
        Me.RbZbývá21.Location = New System.Drawing.Point(382, 0)
        Me.RbZbývá21.Name = "RbZbývá21"
        Me.RbZbývá21.Size = New System.Drawing.Size(87, 32)
        Me.RbZbývá21.TabIndex = 11
        Me.RbZbývá21.Values.Text = "Zbývá 366 dní"
        '
        'RbNázev21
        '
        Me.RbNázev21.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbNázev21.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitleControl
        Me.RbNázev21.Location = New System.Drawing.Point(45, 0)
        Me.RbNázev21.Name = "RbNázev21"
        Me.RbNázev21.Size = New System.Drawing.Size(34, 32)
        Me.RbNázev21.TabIndex = 0
        Me.RbNázev21.Values.Text = "21"
        '
        'RbImage21
        '
        Me.RbImage21.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.RbImage21.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbImage21.Enabled = False
        Me.RbImage21.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleCenter
        Me.RbImage21.Location = New System.Drawing.Point(0, 0)
        Me.RbImage21.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.RbImage21.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.RbImage21.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RbImage21.Name = "RbImage21"
        Me.RbImage21.ScrollButtonFadeAnimationTime = 500000
        Me.RbImage21.Size = New System.Drawing.Size(45, 32)
        Me.RbImage21.TabIndex = 5
        Me.RbImage21.Text = "ImageSlider1"
        '
        'KryptonButton21
        '
        Me.KryptonButton21.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.KryptonButton21.Dock = System.Windows.Forms.DockStyle.Right
        Me.KryptonButton21.Location = New System.Drawing.Point(469, 0)
        Me.KryptonButton21.Name = "KryptonButton21"
        Me.KryptonButton21.Size = New System.Drawing.Size(35, 32)
        Me.KryptonButton21.TabIndex = 10
        Me.KryptonButton21.Values.Text = "KryptonButton5"
        Me.KryptonButton21.Visible = False
        '
        'RbPanel22
        '
        Me.RbPanel22.Location = New System.Drawing.Point(5, 964)
        Me.RbPanel22.Margin = New System.Windows.Forms.Padding(5, 5, 5, 0)
        Me.RbPanel22.Name = "RbPanel22"
        '
        'RbPanel22.Panel
        '
        Me.RbPanel22.Panel.Controls.Add(Me.RbZbývá22)
        Me.RbPanel22.Panel.Controls.Add(Me.RbNázev22)
        Me.RbPanel22.Panel.Controls.Add(Me.RbImage22)
        Me.RbPanel22.Panel.Controls.Add(Me.KryptonButton44)
        Me.RbPanel22.Size = New System.Drawing.Size(506, 34)
        Me.RbPanel22.TabIndex = 44
        '
        'RbZbývá22
        '
        Me.RbZbývá22.Dock = System.Windows.Forms.DockStyle.Right
        Me.RbZbývá22.Location = New System.Drawing.Point(389, 0)
        Me.RbZbývá22.Name = "RbZbývá22"
        Me.RbZbývá22.Size = New System.Drawing.Size(80, 32)
        Me.RbZbývá22.TabIndex = 11
        Me.RbZbývá22.Values.Text = "Zbývá 15 dní"
        '
        'RbNázev22
        '
        Me.RbNázev22.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbNázev22.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitleControl
        Me.RbNázev22.Location = New System.Drawing.Point(45, 0)
        Me.RbNázev22.Name = "RbNázev22"
        Me.RbNázev22.Size = New System.Drawing.Size(244, 32)
        Me.RbNázev22.TabIndex = 0
        Me.RbNázev22.Values.Text = "Název upomínky delší text"
        '
        'RbImage22
        '
        Me.RbImage22.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.RbImage22.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbImage22.Enabled = False
        Me.RbImage22.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleCenter
        Me.RbImage22.Location = New System.Drawing.Point(0, 0)
        Me.RbImage22.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.RbImage22.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.RbImage22.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RbImage22.Name = "RbImage22"
        Me.RbImage22.ScrollButtonFadeAnimationTime = 500000
        Me.RbImage22.Size = New System.Drawing.Size(45, 32)
        Me.RbImage22.TabIndex = 5
        Me.RbImage22.Text = "ImageSlider1"
        '
        'KryptonButton44
        '
        Me.KryptonButton44.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.KryptonButton44.Dock = System.Windows.Forms.DockStyle.Right
        Me.KryptonButton44.Location = New System.Drawing.Point(469, 0)
        Me.KryptonButton44.Name = "KryptonButton44"
        Me.KryptonButton44.Size = New System.Drawing.Size(35, 32)
        Me.KryptonButton44.TabIndex = 10
        Me.KryptonButton44.Values.Text = "KryptonButton11"
        Me.KryptonButton44.Visible = False
        '
        'RbPanel23
        '
        Me.RbPanel23.Location = New System.Drawing.Point(5, 1003)
        Me.RbPanel23.Margin = New System.Windows.Forms.Padding(5, 5, 5, 0)
        Me.RbPanel23.Name = "RbPanel23"
        '
        'RbPanel23.Panel
        '
        Me.RbPanel23.Panel.Controls.Add(Me.RbZbývá23)
        Me.RbPanel23.Panel.Controls.Add(Me.RbNázev23)
        Me.RbPanel23.Panel.Controls.Add(Me.RbImage23)
        Me.RbPanel23.Panel.Controls.Add(Me.KryptonButton43)
        Me.RbPanel23.Size = New System.Drawing.Size(506, 34)
        Me.RbPanel23.TabIndex = 45
        '
        'RbZbývá23
        '
        Me.RbZbývá23.Dock = System.Windows.Forms.DockStyle.Right
        Me.RbZbývá23.Location = New System.Drawing.Point(389, 0)
        Me.RbZbývá23.Name = "RbZbývá23"
        Me.RbZbývá23.Size = New System.Drawing.Size(80, 32)
        Me.RbZbývá23.TabIndex = 11
        Me.RbZbývá23.Values.Text = "Zbývá 15 dní"
        '
        'RbNázev23
        '
        Me.RbNázev23.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbNázev23.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitleControl
        Me.RbNázev23.Location = New System.Drawing.Point(45, 0)
        Me.RbNázev23.Name = "RbNázev23"
        Me.RbNázev23.Size = New System.Drawing.Size(244, 32)
        Me.RbNázev23.TabIndex = 0
        Me.RbNázev23.Values.Text = "Název upomínky delší text"
        '
        'RbImage23
        '
        Me.RbImage23.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.RbImage23.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbImage23.Enabled = False
        Me.RbImage23.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleCenter
        Me.RbImage23.Location = New System.Drawing.Point(0, 0)
        Me.RbImage23.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.RbImage23.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.RbImage23.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RbImage23.Name = "RbImage23"
        Me.RbImage23.ScrollButtonFadeAnimationTime = 500000
        Me.RbImage23.Size = New System.Drawing.Size(45, 32)
        Me.RbImage23.TabIndex = 5
        Me.RbImage23.Text = "ImageSlider1"
        '
        'KryptonButton43
        '
        Me.KryptonButton43.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.KryptonButton43.Dock = System.Windows.Forms.DockStyle.Right
        Me.KryptonButton43.Location = New System.Drawing.Point(469, 0)
        Me.KryptonButton43.Name = "KryptonButton43"
        Me.KryptonButton43.Size = New System.Drawing.Size(35, 32)
        Me.KryptonButton43.TabIndex = 10
        Me.KryptonButton43.Values.Text = "KryptonButton12"
        Me.KryptonButton43.Visible = False
        '
        'RbPanel24
        '
        Me.RbPanel24.Location = New System.Drawing.Point(5, 1042)
        Me.RbPanel24.Margin = New System.Windows.Forms.Padding(5, 5, 5, 0)
        Me.RbPanel24.Name = "RbPanel24"
        '
        'RbPanel24.Panel
        '
        Me.RbPanel24.Panel.Controls.Add(Me.RbZbývá24)
        Me.RbPanel24.Panel.Controls.Add(Me.RbNázev24)
        Me.RbPanel24.Panel.Controls.Add(Me.RbImage24)
        Me.RbPanel24.Panel.Controls.Add(Me.KryptonButton42)
        Me.RbPanel24.Size = New System.Drawing.Size(506, 34)
        Me.RbPanel24.TabIndex = 46
        '
        'RbZbývá24
        '
        Me.RbZbývá24.Dock = System.Windows.Forms.DockStyle.Right
        Me.RbZbývá24.Location = New System.Drawing.Point(389, 0)
        Me.RbZbývá24.Name = "RbZbývá24"
        Me.RbZbývá24.Size = New System.Drawing.Size(80, 32)
        Me.RbZbývá24.TabIndex = 11
        Me.RbZbývá24.Values.Text = "Zbývá 15 dní"
        '
        'RbNázev24
        '
        Me.RbNázev24.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbNázev24.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitleControl
        Me.RbNázev24.Location = New System.Drawing.Point(45, 0)
        Me.RbNázev24.Name = "RbNázev24"
        Me.RbNázev24.Size = New System.Drawing.Size(244, 32)
        Me.RbNázev24.TabIndex = 0
        Me.RbNázev24.Values.Text = "Název upomínky delší text"
        '
        'RbImage24
        '
        Me.RbImage24.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.RbImage24.Dock = System.Windows.Forms.DockStyle.Left
        Me.RbImage24.Enabled = False
        Me.RbImage24.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleCenter
        Me.RbImage24.Location = New System.Drawing.Point(0, 0)
        Me.RbImage24.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.RbImage24.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.RbImage24.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RbImage24.Name = "RbImage24"
        Me.RbImage24.ScrollButtonFadeAnimationTime = 500000
        Me.RbImage24.Size = New System.Drawing.Size(45, 32)
        Me.RbImage24.TabIndex = 5
        Me.RbImage24.Text = "ImageSlider1"
        '
        'KryptonButton42
        '
        Me.KryptonButton42.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.KryptonButton42.Dock = System.Windows.Forms.DockStyle.Right
        Me.KryptonButton42.Location = New System.Drawing.Point(469, 0)
        Me.KryptonButton42.Name = "KryptonButton42"
        Me.KryptonButton42.Size = New System.Drawing.Size(35, 32)
        Me.KryptonButton42.TabIndex = 10
        Me.KryptonButton42.Values.Text = "KryptonButton12"
        Me.KryptonButton42.Visible = False
        '
        'RbPanel25
        '
        Me.RbPanel25.Location = New System.Drawing.Point(5, 1081)
        Me.RbPanel25.Margin = New System.Windows.Forms.Padding(5, 5, 5, 0)
        Me.RbPanel25.Name = "RbPanel25"
        '
        'RbPanel25.Panel
        '
        Me.RbPanel25.Panel.Controls.Add(Me.RbZbývá25)
        Me.RbPanel25.Panel.Controls.Add(Me.RbNázev25)
        Me.RbPanel25.Panel.Controls.Add(Me.RbImage25)
        Me.RbPanel25.Panel.Controls.Add(Me.KryptonButton41)
        Me.RbPanel25.Size = New System.Drawing.Size(506, 34)
        Me.RbPanel25.TabIndex = 47
        '
        'RbZbývá25
        '
        Me.RbZbývá25.Dock = System.Windows.Forms.DockStyle.Right
        Me.RbZbývá25.Location = New System.Drawing.Point(389, 0)
        Me.RbZbývá25.Name = "RbZbývá25"
        Me.RbZbývá25.Size = New System.Drawing.Size(80, 32)
    End Sub


End Class
