Partial Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        '
        'tbJméno
        '
        Me.tbJméno.Location = New System.Drawing.Point(261, 90)
        Me.tbJméno.Name = "tbJméno"
        Me.tbJméno.Size = New System.Drawing.Size(117, 20)
        Me.tbJméno.TabIndex = 1
        Me.tbJméno.TabStop = False
        '
        'KryptonLabel40
        '
        Me.KryptonLabel40.Location = New System.Drawing.Point(209, 90)
        Me.KryptonLabel40.Name = "KryptonLabel40"
        Me.KryptonLabel40.Size = New System.Drawing.Size(46, 20)
        Me.KryptonLabel40.TabIndex = 14
        Me.KryptonLabel40.Values.Text = "Jméno"
        '
        'KryptonComboBox1
        '
        Me.KryptonComboBox1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.KryptonComboBox1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.KryptonComboBox1.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecAny() {Me.ButtonSpecAny2})
        Me.KryptonComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.KryptonComboBox1.DropDownWidth = 130
        Me.KryptonComboBox1.Items.AddRange(New Object() {"Adam 1224", "Adéla 0902", "Adolf 0617", "Adriana 0626", "Agáta 1014", "Alan 0814", "Albert 1121", "Albína 1216", "Alena 0813", "Aleš 0413", "Alexandr 0227", "Alexandra 0421", "Alexej 0503", "Alice 0115", "Alois 0621", "Alžběta 1119", "Ambrož 1207", "Anastázie 0415", "Anděla 0311", "Andrea 0926", "Andrej 1011", "Aneta 0517", "Anežka 0302", "Anna 0726", "Antonie 0612", "Antonín 0613", "Apolena 0209", "Arnošt 0330", "Artur 1126", "Augustýn 0828", "Barbora 1204", "Bartoloměj 0824", "Beáta 1025", "Bedřich 0301", "Běla 0121", "Benedikt 1112", "Bernard 0820", "Berta 0923", "Blahoslav 0430", "Blanka 1202", "Blažej 0203", "Blažena 0510", "Bohdan 1109", "Bohdana 0111", "Bohumil 1003", "Bohumila 1228", "Bohumír 1108", "Bohuslav 0822", "Bohuslava 0707", "Boleslav 0906", "Bonifác 0514", "Boris 0905", "Bořek 0712", "Bořivoj 0730", "Božena 0211", "Brigita 1021", "Bronislav 0903", "Bruno 0611", "Břetislav 0110", "Cecílie 1122", "Ctibor 0509", "Ctirad 0116", "Cyril 0705", "Čeněk 0719", "Čestmír 0108", "Dagmar 1220", "Dalibor 0604", "Dalimil 0105", "Dana 1211", "Daniel 1217", "Daniela 0909", "Darina 0922", "Darja 0410", "David 1230", "Denisa 0911", "Diana 0104", "Dita 0327", "Dobromila 0205", "Dobroslav 0605", "Dominik 0804", "Dorota 0226", "Doubravka 0119", "Drahomíra 0718", "Drahoslav 0117", "Drahoslava 0709", "Dušan 0409", "Edita 0113", "Eduard 0318", "Elena 0316", "Eliška 1005", "Ema 0408", "Emanuel 0326", "Emil 0522", "Emílie 1124", "Erik 1026", "Erika 0402", "Ester 1219", "Eva 1224", "Evelína 0829", "Evžen 1110", "Evženie 0422", "Felix 1101", "Ferdinand 0530", "Filip 0526", "František 1004", "Františka 0309", "Gabriel 0324", "Gabriela 0308", "Gita 0610", "Gizela 0218", "Gustav 0802", "Hana 0815", "Hanuš 1006", "Havel 1016", "Hedvika 1017", "Helena 0818", "Herbert 0316", "Hermína 0407", "Horymír 0229", "Hubert 1103", "Hugo 0401", "Hynek 0201", "Ida 0315", "Ignác 0731", "Igor 1001", "Ilja 0720", "Ilona 0120", "Ingrid 0127", "Irena 0416", "Irma 0910", "Iva 1201", "Ivan 0625", "Ivana 0404", "Iveta 0607", "Ivo 0519", "Ivona 0323", "Izabela 0411", "Jáchym 0816", "Jakub 0725", "Jan 0624", "Jana 0524", "Jarmil 0602", "Jarmila 0204", "Jaromír 0924", "Jaroslav 0427", "Jaroslava 0701", "Jeroným 0930", "Jindřich 0715", "Jindřiška 0904", "Jiří 0424", "Jiřina 0215", "Jitka 1205", "Johana 0821", "Jolana 0915", "Jonáš 0927", "Josef 0319", "Judita 1229", "Julie 1210", "Julius 0412", "Justýna 1007", "Kamil 0303", "Kamila 0531", "Karel 1104", "Karina 0102", "Karolína 0714", "Kateřina 1125", "Kazimír 0305", "Klára 0812", "Klaudie 0505", "Klement 1123", "Kristián 0805", "Kristýna 0724", "Kryštof 0918", "Květa 0620", "Květoslav 0504", "Květoslava 1208", "Kvido 0331", "Lada 0807", "Ladislav 0627", "Laura 0601", "Lenka 0221", "Leona 0322", "Leopold 1115", "Leoš 0619", "Liběna 1106", "Libor 0723", "Libuše 0710", "Liliana 0225", "Linda 0901", "Ljuba 0216", "Lubomír 0628", "Lubor 0913", "Luboš 0716", "Lucie 1213", "Luděk 0826", "Ludmila 0916", "Ludvík 0819", "Lukáš 1018", "Lumír 0228", "Lýdie 1214", "Magdaléna 0722", "Mahulena 1117", "Marcel 1012", "Marcela 0420", "Marek 0425", "Marián 0325", "Mariana 0908", "Marie 0912", "Marika 0131", "Marina 1010", "Markéta 0713", "Marta 0729", "Martin 1111", "Martina 0717", "Matěj 0224", "Matouš 0921", "Matylda 0314", "Maxim 0529", "Medard 0608", "Metoděj 0705", "Michaela 1019", "Michal 0929", "Mikuláš 1206", "Milada 0208", "Milan 0618", "Milena 0124", "Miloslav 1218", "Miloslava 0217", "Miloš 0125", "Miluše 0803", "Miriam 1105", "Miroslav 0306", "Miroslava 0405", "Mojmír 0210", "Monika 0521", "Naděžda 0917", "Natálie 1221", "Nataša 0518", "Nela 0202", "Nikola 1120", "Nina 1024", "Nora 0708", "Norbert 0606", "Oldřich 0220", "Oldřiška 0806", "Oleg 0920", "Olga 0711", "Oliver 1002", "Olívie 1002", "Ondřej 1130", "Oskar 0801", "Otakar 0827", "Otmar 1116", "Oto 0426", "Otýlie 0128", "Pankrác 0512", "Patricie 0702", "Patrik 0219", "Pavel 0629", "Pavla 0622", "Pavlína 0831", "Petr 0222", "Petr 0629", "Petra 0817", "Pravoslav 0112", "Prokop 0704", "Přemysl 0516", "Radana 1215", "Radek 0321", "Radim 0825", "Radka 0914", "Radmila 0103", "Radomír 0703", "Radoslav 0506", "Radovan 0114", "Regína 0907", "Renáta 1013", "René 1128", "Richard 0403", "Robert 0429", "Robin 0130", "Roland 0614", "Roman 0809", "Romana 1118", "Rostislav 0419", "Rudolf 0417", "Rút 0314", "Růžena 0313", "Řehoř 0312", "Sabina 1022", "Samuel 0901", "Sandra 0823", "Sára 1009", "Saskie 1107", "Sáva 1114", "Servác 0513", "Silvestr 1231", "Silvie 1029", "Simona 1212", "Slavěna 0212", "Slavomír 0122", "Soběslav 0808", "Soňa 0328", "Stanislav 0507", "Stanislava 0609", "Stela 0304", "Svatava 0511", "Svatopluk 0223", "Svatoslav 1203", "Světlana 0320", "Šárka 0630", "Šarlota 1027", "Šimon 1222", "Štefan 1009", "Štěpán 1226", "Štěpánka 1031", "Tadeáš 1030", "Tamara 0603", "Taťána 0329", "Teodor 1023", "Tereza 1015", "Tibor 1113", "Tomáš 0307", "Václav 0928", "Valdemar 0527", "Valentýn 0214", "Valérie 0418", "Vanda 0206", "Vavřinec 0810", "Věnceslav 0213", "Vendelín 1020", "Vendula 0406", "Věra 1008", "Veronika 0207", "Věroslav 0727", "Viktor 0728", "Viktorie 0310", "Vilém 0528", "Vilma 0107", "Vincenc 0414", "Viola 0525", "Vít 0615", "Vítězslav 0721", "Vladan 0109", "Vladěna 0830", "Vladimír 0523", "Vladislav 0118", "Vlasta 1223", "Vlastimil 0317", "Vlastislav 0428", "Vojtěch 0423", "Vratislav 1209", "Xenie 1127", "Zbyněk 0616", "Zbyšek 0520", "Zdeněk 0123", "Zdeňka 0623", "Zdislava 0129", "Zikmund 0502", "Zina 1129", "Zita 0919", "Zlata 0925", "Zora 0126", "Zuzana 0811", "Žaneta 1227", "Žofie 0515"})
        Me.KryptonComboBox1.Location = New System.Drawing.Point(261, 140)
        Me.KryptonComboBox1.Name = "KryptonComboBox1"
        Me.KryptonComboBox1.Size = New System.Drawing.Size(116, 21)
        Me.KryptonComboBox1.TabIndex = 5
        Me.KryptonComboBox1.TabStop = False
        '
        'ButtonSpecAny2
        '
        Me.ButtonSpecAny2.Type = ComponentFactory.Krypton.Toolkit.PaletteButtonSpecStyle.ArrowUp
        Me.ButtonSpecAny2.UniqueName = "3981A51F8F1E4AAD80A848FEFB02C65F"
        '
        'KryptonLabel39
        '
        Me.KryptonLabel39.Location = New System.Drawing.Point(209, 142)
        Me.KryptonLabel39.Name = "KryptonLabel39"
        Me.KryptonLabel39.Size = New System.Drawing.Size(46, 20)
        Me.KryptonLabel39.TabIndex = 16
        Me.KryptonLabel39.Values.Text = "Hledat"
        '
        'KryptonBorderEdge10
        '
        Me.KryptonBorderEdge10.AutoSize = False
        Me.KryptonBorderEdge10.Location = New System.Drawing.Point(209, 184)
        Me.KryptonBorderEdge10.Name = "KryptonBorderEdge10"
        Me.KryptonBorderEdge10.Size = New System.Drawing.Size(169, 37)
        Me.KryptonBorderEdge10.Text = "KryptonBorderEdge10"
        '
        'KryptonGroup8
        '
        Me.KryptonGroup8.Location = New System.Drawing.Point(12, 278)
        Me.KryptonGroup8.Name = "KryptonGroup8"
        Me.KryptonGroup8.Panel.Controls.Add(Me.KryptonBorderEdge3)
        Me.KryptonGroup8.Panel.Controls.Add(Me.chbZelenýProgress)
        Me.KryptonGroup8.Panel.Controls.Add(Me.KryptonLabel33)
        Me.KryptonGroup8.Panel.Controls.Add(Me.chbOddělovač)
        Me.KryptonGroup8.Panel.Controls.Add(Me.KryptonLabel35)
        Me.KryptonGroup8.Panel.Controls.Add(Me.KryptonHeader9)
        Me.KryptonGroup8.Size = New System.Drawing.Size(463, 149)
        Me.KryptonGroup8.TabIndex = 53
        '
        'KryptonBorderEdge3
        '
        Me.KryptonBorderEdge3.AutoSize = False
        Me.KryptonBorderEdge3.Location = New System.Drawing.Point(5, 79)
        Me.KryptonBorderEdge3.Name = "KryptonBorderEdge3"
        Me.KryptonBorderEdge3.Size = New System.Drawing.Size(450, 1)
        Me.KryptonBorderEdge3.Text = "KryptonBorderEdge3"
        '
        'chbZelenýProgress
        '
        Me.chbZelenýProgress.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chbZelenýProgress.Location = New System.Drawing.Point(362, 94)
        Me.chbZelenýProgress.Name = "chbZelenýProgress"
        Me.chbZelenýProgress.Size = New System.Drawing.Size(70, 20)
        Me.chbZelenýProgress.TabIndex = 18
        Me.chbZelenýProgress.TabStop = False
        Me.chbZelenýProgress.Text = "Zapnuto"
        Me.chbZelenýProgress.Values.Text = "Zapnuto"
        '
        'KryptonLabel33
        '
        Me.KryptonLabel33.Location = New System.Drawing.Point(5, 86)
        Me.KryptonLabel33.Name = "KryptonLabel33"
        Me.KryptonLabel33.Size = New System.Drawing.Size(292, 36)
        Me.KryptonLabel33.TabIndex = 17
        Me.KryptonLabel33.Values.Text = "Upomínky s průběhem nastaveným na 100% budou" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "označeny " & _
            "zeleně."
        '
        'chbOddělovač
        '
        Me.chbOddělovač.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chbOddělovač.Location = New System.Drawing.Point(361, 46)
        Me.chbOddělovač.Name = "chbOddělovač"
        Me.chbOddělovač.Size = New System.Drawing.Size(70, 20)
        Me.chbOddělovač.TabIndex = 16
        Me.chbOddělovač.TabStop = False
        Me.chbOddělovač.Text = "Zapnuto"
        Me.chbOddělovač.Values.Text = "Zapnuto"
        '
        'KryptonLabel35
        '
        Me.KryptonLabel35.Location = New System.Drawing.Point(5, 37)
        Me.KryptonLabel35.Name = "KryptonLabel35"
        Me.KryptonLabel35.Size = New System.Drawing.Size(308, 36)
        Me.KryptonLabel35.TabIndex = 15
        Me.KryptonLabel35.Values.Text = "Zobrazí se mezi upomínkami řádek s dnešním datem." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Přesně poté vidíte, kde se mezi u" & _
            "pomínkami nacházíte."
        '
        'KryptonHeader9
        '
        Me.KryptonHeader9.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader9.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader9.Name = "KryptonHeader9"
        Me.KryptonHeader9.Size = New System.Drawing.Size(461, 30)
        Me.KryptonHeader9.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.KryptonHeader9.TabIndex = 0
        Me.KryptonHeader9.Values.Description = ""
        Me.KryptonHeader9.Values.Heading = "Zvýraznění upomínek"
        Me.KryptonHeader9.Values.Image = Nothing
        '
        'KryptonGroup7
        '
        Me.KryptonGroup7.Location = New System.Drawing.Point(11, 11)
        Me.KryptonGroup7.Name = "KryptonGroup7"
        Me.KryptonGroup7.Panel.Controls.Add(Me.tbEditNázev)
        Me.KryptonGroup7.Panel.Controls.Add(Me.KryptonLabel26)
        Me.KryptonGroup7.Panel.Controls.Add(Me.cbKategorie)
        Me.KryptonGroup7.Panel.Controls.Add(Me.KryptonLabel21)
        Me.KryptonGroup7.Panel.Controls.Add(Me.KryptonBorderEdge2)
        Me.KryptonGroup7.Panel.Controls.Add(Me.btnUložit)
        Me.KryptonGroup7.Panel.Controls.Add(Me.btnZrušit)
        Me.KryptonGroup7.Panel.Controls.Add(Me.lblEditLast)
        Me.KryptonGroup7.Panel.Controls.Add(Me.btnZachovat)
        Me.KryptonGroup7.Panel.Controls.Add(Me.lblDošloKeZměně)
        Me.KryptonGroup7.Panel.Controls.Add(Me.btnNahradit)
        Me.KryptonGroup7.Panel.Controls.Add(Me.KryptonLinkLabel4)
        Me.KryptonGroup7.Panel.Controls.Add(Me.tbEditPriorita)
        Me.KryptonGroup7.Panel.Controls.Add(Me.numPerMon)
        Me.KryptonGroup7.Panel.Controls.Add(Me.KryptonLabel27)
        Me.KryptonGroup7.Panel.Controls.Add(Me.KryptonLabel24)
        Me.KryptonGroup7.Panel.Controls.Add(Me.KryptonLinkLabel3)
        Me.KryptonGroup7.Panel.Controls.Add(Me.tbeditvytvořeno)
        Me.KryptonGroup7.Panel.Controls.Add(Me.numPerDen)
        Me.KryptonGroup7.Panel.Controls.Add(Me.KryptonLinkLabel2)
        Me.KryptonGroup7.Panel.Controls.Add(Me.KryptonLabel22)
        Me.KryptonGroup7.Panel.Controls.Add(Me.KryptonHeader8)
        Me.KryptonGroup7.Panel.Controls.Add(Me.KryptonLabel25)
        Me.KryptonGroup7.Panel.Controls.Add(Me.KryptonLabel30)
        Me.KryptonGroup7.Panel.Controls.Add(Me.tbEditPlán)
        Me.KryptonGroup7.Panel.Controls.Add(Me.KryptonLabel31)
        Me.KryptonGroup7.Panel.Controls.Add(Me.KryptonLabel29)
        Me.KryptonGroup7.Panel.Controls.Add(Me.tbEditPopis)
        Me.KryptonGroup7.Panel.Controls.Add(Me.KryptonLabel28)
        Me.KryptonGroup7.Panel.Controls.Add(Me.KryptonBorderEdge7)
        Me.KryptonGroup7.Size = New System.Drawing.Size(464, 261)
        Me.KryptonGroup7.TabIndex = 52
        '
        'tbEditNázev
        '
        Me.tbEditNázev.AutoCompleteCustomSource.AddRange(New String() {"vše", "jedna", "dva", "tři"})
        Me.tbEditNázev.DropDownWidth = 117
        Me.tbEditNázev.Items.AddRange(New Object() {"Práce", "Vše"})
        Me.tbEditNázev.Location = New System.Drawing.Point(59, 73)
        Me.tbEditNázev.Name = "tbEditNázev"
        Me.tbEditNázev.Size = New System.Drawing.Size(369, 21)
        Me.tbEditNázev.Sorted = True
        Me.tbEditNázev.TabIndex = 59
        '
        'KryptonLabel26
        '
        Me.KryptonLabel26.Location = New System.Drawing.Point(182, 168)
        Me.KryptonLabel26.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.KryptonLabel26.Name = "KryptonLabel26"
        Me.KryptonLabel26.Size = New System.Drawing.Size(66, 20)
        Me.KryptonLabel26.TabIndex = 56
        Me.KryptonLabel26.Values.Text = "Kategorie:"
        '
        'cbKategorie
        '
        Me.cbKategorie.AutoCompleteCustomSource.AddRange(New String() {"vše", "jedna", "dva", "tři"})
        Me.cbKategorie.DropDownWidth = 117
        Me.cbKategorie.Items.AddRange(New Object() {"Vše"})
        Me.cbKategorie.Location = New System.Drawing.Point(249, 167)
        Me.cbKategorie.Name = "cbKategorie"
        Me.cbKategorie.Size = New System.Drawing.Size(100, 21)
        Me.cbKategorie.TabIndex = 55
        '
        'KryptonLabel21
        '
        Me.KryptonLabel21.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ItalicControl
        Me.KryptonLabel21.Location = New System.Drawing.Point(25, 34)
        Me.KryptonLabel21.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.KryptonLabel21.Name = "KryptonLabel21"
        Me.KryptonLabel21.Size = New System.Drawing.Size(426, 36)
        Me.KryptonLabel21.TabIndex = 52
        Me.KryptonLabel21.Values.Image = My.Resources.Resources._16_info_big
        Me.KryptonLabel21.Values.Text = "Pokud potřebujete upravit existující upomínku, klikněte na tlačítko Upravit" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "v detailu" & _
            " upomínky na karte Rychlý přehled nebo vyberte ze seznamu"
        '
        'KryptonBorderEdge2
        '
        Me.KryptonBorderEdge2.AutoSize = False
        Me.KryptonBorderEdge2.Location = New System.Drawing.Point(6, 197)
        Me.KryptonBorderEdge2.Name = "KryptonBorderEdge2"
        Me.KryptonBorderEdge2.Size = New System.Drawing.Size(450, 1)
        Me.KryptonBorderEdge2.Text = "KryptonBorderEdge2"
        '
        'btnUložit
        '
        Me.btnUložit.Location = New System.Drawing.Point(369, 166)
        Me.btnUložit.Name = "btnUložit"
        Me.btnUložit.Size = New System.Drawing.Size(87, 25)
        Me.btnUložit.TabIndex = 10
        Me.btnUložit.Values.Text = "Uložit"
        '
        'btnZrušit
        '
        Me.btnZrušit.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Custom1
        Me.btnZrušit.Location = New System.Drawing.Point(306, 227)
        Me.btnZrušit.Name = "btnZrušit"
        Me.btnZrušit.Size = New System.Drawing.Size(149, 25)
        Me.btnZrušit.StateCommon.Border.DrawBorders = CType(((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnZrušit.TabIndex = 51
        Me.btnZrušit.TabStop = False
        Me.btnZrušit.Values.Text = "Zrušit"
        Me.btnZrušit.Visible = False
        '
        'lblEditLast
        '
        Me.lblEditLast.Location = New System.Drawing.Point(413, 119)
        Me.lblEditLast.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.lblEditLast.Name = "lblEditLast"
        Me.lblEditLast.Size = New System.Drawing.Size(43, 20)
        Me.lblEditLast.TabIndex = 15
        Me.lblEditLast.Values.Text = "Saved"
        Me.lblEditLast.Visible = False
        '
        'btnZachovat
        '
        Me.btnZachovat.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Custom1
        Me.btnZachovat.Location = New System.Drawing.Point(156, 227)
        Me.btnZachovat.Name = "btnZachovat"
        Me.btnZachovat.Size = New System.Drawing.Size(149, 25)
        Me.btnZachovat.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnZachovat.TabIndex = 49
        Me.btnZachovat.TabStop = False
        Me.btnZachovat.Values.Text = "Zachovat obě"
        Me.btnZachovat.Visible = False
        '
        'lblDošloKeZměně
        '
        Me.lblDošloKeZměně.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.lblDošloKeZměně.Location = New System.Drawing.Point(6, 201)
        Me.lblDošloKeZměně.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.lblDošloKeZměně.Name = "lblDošloKeZměně"
        Me.lblDošloKeZměně.Size = New System.Drawing.Size(399, 20)
        Me.lblDošloKeZměně.TabIndex = 50
        Me.lblDošloKeZměně.Values.Image = My.Resources.Resources._16_warring
        Me.lblDošloKeZměně.Values.Text = "Došlo ke změně názvu upomínky. Vyberte akci pro pokračování:"
        Me.lblDošloKeZměně.Visible = False
        '
        'btnNahradit
        '
        Me.btnNahradit.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Custom1
        Me.btnNahradit.Location = New System.Drawing.Point(6, 227)
        Me.btnNahradit.Name = "btnNahradit"
        Me.btnNahradit.Size = New System.Drawing.Size(149, 25)
        Me.btnNahradit.StateCommon.Border.DrawBorders = CType(((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnNahradit.TabIndex = 48
        Me.btnNahradit.TabStop = False
        Me.btnNahradit.Values.Text = "Nahradit původní"
        Me.btnNahradit.Visible = False
        '
        'KryptonLinkLabel4
        '
        Me.KryptonLinkLabel4.Location = New System.Drawing.Point(59, 144)
        Me.KryptonLinkLabel4.Name = "KryptonLinkLabel4"
        Me.KryptonLinkLabel4.Size = New System.Drawing.Size(22, 18)
        Me.KryptonLinkLabel4.TabIndex = 4
        Me.KryptonLinkLabel4.TabStop = False
        Me.KryptonLinkLabel4.Values.Image = My.Resources.Resources._16_info
        Me.KryptonLinkLabel4.Values.Text = ""
        '
        'tbEditPriorita
        '
        Me.tbEditPriorita.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.tbEditPriorita.DropDownWidth = 117
        Me.tbEditPriorita.Items.AddRange(New Object() {"Nezadáno", "Žádná", "Nízká", "Normální", "Vysoká", "Nejvyšší"})
        Me.tbEditPriorita.Location = New System.Drawing.Point(59, 168)
        Me.tbEditPriorita.Name = "tbEditPriorita"
        Me.tbEditPriorita.Size = New System.Drawing.Size(117, 21)
        Me.tbEditPriorita.TabIndex = 9
        Me.tbEditPriorita.Text = "Nezadáno"
        '
        'numPerMon
        '
        Me.numPerMon.Location = New System.Drawing.Point(87, 143)
        Me.numPerMon.Maximum = New Decimal(New Integer() {72, 0, 0, 0})
        Me.numPerMon.Name = "numPerMon"
        Me.numPerMon.Size = New System.Drawing.Size(52, 22)
        Me.numPerMon.TabIndex = 5
        '
        'KryptonLabel27
        '
        Me.KryptonLabel27.Location = New System.Drawing.Point(6, 168)
        Me.KryptonLabel27.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.KryptonLabel27.Name = "KryptonLabel27"
        Me.KryptonLabel27.Size = New System.Drawing.Size(52, 20)
        Me.KryptonLabel27.TabIndex = 6
        Me.KryptonLabel27.Values.Text = "Priorita:"
        '
        'KryptonLabel24
        '
        Me.KryptonLabel24.Location = New System.Drawing.Point(182, 119)
        Me.KryptonLabel24.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.KryptonLabel24.Name = "KryptonLabel24"
        Me.KryptonLabel24.Size = New System.Drawing.Size(69, 20)
        Me.KryptonLabel24.TabIndex = 14
        Me.KryptonLabel24.Values.Text = "Vytvořeno:"
        '
        'KryptonLinkLabel3
        '
        Me.KryptonLinkLabel3.Location = New System.Drawing.Point(434, 97)
        Me.KryptonLinkLabel3.Name = "KryptonLinkLabel3"
        Me.KryptonLinkLabel3.Size = New System.Drawing.Size(22, 18)
        Me.KryptonLinkLabel3.TabIndex = 25
        Me.KryptonLinkLabel3.TabStop = False
        Me.KryptonLinkLabel3.Values.Image = My.Resources.Resources._16_info
        Me.KryptonLinkLabel3.Values.Text = ""
        '
        'tbeditvytvořeno
        '
        Me.tbeditvytvořeno.Location = New System.Drawing.Point(257, 119)
        Me.tbeditvytvořeno.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.tbeditvytvořeno.Name = "tbeditvytvořeno"
        Me.tbeditvytvořeno.Size = New System.Drawing.Size(26, 20)
        Me.tbeditvytvořeno.TabIndex = 4
        Me.tbeditvytvořeno.Values.Text = "-?-"
        '
        'numPerDen
        '
        Me.numPerDen.Location = New System.Drawing.Point(193, 143)
        Me.numPerDen.Maximum = New Decimal(New Integer() {1461, 0, 0, 0})
        Me.numPerDen.Name = "numPerDen"
        Me.numPerDen.Size = New System.Drawing.Size(52, 22)
        Me.numPerDen.TabIndex = 7
        '
        'KryptonLinkLabel2
        '
        Me.KryptonLinkLabel2.Location = New System.Drawing.Point(434, 74)
        Me.KryptonLinkLabel2.Name = "KryptonLinkLabel2"
        Me.KryptonLinkLabel2.Size = New System.Drawing.Size(22, 18)
        Me.KryptonLinkLabel2.TabIndex = 24
        Me.KryptonLinkLabel2.TabStop = False
        Me.KryptonLinkLabel2.Values.Image = My.Resources.Resources._16_info
        Me.KryptonLinkLabel2.Values.Text = ""
        '
        'KryptonLabel22
        '
        Me.KryptonLabel22.Location = New System.Drawing.Point(6, 143)
        Me.KryptonLabel22.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.KryptonLabel22.Name = "KryptonLabel22"
        Me.KryptonLabel22.Size = New System.Drawing.Size(55, 20)
        Me.KryptonLabel22.TabIndex = 3
        Me.KryptonLabel22.Values.Text = "Perioda:"
        '
        'KryptonHeader8
        '
        Me.KryptonHeader8.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader8.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader8.Name = "KryptonHeader8"
        Me.KryptonHeader8.Size = New System.Drawing.Size(462, 30)
        Me.KryptonHeader8.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.KryptonHeader8.TabIndex = 0
        Me.KryptonHeader8.Values.Description = ""
        Me.KryptonHeader8.Values.Heading = "Vytvoření a editace upomínky"
        Me.KryptonHeader8.Values.Image = Nothing
        '
        'KryptonLabel25
        '
        Me.KryptonLabel25.Location = New System.Drawing.Point(6, 73)
        Me.KryptonLabel25.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.KryptonLabel25.Name = "KryptonLabel25"
        Me.KryptonLabel25.Size = New System.Drawing.Size(47, 20)
        Me.KryptonLabel25.TabIndex = 12
        Me.KryptonLabel25.Values.Text = "Název:"
        '
        'KryptonLabel30
        '
        Me.KryptonLabel30.Location = New System.Drawing.Point(143, 145)
        Me.KryptonLabel30.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.KryptonLabel30.Name = "KryptonLabel30"
        Me.KryptonLabel30.Size = New System.Drawing.Size(48, 20)
        Me.KryptonLabel30.TabIndex = 6
        Me.KryptonLabel30.Values.Text = "měsíce"
        '
        'tbEditPlán
        '
        Me.tbEditPlán.CalendarTodayDate = New Date(CType(0, Long))
        Me.tbEditPlán.CalendarTodayText = "Dnes:"
        Me.tbEditPlán.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.tbEditPlán.Location = New System.Drawing.Point(59, 118)
        Me.tbEditPlán.Name = "tbEditPlán"
        Me.tbEditPlán.Size = New System.Drawing.Size(117, 21)
        Me.tbEditPlán.TabIndex = 2
        '
        'KryptonLabel31
        '
        Me.KryptonLabel31.Location = New System.Drawing.Point(249, 145)
        Me.KryptonLabel31.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.KryptonLabel31.Name = "KryptonLabel31"
        Me.KryptonLabel31.Size = New System.Drawing.Size(31, 20)
        Me.KryptonLabel31.TabIndex = 8
        Me.KryptonLabel31.Values.Text = "dny"
        '
        'KryptonLabel29
        '
        Me.KryptonLabel29.Location = New System.Drawing.Point(6, 96)
        Me.KryptonLabel29.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.KryptonLabel29.Name = "KryptonLabel29"
        Me.KryptonLabel29.Size = New System.Drawing.Size(43, 20)
        Me.KryptonLabel29.TabIndex = 3
        Me.KryptonLabel29.Values.Text = "Popis:"
        '
        'tbEditPopis
        '
        Me.tbEditPopis.Location = New System.Drawing.Point(59, 96)
        Me.tbEditPopis.MaxLength = 35
        Me.tbEditPopis.Name = "tbEditPopis"
        Me.tbEditPopis.Size = New System.Drawing.Size(369, 20)
        Me.tbEditPopis.TabIndex = 1
        '
        'KryptonLabel28
        '
        Me.KryptonLabel28.Location = New System.Drawing.Point(6, 119)
        Me.KryptonLabel28.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.KryptonLabel28.Name = "KryptonLabel28"
        Me.KryptonLabel28.Size = New System.Drawing.Size(36, 20)
        Me.KryptonLabel28.TabIndex = 5
        Me.KryptonLabel28.Values.Text = "Plán:"
        '
        'KryptonBorderEdge7
        '
        Me.KryptonBorderEdge7.AutoSize = False
        Me.KryptonBorderEdge7.Location = New System.Drawing.Point(37, 227)
        Me.KryptonBorderEdge7.Name = "KryptonBorderEdge7"
        Me.KryptonBorderEdge7.Size = New System.Drawing.Size(368, 25)
        Me.KryptonBorderEdge7.Text = "KryptonBorderEdge7"
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.KryptonGroup18)
        Me.XtraTabPage3.Controls.Add(Me.KryptonGroup16)
        Me.XtraTabPage3.Controls.Add(Me.KryptonGroup14)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(878, 434)
        Me.XtraTabPage3.Text = "Možnosti programu"
        '
        'KryptonGroup18
        '
        Me.KryptonGroup18.Location = New System.Drawing.Point(325, 232)
        Me.KryptonGroup18.Name = "KryptonGroup18"
        Me.KryptonGroup18.Panel.Controls.Add(Me.KryptonBorderEdge6)
        Me.KryptonGroup18.Panel.Controls.Add(Me.rtbBox)
        Me.KryptonGroup18.Panel.Controls.Add(Me.KryptonBorderEdge8)
        Me.KryptonGroup18.Panel.Controls.Add(Me.KryptonButton74)
        Me.KryptonGroup18.Panel.Controls.Add(Me.KryptonColorButton1)
        Me.KryptonGroup18.Panel.Controls.Add(Me.KryptonButton75)
        Me.KryptonGroup18.Panel.Controls.Add(Me.KryptonButton76)
        Me.KryptonGroup18.Panel.Controls.Add(Me.KryptonButton77)
        Me.KryptonGroup18.Panel.Controls.Add(Me.KryptonHeader14)
        Me.KryptonGroup18.Panel.Controls.Add(Me.KryptonBorderEdge11)
        Me.KryptonGroup18.Size = New System.Drawing.Size(543, 193)
        Me.KryptonGroup18.TabIndex = 23
        '
        'KryptonBorderEdge6
        '
        Me.KryptonBorderEdge6.AutoSize = False
        Me.KryptonBorderEdge6.Dock = System.Windows.Forms.DockStyle.Right
        Me.KryptonBorderEdge6.Location = New System.Drawing.Point(96, 30)
        Me.KryptonBorderEdge6.Name = "KryptonBorderEdge6"
        Me.KryptonBorderEdge6.Size = New System.Drawing.Size(1, 160)
        Me.KryptonBorderEdge6.Text = "KryptonBorderEdge6"
        '
        'rtbBox
        '
        Me.rtbBox.BackColor = System.Drawing.Color.White
        Me.rtbBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtbBox.DetectUrls = False
        Me.rtbBox.Dock = System.Windows.Forms.DockStyle.Right
        Me.rtbBox.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.rtbBox.Location = New System.Drawing.Point(97, 30)
        Me.rtbBox.Name = "rtbBox"
        Me.rtbBox.ReadOnly = True
        Me.rtbBox.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedBoth
        Me.rtbBox.Size = New System.Drawing.Size(444, 160)
        Me.rtbBox.TabIndex = 32
        Me.rtbBox.TabStop = False
        Me.rtbBox.Text = ""
        '
        'KryptonBorderEdge8
        '
        Me.KryptonBorderEdge8.AutoSize = False
        Me.KryptonBorderEdge8.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.KryptonBorderEdge8.Location = New System.Drawing.Point(0, 190)
        Me.KryptonBorderEdge8.Name = "KryptonBorderEdge8"
        Me.KryptonBorderEdge8.Size = New System.Drawing.Size(541, 1)
        Me.KryptonBorderEdge8.Text = "KryptonBorderEdge8"
        '
        'KryptonButton74
        '
        Me.KryptonButton74.Enabled = False
        Me.KryptonButton74.Location = New System.Drawing.Point(7, 155)
        Me.KryptonButton74.Name = "KryptonButton74"
        Me.KryptonButton74.Size = New System.Drawing.Size(82, 28)
        Me.KryptonButton74.StateCommon.Border.DrawBorders = CType(((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton74.TabIndex = 31
        Me.KryptonButton74.TabStop = False
        Me.KryptonButton74.Values.Text = "Tisk"
        '
        'KryptonColorButton1
        '
        Me.KryptonColorButton1.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Custom1
        Me.KryptonColorButton1.Location = New System.Drawing.Point(7, 39)
        Me.KryptonColorButton1.Name = "KryptonColorButton1"
        Me.KryptonColorButton1.SelectedColor = System.Drawing.Color.RoyalBlue
        Me.KryptonColorButton1.Size = New System.Drawing.Size(82, 28)
        Me.KryptonColorButton1.Splitter = False
        Me.KryptonColorButton1.StateCommon.Border.DrawBorders = CType(((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonColorButton1.TabIndex = 30
        Me.KryptonColorButton1.TabStop = False
        Me.KryptonColorButton1.Values.Text = "Barva"
        Me.KryptonColorButton1.VisibleNoColor = False
    End Sub

End Class
