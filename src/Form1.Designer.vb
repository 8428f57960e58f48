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
        Me.kozepso_vonal = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FeladatokToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SzorzótáblaTS = New System.Windows.Forms.ToolStripMenuItem()
        Me.gyszorzotabla_kicsi = New System.Windows.Forms.ToolStripMenuItem()
        Me.szorzotabla_nagy = New System.Windows.Forms.ToolStripMenuItem()
        Me.szorzotabla_vegyes = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripSeparator()
        Me.SajátFelételekkelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AlapmüveletekToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem22 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem23 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem24 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem25 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem26 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem50 = New System.Windows.Forms.ToolStripSeparator()
        Me.SajátFeltételekAlapjánToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem27 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem28 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem29 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem30 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem31 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem51 = New System.Windows.Forms.ToolStripSeparator()
        Me.SajátFeltételekAlapjánToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem16 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem17 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem18 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem19 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem20 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem21 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem52 = New System.Windows.Forms.ToolStripSeparator()
        Me.SajátFeltételekAlapjánToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem14 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem15 = New System.Windows.Forms.ToolStripMenuItem()
        Me.KisebbSzámOsztásaNagySzámmalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SzámokÖsszehasonlításaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PozitívNegatívToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TizedesSzámokkalToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RómaiSzámokToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TörtekToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TörtszámTizedesszámToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ÖsszeadásToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.KivonásToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SzorzásToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.OsztásToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.VegyesSzámokÁttírásaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HatványGyökToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AlapszámokHatványaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AlapszámokGyökeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FeladatokHatványokkalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NegatívSzámokToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ÖsszeadásToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KivonásToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SzorzásToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OsztásToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem49 = New System.Windows.Forms.ToolStripSeparator()
        Me.ÖsszehasonlításToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MértékegységekToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HosszúságToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TerületToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TérfogatToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TérfogatFolyékonyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TérfogatVegyesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TömegToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FelszínToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KerekítésToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Kerekítés10ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Kerekítés100ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Kerekítés10100ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TizedesSzámokkalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SzerkesztésiJelekToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SzerkesztésiJelekToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SzögekToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MűveletekSorrendjeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AlapToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KözépfokToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NehézToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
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
        Me.SzövegesFeladatokToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KerületToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.NégyzetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TéglalapToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HáromszögToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RombuszToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ParalelogrammaToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TerületToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.NégyzetToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TéglalapToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RombuszToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ParalelogrammaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TérfogatToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.FelszínToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ArányToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SzázalékszámításToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EgyszeűFeladatokToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.VersionInfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AktivitásiLogToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem58 = New System.Windows.Forms.ToolStripSeparator()
        Me.InfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TesztToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DiákNeveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem56 = New System.Windows.Forms.ToolStripSeparator()
        Me.SzorzótáblaToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Kics110ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Nagy1020ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Vegyes120ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem59 = New System.Windows.Forms.ToolStripSeparator()
        Me.SajátFelételekkelToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AlapmüveletekToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem32 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem33 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem54 = New System.Windows.Forms.ToolStripSeparator()
        Me.SajátFeltételekAlapjánToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem34 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem35 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem36 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem37 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem38 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem55 = New System.Windows.Forms.ToolStripSeparator()
        Me.SajátFeltételekAlapjánToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem39 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem40 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem41 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem42 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem43 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem44 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem53 = New System.Windows.Forms.ToolStripSeparator()
        Me.SajátFeltételekAlapjánToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem45 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem46 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem47 = New System.Windows.Forms.ToolStripMenuItem()
        Me.KisebbSzámOsztásaegésztizedesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NegatívSzámokToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ÖsszeadásToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.KivonásToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SzorzásToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.OsztásToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem48 = New System.Windows.Forms.ToolStripSeparator()
        Me.ÖsszehasonlításToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MértékegységToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HosszúságToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TerületToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.FelszínToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TérfogatToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TérfogatCseppfolyósToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TérfogatVegyesToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TömegToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.KerekítésToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Kerekítés10100ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SzerkesztésiJelekToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SzerkesztésiJelekToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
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
        Me.SzövegesFeladatokToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.KerületToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.NégyzetToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TéglalapToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HáromszögToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RombuszToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ParalelogrammaToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TerületToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.NégyzetToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TéglalapToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RombuszToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ParalelogrammaToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.FeladatlapNyomtatásaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FeladatokKészítéseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem57 = New System.Windows.Forms.ToolStripSeparator()
        Me.txt_feladatcim = New System.Windows.Forms.Label()
        Me.txt_ido = New System.Windows.Forms.Label()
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
        Me.txt_mi_vana_kepen = New System.Windows.Forms.Label()
        Me.txt_irasjel = New System.Windows.Forms.Label()
        Me.txt_szov_feladat1 = New System.Windows.Forms.Label()
        Me.txt_szov_feladat2 = New System.Windows.Forms.Label()
        Me.txt_szov_feladat3 = New System.Windows.Forms.Label()
        Me.txt_szov_feladat4 = New System.Windows.Forms.Label()
        Me.txt_szov_feladat5 = New System.Windows.Forms.Label()
        Me.txt_szov_feladat6 = New System.Windows.Forms.Label()
        Me.txt_szov_feladat7 = New System.Windows.Forms.Label()
        Me.txt_szovegesfeladat = New System.Windows.Forms.Label()
        Me.Panel_sajat = New System.Windows.Forms.Panel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.chk_tizedes = New System.Windows.Forms.CheckBox()
        Me.chk_kevert_pn = New System.Windows.Forms.CheckBox()
        Me.chk_negativ = New System.Windows.Forms.CheckBox()
        Me.chk_pozitiv = New System.Windows.Forms.CheckBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.chk_5_szam = New System.Windows.Forms.CheckBox()
        Me.chk_4_szam = New System.Windows.Forms.CheckBox()
        Me.chk_3_szam = New System.Windows.Forms.CheckBox()
        Me.chk_2_szam = New System.Windows.Forms.CheckBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txt_sajat_max = New System.Windows.Forms.TextBox()
        Me.txt_sajat_min = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.txt_diakneve = New System.Windows.Forms.Label()
        Me.Panel_diaknev = New System.Windows.Forms.Panel()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.txtbox_diakneve = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.btn_start = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.pic_feladat = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel_szorzotabla = New System.Windows.Forms.Panel()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.chk_8 = New System.Windows.Forms.CheckBox()
        Me.chk_3 = New System.Windows.Forms.CheckBox()
        Me.chk_5 = New System.Windows.Forms.CheckBox()
        Me.chk_6 = New System.Windows.Forms.CheckBox()
        Me.chk_9 = New System.Windows.Forms.CheckBox()
        Me.chk_4 = New System.Windows.Forms.CheckBox()
        Me.chk_7 = New System.Windows.Forms.CheckBox()
        Me.chk_2 = New System.Windows.Forms.CheckBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.ÖsszeadásToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.KivonásToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HáromszögBelsőSzögeiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ÁtalakításToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TizedesSzámokÍrásaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AritmetikaiFeladatokToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ÁtlagszámításToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KombinatorikaToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ValószínűségszámításToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.EgyenesFordítottArányosságToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AlapToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ÉrtékToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LábToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VegyesToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.KamatToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem60 = New System.Windows.Forms.ToolStripSeparator()
        Me.HasonlításToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BővítésEgyszerűsítesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RendezésToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EgyenletekToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TérképMéretarányToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Oszthatóság210ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AritmetikaiFeladatokToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ÁtlagszámításToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        Me.Panel_teszt.SuspendLayout()
        Me.Panel_sajat.SuspendLayout()
        Me.Panel_diaknev.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_feladat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_szorzotabla.SuspendLayout()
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
        Me.txt_feladat.Font = New System.Drawing.Font("Microsoft Sans Serif", 40.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txt_feladat.Location = New System.Drawing.Point(7, 114)
        Me.txt_feladat.Name = "txt_feladat"
        Me.txt_feladat.Size = New System.Drawing.Size(293, 46)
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
        Me.txt_megoldás.Location = New System.Drawing.Point(26, 168)
        Me.txt_megoldás.Name = "txt_megoldás"
        Me.txt_megoldás.Size = New System.Drawing.Size(131, 31)
        Me.txt_megoldás.TabIndex = 4
        Me.txt_megoldás.Text = "megoldás"
        '
        'kozepso_vonal
        '
        Me.kozepso_vonal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kozepso_vonal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kozepso_vonal.Location = New System.Drawing.Point(16, 163)
        Me.kozepso_vonal.Name = "kozepso_vonal"
        Me.kozepso_vonal.Size = New System.Drawing.Size(750, 3)
        Me.kozepso_vonal.TabIndex = 5
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(668, 449)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(46, 13)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = " ver. 4.7"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FeladatokToolStripMenuItem, Me.TesztToolStripMenuItem})
        Me.MenuStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1205, 24)
        Me.MenuStrip1.TabIndex = 7
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FeladatokToolStripMenuItem
        '
        Me.FeladatokToolStripMenuItem.BackColor = System.Drawing.SystemColors.Control
        Me.FeladatokToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SzorzótáblaTS, Me.AlapmüveletekToolStripMenuItem1, Me.NegatívSzámokToolStripMenuItem, Me.MértékegységekToolStripMenuItem, Me.KerekítésToolStripMenuItem, Me.SzerkesztésiJelekToolStripMenuItem, Me.MűveletekSorrendjeToolStripMenuItem, Me.AlakzatokToolStripMenuItem, Me.KépletekToolStripMenuItem, Me.SzövegesFeladatokToolStripMenuItem, Me.AritmetikaiFeladatokToolStripMenuItem, Me.ToolStripMenuItem1, Me.VersionInfoToolStripMenuItem, Me.AktivitásiLogToolStripMenuItem, Me.ToolStripMenuItem58, Me.InfoToolStripMenuItem})
        Me.FeladatokToolStripMenuItem.Name = "FeladatokToolStripMenuItem"
        Me.FeladatokToolStripMenuItem.Size = New System.Drawing.Size(129, 20)
        Me.FeladatokToolStripMenuItem.Text = "Feladatok gyakorlása"
        '
        'SzorzótáblaTS
        '
        Me.SzorzótáblaTS.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.gyszorzotabla_kicsi, Me.szorzotabla_nagy, Me.szorzotabla_vegyes, Me.ToolStripMenuItem9, Me.SajátFelételekkelToolStripMenuItem})
        Me.SzorzótáblaTS.Name = "SzorzótáblaTS"
        Me.SzorzótáblaTS.Size = New System.Drawing.Size(184, 22)
        Me.SzorzótáblaTS.Text = "Szorzótábla"
        '
        'gyszorzotabla_kicsi
        '
        Me.gyszorzotabla_kicsi.Name = "gyszorzotabla_kicsi"
        Me.gyszorzotabla_kicsi.Size = New System.Drawing.Size(180, 22)
        Me.gyszorzotabla_kicsi.Text = "Kicsi 1 - 10"
        '
        'szorzotabla_nagy
        '
        Me.szorzotabla_nagy.Name = "szorzotabla_nagy"
        Me.szorzotabla_nagy.Size = New System.Drawing.Size(180, 22)
        Me.szorzotabla_nagy.Text = "Nagy 10 - 20"
        '
        'szorzotabla_vegyes
        '
        Me.szorzotabla_vegyes.Name = "szorzotabla_vegyes"
        Me.szorzotabla_vegyes.Size = New System.Drawing.Size(180, 22)
        Me.szorzotabla_vegyes.Text = "Vegyes 1 - 20"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(177, 6)
        '
        'SajátFelételekkelToolStripMenuItem
        '
        Me.SajátFelételekkelToolStripMenuItem.Name = "SajátFelételekkelToolStripMenuItem"
        Me.SajátFelételekkelToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.SajátFelételekkelToolStripMenuItem.Text = "Saját felételekkel"
        '
        'AlapmüveletekToolStripMenuItem1
        '
        Me.AlapmüveletekToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem22, Me.ToolStripMenuItem27, Me.ToolStripMenuItem16, Me.ToolStripMenuItem10, Me.SzámokÖsszehasonlításaToolStripMenuItem, Me.RómaiSzámokToolStripMenuItem, Me.TörtekToolStripMenuItem, Me.HatványGyökToolStripMenuItem, Me.TizedesSzámokÍrásaToolStripMenuItem})
        Me.AlapmüveletekToolStripMenuItem1.Name = "AlapmüveletekToolStripMenuItem1"
        Me.AlapmüveletekToolStripMenuItem1.Size = New System.Drawing.Size(184, 22)
        Me.AlapmüveletekToolStripMenuItem1.Text = "Müveletek"
        '
        'ToolStripMenuItem22
        '
        Me.ToolStripMenuItem22.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem23, Me.ToolStripMenuItem24, Me.ToolStripMenuItem25, Me.ToolStripMenuItem26, Me.ToolStripMenuItem50, Me.SajátFeltételekAlapjánToolStripMenuItem})
        Me.ToolStripMenuItem22.Name = "ToolStripMenuItem22"
        Me.ToolStripMenuItem22.Size = New System.Drawing.Size(205, 22)
        Me.ToolStripMenuItem22.Text = "Összeadás"
        '
        'ToolStripMenuItem23
        '
        Me.ToolStripMenuItem23.Name = "ToolStripMenuItem23"
        Me.ToolStripMenuItem23.Size = New System.Drawing.Size(198, 22)
        Me.ToolStripMenuItem23.Text = "Százas számkör"
        '
        'ToolStripMenuItem24
        '
        Me.ToolStripMenuItem24.Name = "ToolStripMenuItem24"
        Me.ToolStripMenuItem24.Size = New System.Drawing.Size(198, 22)
        Me.ToolStripMenuItem24.Text = "Nagy számokkal"
        '
        'ToolStripMenuItem25
        '
        Me.ToolStripMenuItem25.Name = "ToolStripMenuItem25"
        Me.ToolStripMenuItem25.Size = New System.Drawing.Size(198, 22)
        Me.ToolStripMenuItem25.Text = "Tizedes számokkal"
        '
        'ToolStripMenuItem26
        '
        Me.ToolStripMenuItem26.Name = "ToolStripMenuItem26"
        Me.ToolStripMenuItem26.Size = New System.Drawing.Size(198, 22)
        Me.ToolStripMenuItem26.Text = "Pozitív/Negatív számok"
        '
        'ToolStripMenuItem50
        '
        Me.ToolStripMenuItem50.Name = "ToolStripMenuItem50"
        Me.ToolStripMenuItem50.Size = New System.Drawing.Size(195, 6)
        '
        'SajátFeltételekAlapjánToolStripMenuItem
        '
        Me.SajátFeltételekAlapjánToolStripMenuItem.Name = "SajátFeltételekAlapjánToolStripMenuItem"
        Me.SajátFeltételekAlapjánToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.SajátFeltételekAlapjánToolStripMenuItem.Text = "Saját feltételek alapján"
        '
        'ToolStripMenuItem27
        '
        Me.ToolStripMenuItem27.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem28, Me.ToolStripMenuItem29, Me.ToolStripMenuItem30, Me.ToolStripMenuItem31, Me.ToolStripMenuItem51, Me.SajátFeltételekAlapjánToolStripMenuItem1})
        Me.ToolStripMenuItem27.Name = "ToolStripMenuItem27"
        Me.ToolStripMenuItem27.Size = New System.Drawing.Size(205, 22)
        Me.ToolStripMenuItem27.Text = "Kivonás"
        '
        'ToolStripMenuItem28
        '
        Me.ToolStripMenuItem28.Name = "ToolStripMenuItem28"
        Me.ToolStripMenuItem28.Size = New System.Drawing.Size(198, 22)
        Me.ToolStripMenuItem28.Text = "Százas számkör"
        '
        'ToolStripMenuItem29
        '
        Me.ToolStripMenuItem29.Name = "ToolStripMenuItem29"
        Me.ToolStripMenuItem29.Size = New System.Drawing.Size(198, 22)
        Me.ToolStripMenuItem29.Text = "Nagy számokkal"
        '
        'ToolStripMenuItem30
        '
        Me.ToolStripMenuItem30.Name = "ToolStripMenuItem30"
        Me.ToolStripMenuItem30.Size = New System.Drawing.Size(198, 22)
        Me.ToolStripMenuItem30.Text = "Tizedes számokkal"
        '
        'ToolStripMenuItem31
        '
        Me.ToolStripMenuItem31.Name = "ToolStripMenuItem31"
        Me.ToolStripMenuItem31.Size = New System.Drawing.Size(198, 22)
        Me.ToolStripMenuItem31.Text = "Pozitív/Negatív számok"
        '
        'ToolStripMenuItem51
        '
        Me.ToolStripMenuItem51.Name = "ToolStripMenuItem51"
        Me.ToolStripMenuItem51.Size = New System.Drawing.Size(195, 6)
        '
        'SajátFeltételekAlapjánToolStripMenuItem1
        '
        Me.SajátFeltételekAlapjánToolStripMenuItem1.Name = "SajátFeltételekAlapjánToolStripMenuItem1"
        Me.SajátFeltételekAlapjánToolStripMenuItem1.Size = New System.Drawing.Size(198, 22)
        Me.SajátFeltételekAlapjánToolStripMenuItem1.Text = "Saját feltételek alapján"
        '
        'ToolStripMenuItem16
        '
        Me.ToolStripMenuItem16.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem17, Me.ToolStripMenuItem18, Me.ToolStripMenuItem19, Me.ToolStripMenuItem20, Me.ToolStripMenuItem21, Me.ToolStripMenuItem52, Me.SajátFeltételekAlapjánToolStripMenuItem2})
        Me.ToolStripMenuItem16.Name = "ToolStripMenuItem16"
        Me.ToolStripMenuItem16.Size = New System.Drawing.Size(205, 22)
        Me.ToolStripMenuItem16.Text = "Szorzás"
        '
        'ToolStripMenuItem17
        '
        Me.ToolStripMenuItem17.Name = "ToolStripMenuItem17"
        Me.ToolStripMenuItem17.Size = New System.Drawing.Size(241, 22)
        Me.ToolStripMenuItem17.Text = "Kis számokkal (1-100)"
        '
        'ToolStripMenuItem18
        '
        Me.ToolStripMenuItem18.Name = "ToolStripMenuItem18"
        Me.ToolStripMenuItem18.Size = New System.Drawing.Size(241, 22)
        Me.ToolStripMenuItem18.Text = "Nagy számokkal 100+"
        '
        'ToolStripMenuItem19
        '
        Me.ToolStripMenuItem19.Name = "ToolStripMenuItem19"
        Me.ToolStripMenuItem19.Size = New System.Drawing.Size(241, 22)
        Me.ToolStripMenuItem19.Text = "Tiz többszöröseivel 10/100/1000"
        '
        'ToolStripMenuItem20
        '
        Me.ToolStripMenuItem20.Name = "ToolStripMenuItem20"
        Me.ToolStripMenuItem20.Size = New System.Drawing.Size(241, 22)
        Me.ToolStripMenuItem20.Text = "Pozitív/Negatív számok"
        '
        'ToolStripMenuItem21
        '
        Me.ToolStripMenuItem21.Name = "ToolStripMenuItem21"
        Me.ToolStripMenuItem21.Size = New System.Drawing.Size(241, 22)
        Me.ToolStripMenuItem21.Text = "Tizedes számokkal"
        '
        'ToolStripMenuItem52
        '
        Me.ToolStripMenuItem52.Name = "ToolStripMenuItem52"
        Me.ToolStripMenuItem52.Size = New System.Drawing.Size(238, 6)
        '
        'SajátFeltételekAlapjánToolStripMenuItem2
        '
        Me.SajátFeltételekAlapjánToolStripMenuItem2.Name = "SajátFeltételekAlapjánToolStripMenuItem2"
        Me.SajátFeltételekAlapjánToolStripMenuItem2.Size = New System.Drawing.Size(241, 22)
        Me.SajátFeltételekAlapjánToolStripMenuItem2.Text = "Saját feltételek alapján"
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem11, Me.ToolStripMenuItem12, Me.ToolStripMenuItem13, Me.ToolStripMenuItem14, Me.ToolStripMenuItem15, Me.KisebbSzámOsztásaNagySzámmalToolStripMenuItem})
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(205, 22)
        Me.ToolStripMenuItem10.Text = "Osztás"
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(261, 22)
        Me.ToolStripMenuItem11.Text = "Egész szám + Maradék (1-100)"
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(261, 22)
        Me.ToolStripMenuItem12.Text = "Tizedes szám eredmény (1-100)"
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.Size = New System.Drawing.Size(261, 22)
        Me.ToolStripMenuItem13.Text = "Osztás kéjegyű számmal"
        '
        'ToolStripMenuItem14
        '
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        Me.ToolStripMenuItem14.Size = New System.Drawing.Size(261, 22)
        Me.ToolStripMenuItem14.Text = "Osztás tizedes számmal"
        '
        'ToolStripMenuItem15
        '
        Me.ToolStripMenuItem15.Name = "ToolStripMenuItem15"
        Me.ToolStripMenuItem15.Size = New System.Drawing.Size(261, 22)
        Me.ToolStripMenuItem15.Text = "Pozitív/Negatív számok"
        '
        'KisebbSzámOsztásaNagySzámmalToolStripMenuItem
        '
        Me.KisebbSzámOsztásaNagySzámmalToolStripMenuItem.Name = "KisebbSzámOsztásaNagySzámmalToolStripMenuItem"
        Me.KisebbSzámOsztásaNagySzámmalToolStripMenuItem.Size = New System.Drawing.Size(261, 22)
        Me.KisebbSzámOsztásaNagySzámmalToolStripMenuItem.Text = "Kisebb szám osztása (egész/tizedes)"
        '
        'SzámokÖsszehasonlításaToolStripMenuItem
        '
        Me.SzámokÖsszehasonlításaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PozitívNegatívToolStripMenuItem, Me.TizedesSzámokkalToolStripMenuItem1})
        Me.SzámokÖsszehasonlításaToolStripMenuItem.Name = "SzámokÖsszehasonlításaToolStripMenuItem"
        Me.SzámokÖsszehasonlításaToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.SzámokÖsszehasonlításaToolStripMenuItem.Text = "Számok összehasonlítása"
        '
        'PozitívNegatívToolStripMenuItem
        '
        Me.PozitívNegatívToolStripMenuItem.Enabled = False
        Me.PozitívNegatívToolStripMenuItem.Name = "PozitívNegatívToolStripMenuItem"
        Me.PozitívNegatívToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.PozitívNegatívToolStripMenuItem.Text = "Pozitív  / negatív"
        '
        'TizedesSzámokkalToolStripMenuItem1
        '
        Me.TizedesSzámokkalToolStripMenuItem1.Enabled = False
        Me.TizedesSzámokkalToolStripMenuItem1.Name = "TizedesSzámokkalToolStripMenuItem1"
        Me.TizedesSzámokkalToolStripMenuItem1.Size = New System.Drawing.Size(171, 22)
        Me.TizedesSzámokkalToolStripMenuItem1.Text = "Tizedes számokkal"
        '
        'RómaiSzámokToolStripMenuItem
        '
        Me.RómaiSzámokToolStripMenuItem.Enabled = False
        Me.RómaiSzámokToolStripMenuItem.Name = "RómaiSzámokToolStripMenuItem"
        Me.RómaiSzámokToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.RómaiSzámokToolStripMenuItem.Text = "Római számok"
        '
        'TörtekToolStripMenuItem
        '
        Me.TörtekToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TörtszámTizedesszámToolStripMenuItem, Me.VegyesSzámokÁttírásaToolStripMenuItem, Me.ÖsszeadásToolStripMenuItem2, Me.KivonásToolStripMenuItem2, Me.SzorzásToolStripMenuItem2, Me.OsztásToolStripMenuItem2, Me.HasonlításToolStripMenuItem, Me.BővítésEgyszerűsítesToolStripMenuItem, Me.RendezésToolStripMenuItem})
        Me.TörtekToolStripMenuItem.Name = "TörtekToolStripMenuItem"
        Me.TörtekToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.TörtekToolStripMenuItem.Text = "Törtek"
        '
        'TörtszámTizedesszámToolStripMenuItem
        '
        Me.TörtszámTizedesszámToolStripMenuItem.Enabled = False
        Me.TörtszámTizedesszámToolStripMenuItem.Name = "TörtszámTizedesszámToolStripMenuItem"
        Me.TörtszámTizedesszámToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.TörtszámTizedesszámToolStripMenuItem.Text = "Törtszám <-> Tizedesszám"
        '
        'ÖsszeadásToolStripMenuItem2
        '
        Me.ÖsszeadásToolStripMenuItem2.Enabled = False
        Me.ÖsszeadásToolStripMenuItem2.Name = "ÖsszeadásToolStripMenuItem2"
        Me.ÖsszeadásToolStripMenuItem2.Size = New System.Drawing.Size(216, 22)
        Me.ÖsszeadásToolStripMenuItem2.Text = "Összeadás"
        '
        'KivonásToolStripMenuItem2
        '
        Me.KivonásToolStripMenuItem2.Enabled = False
        Me.KivonásToolStripMenuItem2.Name = "KivonásToolStripMenuItem2"
        Me.KivonásToolStripMenuItem2.Size = New System.Drawing.Size(216, 22)
        Me.KivonásToolStripMenuItem2.Text = "Kivonás"
        '
        'SzorzásToolStripMenuItem2
        '
        Me.SzorzásToolStripMenuItem2.Enabled = False
        Me.SzorzásToolStripMenuItem2.Name = "SzorzásToolStripMenuItem2"
        Me.SzorzásToolStripMenuItem2.Size = New System.Drawing.Size(216, 22)
        Me.SzorzásToolStripMenuItem2.Text = "Szorzás"
        '
        'OsztásToolStripMenuItem2
        '
        Me.OsztásToolStripMenuItem2.Enabled = False
        Me.OsztásToolStripMenuItem2.Name = "OsztásToolStripMenuItem2"
        Me.OsztásToolStripMenuItem2.Size = New System.Drawing.Size(216, 22)
        Me.OsztásToolStripMenuItem2.Text = "Osztás"
        '
        'VegyesSzámokÁttírásaToolStripMenuItem
        '
        Me.VegyesSzámokÁttírásaToolStripMenuItem.Enabled = False
        Me.VegyesSzámokÁttírásaToolStripMenuItem.Name = "VegyesSzámokÁttírásaToolStripMenuItem"
        Me.VegyesSzámokÁttírásaToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.VegyesSzámokÁttírásaToolStripMenuItem.Text = "Vegyes számok <-> Tört"
        '
        'HatványGyökToolStripMenuItem
        '
        Me.HatványGyökToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AlapszámokHatványaToolStripMenuItem, Me.AlapszámokGyökeToolStripMenuItem, Me.FeladatokHatványokkalToolStripMenuItem})
        Me.HatványGyökToolStripMenuItem.Name = "HatványGyökToolStripMenuItem"
        Me.HatványGyökToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.HatványGyökToolStripMenuItem.Text = "Hatvány / Gyök"
        '
        'AlapszámokHatványaToolStripMenuItem
        '
        Me.AlapszámokHatványaToolStripMenuItem.Enabled = False
        Me.AlapszámokHatványaToolStripMenuItem.Name = "AlapszámokHatványaToolStripMenuItem"
        Me.AlapszámokHatványaToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.AlapszámokHatványaToolStripMenuItem.Text = "Alapszámok hatványa"
        '
        'AlapszámokGyökeToolStripMenuItem
        '
        Me.AlapszámokGyökeToolStripMenuItem.Enabled = False
        Me.AlapszámokGyökeToolStripMenuItem.Name = "AlapszámokGyökeToolStripMenuItem"
        Me.AlapszámokGyökeToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.AlapszámokGyökeToolStripMenuItem.Text = "Alapszámok gyöke"
        '
        'FeladatokHatványokkalToolStripMenuItem
        '
        Me.FeladatokHatványokkalToolStripMenuItem.Enabled = False
        Me.FeladatokHatványokkalToolStripMenuItem.Name = "FeladatokHatványokkalToolStripMenuItem"
        Me.FeladatokHatványokkalToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.FeladatokHatványokkalToolStripMenuItem.Text = "Feladatok hatványokkal"
        '
        'NegatívSzámokToolStripMenuItem
        '
        Me.NegatívSzámokToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ÖsszeadásToolStripMenuItem, Me.KivonásToolStripMenuItem, Me.SzorzásToolStripMenuItem, Me.OsztásToolStripMenuItem, Me.ToolStripMenuItem49, Me.ÖsszehasonlításToolStripMenuItem1})
        Me.NegatívSzámokToolStripMenuItem.Name = "NegatívSzámokToolStripMenuItem"
        Me.NegatívSzámokToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.NegatívSzámokToolStripMenuItem.Text = "Negatív számok"
        '
        'ÖsszeadásToolStripMenuItem
        '
        Me.ÖsszeadásToolStripMenuItem.Name = "ÖsszeadásToolStripMenuItem"
        Me.ÖsszeadásToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.ÖsszeadásToolStripMenuItem.Text = "Összeadás"
        '
        'KivonásToolStripMenuItem
        '
        Me.KivonásToolStripMenuItem.Name = "KivonásToolStripMenuItem"
        Me.KivonásToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.KivonásToolStripMenuItem.Text = "Kivonás"
        '
        'SzorzásToolStripMenuItem
        '
        Me.SzorzásToolStripMenuItem.Name = "SzorzásToolStripMenuItem"
        Me.SzorzásToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.SzorzásToolStripMenuItem.Text = "Szorzás"
        '
        'OsztásToolStripMenuItem
        '
        Me.OsztásToolStripMenuItem.Name = "OsztásToolStripMenuItem"
        Me.OsztásToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.OsztásToolStripMenuItem.Text = "Osztás"
        '
        'ToolStripMenuItem49
        '
        Me.ToolStripMenuItem49.Name = "ToolStripMenuItem49"
        Me.ToolStripMenuItem49.Size = New System.Drawing.Size(177, 6)
        '
        'ÖsszehasonlításToolStripMenuItem1
        '
        Me.ÖsszehasonlításToolStripMenuItem1.Enabled = False
        Me.ÖsszehasonlításToolStripMenuItem1.Name = "ÖsszehasonlításToolStripMenuItem1"
        Me.ÖsszehasonlításToolStripMenuItem1.Size = New System.Drawing.Size(180, 22)
        Me.ÖsszehasonlításToolStripMenuItem1.Text = "Összehasonlítás"
        '
        'MértékegységekToolStripMenuItem
        '
        Me.MértékegységekToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HosszúságToolStripMenuItem, Me.TerületToolStripMenuItem, Me.TérfogatToolStripMenuItem, Me.TérfogatFolyékonyToolStripMenuItem, Me.TérfogatVegyesToolStripMenuItem, Me.TömegToolStripMenuItem, Me.FelszínToolStripMenuItem})
        Me.MértékegységekToolStripMenuItem.Name = "MértékegységekToolStripMenuItem"
        Me.MértékegységekToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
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
        'KerekítésToolStripMenuItem
        '
        Me.KerekítésToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Kerekítés10ToolStripMenuItem, Me.Kerekítés100ToolStripMenuItem, Me.Kerekítés10100ToolStripMenuItem, Me.TizedesSzámokkalToolStripMenuItem})
        Me.KerekítésToolStripMenuItem.Name = "KerekítésToolStripMenuItem"
        Me.KerekítésToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.KerekítésToolStripMenuItem.Text = "Kerekítés"
        '
        'Kerekítés10ToolStripMenuItem
        '
        Me.Kerekítés10ToolStripMenuItem.Enabled = False
        Me.Kerekítés10ToolStripMenuItem.Name = "Kerekítés10ToolStripMenuItem"
        Me.Kerekítés10ToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.Kerekítés10ToolStripMenuItem.Text = "Kerekítés 10"
        '
        'Kerekítés100ToolStripMenuItem
        '
        Me.Kerekítés100ToolStripMenuItem.Enabled = False
        Me.Kerekítés100ToolStripMenuItem.Name = "Kerekítés100ToolStripMenuItem"
        Me.Kerekítés100ToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.Kerekítés100ToolStripMenuItem.Text = "Kerekítés 100"
        '
        'Kerekítés10100ToolStripMenuItem
        '
        Me.Kerekítés10100ToolStripMenuItem.Name = "Kerekítés10100ToolStripMenuItem"
        Me.Kerekítés10100ToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.Kerekítés10100ToolStripMenuItem.Text = "Kerekítés 10,100, ..."
        '
        'TizedesSzámokkalToolStripMenuItem
        '
        Me.TizedesSzámokkalToolStripMenuItem.Enabled = False
        Me.TizedesSzámokkalToolStripMenuItem.Name = "TizedesSzámokkalToolStripMenuItem"
        Me.TizedesSzámokkalToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.TizedesSzámokkalToolStripMenuItem.Text = "Tizedes számokkal"
        '
        'SzerkesztésiJelekToolStripMenuItem
        '
        Me.SzerkesztésiJelekToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SzerkesztésiJelekToolStripMenuItem2, Me.SzögekToolStripMenuItem})
        Me.SzerkesztésiJelekToolStripMenuItem.Name = "SzerkesztésiJelekToolStripMenuItem"
        Me.SzerkesztésiJelekToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.SzerkesztésiJelekToolStripMenuItem.Text = "Geometria"
        '
        'SzerkesztésiJelekToolStripMenuItem2
        '
        Me.SzerkesztésiJelekToolStripMenuItem2.Name = "SzerkesztésiJelekToolStripMenuItem2"
        Me.SzerkesztésiJelekToolStripMenuItem2.Size = New System.Drawing.Size(180, 22)
        Me.SzerkesztésiJelekToolStripMenuItem2.Text = "Szerkesztési jelek"
        '
        'SzögekToolStripMenuItem
        '
        Me.SzögekToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ÖsszeadásToolStripMenuItem3, Me.KivonásToolStripMenuItem3, Me.HáromszögBelsőSzögeiToolStripMenuItem, Me.ÁtalakításToolStripMenuItem})
        Me.SzögekToolStripMenuItem.Name = "SzögekToolStripMenuItem"
        Me.SzögekToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.SzögekToolStripMenuItem.Text = "Szögek"
        '
        'MűveletekSorrendjeToolStripMenuItem
        '
        Me.MűveletekSorrendjeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AlapToolStripMenuItem, Me.KözépfokToolStripMenuItem, Me.NehézToolStripMenuItem})
        Me.MűveletekSorrendjeToolStripMenuItem.Name = "MűveletekSorrendjeToolStripMenuItem"
        Me.MűveletekSorrendjeToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.MűveletekSorrendjeToolStripMenuItem.Text = "Műveletek sorrendje"
        '
        'AlapToolStripMenuItem
        '
        Me.AlapToolStripMenuItem.Name = "AlapToolStripMenuItem"
        Me.AlapToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.AlapToolStripMenuItem.Text = "Alap"
        '
        'KözépfokToolStripMenuItem
        '
        Me.KözépfokToolStripMenuItem.Name = "KözépfokToolStripMenuItem"
        Me.KözépfokToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.KözépfokToolStripMenuItem.Text = "Középfok"
        '
        'NehézToolStripMenuItem
        '
        Me.NehézToolStripMenuItem.Name = "NehézToolStripMenuItem"
        Me.NehézToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.NehézToolStripMenuItem.Text = "Nehéz"
        '
        'AlakzatokToolStripMenuItem
        '
        Me.AlakzatokToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SíkbeliToolStripMenuItem, Me.TérbeliToolStripMenuItem, Me.VegyesToolStripMenuItem2})
        Me.AlakzatokToolStripMenuItem.Name = "AlakzatokToolStripMenuItem"
        Me.AlakzatokToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.AlakzatokToolStripMenuItem.Text = "Alakzatok"
        '
        'SíkbeliToolStripMenuItem
        '
        Me.SíkbeliToolStripMenuItem.Name = "SíkbeliToolStripMenuItem"
        Me.SíkbeliToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.SíkbeliToolStripMenuItem.Text = "Síkbeli"
        '
        'TérbeliToolStripMenuItem
        '
        Me.TérbeliToolStripMenuItem.Name = "TérbeliToolStripMenuItem"
        Me.TérbeliToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.TérbeliToolStripMenuItem.Text = "Térbeli"
        '
        'VegyesToolStripMenuItem2
        '
        Me.VegyesToolStripMenuItem2.Name = "VegyesToolStripMenuItem2"
        Me.VegyesToolStripMenuItem2.Size = New System.Drawing.Size(180, 22)
        Me.VegyesToolStripMenuItem2.Text = "Vegyes"
        '
        'KépletekToolStripMenuItem
        '
        Me.KépletekToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.KerületToolStripMenuItem, Me.TerületToolStripMenuItem1, Me.FelszínToolStripMenuItem1, Me.TérfogatToolStripMenuItem1, Me.VegyesToolStripMenuItem})
        Me.KépletekToolStripMenuItem.Name = "KépletekToolStripMenuItem"
        Me.KépletekToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.KépletekToolStripMenuItem.Text = "Képletek"
        '
        'KerületToolStripMenuItem
        '
        Me.KerületToolStripMenuItem.Name = "KerületToolStripMenuItem"
        Me.KerületToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.KerületToolStripMenuItem.Text = "Kerület"
        '
        'TerületToolStripMenuItem1
        '
        Me.TerületToolStripMenuItem1.Name = "TerületToolStripMenuItem1"
        Me.TerületToolStripMenuItem1.Size = New System.Drawing.Size(180, 22)
        Me.TerületToolStripMenuItem1.Text = "Terület"
        '
        'FelszínToolStripMenuItem1
        '
        Me.FelszínToolStripMenuItem1.Name = "FelszínToolStripMenuItem1"
        Me.FelszínToolStripMenuItem1.Size = New System.Drawing.Size(180, 22)
        Me.FelszínToolStripMenuItem1.Text = "Felszín"
        '
        'TérfogatToolStripMenuItem1
        '
        Me.TérfogatToolStripMenuItem1.Name = "TérfogatToolStripMenuItem1"
        Me.TérfogatToolStripMenuItem1.Size = New System.Drawing.Size(180, 22)
        Me.TérfogatToolStripMenuItem1.Text = "Térfogat"
        '
        'VegyesToolStripMenuItem
        '
        Me.VegyesToolStripMenuItem.Name = "VegyesToolStripMenuItem"
        Me.VegyesToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.VegyesToolStripMenuItem.Text = "Vegyes -K,T,F,V"
        '
        'SzövegesFeladatokToolStripMenuItem
        '
        Me.SzövegesFeladatokToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.KerületToolStripMenuItem2, Me.TerületToolStripMenuItem5, Me.TérfogatToolStripMenuItem4, Me.FelszínToolStripMenuItem4, Me.ArányToolStripMenuItem, Me.SzázalékszámításToolStripMenuItem, Me.EgyszeűFeladatokToolStripMenuItem, Me.EgyenesFordítottArányosságToolStripMenuItem})
        Me.SzövegesFeladatokToolStripMenuItem.Name = "SzövegesFeladatokToolStripMenuItem"
        Me.SzövegesFeladatokToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.SzövegesFeladatokToolStripMenuItem.Text = "Szöveges feladatok"
        '
        'KerületToolStripMenuItem2
        '
        Me.KerületToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NégyzetToolStripMenuItem, Me.TéglalapToolStripMenuItem, Me.HáromszögToolStripMenuItem, Me.RombuszToolStripMenuItem2, Me.ParalelogrammaToolStripMenuItem2})
        Me.KerületToolStripMenuItem2.Name = "KerületToolStripMenuItem2"
        Me.KerületToolStripMenuItem2.Size = New System.Drawing.Size(231, 22)
        Me.KerületToolStripMenuItem2.Text = "Kerület"
        '
        'NégyzetToolStripMenuItem
        '
        Me.NégyzetToolStripMenuItem.Name = "NégyzetToolStripMenuItem"
        Me.NégyzetToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.NégyzetToolStripMenuItem.Text = "Négyzet"
        '
        'TéglalapToolStripMenuItem
        '
        Me.TéglalapToolStripMenuItem.Name = "TéglalapToolStripMenuItem"
        Me.TéglalapToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.TéglalapToolStripMenuItem.Text = "Téglalap"
        '
        'HáromszögToolStripMenuItem
        '
        Me.HáromszögToolStripMenuItem.Name = "HáromszögToolStripMenuItem"
        Me.HáromszögToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.HáromszögToolStripMenuItem.Text = "Háromszög"
        '
        'RombuszToolStripMenuItem2
        '
        Me.RombuszToolStripMenuItem2.Name = "RombuszToolStripMenuItem2"
        Me.RombuszToolStripMenuItem2.Size = New System.Drawing.Size(161, 22)
        Me.RombuszToolStripMenuItem2.Text = "Rombusz"
        '
        'ParalelogrammaToolStripMenuItem2
        '
        Me.ParalelogrammaToolStripMenuItem2.Name = "ParalelogrammaToolStripMenuItem2"
        Me.ParalelogrammaToolStripMenuItem2.Size = New System.Drawing.Size(161, 22)
        Me.ParalelogrammaToolStripMenuItem2.Text = "Paralelogramma"
        '
        'TerületToolStripMenuItem5
        '
        Me.TerületToolStripMenuItem5.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NégyzetToolStripMenuItem2, Me.TéglalapToolStripMenuItem2, Me.RombuszToolStripMenuItem, Me.ParalelogrammaToolStripMenuItem})
        Me.TerületToolStripMenuItem5.Name = "TerületToolStripMenuItem5"
        Me.TerületToolStripMenuItem5.Size = New System.Drawing.Size(231, 22)
        Me.TerületToolStripMenuItem5.Text = "Terület"
        '
        'NégyzetToolStripMenuItem2
        '
        Me.NégyzetToolStripMenuItem2.Name = "NégyzetToolStripMenuItem2"
        Me.NégyzetToolStripMenuItem2.Size = New System.Drawing.Size(161, 22)
        Me.NégyzetToolStripMenuItem2.Text = "Négyzet"
        '
        'TéglalapToolStripMenuItem2
        '
        Me.TéglalapToolStripMenuItem2.Name = "TéglalapToolStripMenuItem2"
        Me.TéglalapToolStripMenuItem2.Size = New System.Drawing.Size(161, 22)
        Me.TéglalapToolStripMenuItem2.Text = "Téglalap"
        '
        'RombuszToolStripMenuItem
        '
        Me.RombuszToolStripMenuItem.Name = "RombuszToolStripMenuItem"
        Me.RombuszToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.RombuszToolStripMenuItem.Text = "Rombusz"
        '
        'ParalelogrammaToolStripMenuItem
        '
        Me.ParalelogrammaToolStripMenuItem.Name = "ParalelogrammaToolStripMenuItem"
        Me.ParalelogrammaToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.ParalelogrammaToolStripMenuItem.Text = "Paralelogramma"
        '
        'TérfogatToolStripMenuItem4
        '
        Me.TérfogatToolStripMenuItem4.Enabled = False
        Me.TérfogatToolStripMenuItem4.Name = "TérfogatToolStripMenuItem4"
        Me.TérfogatToolStripMenuItem4.Size = New System.Drawing.Size(231, 22)
        Me.TérfogatToolStripMenuItem4.Text = "Térfogat"
        '
        'FelszínToolStripMenuItem4
        '
        Me.FelszínToolStripMenuItem4.Enabled = False
        Me.FelszínToolStripMenuItem4.Name = "FelszínToolStripMenuItem4"
        Me.FelszínToolStripMenuItem4.Size = New System.Drawing.Size(231, 22)
        Me.FelszínToolStripMenuItem4.Text = "Felszín"
        '
        'ArányToolStripMenuItem
        '
        Me.ArányToolStripMenuItem.Enabled = False
        Me.ArányToolStripMenuItem.Name = "ArányToolStripMenuItem"
        Me.ArányToolStripMenuItem.Size = New System.Drawing.Size(231, 22)
        Me.ArányToolStripMenuItem.Text = "Arány - osztás adott arányban"
        '
        'SzázalékszámításToolStripMenuItem
        '
        Me.SzázalékszámításToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AlapToolStripMenuItem2, Me.ÉrtékToolStripMenuItem, Me.LábToolStripMenuItem, Me.KamatToolStripMenuItem, Me.ToolStripMenuItem60, Me.VegyesToolStripMenuItem4})
        Me.SzázalékszámításToolStripMenuItem.Name = "SzázalékszámításToolStripMenuItem"
        Me.SzázalékszámításToolStripMenuItem.Size = New System.Drawing.Size(231, 22)
        Me.SzázalékszámításToolStripMenuItem.Text = "Százalékszámítás"
        '
        'EgyszeűFeladatokToolStripMenuItem
        '
        Me.EgyszeűFeladatokToolStripMenuItem.Enabled = False
        Me.EgyszeűFeladatokToolStripMenuItem.Name = "EgyszeűFeladatokToolStripMenuItem"
        Me.EgyszeűFeladatokToolStripMenuItem.Size = New System.Drawing.Size(231, 22)
        Me.EgyszeűFeladatokToolStripMenuItem.Text = "Egyszerű feladatok"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(181, 6)
        '
        'VersionInfoToolStripMenuItem
        '
        Me.VersionInfoToolStripMenuItem.Name = "VersionInfoToolStripMenuItem"
        Me.VersionInfoToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.VersionInfoToolStripMenuItem.Text = "Verzió Információ"
        '
        'AktivitásiLogToolStripMenuItem
        '
        Me.AktivitásiLogToolStripMenuItem.Name = "AktivitásiLogToolStripMenuItem"
        Me.AktivitásiLogToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.AktivitásiLogToolStripMenuItem.Text = "Aktivitási log"
        '
        'ToolStripMenuItem58
        '
        Me.ToolStripMenuItem58.Name = "ToolStripMenuItem58"
        Me.ToolStripMenuItem58.Size = New System.Drawing.Size(181, 6)
        '
        'InfoToolStripMenuItem
        '
        Me.InfoToolStripMenuItem.Image = My.Resources.Resources.logo
        Me.InfoToolStripMenuItem.Name = "InfoToolStripMenuItem"
        Me.InfoToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.InfoToolStripMenuItem.Text = "Program Info"
        '
        'TesztToolStripMenuItem
        '
        Me.TesztToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TesztToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DiákNeveToolStripMenuItem, Me.ToolStripMenuItem56, Me.SzorzótáblaToolStripMenuItem1, Me.AlapmüveletekToolStripMenuItem, Me.NegatívSzámokToolStripMenuItem1, Me.MértékegységToolStripMenuItem, Me.KerekítésToolStripMenuItem1, Me.SzerkesztésiJelekToolStripMenuItem1, Me.MüveletekSorrendjeToolStripMenuItem, Me.AlakzatokToolStripMenuItem1, Me.KépletekToolStripMenuItem1, Me.AritmetikaiFeladatokToolStripMenuItem1, Me.SzövegesFeladatokToolStripMenuItem1, Me.ToolStripMenuItem2, Me.FeladatlapNyomtatásaToolStripMenuItem, Me.ToolStripMenuItem57})
        Me.TesztToolStripMenuItem.Name = "TesztToolStripMenuItem"
        Me.TesztToolStripMenuItem.Size = New System.Drawing.Size(46, 20)
        Me.TesztToolStripMenuItem.Text = "Teszt"
        '
        'DiákNeveToolStripMenuItem
        '
        Me.DiákNeveToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.DiákNeveToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.DiákNeveToolStripMenuItem.Name = "DiákNeveToolStripMenuItem"
        Me.DiákNeveToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.DiákNeveToolStripMenuItem.Text = "Diák neve"
        '
        'ToolStripMenuItem56
        '
        Me.ToolStripMenuItem56.Name = "ToolStripMenuItem56"
        Me.ToolStripMenuItem56.Size = New System.Drawing.Size(190, 6)
        '
        'SzorzótáblaToolStripMenuItem1
        '
        Me.SzorzótáblaToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Kics110ToolStripMenuItem, Me.Nagy1020ToolStripMenuItem1, Me.Vegyes120ToolStripMenuItem1, Me.ToolStripMenuItem59, Me.SajátFelételekkelToolStripMenuItem1})
        Me.SzorzótáblaToolStripMenuItem1.Name = "SzorzótáblaToolStripMenuItem1"
        Me.SzorzótáblaToolStripMenuItem1.Size = New System.Drawing.Size(193, 22)
        Me.SzorzótáblaToolStripMenuItem1.Text = "Szorzótábla"
        '
        'Kics110ToolStripMenuItem
        '
        Me.Kics110ToolStripMenuItem.Name = "Kics110ToolStripMenuItem"
        Me.Kics110ToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.Kics110ToolStripMenuItem.Text = "Kicsi 1 - 10"
        '
        'Nagy1020ToolStripMenuItem1
        '
        Me.Nagy1020ToolStripMenuItem1.Name = "Nagy1020ToolStripMenuItem1"
        Me.Nagy1020ToolStripMenuItem1.Size = New System.Drawing.Size(180, 22)
        Me.Nagy1020ToolStripMenuItem1.Text = "Nagy 10 - 20"
        '
        'Vegyes120ToolStripMenuItem1
        '
        Me.Vegyes120ToolStripMenuItem1.Name = "Vegyes120ToolStripMenuItem1"
        Me.Vegyes120ToolStripMenuItem1.Size = New System.Drawing.Size(180, 22)
        Me.Vegyes120ToolStripMenuItem1.Text = "Vegyes 1 - 20"
        '
        'ToolStripMenuItem59
        '
        Me.ToolStripMenuItem59.Name = "ToolStripMenuItem59"
        Me.ToolStripMenuItem59.Size = New System.Drawing.Size(177, 6)
        '
        'SajátFelételekkelToolStripMenuItem1
        '
        Me.SajátFelételekkelToolStripMenuItem1.Name = "SajátFelételekkelToolStripMenuItem1"
        Me.SajátFelételekkelToolStripMenuItem1.Size = New System.Drawing.Size(180, 22)
        Me.SajátFelételekkelToolStripMenuItem1.Text = "Saját felételekkel"
        '
        'AlapmüveletekToolStripMenuItem
        '
        Me.AlapmüveletekToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem3, Me.ToolStripMenuItem34, Me.ToolStripMenuItem39, Me.ToolStripMenuItem4})
        Me.AlapmüveletekToolStripMenuItem.Name = "AlapmüveletekToolStripMenuItem"
        Me.AlapmüveletekToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.AlapmüveletekToolStripMenuItem.Text = "Müveletek"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem6, Me.ToolStripMenuItem7, Me.ToolStripMenuItem32, Me.ToolStripMenuItem33, Me.ToolStripMenuItem54, Me.SajátFeltételekAlapjánToolStripMenuItem4})
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(180, 22)
        Me.ToolStripMenuItem3.Text = "Összeadás"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(198, 22)
        Me.ToolStripMenuItem6.Text = "Százas számkör"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(198, 22)
        Me.ToolStripMenuItem7.Text = "Nagy számokkal"
        '
        'ToolStripMenuItem32
        '
        Me.ToolStripMenuItem32.Name = "ToolStripMenuItem32"
        Me.ToolStripMenuItem32.Size = New System.Drawing.Size(198, 22)
        Me.ToolStripMenuItem32.Text = "Tizedes számokkal"
        '
        'ToolStripMenuItem33
        '
        Me.ToolStripMenuItem33.Name = "ToolStripMenuItem33"
        Me.ToolStripMenuItem33.Size = New System.Drawing.Size(198, 22)
        Me.ToolStripMenuItem33.Text = "Pozitív/Negatív számok"
        '
        'ToolStripMenuItem54
        '
        Me.ToolStripMenuItem54.Name = "ToolStripMenuItem54"
        Me.ToolStripMenuItem54.Size = New System.Drawing.Size(195, 6)
        '
        'SajátFeltételekAlapjánToolStripMenuItem4
        '
        Me.SajátFeltételekAlapjánToolStripMenuItem4.Name = "SajátFeltételekAlapjánToolStripMenuItem4"
        Me.SajátFeltételekAlapjánToolStripMenuItem4.Size = New System.Drawing.Size(198, 22)
        Me.SajátFeltételekAlapjánToolStripMenuItem4.Text = "Saját feltételek alapján"
        '
        'ToolStripMenuItem34
        '
        Me.ToolStripMenuItem34.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem35, Me.ToolStripMenuItem36, Me.ToolStripMenuItem37, Me.ToolStripMenuItem38, Me.ToolStripMenuItem55, Me.SajátFeltételekAlapjánToolStripMenuItem5})
        Me.ToolStripMenuItem34.Name = "ToolStripMenuItem34"
        Me.ToolStripMenuItem34.Size = New System.Drawing.Size(180, 22)
        Me.ToolStripMenuItem34.Text = "Kivonás"
        '
        'ToolStripMenuItem35
        '
        Me.ToolStripMenuItem35.Name = "ToolStripMenuItem35"
        Me.ToolStripMenuItem35.Size = New System.Drawing.Size(198, 22)
        Me.ToolStripMenuItem35.Text = "Százas számkör"
        '
        'ToolStripMenuItem36
        '
        Me.ToolStripMenuItem36.Name = "ToolStripMenuItem36"
        Me.ToolStripMenuItem36.Size = New System.Drawing.Size(198, 22)
        Me.ToolStripMenuItem36.Text = "Nagy számokkal"
        '
        'ToolStripMenuItem37
        '
        Me.ToolStripMenuItem37.Name = "ToolStripMenuItem37"
        Me.ToolStripMenuItem37.Size = New System.Drawing.Size(198, 22)
        Me.ToolStripMenuItem37.Text = "Tizedes számokkal"
        '
        'ToolStripMenuItem38
        '
        Me.ToolStripMenuItem38.Name = "ToolStripMenuItem38"
        Me.ToolStripMenuItem38.Size = New System.Drawing.Size(198, 22)
        Me.ToolStripMenuItem38.Text = "Pozitív/Negatív számok"
        '
        'ToolStripMenuItem55
        '
        Me.ToolStripMenuItem55.Name = "ToolStripMenuItem55"
        Me.ToolStripMenuItem55.Size = New System.Drawing.Size(195, 6)
        '
        'SajátFeltételekAlapjánToolStripMenuItem5
        '
        Me.SajátFeltételekAlapjánToolStripMenuItem5.Name = "SajátFeltételekAlapjánToolStripMenuItem5"
        Me.SajátFeltételekAlapjánToolStripMenuItem5.Size = New System.Drawing.Size(198, 22)
        Me.SajátFeltételekAlapjánToolStripMenuItem5.Text = "Saját feltételek alapján"
        '
        'ToolStripMenuItem39
        '
        Me.ToolStripMenuItem39.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem40, Me.ToolStripMenuItem41, Me.ToolStripMenuItem42, Me.ToolStripMenuItem43, Me.ToolStripMenuItem44, Me.ToolStripMenuItem53, Me.SajátFeltételekAlapjánToolStripMenuItem3})
        Me.ToolStripMenuItem39.Name = "ToolStripMenuItem39"
        Me.ToolStripMenuItem39.Size = New System.Drawing.Size(180, 22)
        Me.ToolStripMenuItem39.Text = "Szorzás "
        '
        'ToolStripMenuItem40
        '
        Me.ToolStripMenuItem40.Name = "ToolStripMenuItem40"
        Me.ToolStripMenuItem40.Size = New System.Drawing.Size(241, 22)
        Me.ToolStripMenuItem40.Text = "Kis számokkal (1-100)"
        '
        'ToolStripMenuItem41
        '
        Me.ToolStripMenuItem41.Name = "ToolStripMenuItem41"
        Me.ToolStripMenuItem41.Size = New System.Drawing.Size(241, 22)
        Me.ToolStripMenuItem41.Text = "Nagy számokkal 100+"
        '
        'ToolStripMenuItem42
        '
        Me.ToolStripMenuItem42.Name = "ToolStripMenuItem42"
        Me.ToolStripMenuItem42.Size = New System.Drawing.Size(241, 22)
        Me.ToolStripMenuItem42.Text = "Tiz többszöröseivel 10/100/1000"
        '
        'ToolStripMenuItem43
        '
        Me.ToolStripMenuItem43.Name = "ToolStripMenuItem43"
        Me.ToolStripMenuItem43.Size = New System.Drawing.Size(241, 22)
        Me.ToolStripMenuItem43.Text = "Pozitív/Negatív számok"
        '
        'ToolStripMenuItem44
        '
        Me.ToolStripMenuItem44.Name = "ToolStripMenuItem44"
        Me.ToolStripMenuItem44.Size = New System.Drawing.Size(241, 22)
        Me.ToolStripMenuItem44.Text = "Tizedes számokkal"
        '
        'ToolStripMenuItem53
        '
        Me.ToolStripMenuItem53.Name = "ToolStripMenuItem53"
        Me.ToolStripMenuItem53.Size = New System.Drawing.Size(238, 6)
        '
        'SajátFeltételekAlapjánToolStripMenuItem3
        '
        Me.SajátFeltételekAlapjánToolStripMenuItem3.Name = "SajátFeltételekAlapjánToolStripMenuItem3"
        Me.SajátFeltételekAlapjánToolStripMenuItem3.Size = New System.Drawing.Size(241, 22)
        Me.SajátFeltételekAlapjánToolStripMenuItem3.Text = "Saját feltételek alapján"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem5, Me.ToolStripMenuItem8, Me.ToolStripMenuItem45, Me.ToolStripMenuItem46, Me.ToolStripMenuItem47, Me.KisebbSzámOsztásaegésztizedesToolStripMenuItem})
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(180, 22)
        Me.ToolStripMenuItem4.Text = "Osztás"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(259, 22)
        Me.ToolStripMenuItem5.Text = "Egész szám + Maradék (1-100)"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(259, 22)
        Me.ToolStripMenuItem8.Text = "Tizedes szám eredmény (1-100)"
        '
        'ToolStripMenuItem45
        '
        Me.ToolStripMenuItem45.Name = "ToolStripMenuItem45"
        Me.ToolStripMenuItem45.Size = New System.Drawing.Size(259, 22)
        Me.ToolStripMenuItem45.Text = "Osztás kéjegyű számmal"
        '
        'ToolStripMenuItem46
        '
        Me.ToolStripMenuItem46.Name = "ToolStripMenuItem46"
        Me.ToolStripMenuItem46.Size = New System.Drawing.Size(259, 22)
        Me.ToolStripMenuItem46.Text = "Osztás tizedes számmal"
        '
        'ToolStripMenuItem47
        '
        Me.ToolStripMenuItem47.Name = "ToolStripMenuItem47"
        Me.ToolStripMenuItem47.Size = New System.Drawing.Size(259, 22)
        Me.ToolStripMenuItem47.Text = "Pozitív/Negatív számok"
        '
        'KisebbSzámOsztásaegésztizedesToolStripMenuItem
        '
        Me.KisebbSzámOsztásaegésztizedesToolStripMenuItem.Name = "KisebbSzámOsztásaegésztizedesToolStripMenuItem"
        Me.KisebbSzámOsztásaegésztizedesToolStripMenuItem.Size = New System.Drawing.Size(259, 22)
        Me.KisebbSzámOsztásaegésztizedesToolStripMenuItem.Text = "Kisebb szám osztása (egész,tizedes)"
        '
        'NegatívSzámokToolStripMenuItem1
        '
        Me.NegatívSzámokToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ÖsszeadásToolStripMenuItem1, Me.KivonásToolStripMenuItem1, Me.SzorzásToolStripMenuItem1, Me.OsztásToolStripMenuItem1, Me.ToolStripMenuItem48, Me.ÖsszehasonlításToolStripMenuItem})
        Me.NegatívSzámokToolStripMenuItem1.Name = "NegatívSzámokToolStripMenuItem1"
        Me.NegatívSzámokToolStripMenuItem1.Size = New System.Drawing.Size(193, 22)
        Me.NegatívSzámokToolStripMenuItem1.Text = "Negatív számok"
        '
        'ÖsszeadásToolStripMenuItem1
        '
        Me.ÖsszeadásToolStripMenuItem1.Name = "ÖsszeadásToolStripMenuItem1"
        Me.ÖsszeadásToolStripMenuItem1.Size = New System.Drawing.Size(157, 22)
        Me.ÖsszeadásToolStripMenuItem1.Text = "Összeadás"
        '
        'KivonásToolStripMenuItem1
        '
        Me.KivonásToolStripMenuItem1.Name = "KivonásToolStripMenuItem1"
        Me.KivonásToolStripMenuItem1.Size = New System.Drawing.Size(157, 22)
        Me.KivonásToolStripMenuItem1.Text = "Kivonás"
        '
        'SzorzásToolStripMenuItem1
        '
        Me.SzorzásToolStripMenuItem1.Name = "SzorzásToolStripMenuItem1"
        Me.SzorzásToolStripMenuItem1.Size = New System.Drawing.Size(157, 22)
        Me.SzorzásToolStripMenuItem1.Text = "Szorzás"
        '
        'OsztásToolStripMenuItem1
        '
        Me.OsztásToolStripMenuItem1.Name = "OsztásToolStripMenuItem1"
        Me.OsztásToolStripMenuItem1.Size = New System.Drawing.Size(157, 22)
        Me.OsztásToolStripMenuItem1.Text = "Osztás"
        '
        'ToolStripMenuItem48
        '
        Me.ToolStripMenuItem48.Name = "ToolStripMenuItem48"
        Me.ToolStripMenuItem48.Size = New System.Drawing.Size(154, 6)
        '
        'ÖsszehasonlításToolStripMenuItem
        '
        Me.ÖsszehasonlításToolStripMenuItem.Enabled = False
        Me.ÖsszehasonlításToolStripMenuItem.Name = "ÖsszehasonlításToolStripMenuItem"
        Me.ÖsszehasonlításToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.ÖsszehasonlításToolStripMenuItem.Text = "Összehasonlítás"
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
        'KerekítésToolStripMenuItem1
        '
        Me.KerekítésToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Kerekítés10100ToolStripMenuItem1})
        Me.KerekítésToolStripMenuItem1.Name = "KerekítésToolStripMenuItem1"
        Me.KerekítésToolStripMenuItem1.Size = New System.Drawing.Size(193, 22)
        Me.KerekítésToolStripMenuItem1.Text = "Kerekítés"
        '
        'Kerekítés10100ToolStripMenuItem1
        '
        Me.Kerekítés10100ToolStripMenuItem1.Name = "Kerekítés10100ToolStripMenuItem1"
        Me.Kerekítés10100ToolStripMenuItem1.Size = New System.Drawing.Size(169, 22)
        Me.Kerekítés10100ToolStripMenuItem1.Text = "Kerekítés 10,100,..."
        '
        'SzerkesztésiJelekToolStripMenuItem1
        '
        Me.SzerkesztésiJelekToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SzerkesztésiJelekToolStripMenuItem3})
        Me.SzerkesztésiJelekToolStripMenuItem1.Name = "SzerkesztésiJelekToolStripMenuItem1"
        Me.SzerkesztésiJelekToolStripMenuItem1.Size = New System.Drawing.Size(193, 22)
        Me.SzerkesztésiJelekToolStripMenuItem1.Text = "Geometria"
        '
        'SzerkesztésiJelekToolStripMenuItem3
        '
        Me.SzerkesztésiJelekToolStripMenuItem3.Name = "SzerkesztésiJelekToolStripMenuItem3"
        Me.SzerkesztésiJelekToolStripMenuItem3.Size = New System.Drawing.Size(162, 22)
        Me.SzerkesztésiJelekToolStripMenuItem3.Text = "Szerkesztési jelek"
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
        'SzövegesFeladatokToolStripMenuItem1
        '
        Me.SzövegesFeladatokToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.KerületToolStripMenuItem3, Me.TerületToolStripMenuItem4})
        Me.SzövegesFeladatokToolStripMenuItem1.Name = "SzövegesFeladatokToolStripMenuItem1"
        Me.SzövegesFeladatokToolStripMenuItem1.Size = New System.Drawing.Size(193, 22)
        Me.SzövegesFeladatokToolStripMenuItem1.Text = "Szöveges feladatok"
        '
        'KerületToolStripMenuItem3
        '
        Me.KerületToolStripMenuItem3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NégyzetToolStripMenuItem1, Me.TéglalapToolStripMenuItem1, Me.HáromszögToolStripMenuItem1, Me.RombuszToolStripMenuItem3, Me.ParalelogrammaToolStripMenuItem3})
        Me.KerületToolStripMenuItem3.Name = "KerületToolStripMenuItem3"
        Me.KerületToolStripMenuItem3.Size = New System.Drawing.Size(111, 22)
        Me.KerületToolStripMenuItem3.Text = "Kerület"
        '
        'NégyzetToolStripMenuItem1
        '
        Me.NégyzetToolStripMenuItem1.Name = "NégyzetToolStripMenuItem1"
        Me.NégyzetToolStripMenuItem1.Size = New System.Drawing.Size(161, 22)
        Me.NégyzetToolStripMenuItem1.Text = "Négyzet"
        '
        'TéglalapToolStripMenuItem1
        '
        Me.TéglalapToolStripMenuItem1.Name = "TéglalapToolStripMenuItem1"
        Me.TéglalapToolStripMenuItem1.Size = New System.Drawing.Size(161, 22)
        Me.TéglalapToolStripMenuItem1.Text = "Téglalap"
        '
        'HáromszögToolStripMenuItem1
        '
        Me.HáromszögToolStripMenuItem1.Name = "HáromszögToolStripMenuItem1"
        Me.HáromszögToolStripMenuItem1.Size = New System.Drawing.Size(161, 22)
        Me.HáromszögToolStripMenuItem1.Text = "Háromszög"
        '
        'RombuszToolStripMenuItem3
        '
        Me.RombuszToolStripMenuItem3.Name = "RombuszToolStripMenuItem3"
        Me.RombuszToolStripMenuItem3.Size = New System.Drawing.Size(161, 22)
        Me.RombuszToolStripMenuItem3.Text = "Rombusz"
        '
        'ParalelogrammaToolStripMenuItem3
        '
        Me.ParalelogrammaToolStripMenuItem3.Name = "ParalelogrammaToolStripMenuItem3"
        Me.ParalelogrammaToolStripMenuItem3.Size = New System.Drawing.Size(161, 22)
        Me.ParalelogrammaToolStripMenuItem3.Text = "Paralelogramma"
        '
        'TerületToolStripMenuItem4
        '
        Me.TerületToolStripMenuItem4.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NégyzetToolStripMenuItem3, Me.TéglalapToolStripMenuItem3, Me.RombuszToolStripMenuItem1, Me.ParalelogrammaToolStripMenuItem1})
        Me.TerületToolStripMenuItem4.Name = "TerületToolStripMenuItem4"
        Me.TerületToolStripMenuItem4.Size = New System.Drawing.Size(111, 22)
        Me.TerületToolStripMenuItem4.Text = "Terület"
        '
        'NégyzetToolStripMenuItem3
        '
        Me.NégyzetToolStripMenuItem3.Name = "NégyzetToolStripMenuItem3"
        Me.NégyzetToolStripMenuItem3.Size = New System.Drawing.Size(161, 22)
        Me.NégyzetToolStripMenuItem3.Text = "Négyzet"
        '
        'TéglalapToolStripMenuItem3
        '
        Me.TéglalapToolStripMenuItem3.Name = "TéglalapToolStripMenuItem3"
        Me.TéglalapToolStripMenuItem3.Size = New System.Drawing.Size(161, 22)
        Me.TéglalapToolStripMenuItem3.Text = "Téglalap"
        '
        'RombuszToolStripMenuItem1
        '
        Me.RombuszToolStripMenuItem1.Name = "RombuszToolStripMenuItem1"
        Me.RombuszToolStripMenuItem1.Size = New System.Drawing.Size(161, 22)
        Me.RombuszToolStripMenuItem1.Text = "Rombusz"
        '
        'ParalelogrammaToolStripMenuItem1
        '
        Me.ParalelogrammaToolStripMenuItem1.Name = "ParalelogrammaToolStripMenuItem1"
        Me.ParalelogrammaToolStripMenuItem1.Size = New System.Drawing.Size(161, 22)
        Me.ParalelogrammaToolStripMenuItem1.Text = "Paralelogramma"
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
        'ToolStripMenuItem57
        '
        Me.ToolStripMenuItem57.Name = "ToolStripMenuItem57"
        Me.ToolStripMenuItem57.Size = New System.Drawing.Size(190, 6)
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
        Me.Button1.Location = New System.Drawing.Point(168, 195)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(162, 38)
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
        Me.Label6.Size = New System.Drawing.Size(329, 13)
        Me.Label6.TabIndex = 22
        Me.Label6.Text = "Megj.: A programban lévő feladatok véletlenszerűen ismétlődhetnek."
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
        Me.btn_adatokimportallasa.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btn_adatokimportallasa.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_adatokimportallasa.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_adatokimportallasa.Location = New System.Drawing.Point(111, 337)
        Me.btn_adatokimportallasa.Name = "btn_adatokimportallasa"
        Me.btn_adatokimportallasa.Size = New System.Drawing.Size(150, 37)
        Me.btn_adatokimportallasa.TabIndex = 24
        Me.btn_adatokimportallasa.Text = "Adatok Importálása"
        Me.btn_adatokimportallasa.UseVisualStyleBackColor = False
        Me.btn_adatokimportallasa.Visible = False
        '
        'txt_ezresekrebontas
        '
        Me.txt_ezresekrebontas.AutoSize = True
        Me.txt_ezresekrebontas.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_ezresekrebontas.Location = New System.Drawing.Point(45, 199)
        Me.txt_ezresekrebontas.Name = "txt_ezresekrebontas"
        Me.txt_ezresekrebontas.Size = New System.Drawing.Size(13, 17)
        Me.txt_ezresekrebontas.TabIndex = 25
        Me.txt_ezresekrebontas.Text = "-"
        Me.txt_ezresekrebontas.Visible = False
        '
        'txt_mi_vana_kepen
        '
        Me.txt_mi_vana_kepen.AutoSize = True
        Me.txt_mi_vana_kepen.Location = New System.Drawing.Point(133, 522)
        Me.txt_mi_vana_kepen.Name = "txt_mi_vana_kepen"
        Me.txt_mi_vana_kepen.Size = New System.Drawing.Size(80, 13)
        Me.txt_mi_vana_kepen.TabIndex = 26
        Me.txt_mi_vana_kepen.Text = "mi van a kepen"
        Me.txt_mi_vana_kepen.Visible = False
        '
        'txt_irasjel
        '
        Me.txt_irasjel.AutoSize = True
        Me.txt_irasjel.Location = New System.Drawing.Point(140, 511)
        Me.txt_irasjel.Name = "txt_irasjel"
        Me.txt_irasjel.Size = New System.Drawing.Size(13, 13)
        Me.txt_irasjel.TabIndex = 27
        Me.txt_irasjel.Text = "0"
        Me.txt_irasjel.Visible = False
        '
        'txt_szov_feladat1
        '
        Me.txt_szov_feladat1.AutoSize = True
        Me.txt_szov_feladat1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_szov_feladat1.Location = New System.Drawing.Point(8, 28)
        Me.txt_szov_feladat1.Name = "txt_szov_feladat1"
        Me.txt_szov_feladat1.Size = New System.Drawing.Size(64, 18)
        Me.txt_szov_feladat1.TabIndex = 28
        Me.txt_szov_feladat1.Text = "szoveg1"
        Me.txt_szov_feladat1.Visible = False
        '
        'txt_szov_feladat2
        '
        Me.txt_szov_feladat2.AutoSize = True
        Me.txt_szov_feladat2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_szov_feladat2.Location = New System.Drawing.Point(8, 47)
        Me.txt_szov_feladat2.Name = "txt_szov_feladat2"
        Me.txt_szov_feladat2.Size = New System.Drawing.Size(64, 18)
        Me.txt_szov_feladat2.TabIndex = 28
        Me.txt_szov_feladat2.Text = "szoveg2"
        Me.txt_szov_feladat2.Visible = False
        '
        'txt_szov_feladat3
        '
        Me.txt_szov_feladat3.AutoSize = True
        Me.txt_szov_feladat3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_szov_feladat3.Location = New System.Drawing.Point(8, 66)
        Me.txt_szov_feladat3.Name = "txt_szov_feladat3"
        Me.txt_szov_feladat3.Size = New System.Drawing.Size(64, 18)
        Me.txt_szov_feladat3.TabIndex = 28
        Me.txt_szov_feladat3.Text = "szoveg3"
        Me.txt_szov_feladat3.Visible = False
        '
        'txt_szov_feladat4
        '
        Me.txt_szov_feladat4.AutoSize = True
        Me.txt_szov_feladat4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_szov_feladat4.Location = New System.Drawing.Point(8, 85)
        Me.txt_szov_feladat4.Name = "txt_szov_feladat4"
        Me.txt_szov_feladat4.Size = New System.Drawing.Size(64, 18)
        Me.txt_szov_feladat4.TabIndex = 28
        Me.txt_szov_feladat4.Text = "szoveg4"
        Me.txt_szov_feladat4.Visible = False
        '
        'txt_szov_feladat5
        '
        Me.txt_szov_feladat5.AutoSize = True
        Me.txt_szov_feladat5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_szov_feladat5.Location = New System.Drawing.Point(8, 104)
        Me.txt_szov_feladat5.Name = "txt_szov_feladat5"
        Me.txt_szov_feladat5.Size = New System.Drawing.Size(64, 18)
        Me.txt_szov_feladat5.TabIndex = 28
        Me.txt_szov_feladat5.Text = "szoveg5"
        Me.txt_szov_feladat5.Visible = False
        '
        'txt_szov_feladat6
        '
        Me.txt_szov_feladat6.AutoSize = True
        Me.txt_szov_feladat6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_szov_feladat6.Location = New System.Drawing.Point(8, 123)
        Me.txt_szov_feladat6.Name = "txt_szov_feladat6"
        Me.txt_szov_feladat6.Size = New System.Drawing.Size(64, 18)
        Me.txt_szov_feladat6.TabIndex = 28
        Me.txt_szov_feladat6.Text = "szoveg6"
        Me.txt_szov_feladat6.Visible = False
        '
        'txt_szov_feladat7
        '
        Me.txt_szov_feladat7.AutoSize = True
        Me.txt_szov_feladat7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_szov_feladat7.Location = New System.Drawing.Point(8, 142)
        Me.txt_szov_feladat7.Name = "txt_szov_feladat7"
        Me.txt_szov_feladat7.Size = New System.Drawing.Size(64, 18)
        Me.txt_szov_feladat7.TabIndex = 28
        Me.txt_szov_feladat7.Text = "szoveg7"
        Me.txt_szov_feladat7.Visible = False
        '
        'txt_szovegesfeladat
        '
        Me.txt_szovegesfeladat.AutoSize = True
        Me.txt_szovegesfeladat.Location = New System.Drawing.Point(133, 492)
        Me.txt_szovegesfeladat.Name = "txt_szovegesfeladat"
        Me.txt_szovegesfeladat.Size = New System.Drawing.Size(20, 13)
        Me.txt_szovegesfeladat.TabIndex = 29
        Me.txt_szovegesfeladat.Text = "szf"
        Me.txt_szovegesfeladat.Visible = False
        '
        'Panel_sajat
        '
        Me.Panel_sajat.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Panel_sajat.Controls.Add(Me.Label13)
        Me.Panel_sajat.Controls.Add(Me.Label12)
        Me.Panel_sajat.Controls.Add(Me.Button2)
        Me.Panel_sajat.Controls.Add(Me.chk_tizedes)
        Me.Panel_sajat.Controls.Add(Me.chk_kevert_pn)
        Me.Panel_sajat.Controls.Add(Me.chk_negativ)
        Me.Panel_sajat.Controls.Add(Me.chk_pozitiv)
        Me.Panel_sajat.Controls.Add(Me.Panel4)
        Me.Panel_sajat.Controls.Add(Me.Label3)
        Me.Panel_sajat.Controls.Add(Me.Label11)
        Me.Panel_sajat.Controls.Add(Me.chk_5_szam)
        Me.Panel_sajat.Controls.Add(Me.chk_4_szam)
        Me.Panel_sajat.Controls.Add(Me.chk_3_szam)
        Me.Panel_sajat.Controls.Add(Me.chk_2_szam)
        Me.Panel_sajat.Controls.Add(Me.Label10)
        Me.Panel_sajat.Controls.Add(Me.Label8)
        Me.Panel_sajat.Controls.Add(Me.txt_sajat_max)
        Me.Panel_sajat.Controls.Add(Me.txt_sajat_min)
        Me.Panel_sajat.Controls.Add(Me.Label9)
        Me.Panel_sajat.Location = New System.Drawing.Point(4, 872)
        Me.Panel_sajat.Name = "Panel_sajat"
        Me.Panel_sajat.Size = New System.Drawing.Size(436, 197)
        Me.Panel_sajat.TabIndex = 30
        Me.Panel_sajat.Visible = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(44, 180)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(296, 13)
        Me.Label13.TabIndex = 11
        Me.Label13.Text = "pl.: 5548 + 45678 +4578 +4679 +4789 =  (de nyomtatni lehet)"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(6, 168)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(353, 13)
        Me.Label12.TabIndex = 10
        Me.Label12.Text = "*Megj.: Sok feladatnál, nagy számokkal, lehet nem fog kiférni a kijelzőre., "
        '
        'Button2
        '
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(114, 126)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(101, 30)
        Me.Button2.TabIndex = 9
        Me.Button2.Text = "OK"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'chk_tizedes
        '
        Me.chk_tizedes.AutoSize = True
        Me.chk_tizedes.Location = New System.Drawing.Point(279, 110)
        Me.chk_tizedes.Name = "chk_tizedes"
        Me.chk_tizedes.Size = New System.Drawing.Size(156, 17)
        Me.chk_tizedes.TabIndex = 8
        Me.chk_tizedes.Text = "Tizedes szám / egész szám"
        Me.chk_tizedes.UseVisualStyleBackColor = True
        '
        'chk_kevert_pn
        '
        Me.chk_kevert_pn.AutoSize = True
        Me.chk_kevert_pn.Location = New System.Drawing.Point(279, 80)
        Me.chk_kevert_pn.Name = "chk_kevert_pn"
        Me.chk_kevert_pn.Size = New System.Drawing.Size(144, 17)
        Me.chk_kevert_pn.TabIndex = 8
        Me.chk_kevert_pn.Text = "Pozitív, negatív keverve"
        Me.chk_kevert_pn.UseVisualStyleBackColor = True
        '
        'chk_negativ
        '
        Me.chk_negativ.AutoSize = True
        Me.chk_negativ.Location = New System.Drawing.Point(279, 63)
        Me.chk_negativ.Name = "chk_negativ"
        Me.chk_negativ.Size = New System.Drawing.Size(117, 17)
        Me.chk_negativ.TabIndex = 8
        Me.chk_negativ.Text = "Csak negatív szám"
        Me.chk_negativ.UseVisualStyleBackColor = True
        '
        'chk_pozitiv
        '
        Me.chk_pozitiv.AutoSize = True
        Me.chk_pozitiv.Checked = True
        Me.chk_pozitiv.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_pozitiv.Location = New System.Drawing.Point(279, 46)
        Me.chk_pozitiv.Name = "chk_pozitiv"
        Me.chk_pozitiv.Size = New System.Drawing.Size(112, 17)
        Me.chk_pozitiv.TabIndex = 8
        Me.chk_pozitiv.Text = "Csak pozitív szám"
        Me.chk_pozitiv.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel4.Location = New System.Drawing.Point(-132, 18)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(700, 3)
        Me.Panel4.TabIndex = 7
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(14, 27)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(144, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Feladatban szereplő értékek:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(178, 27)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(114, 13)
        Me.Label11.TabIndex = 5
        Me.Label11.Text = "Hány db szám/feladat:"
        '
        'chk_5_szam
        '
        Me.chk_5_szam.AutoSize = True
        Me.chk_5_szam.Location = New System.Drawing.Point(188, 97)
        Me.chk_5_szam.Name = "chk_5_szam"
        Me.chk_5_szam.Size = New System.Drawing.Size(64, 17)
        Me.chk_5_szam.TabIndex = 4
        Me.chk_5_szam.Text = "Öt szám"
        Me.chk_5_szam.UseVisualStyleBackColor = True
        '
        'chk_4_szam
        '
        Me.chk_4_szam.AutoSize = True
        Me.chk_4_szam.Location = New System.Drawing.Point(188, 80)
        Me.chk_4_szam.Name = "chk_4_szam"
        Me.chk_4_szam.Size = New System.Drawing.Size(78, 17)
        Me.chk_4_szam.TabIndex = 4
        Me.chk_4_szam.Text = "Négy szám"
        Me.chk_4_szam.UseVisualStyleBackColor = True
        '
        'chk_3_szam
        '
        Me.chk_3_szam.AutoSize = True
        Me.chk_3_szam.Location = New System.Drawing.Point(188, 63)
        Me.chk_3_szam.Name = "chk_3_szam"
        Me.chk_3_szam.Size = New System.Drawing.Size(84, 17)
        Me.chk_3_szam.TabIndex = 4
        Me.chk_3_szam.Text = "Három szám"
        Me.chk_3_szam.UseVisualStyleBackColor = True
        '
        'chk_2_szam
        '
        Me.chk_2_szam.AutoSize = True
        Me.chk_2_szam.Checked = True
        Me.chk_2_szam.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_2_szam.Location = New System.Drawing.Point(188, 46)
        Me.chk_2_szam.Name = "chk_2_szam"
        Me.chk_2_szam.Size = New System.Drawing.Size(69, 17)
        Me.chk_2_szam.TabIndex = 4
        Me.chk_2_szam.Text = "Két szám"
        Me.chk_2_szam.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(20, 80)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(81, 13)
        Me.Label10.TabIndex = 3
        Me.Label10.Text = "Maximum érték:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(20, 44)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(78, 13)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = "Minimum érték:"
        '
        'txt_sajat_max
        '
        Me.txt_sajat_max.Location = New System.Drawing.Point(20, 94)
        Me.txt_sajat_max.Name = "txt_sajat_max"
        Me.txt_sajat_max.Size = New System.Drawing.Size(100, 20)
        Me.txt_sajat_max.TabIndex = 2
        '
        'txt_sajat_min
        '
        Me.txt_sajat_min.Location = New System.Drawing.Point(20, 57)
        Me.txt_sajat_min.Name = "txt_sajat_min"
        Me.txt_sajat_min.Size = New System.Drawing.Size(100, 20)
        Me.txt_sajat_min.TabIndex = 1
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(3, 4)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(260, 13)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "FELADATOK SAJÁT FELTÉTELEK ALAPJÁN"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(9, 522)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.TextBox1.TabIndex = 31
        '
        'txt_diakneve
        '
        Me.txt_diakneve.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txt_diakneve.Location = New System.Drawing.Point(472, 27)
        Me.txt_diakneve.Name = "txt_diakneve"
        Me.txt_diakneve.Size = New System.Drawing.Size(161, 23)
        Me.txt_diakneve.TabIndex = 32
        Me.txt_diakneve.Text = "Diák"
        Me.txt_diakneve.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_diaknev
        '
        Me.Panel_diaknev.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Panel_diaknev.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel_diaknev.Controls.Add(Me.PictureBox2)
        Me.Panel_diaknev.Controls.Add(Me.Button3)
        Me.Panel_diaknev.Controls.Add(Me.txtbox_diakneve)
        Me.Panel_diaknev.Controls.Add(Me.Label14)
        Me.Panel_diaknev.Location = New System.Drawing.Point(4, 552)
        Me.Panel_diaknev.Name = "Panel_diaknev"
        Me.Panel_diaknev.Size = New System.Drawing.Size(328, 126)
        Me.Panel_diaknev.TabIndex = 33
        Me.Panel_diaknev.Visible = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.diak_logo
        Me.PictureBox2.Location = New System.Drawing.Point(5, 20)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(92, 98)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 3
        Me.PictureBox2.TabStop = False
        '
        'Button3
        '
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(101, 81)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(198, 30)
        Me.Button3.TabIndex = 2
        Me.Button3.Text = "OK"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'txtbox_diakneve
        '
        Me.txtbox_diakneve.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbox_diakneve.Location = New System.Drawing.Point(101, 49)
        Me.txtbox_diakneve.Name = "txtbox_diakneve"
        Me.txtbox_diakneve.Size = New System.Drawing.Size(198, 26)
        Me.txtbox_diakneve.TabIndex = 1
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(101, 30)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(139, 17)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "Add meg a neved:"
        '
        'btn_start
        '
        Me.btn_start.BackgroundImage = My.Resources.Resources.start
        Me.btn_start.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_start.FlatAppearance.BorderSize = 0
        Me.btn_start.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_start.Location = New System.Drawing.Point(12, 483)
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
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resources.diak_logo
        Me.PictureBox3.Location = New System.Drawing.Point(632, 26)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 34
        Me.PictureBox3.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(616, 436)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(98, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Mgr. Minta Elek"
        '
        'Panel_szorzotabla
        '
        Me.Panel_szorzotabla.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Panel_szorzotabla.Controls.Add(Me.Button4)
        Me.Panel_szorzotabla.Controls.Add(Me.Panel5)
        Me.Panel_szorzotabla.Controls.Add(Me.Label17)
        Me.Panel_szorzotabla.Controls.Add(Me.chk_8)
        Me.Panel_szorzotabla.Controls.Add(Me.chk_3)
        Me.Panel_szorzotabla.Controls.Add(Me.chk_5)
        Me.Panel_szorzotabla.Controls.Add(Me.chk_6)
        Me.Panel_szorzotabla.Controls.Add(Me.chk_9)
        Me.Panel_szorzotabla.Controls.Add(Me.chk_4)
        Me.Panel_szorzotabla.Controls.Add(Me.chk_7)
        Me.Panel_szorzotabla.Controls.Add(Me.chk_2)
        Me.Panel_szorzotabla.Controls.Add(Me.Label21)
        Me.Panel_szorzotabla.Location = New System.Drawing.Point(4, 688)
        Me.Panel_szorzotabla.Name = "Panel_szorzotabla"
        Me.Panel_szorzotabla.Size = New System.Drawing.Size(436, 178)
        Me.Panel_szorzotabla.TabIndex = 31
        Me.Panel_szorzotabla.Visible = False
        '
        'Button4
        '
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(21, 137)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(101, 30)
        Me.Button4.TabIndex = 9
        Me.Button4.Text = "OK"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel5.Location = New System.Drawing.Point(-132, 18)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(700, 3)
        Me.Panel5.TabIndex = 7
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(14, 27)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(144, 13)
        Me.Label17.TabIndex = 6
        Me.Label17.Text = "Feladatban szereplő értékek:"
        '
        'chk_8
        '
        Me.chk_8.AutoSize = True
        Me.chk_8.Location = New System.Drawing.Point(152, 78)
        Me.chk_8.Name = "chk_8"
        Me.chk_8.Size = New System.Drawing.Size(105, 17)
        Me.chk_8.TabIndex = 4
        Me.chk_8.Text = "8-as szorzóbábla"
        Me.chk_8.UseVisualStyleBackColor = True
        '
        'chk_3
        '
        Me.chk_3.AutoSize = True
        Me.chk_3.Location = New System.Drawing.Point(17, 63)
        Me.chk_3.Name = "chk_3"
        Me.chk_3.Size = New System.Drawing.Size(105, 17)
        Me.chk_3.TabIndex = 4
        Me.chk_3.Text = "3-as szorzóbábla"
        Me.chk_3.UseVisualStyleBackColor = True
        '
        'chk_5
        '
        Me.chk_5.AutoSize = True
        Me.chk_5.Location = New System.Drawing.Point(17, 97)
        Me.chk_5.Name = "chk_5"
        Me.chk_5.Size = New System.Drawing.Size(105, 17)
        Me.chk_5.TabIndex = 4
        Me.chk_5.Text = "5-ös szorzóbábla"
        Me.chk_5.UseVisualStyleBackColor = True
        '
        'chk_6
        '
        Me.chk_6.AutoSize = True
        Me.chk_6.Location = New System.Drawing.Point(17, 114)
        Me.chk_6.Name = "chk_6"
        Me.chk_6.Size = New System.Drawing.Size(105, 17)
        Me.chk_6.TabIndex = 4
        Me.chk_6.Text = "6-os szorzóbábla"
        Me.chk_6.UseVisualStyleBackColor = True
        '
        'chk_9
        '
        Me.chk_9.AutoSize = True
        Me.chk_9.Location = New System.Drawing.Point(152, 95)
        Me.chk_9.Name = "chk_9"
        Me.chk_9.Size = New System.Drawing.Size(105, 17)
        Me.chk_9.TabIndex = 4
        Me.chk_9.Text = "9-es szorzóbábla"
        Me.chk_9.UseVisualStyleBackColor = True
        '
        'chk_4
        '
        Me.chk_4.AutoSize = True
        Me.chk_4.Location = New System.Drawing.Point(17, 80)
        Me.chk_4.Name = "chk_4"
        Me.chk_4.Size = New System.Drawing.Size(105, 17)
        Me.chk_4.TabIndex = 4
        Me.chk_4.Text = "4-es szorzóbábla"
        Me.chk_4.UseVisualStyleBackColor = True
        '
        'chk_7
        '
        Me.chk_7.AutoSize = True
        Me.chk_7.Location = New System.Drawing.Point(152, 61)
        Me.chk_7.Name = "chk_7"
        Me.chk_7.Size = New System.Drawing.Size(105, 17)
        Me.chk_7.TabIndex = 4
        Me.chk_7.Text = "7-es szorzóbábla"
        Me.chk_7.UseVisualStyleBackColor = True
        '
        'chk_2
        '
        Me.chk_2.AutoSize = True
        Me.chk_2.Location = New System.Drawing.Point(17, 46)
        Me.chk_2.Name = "chk_2"
        Me.chk_2.Size = New System.Drawing.Size(105, 17)
        Me.chk_2.TabIndex = 4
        Me.chk_2.Text = "2-es szorzóbábla"
        Me.chk_2.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(3, 4)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(260, 13)
        Me.Label21.TabIndex = 0
        Me.Label21.Text = "FELADATOK SAJÁT FELTÉTELEK ALAPJÁN"
        '
        'ÖsszeadásToolStripMenuItem3
        '
        Me.ÖsszeadásToolStripMenuItem3.Enabled = False
        Me.ÖsszeadásToolStripMenuItem3.Name = "ÖsszeadásToolStripMenuItem3"
        Me.ÖsszeadásToolStripMenuItem3.Size = New System.Drawing.Size(202, 22)
        Me.ÖsszeadásToolStripMenuItem3.Text = "Összeadás"
        '
        'KivonásToolStripMenuItem3
        '
        Me.KivonásToolStripMenuItem3.Enabled = False
        Me.KivonásToolStripMenuItem3.Name = "KivonásToolStripMenuItem3"
        Me.KivonásToolStripMenuItem3.Size = New System.Drawing.Size(202, 22)
        Me.KivonásToolStripMenuItem3.Text = "Kivonás"
        '
        'HáromszögBelsőSzögeiToolStripMenuItem
        '
        Me.HáromszögBelsőSzögeiToolStripMenuItem.Name = "HáromszögBelsőSzögeiToolStripMenuItem"
        Me.HáromszögBelsőSzögeiToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.HáromszögBelsőSzögeiToolStripMenuItem.Text = "Háromszög belső szögei"
        '
        'ÁtalakításToolStripMenuItem
        '
        Me.ÁtalakításToolStripMenuItem.Enabled = False
        Me.ÁtalakításToolStripMenuItem.Name = "ÁtalakításToolStripMenuItem"
        Me.ÁtalakításToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.ÁtalakításToolStripMenuItem.Text = "Átalakítás"
        '
        'TizedesSzámokÍrásaToolStripMenuItem
        '
        Me.TizedesSzámokÍrásaToolStripMenuItem.Enabled = False
        Me.TizedesSzámokÍrásaToolStripMenuItem.Name = "TizedesSzámokÍrásaToolStripMenuItem"
        Me.TizedesSzámokÍrásaToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.TizedesSzámokÍrásaToolStripMenuItem.Text = "Tizedes számok írása"
        '
        'AritmetikaiFeladatokToolStripMenuItem
        '
        Me.AritmetikaiFeladatokToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ÁtlagszámításToolStripMenuItem, Me.KombinatorikaToolStripMenuItem1, Me.ValószínűségszámításToolStripMenuItem1, Me.EgyenletekToolStripMenuItem, Me.TérképMéretarányToolStripMenuItem, Me.Oszthatóság210ToolStripMenuItem})
        Me.AritmetikaiFeladatokToolStripMenuItem.Name = "AritmetikaiFeladatokToolStripMenuItem"
        Me.AritmetikaiFeladatokToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.AritmetikaiFeladatokToolStripMenuItem.Text = "Aritmetikai feladatok"
        '
        'ÁtlagszámításToolStripMenuItem
        '
        Me.ÁtlagszámításToolStripMenuItem.Name = "ÁtlagszámításToolStripMenuItem"
        Me.ÁtlagszámításToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.ÁtlagszámításToolStripMenuItem.Text = "Átlagszámítás"
        '
        'KombinatorikaToolStripMenuItem1
        '
        Me.KombinatorikaToolStripMenuItem1.Enabled = False
        Me.KombinatorikaToolStripMenuItem1.Name = "KombinatorikaToolStripMenuItem1"
        Me.KombinatorikaToolStripMenuItem1.Size = New System.Drawing.Size(187, 22)
        Me.KombinatorikaToolStripMenuItem1.Text = "Kombinatorika"
        '
        'ValószínűségszámításToolStripMenuItem1
        '
        Me.ValószínűségszámításToolStripMenuItem1.Enabled = False
        Me.ValószínűségszámításToolStripMenuItem1.Name = "ValószínűségszámításToolStripMenuItem1"
        Me.ValószínűségszámításToolStripMenuItem1.Size = New System.Drawing.Size(187, 22)
        Me.ValószínűségszámításToolStripMenuItem1.Text = "Valószínűségszámítás"
        '
        'EgyenesFordítottArányosságToolStripMenuItem
        '
        Me.EgyenesFordítottArányosságToolStripMenuItem.Enabled = False
        Me.EgyenesFordítottArányosságToolStripMenuItem.Name = "EgyenesFordítottArányosságToolStripMenuItem"
        Me.EgyenesFordítottArányosságToolStripMenuItem.Size = New System.Drawing.Size(231, 22)
        Me.EgyenesFordítottArányosságToolStripMenuItem.Text = "Egyenes, fordított arányosság"
        '
        'AlapToolStripMenuItem2
        '
        Me.AlapToolStripMenuItem2.Enabled = False
        Me.AlapToolStripMenuItem2.Name = "AlapToolStripMenuItem2"
        Me.AlapToolStripMenuItem2.Size = New System.Drawing.Size(180, 22)
        Me.AlapToolStripMenuItem2.Text = "Alap"
        '
        'ÉrtékToolStripMenuItem
        '
        Me.ÉrtékToolStripMenuItem.Enabled = False
        Me.ÉrtékToolStripMenuItem.Name = "ÉrtékToolStripMenuItem"
        Me.ÉrtékToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.ÉrtékToolStripMenuItem.Text = "Érték"
        '
        'LábToolStripMenuItem
        '
        Me.LábToolStripMenuItem.Enabled = False
        Me.LábToolStripMenuItem.Name = "LábToolStripMenuItem"
        Me.LábToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.LábToolStripMenuItem.Text = "Láb"
        '
        'VegyesToolStripMenuItem4
        '
        Me.VegyesToolStripMenuItem4.Enabled = False
        Me.VegyesToolStripMenuItem4.Name = "VegyesToolStripMenuItem4"
        Me.VegyesToolStripMenuItem4.Size = New System.Drawing.Size(180, 22)
        Me.VegyesToolStripMenuItem4.Text = "Vegyes"
        '
        'KamatToolStripMenuItem
        '
        Me.KamatToolStripMenuItem.Enabled = False
        Me.KamatToolStripMenuItem.Name = "KamatToolStripMenuItem"
        Me.KamatToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.KamatToolStripMenuItem.Text = "Kamat"
        '
        'ToolStripMenuItem60
        '
        Me.ToolStripMenuItem60.Name = "ToolStripMenuItem60"
        Me.ToolStripMenuItem60.Size = New System.Drawing.Size(177, 6)
        '
        'HasonlításToolStripMenuItem
        '
        Me.HasonlításToolStripMenuItem.Enabled = False
        Me.HasonlításToolStripMenuItem.Name = "HasonlításToolStripMenuItem"
        Me.HasonlításToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.HasonlításToolStripMenuItem.Text = "Hasonlítás"
        '
        'BővítésEgyszerűsítesToolStripMenuItem
        '
        Me.BővítésEgyszerűsítesToolStripMenuItem.Enabled = False
        Me.BővítésEgyszerűsítesToolStripMenuItem.Name = "BővítésEgyszerűsítesToolStripMenuItem"
        Me.BővítésEgyszerűsítesToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.BővítésEgyszerűsítesToolStripMenuItem.Text = "Bővítés, Egyszerűsítes"
        '
        'RendezésToolStripMenuItem
        '
        Me.RendezésToolStripMenuItem.Enabled = False
        Me.RendezésToolStripMenuItem.Name = "RendezésToolStripMenuItem"
        Me.RendezésToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.RendezésToolStripMenuItem.Text = "Rendezés"
        '
        'EgyenletekToolStripMenuItem
        '
        Me.EgyenletekToolStripMenuItem.Enabled = False
        Me.EgyenletekToolStripMenuItem.Name = "EgyenletekToolStripMenuItem"
        Me.EgyenletekToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.EgyenletekToolStripMenuItem.Text = "Egyenletek"
        '
        'TérképMéretarányToolStripMenuItem
        '
        Me.TérképMéretarányToolStripMenuItem.Enabled = False
        Me.TérképMéretarányToolStripMenuItem.Name = "TérképMéretarányToolStripMenuItem"
        Me.TérképMéretarányToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.TérképMéretarányToolStripMenuItem.Text = "Térkép méretarány"
        '
        'Oszthatóság210ToolStripMenuItem
        '
        Me.Oszthatóság210ToolStripMenuItem.Enabled = False
        Me.Oszthatóság210ToolStripMenuItem.Name = "Oszthatóság210ToolStripMenuItem"
        Me.Oszthatóság210ToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.Oszthatóság210ToolStripMenuItem.Text = "Oszthatóság 2-10"
        '
        'AritmetikaiFeladatokToolStripMenuItem1
        '
        Me.AritmetikaiFeladatokToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ÁtlagszámításToolStripMenuItem1})
        Me.AritmetikaiFeladatokToolStripMenuItem1.Name = "AritmetikaiFeladatokToolStripMenuItem1"
        Me.AritmetikaiFeladatokToolStripMenuItem1.Size = New System.Drawing.Size(193, 22)
        Me.AritmetikaiFeladatokToolStripMenuItem1.Text = "Aritmetikai feladatok"
        '
        'ÁtlagszámításToolStripMenuItem1
        '
        Me.ÁtlagszámításToolStripMenuItem1.Name = "ÁtlagszámításToolStripMenuItem1"
        Me.ÁtlagszámításToolStripMenuItem1.Size = New System.Drawing.Size(180, 22)
        Me.ÁtlagszámításToolStripMenuItem1.Text = "Átlagszámítás"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1205, 1058)
        Me.Controls.Add(Me.Panel_diaknev)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.txt_diakneve)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.txt_szovegesfeladat)
        Me.Controls.Add(Me.txt_szov_feladat7)
        Me.Controls.Add(Me.txt_szov_feladat6)
        Me.Controls.Add(Me.txt_szov_feladat5)
        Me.Controls.Add(Me.txt_szov_feladat4)
        Me.Controls.Add(Me.txt_szov_feladat3)
        Me.Controls.Add(Me.txt_szov_feladat2)
        Me.Controls.Add(Me.txt_szov_feladat1)
        Me.Controls.Add(Me.txt_irasjel)
        Me.Controls.Add(Me.txt_mi_vana_kepen)
        Me.Controls.Add(Me.txt_ezresekrebontas)
        Me.Controls.Add(Me.btn_adatokimportallasa)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.btn_start)
        Me.Controls.Add(Me.Panel_teszt)
        Me.Controls.Add(Me.txt_feladatszam)
        Me.Controls.Add(Me.txt_ido)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.txt_feladatcim)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txt_megoldás)
        Me.Controls.Add(Me.btn_megoldas)
        Me.Controls.Add(Me.txt_feladat)
        Me.Controls.Add(Me.txt_sorszam)
        Me.Controls.Add(Me.btn_kovetkezo)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.pic_feladat)
        Me.Controls.Add(Me.Panel_szorzotabla)
        Me.Controls.Add(Me.Panel_sajat)
        Me.Controls.Add(Me.kozepso_vonal)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Matematika gyakorló - ONLINE - MATH"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Panel_teszt.ResumeLayout(False)
        Me.Panel_teszt.PerformLayout()
        Me.Panel_sajat.ResumeLayout(False)
        Me.Panel_sajat.PerformLayout()
        Me.Panel_diaknev.ResumeLayout(False)
        Me.Panel_diaknev.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_feladat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_szorzotabla.ResumeLayout(False)
        Me.Panel_szorzotabla.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents btn_kovetkezo As Button
    Friend WithEvents txt_sorszam As Label
    Friend WithEvents txt_feladat As Label
    Friend WithEvents btn_megoldas As Button
    Friend WithEvents txt_megoldás As Label
    Friend WithEvents kozepso_vonal As Panel
    Friend WithEvents Label1 As Label
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents FeladatokToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MértékegységekToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents HosszúságToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SzerkesztésiJelekToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SzorzótáblaTS As ToolStripMenuItem
    Friend WithEvents txt_feladatcim As Label
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents txt_ido As Label
    Friend WithEvents válasz_texttbox As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents txt_feladatszam As Label
    Friend WithEvents ToolStripMenuItem1 As ToolStripSeparator
    Friend WithEvents InfoToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents KerekítésToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents txt_jomegoldas As Label
    Friend WithEvents txt_tesztfeladatokossz As Label
    Friend WithEvents btn_ok As Button
    Friend WithEvents TesztToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MértékegységToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents HosszúságToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents SzorzótáblaToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents Panel_teszt As Panel
    Friend WithEvents Label5 As Label
    Friend WithEvents txt_eredmeny As Label
    Friend WithEvents txt_szazalek As Label
    Friend WithEvents Timer1 As Timer
    Friend WithEvents btn_start As Button
    Friend WithEvents pic_feladat As PictureBox
    Friend WithEvents SzerkesztésiJelekToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents Label6 As Label
    Friend WithEvents TerületToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TérfogatToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TömegToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Panel3 As Panel
    Friend WithEvents KerekítésToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents TérfogatFolyékonyToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TérfogatVegyesToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents FelszínToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents KépletekToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents KerületToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TerületToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents TérfogatToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents FelszínToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents AlakzatokToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SíkbeliToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TérbeliToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MűveletekSorrendjeToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AlapToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents KözépfokToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents NehézToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MüveletekSorrendjeToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AlapToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents KözépfokToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents NehézToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents TerületToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As ToolStripSeparator
    Friend WithEvents FeladatlapNyomtatásaToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents FeladatokKészítéseToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents btn_adatokimportallasa As Button
    Friend WithEvents gyszorzotabla_kicsi As ToolStripMenuItem
    Friend WithEvents szorzotabla_nagy As ToolStripMenuItem
    Friend WithEvents Kics110ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Nagy1020ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents szorzotabla_vegyes As ToolStripMenuItem
    Friend WithEvents Vegyes120ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents Label7 As Label
    Friend WithEvents Button1 As Button
    Friend WithEvents FelszínToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents TérfogatToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents txt_ezresekrebontas As Label
    Friend WithEvents TérfogatCseppfolyósToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TérfogatVegyesToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents TömegToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents KépletekToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents KerületToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents VegyesToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents VegyesToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents TerületToolStripMenuItem3 As ToolStripMenuItem
    Friend WithEvents TérfogatToolStripMenuItem3 As ToolStripMenuItem
    Friend WithEvents FelszínToolStripMenuItem3 As ToolStripMenuItem
    Friend WithEvents VegyesToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents AlakzatokToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents SíkbeliToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents TérbeliToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents VegyesToolStripMenuItem3 As ToolStripMenuItem
    Friend WithEvents txt_mi_vana_kepen As Label
    Friend WithEvents txt_irasjel As Label
    Friend WithEvents SzövegesFeladatokToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents KerületToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents NégyzetToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents KisSzámokkal1100ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents KisSzámokkal1100ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents TizedesSzámEredményToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents TizedesSzámEredményToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents OsztásKétháromjegyűekkelToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents OsztásKéjegyűSzámmalToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents OsztásTizedesSzámmalToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents OsztásTizedesSzámmalToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents SzázasSzámkörToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents NagySzámokkalToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SzázasSzámkörToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents NagySzámokkalToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents SzázasSzámkörToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents NagySzámokkalToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents TizedesSzámokkalToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents SzázasSzámkörToolStripMenuItem3 As ToolStripMenuItem
    Friend WithEvents NagySzámokkalToolStripMenuItem3 As ToolStripMenuItem
    Friend WithEvents TizedesSzámokkalToolStripMenuItem3 As ToolStripMenuItem
    Friend WithEvents PozitívNegatívSzámokToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PozitívNegatívSzámokToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents PozitívNegatívSzámokToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents PozitívNegatívSzámokToolStripMenuItem3 As ToolStripMenuItem
    Friend WithEvents PozitívNegatívSzámokToolStripMenuItem4 As ToolStripMenuItem
    Friend WithEvents PozitívNegatívSzámokToolStripMenuItem5 As ToolStripMenuItem
    Friend WithEvents PozitívNegatívSzámokToolStripMenuItem6 As ToolStripMenuItem
    Friend WithEvents PozitívNegatívSzámokToolStripMenuItem7 As ToolStripMenuItem
    Friend WithEvents TizedesSzámokkalToolStripMenuItem4 As ToolStripMenuItem
    Friend WithEvents TizedesSzámokkalToolStripMenuItem5 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem46 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem47 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem32 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem33 As ToolStripMenuItem
    Friend WithEvents NegatívSzámokToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ÖsszeadásToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents KivonásToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SzorzásToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents OsztásToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents NegatívSzámokToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents ÖsszeadásToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents KivonásToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents SzorzásToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents OsztásToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents TerületToolStripMenuItem5 As ToolStripMenuItem
    Friend WithEvents NégyzetToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents TéglalapToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents HáromszögToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents TerületToolStripMenuItem4 As ToolStripMenuItem
    Friend WithEvents NégyzetToolStripMenuItem3 As ToolStripMenuItem
    Friend WithEvents TéglalapToolStripMenuItem3 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem49 As ToolStripSeparator
    Friend WithEvents ÖsszehasonlításToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem48 As ToolStripSeparator
    Friend WithEvents ÖsszehasonlításToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents txt_szov_feladat1 As Label
    Friend WithEvents txt_szov_feladat2 As Label
    Friend WithEvents txt_szov_feladat3 As Label
    Friend WithEvents txt_szov_feladat4 As Label
    Friend WithEvents txt_szov_feladat5 As Label
    Friend WithEvents txt_szov_feladat6 As Label
    Friend WithEvents txt_szov_feladat7 As Label
    Friend WithEvents txt_szovegesfeladat As Label
    Friend WithEvents VersionInfoToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem50 As ToolStripSeparator
    Friend WithEvents SajátFeltételekAlapjánToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem51 As ToolStripSeparator
    Friend WithEvents SajátFeltételekAlapjánToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem52 As ToolStripSeparator
    Friend WithEvents SajátFeltételekAlapjánToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents Panel_sajat As Panel
    Friend WithEvents chk_kevert_pn As CheckBox
    Friend WithEvents chk_negativ As CheckBox
    Friend WithEvents chk_pozitiv As CheckBox
    Friend WithEvents Panel4 As Panel
    Friend WithEvents Label3 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents chk_4_szam As CheckBox
    Friend WithEvents chk_3_szam As CheckBox
    Friend WithEvents chk_2_szam As CheckBox
    Friend WithEvents Label10 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents txt_sajat_max As TextBox
    Friend WithEvents txt_sajat_min As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents chk_5_szam As CheckBox
    Friend WithEvents ArányToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SzázalékszámításToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SzerkesztésiJelekToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents SzerkesztésiJelekToolStripMenuItem3 As ToolStripMenuItem
    Friend WithEvents SzámokÖsszehasonlításaToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RómaiSzámokToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TörtekToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TörtszámTizedesszámToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ÖsszeadásToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents KivonásToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents SzorzásToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents OsztásToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents VegyesSzámokÁttírásaToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents HatványGyökToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AlapszámokHatványaToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AlapszámokGyökeToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents FeladatokHatványokkalToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SzögekToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TérfogatToolStripMenuItem4 As ToolStripMenuItem
    Friend WithEvents FelszínToolStripMenuItem4 As ToolStripMenuItem
    Friend WithEvents EgyszeűFeladatokToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem9 As ToolStripSeparator
    Friend WithEvents SajátFelételekkelToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Kerekítés10ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Kerekítés100ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Kerekítés10100ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Kerekítés10100ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents PozitívNegatívToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TizedesSzámokkalToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents TizedesSzámokkalToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AktivitásiLogToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents Button2 As Button
    Friend WithEvents ToolStripMenuItem54 As ToolStripSeparator
    Friend WithEvents SajátFeltételekAlapjánToolStripMenuItem4 As ToolStripMenuItem
    Friend WithEvents Label13 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents chk_tizedes As CheckBox
    Friend WithEvents ToolStripMenuItem55 As ToolStripSeparator
    Friend WithEvents SajátFeltételekAlapjánToolStripMenuItem5 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem53 As ToolStripSeparator
    Friend WithEvents SajátFeltételekAlapjánToolStripMenuItem3 As ToolStripMenuItem
    Friend WithEvents RombuszToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ParalelogrammaToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RombuszToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents ParalelogrammaToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents KisebbSzámOsztásaNagySzámmalToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents KisebbSzámOsztásaegésztizedesToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RombuszToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents ParalelogrammaToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents RombuszToolStripMenuItem3 As ToolStripMenuItem
    Friend WithEvents ParalelogrammaToolStripMenuItem3 As ToolStripMenuItem
    Friend WithEvents DiákNeveToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem56 As ToolStripSeparator
    Friend WithEvents ToolStripMenuItem57 As ToolStripSeparator
    Friend WithEvents txt_diakneve As Label
    Friend WithEvents Panel_diaknev As Panel
    Friend WithEvents Button3 As Button
    Friend WithEvents txtbox_diakneve As TextBox
    Friend WithEvents Label14 As Label
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents ToolStripMenuItem58 As ToolStripSeparator
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Panel_szorzotabla As Panel
    Friend WithEvents Button4 As Button
    Friend WithEvents Panel5 As Panel
    Friend WithEvents Label17 As Label
    Friend WithEvents chk_3 As CheckBox
    Friend WithEvents chk_5 As CheckBox
    Friend WithEvents chk_6 As CheckBox
    Friend WithEvents chk_4 As CheckBox
    Friend WithEvents chk_2 As CheckBox
    Friend WithEvents Label21 As Label
    Friend WithEvents chk_8 As CheckBox
    Friend WithEvents chk_9 As CheckBox
    Friend WithEvents chk_7 As CheckBox
    Friend WithEvents ToolStripMenuItem59 As ToolStripSeparator
    Friend WithEvents SajátFelételekkelToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents TizedesSzámokÍrásaToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ÖsszeadásToolStripMenuItem3 As ToolStripMenuItem
    Friend WithEvents KivonásToolStripMenuItem3 As ToolStripMenuItem
    Friend WithEvents HáromszögBelsőSzögeiToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ÁtalakításToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents HasonlításToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents BővítésEgyszerűsítesToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RendezésToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AlapToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents ÉrtékToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LábToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents KamatToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem60 As ToolStripSeparator
    Friend WithEvents VegyesToolStripMenuItem4 As ToolStripMenuItem
    Friend WithEvents EgyenesFordítottArányosságToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AritmetikaiFeladatokToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ÁtlagszámításToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents KombinatorikaToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents ValószínűségszámításToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents EgyenletekToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TérképMéretarányToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents SzorzótáblaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents chk_feladatokidore As System.Windows.Forms.CheckBox
    Friend WithEvents SzorzásOsztásToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btn_stop As System.Windows.Forms.Button
    Friend WithEvents SzorzásOsztásToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Kicsi110ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Nagy1020ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Vegyes120ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TéglalapToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents HáromszögToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SzövegesFeladatokToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents KerületToolStripMenuItem3 As ToolStripMenuItem
    Friend WithEvents NégyzetToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents TéglalapToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents AlapmüveletekToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents AlapmüveletekToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem10 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem11 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem12 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem13 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem14 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem15 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem16 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem17 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem18 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem19 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem20 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem21 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem27 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem28 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem29 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem30 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem31 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem22 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem23 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem24 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem25 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem26 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem34 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem35 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem36 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem37 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem38 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem39 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem40 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem41 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem42 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem43 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem44 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem45 As ToolStripMenuItem
    Friend WithEvents Oszthatóság210ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AritmetikaiFeladatokToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents ÁtlagszámításToolStripMenuItem1 As ToolStripMenuItem
End Class
