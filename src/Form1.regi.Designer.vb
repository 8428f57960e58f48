<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.btn_kovetkezo = New System.Windows.Forms.Button()
        Me.txt_sorszam = New System.Windows.Forms.Label()
        Me.txt_feladat = New System.Windows.Forms.Label()
        Me.btn_megoldas = New System.Windows.Forms.Button()
        Me.txt_megoldás = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FeladatokToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SzorzótáblaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Kicsi110ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Nagy1020ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Vegyes120ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MértékegységekToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HosszúságToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TerületToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TérfogatToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TérfogatFolyékonyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TérfogatVegyesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TömegToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FelszínToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ÖsszeadásToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SzázasSzámkörToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.NagySzámokkalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TizedesSzámokkalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PozitívNegatívSzámokToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KivonásToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SzázasSzámkörToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.NagySzámokkalToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TizedesSzámokkalToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PozitívNegatívSzámokToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SzorzásOsztásToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PozitívNegatívSzámokToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TizedesSzámokkalToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.OsztásToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KisSzámokkal1100ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TizedesSzámEredményToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.OsztásKétháromjegyűekkelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OsztásTizedesSzámmalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PozitívNegatívSzámokToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MűveletekSorrendjeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AlapToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KözépfokToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NehézToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KerekítésToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AlakzatokToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SíkbeliToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TérbeliToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VegyesToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.KépletekToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KerületToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TerületToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.FelszínToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TérfogatToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.VegyesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SzerkesztésiJelekToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.InfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TesztToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SzorzótáblaToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Kics110ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Nagy1020ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Vegyes120ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MértékegységToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HosszúságToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TerületToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.FelszínToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TérfogatToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TérfogatCseppfolyósToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TérfogatVegyesToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TömegToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ÖsszeadásToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SzázasSzámkörToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NagySzámokkalToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TizedesSzámokkalToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PozitívNegatívSzámokToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.KivonásToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SzázasSzámkörToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.NagySzámokkalToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TizedesSzámokkalToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PozitívNegatívSzámokToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SzorzásOsztásToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PozitívNegatívSzámokToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TizedesSzámokkalToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.OsztásToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.KisSzámokkal1100ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TizedesSzámEredményToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OsztásKéjegyűSzámmalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OsztásTizedesSzámmalToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PozitívNegatívSzámokToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.KerekítésToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SzerkesztésiJelekToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MüveletekSorrendjeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AlapToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.KözépfokToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.NehézToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AlakzatokToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SíkbeliToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TérbeliToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.VegyesToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.KépletekToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.KerületToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TerületToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.FelszínToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TérfogatToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.VegyesToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.FeladatlapNyomtatásaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FeladatokKészítéseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.txt_feladatcim = New System.Windows.Forms.Label()
        Me.chk_feladatokidore = New System.Windows.Forms.CheckBox()
        Me.txt_ido = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.válasz_texttbox = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txt_feladatszam = New System.Windows.Forms.Label()
        Me.txt_jomegoldas = New System.Windows.Forms.Label()
        Me.txt_tesztfeladatokossz = New System.Windows.Forms.Label()
        Me.btn_ok = New System.Windows.Forms.Button()
        Me.Panel_teszt = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.txt_szazalek = New System.Windows.Forms.Label()
        Me.txt_eredmeny = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.btn_adatokimportallasa = New System.Windows.Forms.Button()
        Me.txt_ezresekrebontas = New System.Windows.Forms.Label()
        Me.btn_stop = New System.Windows.Forms.Button()
        Me.btn_start = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.pic_feladat = New System.Windows.Forms.PictureBox()
        Me.txt_mi_vana_kepen = New System.Windows.Forms.Label()
        Me.txt_irasjel = New System.Windows.Forms.Label()
        Me.MenuStrip1.SuspendLayout()
        Me.Panel_teszt.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_feladat, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btn_kovetkezo
        '
        Me.btn_kovetkezo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_kovetkezo.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_kovetkezo.Location = New System.Drawing.Point(3, 379)
        Me.btn_kovetkezo.Name = "btn_kovetkezo"
        Me.btn_kovetkezo.Size = New System.Drawing.Size(258, 70)
        Me.btn_kovetkezo.TabIndex = 0
        Me.btn_kovetkezo.Text = "Következő"
        Me.btn_kovetkezo.UseVisualStyleBackColor = True
        '
        'txt_sorszam
        '
        Me.txt_sorszam.AutoSize = True
        Me.txt_sorszam.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_sorszam.Location = New System.Drawing.Point(553, 423)
        Me.txt_sorszam.Name = "txt_sorszam"
        Me.txt_sorszam.Size = New System.Drawing.Size(161, 13)
        Me.txt_sorszam.TabIndex = 1
        Me.txt_sorszam.Text = "Mat.gyakorló - tesztkészítő"
        '
        'txt_feladat
        '
        Me.txt_feladat.AutoSize = True
        Me.txt_feladat.Font = New System.Drawing.Font("Microsoft Sans Serif", 45.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txt_feladat.Location = New System.Drawing.Point(7, 111)
        Me.txt_feladat.Name = "txt_feladat"
        Me.txt_feladat.Size = New System.Drawing.Size(333, 52)
        Me.txt_feladat.TabIndex = 2
        Me.txt_feladat.Text = "Feladat kérése "
        '
        'btn_megoldas
        '
        Me.btn_megoldas.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_megoldas.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_megoldas.Location = New System.Drawing.Point(267, 379)
        Me.btn_megoldas.Name = "btn_megoldas"
        Me.btn_megoldas.Size = New System.Drawing.Size(238, 70)
        Me.btn_megoldas.TabIndex = 3
        Me.btn_megoldas.Text = "Megoldás"
        Me.btn_megoldas.UseVisualStyleBackColor = True
        '
        'txt_megoldás
        '
        Me.txt_megoldás.AutoSize = True
        Me.txt_megoldás.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_megoldás.Location = New System.Drawing.Point(26, 163)
        Me.txt_megoldás.Name = "txt_megoldás"
        Me.txt_megoldás.Size = New System.Drawing.Size(131, 31)
        Me.txt_megoldás.TabIndex = 4
        Me.txt_megoldás.Text = "megoldás"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel1.Location = New System.Drawing.Point(16, 163)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(700, 3)
        Me.Panel1.TabIndex = 5
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(668, 449)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(46, 13)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = " ver. 4.1"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(616, 436)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(98, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Mgr. Minta Béla"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FeladatokToolStripMenuItem, Me.TesztToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(713, 24)
        Me.MenuStrip1.TabIndex = 7
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FeladatokToolStripMenuItem
        '
        Me.FeladatokToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SzorzótáblaToolStripMenuItem, Me.MértékegységekToolStripMenuItem, Me.ÖsszeadásToolStripMenuItem, Me.KivonásToolStripMenuItem, Me.SzorzásOsztásToolStripMenuItem, Me.OsztásToolStripMenuItem, Me.MűveletekSorrendjeToolStripMenuItem, Me.KerekítésToolStripMenuItem, Me.AlakzatokToolStripMenuItem, Me.KépletekToolStripMenuItem, Me.SzerkesztésiJelekToolStripMenuItem, Me.ToolStripMenuItem1, Me.InfoToolStripMenuItem})
        Me.FeladatokToolStripMenuItem.Name = "FeladatokToolStripMenuItem"
        Me.FeladatokToolStripMenuItem.Size = New System.Drawing.Size(129, 20)
        Me.FeladatokToolStripMenuItem.Text = "Feladatok gyakorlása"
        '
        'SzorzótáblaToolStripMenuItem
        '
        Me.SzorzótáblaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Kicsi110ToolStripMenuItem, Me.Nagy1020ToolStripMenuItem, Me.Vegyes120ToolStripMenuItem})
        Me.SzorzótáblaToolStripMenuItem.Name = "SzorzótáblaToolStripMenuItem"
        Me.SzorzótáblaToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.SzorzótáblaToolStripMenuItem.Text = "Szorzótábla"
        '
        'Kicsi110ToolStripMenuItem
        '
        Me.Kicsi110ToolStripMenuItem.Name = "Kicsi110ToolStripMenuItem"
        Me.Kicsi110ToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.Kicsi110ToolStripMenuItem.Text = "Kicsi 1 - 10"
        '
        'Nagy1020ToolStripMenuItem
        '
        Me.Nagy1020ToolStripMenuItem.Name = "Nagy1020ToolStripMenuItem"
        Me.Nagy1020ToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.Nagy1020ToolStripMenuItem.Text = "Nagy 10 - 20"
        '
        'Vegyes120ToolStripMenuItem
        '
        Me.Vegyes120ToolStripMenuItem.Name = "Vegyes120ToolStripMenuItem"
        Me.Vegyes120ToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.Vegyes120ToolStripMenuItem.Text = "Vegyes 1 - 20"
        '
        'MértékegységekToolStripMenuItem
        '
        Me.MértékegységekToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HosszúságToolStripMenuItem, Me.TerületToolStripMenuItem, Me.TérfogatToolStripMenuItem, Me.TérfogatFolyékonyToolStripMenuItem, Me.TérfogatVegyesToolStripMenuItem, Me.TömegToolStripMenuItem, Me.FelszínToolStripMenuItem})
        Me.MértékegységekToolStripMenuItem.Name = "MértékegységekToolStripMenuItem"
        Me.MértékegységekToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.MértékegységekToolStripMenuItem.Text = "Mértékegységek "
        '
        'HosszúságToolStripMenuItem
        '
        Me.HosszúságToolStripMenuItem.Name = "HosszúságToolStripMenuItem"
        Me.HosszúságToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.HosszúságToolStripMenuItem.Text = "Hosszúság"
        '
        'TerületToolStripMenuItem
        '
        Me.TerületToolStripMenuItem.Name = "TerületToolStripMenuItem"
        Me.TerületToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.TerületToolStripMenuItem.Text = "Terület"
        '
        'TérfogatToolStripMenuItem
        '
        Me.TérfogatToolStripMenuItem.Name = "TérfogatToolStripMenuItem"
        Me.TérfogatToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.TérfogatToolStripMenuItem.Text = "Térfogat - szilárd"
        '
        'TérfogatFolyékonyToolStripMenuItem
        '
        Me.TérfogatFolyékonyToolStripMenuItem.Name = "TérfogatFolyékonyToolStripMenuItem"
        Me.TérfogatFolyékonyToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.TérfogatFolyékonyToolStripMenuItem.Text = "Térfogat - cseppfolyós"
        '
        'TérfogatVegyesToolStripMenuItem
        '
        Me.TérfogatVegyesToolStripMenuItem.Name = "TérfogatVegyesToolStripMenuItem"
        Me.TérfogatVegyesToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.TérfogatVegyesToolStripMenuItem.Text = "Térfogat - vegyes"
        '
        'TömegToolStripMenuItem
        '
        Me.TömegToolStripMenuItem.Name = "TömegToolStripMenuItem"
        Me.TömegToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.TömegToolStripMenuItem.Text = "Tömeg"
        '
        'FelszínToolStripMenuItem
        '
        Me.FelszínToolStripMenuItem.Name = "FelszínToolStripMenuItem"
        Me.FelszínToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.FelszínToolStripMenuItem.Text = "Felszín"
        '
        'ÖsszeadásToolStripMenuItem
        '
        Me.ÖsszeadásToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SzázasSzámkörToolStripMenuItem1, Me.NagySzámokkalToolStripMenuItem, Me.TizedesSzámokkalToolStripMenuItem, Me.PozitívNegatívSzámokToolStripMenuItem})
        Me.ÖsszeadásToolStripMenuItem.Name = "ÖsszeadásToolStripMenuItem"
        Me.ÖsszeadásToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.ÖsszeadásToolStripMenuItem.Text = "Összeadás"
        '
        'SzázasSzámkörToolStripMenuItem1
        '
        Me.SzázasSzámkörToolStripMenuItem1.Name = "SzázasSzámkörToolStripMenuItem1"
        Me.SzázasSzámkörToolStripMenuItem1.Size = New System.Drawing.Size(198, 22)
        Me.SzázasSzámkörToolStripMenuItem1.Text = "Százas számkör"
        '
        'NagySzámokkalToolStripMenuItem
        '
        Me.NagySzámokkalToolStripMenuItem.Name = "NagySzámokkalToolStripMenuItem"
        Me.NagySzámokkalToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.NagySzámokkalToolStripMenuItem.Text = "Nagy számokkal"
        '
        'TizedesSzámokkalToolStripMenuItem
        '
        Me.TizedesSzámokkalToolStripMenuItem.Name = "TizedesSzámokkalToolStripMenuItem"
        Me.TizedesSzámokkalToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.TizedesSzámokkalToolStripMenuItem.Text = "Tizedes számokkal"
        '
        'PozitívNegatívSzámokToolStripMenuItem
        '
        Me.PozitívNegatívSzámokToolStripMenuItem.Name = "PozitívNegatívSzámokToolStripMenuItem"
        Me.PozitívNegatívSzámokToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.PozitívNegatívSzámokToolStripMenuItem.Text = "Pozitív/Negatív számok"
        '
        'KivonásToolStripMenuItem
        '
        Me.KivonásToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SzázasSzámkörToolStripMenuItem2, Me.NagySzámokkalToolStripMenuItem2, Me.TizedesSzámokkalToolStripMenuItem2, Me.PozitívNegatívSzámokToolStripMenuItem1})
        Me.KivonásToolStripMenuItem.Name = "KivonásToolStripMenuItem"
        Me.KivonásToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.KivonásToolStripMenuItem.Text = "Kivonás"
        '
        'SzázasSzámkörToolStripMenuItem2
        '
        Me.SzázasSzámkörToolStripMenuItem2.Name = "SzázasSzámkörToolStripMenuItem2"
        Me.SzázasSzámkörToolStripMenuItem2.Size = New System.Drawing.Size(198, 22)
        Me.SzázasSzámkörToolStripMenuItem2.Text = "Százas számkör"
        '
        'NagySzámokkalToolStripMenuItem2
        '
        Me.NagySzámokkalToolStripMenuItem2.Name = "NagySzámokkalToolStripMenuItem2"
        Me.NagySzámokkalToolStripMenuItem2.Size = New System.Drawing.Size(198, 22)
        Me.NagySzámokkalToolStripMenuItem2.Text = "Nagy számokkal"
        '
        'TizedesSzámokkalToolStripMenuItem2
        '
        Me.TizedesSzámokkalToolStripMenuItem2.Name = "TizedesSzámokkalToolStripMenuItem2"
        Me.TizedesSzámokkalToolStripMenuItem2.Size = New System.Drawing.Size(198, 22)
        Me.TizedesSzámokkalToolStripMenuItem2.Text = "Tizedes számokkal"
        '
        'PozitívNegatívSzámokToolStripMenuItem1
        '
        Me.PozitívNegatívSzámokToolStripMenuItem1.Name = "PozitívNegatívSzámokToolStripMenuItem1"
        Me.PozitívNegatívSzámokToolStripMenuItem1.Size = New System.Drawing.Size(198, 22)
        Me.PozitívNegatívSzámokToolStripMenuItem1.Text = "Pozitív/Negatív számok"
        '
        'SzorzásOsztásToolStripMenuItem
        '
        Me.SzorzásOsztásToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem3, Me.ToolStripMenuItem6, Me.ToolStripMenuItem7, Me.PozitívNegatívSzámokToolStripMenuItem2, Me.TizedesSzámokkalToolStripMenuItem4})
        Me.SzorzásOsztásToolStripMenuItem.Name = "SzorzásOsztásToolStripMenuItem"
        Me.SzorzásOsztásToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.SzorzásOsztásToolStripMenuItem.Text = "Szorzás"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(241, 22)
        Me.ToolStripMenuItem3.Text = "Kis számokkal (1-100)"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(241, 22)
        Me.ToolStripMenuItem6.Text = "Nagy számokkal 100+"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(241, 22)
        Me.ToolStripMenuItem7.Text = "Tiz többszöröseivel 10/100/1000"
        '
        'PozitívNegatívSzámokToolStripMenuItem2
        '
        Me.PozitívNegatívSzámokToolStripMenuItem2.Name = "PozitívNegatívSzámokToolStripMenuItem2"
        Me.PozitívNegatívSzámokToolStripMenuItem2.Size = New System.Drawing.Size(241, 22)
        Me.PozitívNegatívSzámokToolStripMenuItem2.Text = "Pozitív/Negatív számok"
        '
        'TizedesSzámokkalToolStripMenuItem4
        '
        Me.TizedesSzámokkalToolStripMenuItem4.Name = "TizedesSzámokkalToolStripMenuItem4"
        Me.TizedesSzámokkalToolStripMenuItem4.Size = New System.Drawing.Size(241, 22)
        Me.TizedesSzámokkalToolStripMenuItem4.Text = "Tizedes számokkal"
        '
        'OsztásToolStripMenuItem
        '
        Me.OsztásToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.KisSzámokkal1100ToolStripMenuItem, Me.TizedesSzámEredményToolStripMenuItem1, Me.OsztásKétháromjegyűekkelToolStripMenuItem, Me.OsztásTizedesSzámmalToolStripMenuItem, Me.PozitívNegatívSzámokToolStripMenuItem3})
        Me.OsztásToolStripMenuItem.Name = "OsztásToolStripMenuItem"
        Me.OsztásToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.OsztásToolStripMenuItem.Text = "Osztás"
        '
        'KisSzámokkal1100ToolStripMenuItem
        '
        Me.KisSzámokkal1100ToolStripMenuItem.Name = "KisSzámokkal1100ToolStripMenuItem"
        Me.KisSzámokkal1100ToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.KisSzámokkal1100ToolStripMenuItem.Text = "Egész szám + Maradék (1-100)"
        '
        'TizedesSzámEredményToolStripMenuItem1
        '
        Me.TizedesSzámEredményToolStripMenuItem1.Name = "TizedesSzámEredményToolStripMenuItem1"
        Me.TizedesSzámEredményToolStripMenuItem1.Size = New System.Drawing.Size(239, 22)
        Me.TizedesSzámEredményToolStripMenuItem1.Text = "Tizedes szám eredmény (1-100)"
        '
        'OsztásKétháromjegyűekkelToolStripMenuItem
        '
        Me.OsztásKétháromjegyűekkelToolStripMenuItem.Name = "OsztásKétháromjegyűekkelToolStripMenuItem"
        Me.OsztásKétháromjegyűekkelToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.OsztásKétháromjegyűekkelToolStripMenuItem.Text = "Osztás kéjegyű számmal"
        '
        'OsztásTizedesSzámmalToolStripMenuItem
        '
        Me.OsztásTizedesSzámmalToolStripMenuItem.Name = "OsztásTizedesSzámmalToolStripMenuItem"
        Me.OsztásTizedesSzámmalToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.OsztásTizedesSzámmalToolStripMenuItem.Text = "Osztás tizedes számmal"
        '
        'PozitívNegatívSzámokToolStripMenuItem3
        '
        Me.PozitívNegatívSzámokToolStripMenuItem3.Name = "PozitívNegatívSzámokToolStripMenuItem3"
        Me.PozitívNegatívSzámokToolStripMenuItem3.Size = New System.Drawing.Size(239, 22)
        Me.PozitívNegatívSzámokToolStripMenuItem3.Text = "Pozitív/Negatív számok"
        '
        'MűveletekSorrendjeToolStripMenuItem
        '
        Me.MűveletekSorrendjeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AlapToolStripMenuItem, Me.KözépfokToolStripMenuItem, Me.NehézToolStripMenuItem})
        Me.MűveletekSorrendjeToolStripMenuItem.Name = "MűveletekSorrendjeToolStripMenuItem"
        Me.MűveletekSorrendjeToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.MűveletekSorrendjeToolStripMenuItem.Text = "Műveletek sorrendje"
        '
        'AlapToolStripMenuItem
        '
        Me.AlapToolStripMenuItem.Name = "AlapToolStripMenuItem"
        Me.AlapToolStripMenuItem.Size = New System.Drawing.Size(123, 22)
        Me.AlapToolStripMenuItem.Text = "Alap"
        '
        'KözépfokToolStripMenuItem
        '
        Me.KözépfokToolStripMenuItem.Name = "KözépfokToolStripMenuItem"
        Me.KözépfokToolStripMenuItem.Size = New System.Drawing.Size(123, 22)
        Me.KözépfokToolStripMenuItem.Text = "Középfok"
        '
        'NehézToolStripMenuItem
        '
        Me.NehézToolStripMenuItem.Name = "NehézToolStripMenuItem"
        Me.NehézToolStripMenuItem.Size = New System.Drawing.Size(123, 22)
        Me.NehézToolStripMenuItem.Text = "Nehéz"
        '
        'KerekítésToolStripMenuItem
        '
        Me.KerekítésToolStripMenuItem.Name = "KerekítésToolStripMenuItem"
        Me.KerekítésToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.KerekítésToolStripMenuItem.Text = "Kerekítés"
        '
        'AlakzatokToolStripMenuItem
        '
        Me.AlakzatokToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SíkbeliToolStripMenuItem, Me.TérbeliToolStripMenuItem, Me.VegyesToolStripMenuItem2})
        Me.AlakzatokToolStripMenuItem.Name = "AlakzatokToolStripMenuItem"
        Me.AlakzatokToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.AlakzatokToolStripMenuItem.Text = "Alakzatok"
        '
        'SíkbeliToolStripMenuItem
        '
        Me.SíkbeliToolStripMenuItem.Name = "SíkbeliToolStripMenuItem"
        Me.SíkbeliToolStripMenuItem.Size = New System.Drawing.Size(111, 22)
        Me.SíkbeliToolStripMenuItem.Text = "Síkbeli"
        '
        'TérbeliToolStripMenuItem
        '
        Me.TérbeliToolStripMenuItem.Name = "TérbeliToolStripMenuItem"
        Me.TérbeliToolStripMenuItem.Size = New System.Drawing.Size(111, 22)
        Me.TérbeliToolStripMenuItem.Text = "Térbeli"
        '
        'VegyesToolStripMenuItem2
        '
        Me.VegyesToolStripMenuItem2.Name = "VegyesToolStripMenuItem2"
        Me.VegyesToolStripMenuItem2.Size = New System.Drawing.Size(111, 22)
        Me.VegyesToolStripMenuItem2.Text = "Vegyes"
        '
        'KépletekToolStripMenuItem
        '
        Me.KépletekToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.KerületToolStripMenuItem, Me.TerületToolStripMenuItem1, Me.FelszínToolStripMenuItem1, Me.TérfogatToolStripMenuItem1, Me.VegyesToolStripMenuItem})
        Me.KépletekToolStripMenuItem.Name = "KépletekToolStripMenuItem"
        Me.KépletekToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.KépletekToolStripMenuItem.Text = "Képletek"
        '
        'KerületToolStripMenuItem
        '
        Me.KerületToolStripMenuItem.Name = "KerületToolStripMenuItem"
        Me.KerületToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.KerületToolStripMenuItem.Text = "Kerület"
        '
        'TerületToolStripMenuItem1
        '
        Me.TerületToolStripMenuItem1.Name = "TerületToolStripMenuItem1"
        Me.TerületToolStripMenuItem1.Size = New System.Drawing.Size(155, 22)
        Me.TerületToolStripMenuItem1.Text = "Terület"
        '
        'FelszínToolStripMenuItem1
        '
        Me.FelszínToolStripMenuItem1.Name = "FelszínToolStripMenuItem1"
        Me.FelszínToolStripMenuItem1.Size = New System.Drawing.Size(155, 22)
        Me.FelszínToolStripMenuItem1.Text = "Felszín"
        '
        'TérfogatToolStripMenuItem1
        '
        Me.TérfogatToolStripMenuItem1.Name = "TérfogatToolStripMenuItem1"
        Me.TérfogatToolStripMenuItem1.Size = New System.Drawing.Size(155, 22)
        Me.TérfogatToolStripMenuItem1.Text = "Térfogat"
        '
        'VegyesToolStripMenuItem
        '
        Me.VegyesToolStripMenuItem.Name = "VegyesToolStripMenuItem"
        Me.VegyesToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.VegyesToolStripMenuItem.Text = "Vegyes -K,T,F,V"
        '
        'SzerkesztésiJelekToolStripMenuItem
        '
        Me.SzerkesztésiJelekToolStripMenuItem.Name = "SzerkesztésiJelekToolStripMenuItem"
        Me.SzerkesztésiJelekToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.SzerkesztésiJelekToolStripMenuItem.Text = "Szerkesztési jelek"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(178, 6)
        '
        'InfoToolStripMenuItem
        '
        Me.InfoToolStripMenuItem.Image = My.Resources.Resources.logo
        Me.InfoToolStripMenuItem.Name = "InfoToolStripMenuItem"
        Me.InfoToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.InfoToolStripMenuItem.Text = "Program Info"
        '
        'TesztToolStripMenuItem
        '
        Me.TesztToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SzorzótáblaToolStripMenuItem1, Me.MértékegységToolStripMenuItem, Me.ÖsszeadásToolStripMenuItem1, Me.KivonásToolStripMenuItem1, Me.SzorzásOsztásToolStripMenuItem1, Me.OsztásToolStripMenuItem1, Me.KerekítésToolStripMenuItem1, Me.SzerkesztésiJelekToolStripMenuItem1, Me.MüveletekSorrendjeToolStripMenuItem, Me.AlakzatokToolStripMenuItem1, Me.KépletekToolStripMenuItem1, Me.ToolStripMenuItem2, Me.FeladatlapNyomtatásaToolStripMenuItem})
        Me.TesztToolStripMenuItem.Name = "TesztToolStripMenuItem"
        Me.TesztToolStripMenuItem.Size = New System.Drawing.Size(46, 20)
        Me.TesztToolStripMenuItem.Text = "Teszt"
        '
        'SzorzótáblaToolStripMenuItem1
        '
        Me.SzorzótáblaToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Kics110ToolStripMenuItem, Me.Nagy1020ToolStripMenuItem1, Me.Vegyes120ToolStripMenuItem1})
        Me.SzorzótáblaToolStripMenuItem1.Name = "SzorzótáblaToolStripMenuItem1"
        Me.SzorzótáblaToolStripMenuItem1.Size = New System.Drawing.Size(193, 22)
        Me.SzorzótáblaToolStripMenuItem1.Text = "Szorzótábla"
        '
        'Kics110ToolStripMenuItem
        '
        Me.Kics110ToolStripMenuItem.Name = "Kics110ToolStripMenuItem"
        Me.Kics110ToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.Kics110ToolStripMenuItem.Text = "Kicsi 1 - 10"
        '
        'Nagy1020ToolStripMenuItem1
        '
        Me.Nagy1020ToolStripMenuItem1.Name = "Nagy1020ToolStripMenuItem1"
        Me.Nagy1020ToolStripMenuItem1.Size = New System.Drawing.Size(143, 22)
        Me.Nagy1020ToolStripMenuItem1.Text = "Nagy 10 - 20"
        '
        'Vegyes120ToolStripMenuItem1
        '
        Me.Vegyes120ToolStripMenuItem1.Name = "Vegyes120ToolStripMenuItem1"
        Me.Vegyes120ToolStripMenuItem1.Size = New System.Drawing.Size(143, 22)
        Me.Vegyes120ToolStripMenuItem1.Text = "Vegyes 1 - 20"
        '
        'MértékegységToolStripMenuItem
        '
        Me.MértékegységToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HosszúságToolStripMenuItem1, Me.TerületToolStripMenuItem2, Me.FelszínToolStripMenuItem2, Me.TérfogatToolStripMenuItem2, Me.TérfogatCseppfolyósToolStripMenuItem, Me.TérfogatVegyesToolStripMenuItem1, Me.TömegToolStripMenuItem1})
        Me.MértékegységToolStripMenuItem.Name = "MértékegységToolStripMenuItem"
        Me.MértékegységToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.MértékegységToolStripMenuItem.Text = "Mértékegységek"
        '
        'HosszúságToolStripMenuItem1
        '
        Me.HosszúságToolStripMenuItem1.Name = "HosszúságToolStripMenuItem1"
        Me.HosszúságToolStripMenuItem1.Size = New System.Drawing.Size(193, 22)
        Me.HosszúságToolStripMenuItem1.Text = "Hosszúság"
        '
        'TerületToolStripMenuItem2
        '
        Me.TerületToolStripMenuItem2.Name = "TerületToolStripMenuItem2"
        Me.TerületToolStripMenuItem2.Size = New System.Drawing.Size(193, 22)
        Me.TerületToolStripMenuItem2.Text = "Terület"
        '
        'FelszínToolStripMenuItem2
        '
        Me.FelszínToolStripMenuItem2.Name = "FelszínToolStripMenuItem2"
        Me.FelszínToolStripMenuItem2.Size = New System.Drawing.Size(193, 22)
        Me.FelszínToolStripMenuItem2.Text = "Felszín"
        '
        'TérfogatToolStripMenuItem2
        '
        Me.TérfogatToolStripMenuItem2.Name = "TérfogatToolStripMenuItem2"
        Me.TérfogatToolStripMenuItem2.Size = New System.Drawing.Size(193, 22)
        Me.TérfogatToolStripMenuItem2.Text = "Térfogat - szilárd"
        '
        'TérfogatCseppfolyósToolStripMenuItem
        '
        Me.TérfogatCseppfolyósToolStripMenuItem.Name = "TérfogatCseppfolyósToolStripMenuItem"
        Me.TérfogatCseppfolyósToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.TérfogatCseppfolyósToolStripMenuItem.Text = "Térfogat - cseppfolyós"
        '
        'TérfogatVegyesToolStripMenuItem1
        '
        Me.TérfogatVegyesToolStripMenuItem1.Name = "TérfogatVegyesToolStripMenuItem1"
        Me.TérfogatVegyesToolStripMenuItem1.Size = New System.Drawing.Size(193, 22)
        Me.TérfogatVegyesToolStripMenuItem1.Text = "Térfogat - vegyes"
        '
        'TömegToolStripMenuItem1
        '
        Me.TömegToolStripMenuItem1.Name = "TömegToolStripMenuItem1"
        Me.TömegToolStripMenuItem1.Size = New System.Drawing.Size(193, 22)
        Me.TömegToolStripMenuItem1.Text = "Tömeg"
        '
        'ÖsszeadásToolStripMenuItem1
        '
        Me.ÖsszeadásToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SzázasSzámkörToolStripMenuItem, Me.NagySzámokkalToolStripMenuItem1, Me.TizedesSzámokkalToolStripMenuItem1, Me.PozitívNegatívSzámokToolStripMenuItem4})
        Me.ÖsszeadásToolStripMenuItem1.Name = "ÖsszeadásToolStripMenuItem1"
        Me.ÖsszeadásToolStripMenuItem1.Size = New System.Drawing.Size(193, 22)
        Me.ÖsszeadásToolStripMenuItem1.Text = "Összeadás"
        '
        'SzázasSzámkörToolStripMenuItem
        '
        Me.SzázasSzámkörToolStripMenuItem.Name = "SzázasSzámkörToolStripMenuItem"
        Me.SzázasSzámkörToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.SzázasSzámkörToolStripMenuItem.Text = "Százas számkör"
        '
        'NagySzámokkalToolStripMenuItem1
        '
        Me.NagySzámokkalToolStripMenuItem1.Name = "NagySzámokkalToolStripMenuItem1"
        Me.NagySzámokkalToolStripMenuItem1.Size = New System.Drawing.Size(198, 22)
        Me.NagySzámokkalToolStripMenuItem1.Text = "Nagy számokkal"
        '
        'TizedesSzámokkalToolStripMenuItem1
        '
        Me.TizedesSzámokkalToolStripMenuItem1.Name = "TizedesSzámokkalToolStripMenuItem1"
        Me.TizedesSzámokkalToolStripMenuItem1.Size = New System.Drawing.Size(198, 22)
        Me.TizedesSzámokkalToolStripMenuItem1.Text = "Tizedes számokkal"
        '
        'PozitívNegatívSzámokToolStripMenuItem4
        '
        Me.PozitívNegatívSzámokToolStripMenuItem4.Name = "PozitívNegatívSzámokToolStripMenuItem4"
        Me.PozitívNegatívSzámokToolStripMenuItem4.Size = New System.Drawing.Size(198, 22)
        Me.PozitívNegatívSzámokToolStripMenuItem4.Text = "Pozitív/Negatív számok"
        '
        'KivonásToolStripMenuItem1
        '
        Me.KivonásToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SzázasSzámkörToolStripMenuItem3, Me.NagySzámokkalToolStripMenuItem3, Me.TizedesSzámokkalToolStripMenuItem3, Me.PozitívNegatívSzámokToolStripMenuItem5})
        Me.KivonásToolStripMenuItem1.Name = "KivonásToolStripMenuItem1"
        Me.KivonásToolStripMenuItem1.Size = New System.Drawing.Size(193, 22)
        Me.KivonásToolStripMenuItem1.Text = "Kivonás"
        '
        'SzázasSzámkörToolStripMenuItem3
        '
        Me.SzázasSzámkörToolStripMenuItem3.Name = "SzázasSzámkörToolStripMenuItem3"
        Me.SzázasSzámkörToolStripMenuItem3.Size = New System.Drawing.Size(198, 22)
        Me.SzázasSzámkörToolStripMenuItem3.Text = "Százas számkör"
        '
        'NagySzámokkalToolStripMenuItem3
        '
        Me.NagySzámokkalToolStripMenuItem3.Name = "NagySzámokkalToolStripMenuItem3"
        Me.NagySzámokkalToolStripMenuItem3.Size = New System.Drawing.Size(198, 22)
        Me.NagySzámokkalToolStripMenuItem3.Text = "Nagy számokkal"
        '
        'TizedesSzámokkalToolStripMenuItem3
        '
        Me.TizedesSzámokkalToolStripMenuItem3.Name = "TizedesSzámokkalToolStripMenuItem3"
        Me.TizedesSzámokkalToolStripMenuItem3.Size = New System.Drawing.Size(198, 22)
        Me.TizedesSzámokkalToolStripMenuItem3.Text = "Tizedes számokkal"
        '
        'PozitívNegatívSzámokToolStripMenuItem5
        '
        Me.PozitívNegatívSzámokToolStripMenuItem5.Name = "PozitívNegatívSzámokToolStripMenuItem5"
        Me.PozitívNegatívSzámokToolStripMenuItem5.Size = New System.Drawing.Size(198, 22)
        Me.PozitívNegatívSzámokToolStripMenuItem5.Text = "Pozitív/Negatív számok"
        '
        'SzorzásOsztásToolStripMenuItem1
        '
        Me.SzorzásOsztásToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem4, Me.ToolStripMenuItem5, Me.ToolStripMenuItem8, Me.PozitívNegatívSzámokToolStripMenuItem6, Me.TizedesSzámokkalToolStripMenuItem5})
        Me.SzorzásOsztásToolStripMenuItem1.Name = "SzorzásOsztásToolStripMenuItem1"
        Me.SzorzásOsztásToolStripMenuItem1.Size = New System.Drawing.Size(193, 22)
        Me.SzorzásOsztásToolStripMenuItem1.Text = "Szorzás "
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(241, 22)
        Me.ToolStripMenuItem4.Text = "Kis számokkal (1-100)"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(241, 22)
        Me.ToolStripMenuItem5.Text = "Nagy számokkal 100+"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(241, 22)
        Me.ToolStripMenuItem8.Text = "Tiz többszöröseivel 10/100/1000"
        '
        'PozitívNegatívSzámokToolStripMenuItem6
        '
        Me.PozitívNegatívSzámokToolStripMenuItem6.Name = "PozitívNegatívSzámokToolStripMenuItem6"
        Me.PozitívNegatívSzámokToolStripMenuItem6.Size = New System.Drawing.Size(241, 22)
        Me.PozitívNegatívSzámokToolStripMenuItem6.Text = "Pozitív/Negatív számok"
        '
        'TizedesSzámokkalToolStripMenuItem5
        '
        Me.TizedesSzámokkalToolStripMenuItem5.Name = "TizedesSzámokkalToolStripMenuItem5"
        Me.TizedesSzámokkalToolStripMenuItem5.Size = New System.Drawing.Size(241, 22)
        Me.TizedesSzámokkalToolStripMenuItem5.Text = "Tizedes számokkal"
        '
        'OsztásToolStripMenuItem1
        '
        Me.OsztásToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.KisSzámokkal1100ToolStripMenuItem1, Me.TizedesSzámEredményToolStripMenuItem, Me.OsztásKéjegyűSzámmalToolStripMenuItem, Me.OsztásTizedesSzámmalToolStripMenuItem1, Me.PozitívNegatívSzámokToolStripMenuItem7})
        Me.OsztásToolStripMenuItem1.Name = "OsztásToolStripMenuItem1"
        Me.OsztásToolStripMenuItem1.Size = New System.Drawing.Size(193, 22)
        Me.OsztásToolStripMenuItem1.Text = "Osztás"
        '
        'KisSzámokkal1100ToolStripMenuItem1
        '
        Me.KisSzámokkal1100ToolStripMenuItem1.Name = "KisSzámokkal1100ToolStripMenuItem1"
        Me.KisSzámokkal1100ToolStripMenuItem1.Size = New System.Drawing.Size(239, 22)
        Me.KisSzámokkal1100ToolStripMenuItem1.Text = "Egész szám + Maradék (1-100)"
        '
        'TizedesSzámEredményToolStripMenuItem
        '
        Me.TizedesSzámEredményToolStripMenuItem.Name = "TizedesSzámEredményToolStripMenuItem"
        Me.TizedesSzámEredményToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.TizedesSzámEredményToolStripMenuItem.Text = "Tizedes szám eredmény (1-100)"
        '
        'OsztásKéjegyűSzámmalToolStripMenuItem
        '
        Me.OsztásKéjegyűSzámmalToolStripMenuItem.Name = "OsztásKéjegyűSzámmalToolStripMenuItem"
        Me.OsztásKéjegyűSzámmalToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.OsztásKéjegyűSzámmalToolStripMenuItem.Text = "Osztás kéjegyű számmal"
        '
        'OsztásTizedesSzámmalToolStripMenuItem1
        '
        Me.OsztásTizedesSzámmalToolStripMenuItem1.Name = "OsztásTizedesSzámmalToolStripMenuItem1"
        Me.OsztásTizedesSzámmalToolStripMenuItem1.Size = New System.Drawing.Size(239, 22)
        Me.OsztásTizedesSzámmalToolStripMenuItem1.Text = "Osztás tizedes számmal"
        '
        'PozitívNegatívSzámokToolStripMenuItem7
        '
        Me.PozitívNegatívSzámokToolStripMenuItem7.Name = "PozitívNegatívSzámokToolStripMenuItem7"
        Me.PozitívNegatívSzámokToolStripMenuItem7.Size = New System.Drawing.Size(239, 22)
        Me.PozitívNegatívSzámokToolStripMenuItem7.Text = "Pozitív/Negatív számok"
        '
        'KerekítésToolStripMenuItem1
        '
        Me.KerekítésToolStripMenuItem1.Name = "KerekítésToolStripMenuItem1"
        Me.KerekítésToolStripMenuItem1.Size = New System.Drawing.Size(193, 22)
        Me.KerekítésToolStripMenuItem1.Text = "Kerekítés"
        '
        'SzerkesztésiJelekToolStripMenuItem1
        '
        Me.SzerkesztésiJelekToolStripMenuItem1.Name = "SzerkesztésiJelekToolStripMenuItem1"
        Me.SzerkesztésiJelekToolStripMenuItem1.Size = New System.Drawing.Size(193, 22)
        Me.SzerkesztésiJelekToolStripMenuItem1.Text = "Szerkesztési jelek"
        '
        'MüveletekSorrendjeToolStripMenuItem
        '
        Me.MüveletekSorrendjeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AlapToolStripMenuItem1, Me.KözépfokToolStripMenuItem1, Me.NehézToolStripMenuItem1})
        Me.MüveletekSorrendjeToolStripMenuItem.Name = "MüveletekSorrendjeToolStripMenuItem"
        Me.MüveletekSorrendjeToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.MüveletekSorrendjeToolStripMenuItem.Text = "Müveletek sorrendje"
        '
        'AlapToolStripMenuItem1
        '
        Me.AlapToolStripMenuItem1.Name = "AlapToolStripMenuItem1"
        Me.AlapToolStripMenuItem1.Size = New System.Drawing.Size(123, 22)
        Me.AlapToolStripMenuItem1.Text = "Alap"
        '
        'KözépfokToolStripMenuItem1
        '
        Me.KözépfokToolStripMenuItem1.Name = "KözépfokToolStripMenuItem1"
        Me.KözépfokToolStripMenuItem1.Size = New System.Drawing.Size(123, 22)
        Me.KözépfokToolStripMenuItem1.Text = "Középfok"
        '
        'NehézToolStripMenuItem1
        '
        Me.NehézToolStripMenuItem1.Name = "NehézToolStripMenuItem1"
        Me.NehézToolStripMenuItem1.Size = New System.Drawing.Size(123, 22)
        Me.NehézToolStripMenuItem1.Text = "Nehéz"
        '
        'AlakzatokToolStripMenuItem1
        '
        Me.AlakzatokToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SíkbeliToolStripMenuItem1, Me.TérbeliToolStripMenuItem1, Me.VegyesToolStripMenuItem3})
        Me.AlakzatokToolStripMenuItem1.Name = "AlakzatokToolStripMenuItem1"
        Me.AlakzatokToolStripMenuItem1.Size = New System.Drawing.Size(193, 22)
        Me.AlakzatokToolStripMenuItem1.Text = "Alakzatok"
        '
        'SíkbeliToolStripMenuItem1
        '
        Me.SíkbeliToolStripMenuItem1.Name = "SíkbeliToolStripMenuItem1"
        Me.SíkbeliToolStripMenuItem1.Size = New System.Drawing.Size(111, 22)
        Me.SíkbeliToolStripMenuItem1.Text = "Síkbeli"
        '
        'TérbeliToolStripMenuItem1
        '
        Me.TérbeliToolStripMenuItem1.Name = "TérbeliToolStripMenuItem1"
        Me.TérbeliToolStripMenuItem1.Size = New System.Drawing.Size(111, 22)
        Me.TérbeliToolStripMenuItem1.Text = "Térbeli"
        '
        'VegyesToolStripMenuItem3
        '
        Me.VegyesToolStripMenuItem3.Name = "VegyesToolStripMenuItem3"
        Me.VegyesToolStripMenuItem3.Size = New System.Drawing.Size(111, 22)
        Me.VegyesToolStripMenuItem3.Text = "Vegyes"
        '
        'KépletekToolStripMenuItem1
        '
        Me.KépletekToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.KerületToolStripMenuItem1, Me.TerületToolStripMenuItem3, Me.FelszínToolStripMenuItem3, Me.TérfogatToolStripMenuItem3, Me.VegyesToolStripMenuItem1})
        Me.KépletekToolStripMenuItem1.Name = "KépletekToolStripMenuItem1"
        Me.KépletekToolStripMenuItem1.Size = New System.Drawing.Size(193, 22)
        Me.KépletekToolStripMenuItem1.Text = "Képletek"
        '
        'KerületToolStripMenuItem1
        '
        Me.KerületToolStripMenuItem1.Name = "KerületToolStripMenuItem1"
        Me.KerületToolStripMenuItem1.Size = New System.Drawing.Size(155, 22)
        Me.KerületToolStripMenuItem1.Text = "Kerület"
        '
        'TerületToolStripMenuItem3
        '
        Me.TerületToolStripMenuItem3.Name = "TerületToolStripMenuItem3"
        Me.TerületToolStripMenuItem3.Size = New System.Drawing.Size(155, 22)
        Me.TerületToolStripMenuItem3.Text = "Terület"
        '
        'FelszínToolStripMenuItem3
        '
        Me.FelszínToolStripMenuItem3.Name = "FelszínToolStripMenuItem3"
        Me.FelszínToolStripMenuItem3.Size = New System.Drawing.Size(155, 22)
        Me.FelszínToolStripMenuItem3.Text = "Felszín"
        '
        'TérfogatToolStripMenuItem3
        '
        Me.TérfogatToolStripMenuItem3.Name = "TérfogatToolStripMenuItem3"
        Me.TérfogatToolStripMenuItem3.Size = New System.Drawing.Size(155, 22)
        Me.TérfogatToolStripMenuItem3.Text = "Térfogat"
        '
        'VegyesToolStripMenuItem1
        '
        Me.VegyesToolStripMenuItem1.Name = "VegyesToolStripMenuItem1"
        Me.VegyesToolStripMenuItem1.Size = New System.Drawing.Size(155, 22)
        Me.VegyesToolStripMenuItem1.Text = "Vegyes -K,T,F,V"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(190, 6)
        '
        'FeladatlapNyomtatásaToolStripMenuItem
        '
        Me.FeladatlapNyomtatásaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FeladatokKészítéseToolStripMenuItem})
        Me.FeladatlapNyomtatásaToolStripMenuItem.Image = My.Resources.Resources.aktiv
        Me.FeladatlapNyomtatásaToolStripMenuItem.Name = "FeladatlapNyomtatásaToolStripMenuItem"
        Me.FeladatlapNyomtatásaToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.FeladatlapNyomtatásaToolStripMenuItem.Text = "Feladatlap nyomtatása"
        '
        'FeladatokKészítéseToolStripMenuItem
        '
        Me.FeladatokKészítéseToolStripMenuItem.Name = "FeladatokKészítéseToolStripMenuItem"
        Me.FeladatokKészítéseToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.FeladatokKészítéseToolStripMenuItem.Text = "Feladatok készítése"
        '
        'txt_feladatcim
        '
        Me.txt_feladatcim.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_feladatcim.Location = New System.Drawing.Point(208, 1)
        Me.txt_feladatcim.Name = "txt_feladatcim"
        Me.txt_feladatcim.Size = New System.Drawing.Size(501, 25)
        Me.txt_feladatcim.TabIndex = 8
        Me.txt_feladatcim.Text = "Feladat típusa - válassz a menüpontban"
        Me.txt_feladatcim.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'chk_feladatokidore
        '
        Me.chk_feladatokidore.AutoSize = True
        Me.chk_feladatokidore.Location = New System.Drawing.Point(392, 71)
        Me.chk_feladatokidore.Name = "chk_feladatokidore"
        Me.chk_feladatokidore.Size = New System.Drawing.Size(180, 17)
        Me.chk_feladatokidore.TabIndex = 11
        Me.chk_feladatokidore.Text = "Feladatok időre (10 mp / feladat)"
        Me.chk_feladatokidore.UseVisualStyleBackColor = True
        Me.chk_feladatokidore.Visible = False
        '
        'txt_ido
        '
        Me.txt_ido.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_ido.Location = New System.Drawing.Point(643, 66)
        Me.txt_ido.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_ido.Name = "txt_ido"
        Me.txt_ido.Size = New System.Drawing.Size(61, 18)
        Me.txt_ido.TabIndex = 12
        Me.txt_ido.Text = "0 : 0 : 0"
        Me.txt_ido.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(400, 47)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(95, 13)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "*még nem működik"
        Me.Label3.Visible = False
        '
        'válasz_texttbox
        '
        Me.válasz_texttbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.válasz_texttbox.Location = New System.Drawing.Point(17, 37)
        Me.válasz_texttbox.Name = "válasz_texttbox"
        Me.válasz_texttbox.Size = New System.Drawing.Size(289, 30)
        Me.válasz_texttbox.TabIndex = 14
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(17, 17)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(79, 20)
        Me.Label4.TabIndex = 15
        Me.Label4.Text = "Válaszod:"
        '
        'txt_feladatszam
        '
        Me.txt_feladatszam.AutoSize = True
        Me.txt_feladatszam.Location = New System.Drawing.Point(6, 361)
        Me.txt_feladatszam.Name = "txt_feladatszam"
        Me.txt_feladatszam.Size = New System.Drawing.Size(99, 13)
        Me.txt_feladatszam.TabIndex = 16
        Me.txt_feladatszam.Text = "Feladatok száma: 0"
        '
        'txt_jomegoldas
        '
        Me.txt_jomegoldas.AutoSize = True
        Me.txt_jomegoldas.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_jomegoldas.Location = New System.Drawing.Point(16, 66)
        Me.txt_jomegoldas.Name = "txt_jomegoldas"
        Me.txt_jomegoldas.Size = New System.Drawing.Size(160, 17)
        Me.txt_jomegoldas.TabIndex = 17
        Me.txt_jomegoldas.Text = "Jó megoldások száma:0"
        '
        'txt_tesztfeladatokossz
        '
        Me.txt_tesztfeladatokossz.AutoSize = True
        Me.txt_tesztfeladatokossz.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_tesztfeladatokossz.Location = New System.Drawing.Point(17, 82)
        Me.txt_tesztfeladatokossz.Name = "txt_tesztfeladatokossz"
        Me.txt_tesztfeladatokossz.Size = New System.Drawing.Size(131, 17)
        Me.txt_tesztfeladatokossz.TabIndex = 17
        Me.txt_tesztfeladatokossz.Text = "Feladatok száma: 0"
        '
        'btn_ok
        '
        Me.btn_ok.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_ok.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_ok.Location = New System.Drawing.Point(199, 73)
        Me.btn_ok.Name = "btn_ok"
        Me.btn_ok.Size = New System.Drawing.Size(101, 27)
        Me.btn_ok.TabIndex = 18
        Me.btn_ok.Text = "OK"
        Me.btn_ok.UseVisualStyleBackColor = True
        '
        'Panel_teszt
        '
        Me.Panel_teszt.Controls.Add(Me.Label7)
        Me.Panel_teszt.Controls.Add(Me.Button1)
        Me.Panel_teszt.Controls.Add(Me.Panel3)
        Me.Panel_teszt.Controls.Add(Me.txt_szazalek)
        Me.Panel_teszt.Controls.Add(Me.txt_eredmeny)
        Me.Panel_teszt.Controls.Add(Me.Label5)
        Me.Panel_teszt.Controls.Add(Me.btn_ok)
        Me.Panel_teszt.Controls.Add(Me.válasz_texttbox)
        Me.Panel_teszt.Controls.Add(Me.txt_tesztfeladatokossz)
        Me.Panel_teszt.Controls.Add(Me.Label4)
        Me.Panel_teszt.Controls.Add(Me.txt_jomegoldas)
        Me.Panel_teszt.Location = New System.Drawing.Point(371, 184)
        Me.Panel_teszt.Name = "Panel_teszt"
        Me.Panel_teszt.Size = New System.Drawing.Size(336, 236)
        Me.Panel_teszt.TabIndex = 19
        Me.Panel_teszt.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(165, 180)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(167, 13)
        Me.Label7.TabIndex = 26
        Me.Label7.Text = "Számok beírása, interaktív táblán"
        '
        'Button1
        '
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(129, 195)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(201, 38)
        Me.Button1.TabIndex = 25
        Me.Button1.Text = "Interaktív tábla "
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.Location = New System.Drawing.Point(272, 108)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(82, 33)
        Me.Panel3.TabIndex = 24
        '
        'txt_szazalek
        '
        Me.txt_szazalek.AutoSize = True
        Me.txt_szazalek.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_szazalek.Location = New System.Drawing.Point(14, 139)
        Me.txt_szazalek.Name = "txt_szazalek"
        Me.txt_szazalek.Size = New System.Drawing.Size(281, 25)
        Me.txt_szazalek.TabIndex = 21
        Me.txt_szazalek.Text = "Százalékos eredmény:  0 %"
        '
        'txt_eredmeny
        '
        Me.txt_eredmeny.AutoSize = True
        Me.txt_eredmeny.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_eredmeny.Location = New System.Drawing.Point(17, 117)
        Me.txt_eredmeny.Name = "txt_eredmeny"
        Me.txt_eredmeny.Size = New System.Drawing.Size(99, 22)
        Me.txt_eredmeny.TabIndex = 20
        Me.txt_eredmeny.Text = "Eredmény"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label5.Location = New System.Drawing.Point(17, 2)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(274, 13)
        Me.Label5.TabIndex = 19
        Me.Label5.Text = "Megj.: Szóközt NE, Kisbetű/nagybetű FONTOS"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(1, 449)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(454, 13)
        Me.Label6.TabIndex = 22
        Me.Label6.Text = "Megj.: A programban lévő feladatok véletlenszerűen ismétlődnek, akár többször is e" &
    "gymás után"
        '
        'Panel2
        '
        Me.Panel2.Location = New System.Drawing.Point(665, 85)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(60, 76)
        Me.Panel2.TabIndex = 23
        '
        'btn_adatokimportallasa
        '
        Me.btn_adatokimportallasa.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_adatokimportallasa.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_adatokimportallasa.Location = New System.Drawing.Point(111, 337)
        Me.btn_adatokimportallasa.Name = "btn_adatokimportallasa"
        Me.btn_adatokimportallasa.Size = New System.Drawing.Size(150, 37)
        Me.btn_adatokimportallasa.TabIndex = 24
        Me.btn_adatokimportallasa.Text = "Adatok Importállása"
        Me.btn_adatokimportallasa.UseVisualStyleBackColor = True
        Me.btn_adatokimportallasa.Visible = False
        '
        'txt_ezresekrebontas
        '
        Me.txt_ezresekrebontas.AutoSize = True
        Me.txt_ezresekrebontas.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_ezresekrebontas.Location = New System.Drawing.Point(42, 194)
        Me.txt_ezresekrebontas.Name = "txt_ezresekrebontas"
        Me.txt_ezresekrebontas.Size = New System.Drawing.Size(13, 17)
        Me.txt_ezresekrebontas.TabIndex = 25
        Me.txt_ezresekrebontas.Text = "-"
        Me.txt_ezresekrebontas.Visible = False
        '
        'btn_stop
        '
        Me.btn_stop.BackgroundImage = My.Resources.Resources._stop
        Me.btn_stop.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_stop.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_stop.Location = New System.Drawing.Point(403, 40)
        Me.btn_stop.Name = "btn_stop"
        Me.btn_stop.Size = New System.Drawing.Size(25, 25)
        Me.btn_stop.TabIndex = 20
        Me.btn_stop.UseVisualStyleBackColor = True
        Me.btn_stop.Visible = False
        '
        'btn_start
        '
        Me.btn_start.BackgroundImage = My.Resources.Resources.start
        Me.btn_start.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_start.FlatAppearance.BorderSize = 0
        Me.btn_start.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_start.Location = New System.Drawing.Point(589, 103)
        Me.btn_start.Name = "btn_start"
        Me.btn_start.Size = New System.Drawing.Size(25, 25)
        Me.btn_start.TabIndex = 20
        Me.btn_start.UseVisualStyleBackColor = True
        Me.btn_start.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.ora
        Me.PictureBox1.Location = New System.Drawing.Point(665, 26)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(40, 40)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 10
        Me.PictureBox1.TabStop = False
        '
        'pic_feladat
        '
        Me.pic_feladat.Image = My.Resources.Resources.start
        Me.pic_feladat.Location = New System.Drawing.Point(16, 54)
        Me.pic_feladat.Name = "pic_feladat"
        Me.pic_feladat.Size = New System.Drawing.Size(198, 103)
        Me.pic_feladat.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_feladat.TabIndex = 21
        Me.pic_feladat.TabStop = False
        Me.pic_feladat.Visible = False
        '
        'txt_mi_vana_kepen
        '
        Me.txt_mi_vana_kepen.AutoSize = True
        Me.txt_mi_vana_kepen.Location = New System.Drawing.Point(32, 292)
        Me.txt_mi_vana_kepen.Name = "txt_mi_vana_kepen"
        Me.txt_mi_vana_kepen.Size = New System.Drawing.Size(80, 13)
        Me.txt_mi_vana_kepen.TabIndex = 26
        Me.txt_mi_vana_kepen.Text = "mi van a kepen"
        Me.txt_mi_vana_kepen.Visible = False
        '
        'txt_irasjel
        '
        Me.txt_irasjel.AutoSize = True
        Me.txt_irasjel.Location = New System.Drawing.Point(32, 266)
        Me.txt_irasjel.Name = "txt_irasjel"
        Me.txt_irasjel.Size = New System.Drawing.Size(13, 13)
        Me.txt_irasjel.TabIndex = 27
        Me.txt_irasjel.Text = "0"
        Me.txt_irasjel.Visible = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(713, 462)
        Me.Controls.Add(Me.txt_irasjel)
        Me.Controls.Add(Me.txt_mi_vana_kepen)
        Me.Controls.Add(Me.txt_ezresekrebontas)
        Me.Controls.Add(Me.btn_adatokimportallasa)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.btn_stop)
        Me.Controls.Add(Me.btn_start)
        Me.Controls.Add(Me.Panel_teszt)
        Me.Controls.Add(Me.txt_feladatszam)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txt_ido)
        Me.Controls.Add(Me.chk_feladatokidore)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.txt_feladatcim)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.txt_megoldás)
        Me.Controls.Add(Me.btn_megoldas)
        Me.Controls.Add(Me.txt_feladat)
        Me.Controls.Add(Me.txt_sorszam)
        Me.Controls.Add(Me.btn_kovetkezo)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.pic_feladat)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximumSize = New System.Drawing.Size(733, 504)
        Me.MinimumSize = New System.Drawing.Size(733, 504)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Matematika gyakorló - ONLINE - MATH"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Panel_teszt.ResumeLayout(False)
        Me.Panel_teszt.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_feladat, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
