Partial Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Me.WebBrowser2.TabIndex = 0
        '
        'XtraTabPage10
        '
        Me.XtraTabPage10.Controls.Add(Me.KryptonGroup4)
        Me.XtraTabPage10.Controls.Add(Me.KryptonGroup3)
        Me.XtraTabPage10.Controls.Add(Me.KryptonGroup2)
        Me.XtraTabPage10.Controls.Add(Me.KryptonGroup1)
        Me.XtraTabPage10.Name = "XtraTabPage10"
        Me.XtraTabPage10.Size = New System.Drawing.Size(878, 434)
        Me.XtraTabPage10.Text = "O programu"
        '
        'KryptonGroup4
        '
        Me.KryptonGroup4.Location = New System.Drawing.Point(11, 248)
        Me.KryptonGroup4.Name = "KryptonGroup4"
        '
        'KryptonGroup4.Panel
        '
        Me.KryptonGroup4.Panel.Controls.Add(Me.KryptonButton1)
        Me.KryptonGroup4.Panel.Controls.Add(Me.KryptonLabel12)
        Me.KryptonGroup4.Panel.Controls.Add(Me.ImageSlider1)
        Me.KryptonGroup4.Panel.Controls.Add(Me.KryptonHeader5)
        Me.KryptonGroup4.Size = New System.Drawing.Size(420, 175)
        Me.KryptonGroup4.TabIndex = 3
        '
        'KryptonButton1
        '
        Me.KryptonButton1.Location = New System.Drawing.Point(84, 70)
        Me.KryptonButton1.Name = "KryptonButton1"
        Me.KryptonButton1.Size = New System.Drawing.Size(150, 25)
        Me.KryptonButton1.TabIndex = 2
        Me.KryptonButton1.Values.Text = "Kontaktovat autora"
        '
        'KryptonLabel12
        '
        Me.KryptonLabel12.Location = New System.Drawing.Point(84, 39)
        Me.KryptonLabel12.Name = "KryptonLabel12"
        Me.KryptonLabel12.Size = New System.Drawing.Size(300, 20)
        Me.KryptonLabel12.TabIndex = 1
        Me.KryptonLabel12.Values.Text = "Dotazy, připomínky a hlášení chyb"
        '
        'ImageSlider1
        '
        Me.ImageSlider1.Location = New System.Drawing.Point(14, 39)
        Me.ImageSlider1.Name = "ImageSlider1"
        Me.ImageSlider1.Size = New System.Drawing.Size(56, 56)
        Me.ImageSlider1.TabIndex = 3
        '
        'KryptonHeader5
        '
        Me.KryptonHeader5.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader5.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader5.Name = "KryptonHeader5"
        Me.KryptonHeader5.Size = New System.Drawing.Size(418, 30)
        Me.KryptonHeader5.TabIndex = 0
        Me.KryptonHeader5.Values.Description = ""
        Me.KryptonHeader5.Values.Heading = "Kontakt"
        Me.KryptonHeader5.Values.Image = Nothing
        '
        'KryptonGroup3
        '
        Me.KryptonGroup3.Location = New System.Drawing.Point(11, 11)
        Me.KryptonGroup3.Name = "KryptonGroup3"
        '
        'KryptonGroup3.Panel
        '
        Me.KryptonGroup3.Panel.Controls.Add(Me.PictureBox1)
        Me.KryptonGroup3.Panel.Controls.Add(Me.KryptonLabel15)
        Me.KryptonGroup3.Panel.Controls.Add(Me.KryptonLabel18)
        Me.KryptonGroup3.Panel.Controls.Add(Me.KryptonLabel19)
        Me.KryptonGroup3.Panel.Controls.Add(Me.ImageSlider2)
        Me.KryptonGroup3.Panel.Controls.Add(Me.KryptonHeader4)
        Me.KryptonGroup3.Size = New System.Drawing.Size(420, 226)
        Me.KryptonGroup3.TabIndex = 2
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(14, 39)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(56, 56)
        Me.PictureBox1.TabIndex = 4
        Me.PictureBox1.TabStop = False
        '
        'KryptonLabel15
        '
        Me.KryptonLabel15.Location = New System.Drawing.Point(84, 39)
        Me.KryptonLabel15.Name = "KryptonLabel15"
        Me.KryptonLabel15.Size = New System.Drawing.Size(300, 20)
        Me.KryptonLabel15.TabIndex = 1
        Me.KryptonLabel15.Values.Text = "Upomínky, svátky a narozeniny"
        '
        'KryptonLabel18
        '
        Me.KryptonLabel18.Location = New System.Drawing.Point(84, 65)
        Me.KryptonLabel18.Name = "KryptonLabel18"
        Me.KryptonLabel18.Size = New System.Drawing.Size(300, 20)
        Me.KryptonLabel18.TabIndex = 2
        Me.KryptonLabel18.Values.Text = "Verze 3.5.2"
        '
        'KryptonLabel19
        '
        Me.KryptonLabel19.Location = New System.Drawing.Point(84, 91)
        Me.KryptonLabel19.Name = "KryptonLabel19"
        Me.KryptonLabel19.Size = New System.Drawing.Size(300, 20)
        Me.KryptonLabel19.TabIndex = 3
        Me.KryptonLabel19.Values.Text = "Aktivace programu je zdarma"
        '
        'ImageSlider2
        '
        Me.ImageSlider2.Location = New System.Drawing.Point(14, 105)
        Me.ImageSlider2.Name = "ImageSlider2"
        Me.ImageSlider2.Size = New System.Drawing.Size(56, 56)
        Me.ImageSlider2.TabIndex = 5
        '
        'KryptonHeader4
        '
        Me.KryptonHeader4.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader4.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader4.Name = "KryptonHeader4"
        Me.KryptonHeader4.Size = New System.Drawing.Size(418, 30)
        Me.KryptonHeader4.TabIndex = 0
        Me.KryptonHeader4.Values.Description = ""
        Me.KryptonHeader4.Values.Heading = "O programu"
        Me.KryptonHeader4.Values.Image = Nothing
        '
        'KryptonGroup2
        '
        Me.KryptonGroup2.Location = New System.Drawing.Point(442, 11)
        Me.KryptonGroup2.Name = "KryptonGroup2"
        '
        'KryptonGroup2.Panel
        '
        Me.KryptonGroup2.Panel.Controls.Add(Me.KryptonLabel8)
        Me.KryptonGroup2.Panel.Controls.Add(Me.nwebbrowser)
        Me.KryptonGroup2.Panel.Controls.Add(Me.btnUložitKlíč)
        Me.KryptonGroup2.Panel.Controls.Add(Me.tbActOverMail)
        Me.KryptonGroup2.Panel.Controls.Add(Me.tbActOverKlic)
        Me.KryptonGroup2.Panel.Controls.Add(Me.KryptonLabel6)
        Me.KryptonGroup2.Panel.Controls.Add(Me.KryptonLabel7)
        Me.KryptonGroup2.Panel.Controls.Add(Me.KryptonLabel10)
        Me.KryptonGroup2.Panel.Controls.Add(Me.KryptonLabel5)
        Me.KryptonGroup2.Panel.Controls.Add(Me.KryptonLabel9)
        Me.KryptonGroup2.Panel.Controls.Add(Me.KryptonBorderEdge1)
        Me.KryptonGroup2.Panel.Controls.Add(Me.btnAktOnline)
        Me.KryptonGroup2.Panel.Controls.Add(Me.KryptonLabel1)
        Me.KryptonGroup2.Panel.Controls.Add(Me.KryptonButton6)
        Me.KryptonGroup2.Panel.Controls.Add(Me.SlideAktiv_img)
        Me.KryptonGroup2.Panel.Controls.Add(Me.KryptonLabel4)
        Me.KryptonGroup2.Panel.Controls.Add(Me.KryptonHeader3)
        Me.KryptonGroup2.Panel.Controls.Add(Me.lblOnlineAktivace)
        Me.KryptonGroup2.Size = New System.Drawing.Size(425, 280)
        Me.KryptonGroup2.TabIndex = 1
        '
        'KryptonLabel8
        '
        Me.KryptonLabel8.Location = New System.Drawing.Point(14, 95)
        Me.KryptonLabel8.Name = "KryptonLabel8"
        Me.KryptonLabel8.Size = New System.Drawing.Size(396, 20)
        Me.KryptonLabel8.TabIndex = 2
        Me.KryptonLabel8.Values.Text = "Zvolte aktivaci online, nebo offline zadáním klíče."
        '
        'nwebbrowser
        '
        Me.nwebbrowser.Location = New System.Drawing.Point(390, 250)
        Me.nwebbrowser.MinimumSize = New System.Drawing.Size(20, 20)
        Me.nwebbrowser.Name = "nwebbrowser"
        Me.nwebbrowser.Size = New System.Drawing.Size(20, 20)
        Me.nwebbrowser.TabIndex = 17
        Me.nwebbrowser.TabStop = False
        Me.nwebbrowser.Visible = False
        '
        'btnUložitKlíč
        '
        Me.btnUložitKlíč.Location = New System.Drawing.Point(260, 230)
        Me.btnUložitKlíč.Name = "btnUložitKlíč"
        Me.btnUložitKlíč.Size = New System.Drawing.Size(150, 25)
        Me.btnUložitKlíč.TabIndex = 11
        Me.btnUložitKlíč.Values.Text = "Uložit klíč"
        '
        'tbActOverMail
        '
        Me.tbActOverMail.Location = New System.Drawing.Point(160, 178)
        Me.tbActOverMail.Name = "tbActOverMail"
        Me.tbActOverMail.Size = New System.Drawing.Size(250, 20)
        Me.tbActOverMail.TabIndex = 9
        '
        'tbActOverKlic
        '
        Me.tbActOverKlic.Location = New System.Drawing.Point(160, 204)
        Me.tbActOverKlic.Name = "tbActOverKlic"
        Me.tbActOverKlic.Size = New System.Drawing.Size(250, 20)
        Me.tbActOverKlic.TabIndex = 10
        '
        'KryptonLabel6
        '
        Me.KryptonLabel6.Location = New System.Drawing.Point(14, 178)
        Me.KryptonLabel6.Name = "KryptonLabel6"
        Me.KryptonLabel6.Size = New System.Drawing.Size(140, 20)
        Me.KryptonLabel6.TabIndex = 12
        Me.KryptonLabel6.Values.Text = "E-mail"
        '
        'KryptonLabel7
        '
        Me.KryptonLabel7.Location = New System.Drawing.Point(14, 204)
        Me.KryptonLabel7.Name = "KryptonLabel7"
        Me.KryptonLabel7.Size = New System.Drawing.Size(140, 20)
        Me.KryptonLabel7.TabIndex = 13
        Me.KryptonLabel7.Values.Text = "Aktivační klíč"
        '
        'KryptonLabel10
        '
        Me.KryptonLabel10.Location = New System.Drawing.Point(14, 152)
        Me.KryptonLabel10.Name = "KryptonLabel10"
        Me.KryptonLabel10.Size = New System.Drawing.Size(396, 20)
        Me.KryptonLabel10.TabIndex = 14
        Me.KryptonLabel10.Values.Text = "Klíč obdržíte zdarma na webu autora"
        '
        'KryptonLabel5
        '
        Me.KryptonLabel5.Location = New System.Drawing.Point(14, 126)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Size = New System.Drawing.Size(140, 20)
        Me.KryptonLabel5.TabIndex = 15
        Me.KryptonLabel5.Values.Text = "Offline aktivace"
        '
        'KryptonLabel9
        '
        Me.KryptonLabel9.Location = New System.Drawing.Point(14, 232)
        Me.KryptonLabel9.Name = "KryptonLabel9"
        Me.KryptonLabel9.Size = New System.Drawing.Size(240, 20)
        Me.KryptonLabel9.TabIndex = 16
        Me.KryptonLabel9.Values.Text = "Klíč má tvar 0000-0000-0000-0000"
        '
        'KryptonBorderEdge1
        '
        Me.KryptonBorderEdge1.AutoSize = False
        Me.KryptonBorderEdge1.Location = New System.Drawing.Point(14, 118)
        Me.KryptonBorderEdge1.Name = "KryptonBorderEdge1"
        Me.KryptonBorderEdge1.Size = New System.Drawing.Size(396, 1)
        Me.KryptonBorderEdge1.Text = "KryptonBorderEdge1"
        '
        'btnAktOnline
        '
        Me.btnAktOnline.Location = New System.Drawing.Point(260, 37)
        Me.btnAktOnline.Name = "btnAktOnline"
        Me.btnAktOnline.Size = New System.Drawing.Size(150, 25)
        Me.btnAktOnline.TabIndex = 3
        Me.btnAktOnline.Values.Text = "Aktivovat online"
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(70, 41)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(180, 20)
        Me.KryptonLabel1.TabIndex = 4
        Me.KryptonLabel1.Values.Text = "Online aktivace"
        '
        'KryptonButton6
        '
        Me.KryptonButton6.Location = New System.Drawing.Point(260, 124)
        Me.KryptonButton6.Name = "KryptonButton6"
        Me.KryptonButton6.Size = New System.Drawing.Size(150, 25)
        Me.KryptonButton6.TabIndex = 8
        Me.KryptonButton6.Values.Text = "Získat klíč"
        '
        'SlideAktiv_img
        '
        Me.SlideAktiv_img.Location = New System.Drawing.Point(14, 39)
        Me.SlideAktiv_img.Name = "SlideAktiv_img"
        Me.SlideAktiv_img.Size = New System.Drawing.Size(48, 48)
        Me.SlideAktiv_img.TabIndex = 5
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.Location = New System.Drawing.Point(70, 67)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(340, 20)
        Me.KryptonLabel4.TabIndex = 6
        Me.KryptonLabel4.Values.Text = "Bez aktivace jsou některé volby zablokovány."
        '
        'KryptonHeader3
        '
        Me.KryptonHeader3.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader3.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader3.Name = "KryptonHeader3"
        Me.KryptonHeader3.Size = New System.Drawing.Size(423, 30)
        Me.KryptonHeader3.TabIndex = 0
        Me.KryptonHeader3.Values.Description = ""
        Me.KryptonHeader3.Values.Heading = "Aktivace"
        Me.KryptonHeader3.Values.Image = Nothing
        '
        'lblOnlineAktivace
        '
        Me.lblOnlineAktivace.Location = New System.Drawing.Point(260, 41)
        Me.lblOnlineAktivace.Name = "lblOnlineAktivace"
        Me.lblOnlineAktivace.Size = New System.Drawing.Size(150, 20)
        Me.lblOnlineAktivace.TabIndex = 7
        Me.lblOnlineAktivace.Values.Text = "Příprava"
        '
        'KryptonGroup1
        '
        Me.KryptonGroup1.Location = New System.Drawing.Point(442, 302)
        Me.KryptonGroup1.Name = "KryptonGroup1"
        '
        'KryptonGroup1.Panel
        '
        Me.KryptonGroup1.Panel.Controls.Add(Me.btnAktualizovat)
        Me.KryptonGroup1.Panel.Controls.Add(Me.lblAktualizovat)
        Me.KryptonGroup1.Panel.Controls.Add(Me.KryptonLabel11)
        Me.KryptonGroup1.Panel.Controls.Add(Me.SlideAktual_img)
        Me.KryptonGroup1.Panel.Controls.Add(Me.KryptonHeader2)
        Me.KryptonGroup1.Size = New System.Drawing.Size(425, 121)
        Me.KryptonGroup1.TabIndex = 0
        '
        'btnAktualizovat
        '
        Me.btnAktualizovat.Location = New System.Drawing.Point(260, 87)
        Me.btnAktualizovat.Name = "btnAktualizovat"
        Me.btnAktualizovat.Size = New System.Drawing.Size(150, 25)
        Me.btnAktualizovat.TabIndex = 3
        Me.btnAktualizovat.Values.Text = "Aktualizovat"
        '
        'lblAktualizovat
        '
        Me.lblAktualizovat.Location = New System.Drawing.Point(70, 63)
        Me.lblAktualizovat.Name = "lblAktualizovat"
        Me.lblAktualizovat.Size = New System.Drawing.Size(340, 20)
        Me.lblAktualizovat.TabIndex = 2
        Me.lblAktualizovat.Values.Text = "Probíhá hledání nové verze"
        '
        'KryptonLabel11
        '
        Me.KryptonLabel11.Location = New System.Drawing.Point(70, 39)
        Me.KryptonLabel11.Name = "KryptonLabel11"
        Me.KryptonLabel11.Size = New System.Drawing.Size(340, 20)
        Me.KryptonLabel11.TabIndex = 1
        Me.KryptonLabel11.Values.Text = "Kontrola nové verze programu"
        '
        'SlideAktual_img
        '
        Me.SlideAktual_img.Location = New System.Drawing.Point(14, 39)
        Me.SlideAktual_img.Name = "SlideAktual_img"
        Me.SlideAktual_img.Size = New System.Drawing.Size(48, 48)
        Me.SlideAktual_img.TabIndex = 4
        '
        'KryptonHeader2
        '
        Me.KryptonHeader2.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader2.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader2.Name = "KryptonHeader2"
        Me.KryptonHeader2.Size = New System.Drawing.Size(423, 30)
        Me.KryptonHeader2.TabIndex = 0
        Me.KryptonHeader2.Values.Description = ""
        Me.KryptonHeader2.Values.Heading = "Aktualizace"
        Me.KryptonHeader2.Values.Image = Nothing
        '
        'KryptonButton2
        '
        Me.KryptonButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonButton2.Location = New System.Drawing.Point(776, 1)
        Me.KryptonButton2.Name = "KryptonButton2"
        Me.KryptonButton2.Size = New System.Drawing.Size(100, 22)
        Me.KryptonButton2.TabIndex = 1
        Me.KryptonButton2.TabStop = False
        Me.KryptonButton2.Values.Text = "Minimalizovat"
        '
        'panStavProgramu
        '
        Me.panStavProgramu.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.panStavProgramu.Location = New System.Drawing.Point(570, 300)
        Me.panStavProgramu.Name = "panStavProgramu"
        '
        'panStavProgramu.Panel
        '
        Me.panStavProgramu.Panel.Controls.Add(Me.btnVyřešit)
        Me.panStavProgramu.Panel.Controls.Add(Me.SlideAktivace)
        Me.panStavProgramu.Panel.Controls.Add(Me.KryptonLabel2)
        Me.panStavProgramu.Panel.Controls.Add(Me.SlideAktualizace)
        Me.panStavProgramu.Panel.Controls.Add(Me.KryptonLabel3)
        Me.panStavProgramu.Panel.Controls.Add(Me.KryptonHeader1)
        Me.panStavProgramu.Size = New System.Drawing.Size(300, 150)
        Me.panStavProgramu.TabIndex = 2
        Me.panStavProgramu.Visible = False
        '
        'btnVyřešit
        '
        Me.btnVyřešit.Enabled = False
        Me.btnVyřešit.Location = New System.Drawing.Point(14, 114)
        Me.btnVyřešit.Name = "btnVyřešit"
        Me.btnVyřešit.Size = New System.Drawing.Size(270, 25)
        Me.btnVyřešit.TabIndex = 5
        Me.btnVyřešit.Values.Text = "Vyřešit objevené problémy"
        '
        'SlideAktivace
        '
        Me.SlideAktivace.Location = New System.Drawing.Point(14, 76)
        Me.SlideAktivace.Name = "SlideAktivace"
        Me.SlideAktivace.Size = New System.Drawing.Size(32, 32)
        Me.SlideAktivace.TabIndex = 3
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(52, 82)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(232, 20)
        Me.KryptonLabel2.TabIndex = 4
        Me.KryptonLabel2.Values.Text = "Aktivace programu"
        '
        'SlideAktualizace
        '
        Me.SlideAktualizace.Location = New System.Drawing.Point(14, 38)
        Me.SlideAktualizace.Name = "SlideAktualizace"
        Me.SlideAktualizace.Size = New System.Drawing.Size(32, 32)
        Me.SlideAktualizace.TabIndex = 1
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Location = New System.Drawing.Point(52, 44)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(232, 20)
        Me.KryptonLabel3.TabIndex = 2
        Me.KryptonLabel3.Values.Text = "Aktualizace programu"
        '
        'KryptonHeader1
        '
        Me.KryptonHeader1.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecAny() {Me.ButtonSpecAny1})
        Me.KryptonHeader1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader1.Name = "KryptonHeader1"
        Me.KryptonHeader1.Size = New System.Drawing.Size(298, 30)
        Me.KryptonHeader1.TabIndex = 0
        Me.KryptonHeader1.Values.Description = ""
        Me.KryptonHeader1.Values.Heading = "Stav programu"
        Me.KryptonHeader1.Values.Image = Nothing
        '
        'ButtonSpecAny1
        '
        Me.ButtonSpecAny1.Style = ComponentFactory.Krypton.Toolkit.PaletteButtonStyle.Command
        Me.ButtonSpecAny1.Text = "Zavřít"
        '
        'timAktualizace
        '
        Me.timAktualizace.Enabled = True
        Me.timAktualizace.Interval = 3000
        '
        'timStavProgramu
        '
        Me.timStavProgramu.Interval = 1000
        '
        'timOProgramu
        '
        Me.timOProgramu.Interval = 2000
        '
        'timNeaktivováno
        '
        Me.timNeaktivováno.Interval = 1000
        '
        'timSlideNextInterval
        '
        Me.timSlideNextInterval.Interval = 750
        '
        'PrintDialog1
        '
        Me.PrintDialog1.Document = Me.PrintDocument1
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.Document = Me.PrintDocument1
        '
        'PageSetupDialog1
        '
        Me.PageSetupDialog1.Document = Me.PrintDocument1
        '
        'timEnabledPriority
        '
        Me.timEnabledPriority.Interval = 1000
        '
        'Form1
        '
        Me.ClientSize = New System.Drawing.Size(880, 460)
        Me.Controls.Add(Me.panStavProgramu)
        Me.Controls.Add(Me.KryptonButton2)
        Me.Controls.Add(Me.KryptonPanel2)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Gold! RemindBoard"
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel2.ResumeLayout(False)
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.KryptonGroup6.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup6.Panel.ResumeLayout(False)
        Me.KryptonGroup6.Panel.PerformLayout()
        CType(Me.KryptonGroup6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup6.ResumeLayout(False)
        CType(Me.cbKategorieFiltr, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.panToday1.ResumeLayout(False)
        Me.panToday1.PerformLayout()
        CType(Me.RbPanel01.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RbPanel01.Panel.ResumeLayout(False)
        Me.RbPanel01.Panel.PerformLayout()
        CType(Me.RbPanel01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RbPanel01.ResumeLayout(False)
        CType(Me.RbImage01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblRbPan01.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.lblRbPan01.Panel.ResumeLayout(False)
        Me.lblRbPan01.Panel.PerformLayout()
        CType(Me.lblRbPan01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.lblRbPan01.ResumeLayout(False)
        CType(Me.KryptonGroup10.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup10.Panel.ResumeLayout(False)
        CType(Me.KryptonGroup10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup10.ResumeLayout(False)
        CType(Me.PbProgressX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PbProgress0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PbProgress1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PbProgress2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PbProgress3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PbProgress6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PbProgress4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PbProgress5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonGroup9.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup9.Panel.ResumeLayout(False)
        CType(Me.KryptonGroup9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup9.ResumeLayout(False)
        CType(Me.RbPbPriorita1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RbPbPriorita5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RbPbPriorita4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RbPbPriorita3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RbPbPriorita2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RbPanel02.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RbPanel02.Panel.ResumeLayout(False)
        Me.RbPanel02.Panel.PerformLayout()
        CType(Me.RbPanel02, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RbPanel02.ResumeLayout(False)
        CType(Me.RbImage02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RbPanel03.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RbPanel03.Panel.ResumeLayout(False)
        Me.RbPanel03.Panel.PerformLayout()
        CType(Me.RbPanel03, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RbPanel03.ResumeLayout(False)
        CType(Me.RbImage03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RbPanel04.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RbPanel04.Panel.ResumeLayout(False)
        Me.RbPanel04.Panel.PerformLayout()
        CType(Me.RbPanel04, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RbPanel04.ResumeLayout(False)
        CType(Me.RbImage04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RbPanel05.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RbPanel05.Panel.ResumeLayout(False)
        Me.RbPanel05.Panel.PerformLayout()
        CType(Me.RbPanel05, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RbPanel05.ResumeLayout(False)
        CType(Me.RbImage05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RbPanel06.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RbPanel06.Panel.ResumeLayout(False)
        Me.RbPanel06.Panel.PerformLayout()
        CType(Me.RbPanel06, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RbPanel06.ResumeLayout(False)
        CType(Me.RbImage06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RbPanel07.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RbPanel07.Panel.ResumeLayout(False)
        Me.RbPanel07.Panel.PerformLayout()
        CType(Me.RbPanel07, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RbPanel07.ResumeLayout(False)
        CType(Me.RbImage07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RbPanel08.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RbPanel08.Panel.ResumeLayout(False)
        Me.RbPanel08.Panel.PerformLayout()
        CType(Me.RbPanel08, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RbPanel08.ResumeLayout(False)
        CType(Me.RbImage08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RbPanel09.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RbPanel09.Panel.ResumeLayout(False)
        Me.RbPanel09.Panel.PerformLayout()
        CType(Me.RbPanel09, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RbPanel09.ResumeLayout(False)
        CType(Me.RbImage09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RbPanel10.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RbPanel10.Panel.ResumeLayout(False)
        Me.RbPanel10.Panel.PerformLayout()
        CType(Me.RbPanel10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RbPanel10.ResumeLayout(False)
        CType(Me.RbImage10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RbPanel11.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RbPanel11.Panel.ResumeLayout(False)
        Me.RbPanel11.Panel.PerformLayout()
        CType(Me.RbPanel11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RbPanel11.ResumeLayout(False)
        CType(Me.RbImage11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RbPanel12.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RbPanel12.Panel.ResumeLayout(False)
        Me.RbPanel12.Panel.PerformLayout()
        CType(Me.RbPanel12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RbPanel12.ResumeLayout(False)
        CType(Me.RbImage12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RbPanel13.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RbPanel13.Panel.ResumeLayout(False)
        Me.RbPanel13.Panel.PerformLayout()
        CType(Me.RbPanel13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RbPanel13.ResumeLayout(False)
        CType(Me.RbImage13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RbPanel14.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RbPanel14.Panel.ResumeLayout(False)
        Me.RbPanel14.Panel.PerformLayout()
        CType(Me.RbPanel14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RbPanel14.ResumeLayout(False)
        CType(Me.RbImage14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RbPanel15.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RbPanel15.Panel.ResumeLayout(False)
        Me.RbPanel15.Panel.PerformLayout()
        CType(Me.RbPanel15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RbPanel15.ResumeLayout(False)
        CType(Me.RbImage15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RbPanel16.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RbPanel16.Panel.ResumeLayout(False)
        Me.RbPanel16.Panel.PerformLayout()
        CType(Me.RbPanel16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RbPanel16.ResumeLayout(False)
        CType(Me.RbImage16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RbPanel17.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RbPanel17.Panel.ResumeLayout(False)
        Me.RbPanel17.Panel.PerformLayout()
        CType(Me.RbPanel17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RbPanel17.ResumeLayout(False)
        CType(Me.RbImage17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RbPanel18.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RbPanel18.Panel.ResumeLayout(False)
        Me.RbPanel18.Panel.PerformLayout()
        CType(Me.RbPanel18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RbPanel18.ResumeLayout(False)
        CType(Me.RbImage18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RbPanel19.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RbPanel19.Panel.ResumeLayout(False)
        Me.RbPanel19.Panel.PerformLayout()
        CType(Me.RbPanel19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RbPanel19.ResumeLayout(False)
        CType(Me.RbImage19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RbPanel20.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RbPanel20.Panel.ResumeLayout(False)
        Me.RbPanel20.Panel.PerformLayout()
        CType(Me.RbPanel20, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RbPanel20.ResumeLayout(False)
        CType(Me.RbImage20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RbPanel21.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RbPanel21.Panel.ResumeLayout(False)
        Me.RbPanel21.Panel.PerformLayout()
        CType(Me.RbPanel21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RbPanel21.ResumeLayout(False)
        CType(Me.RbImage21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RbPanel22.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RbPanel22.Panel.ResumeLayout(False)
        Me.RbPanel22.Panel.PerformLayout()
        CType(Me.RbPanel22, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RbPanel22.ResumeLayout(False)
        CType(Me.RbImage22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RbPanel23.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RbPanel23.Panel.ResumeLayout(False)
        Me.RbPanel23.Panel.PerformLayout()
        CType(Me.RbPanel23, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RbPanel23.ResumeLayout(False)
        CType(Me.RbImage23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RbPanel24.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RbPanel24.Panel.ResumeLayout(False)
        Me.RbPanel24.Panel.PerformLayout()
        CType(Me.RbPanel24, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RbPanel24.ResumeLayout(False)
        CType(Me.RbImage24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RbPanel25.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RbPanel25.Panel.ResumeLayout(False)
        Me.RbPanel25.Panel.PerformLayout()
        CType(Me.RbPanel25, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RbPanel25.ResumeLayout(False)
        CType(Me.RbImage25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RbPanel26.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RbPanel26.Panel.ResumeLayout(False)
        Me.RbPanel26.Panel.PerformLayout()
        CType(Me.RbPanel26, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RbPanel26.ResumeLayout(False)
        CType(Me.RbImage26, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

End Class
