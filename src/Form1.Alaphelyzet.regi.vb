' Puts the form's controls and counters back to a starting state for two modes: a test mode and a
' practice mode. The test reset shows the test panel, hides the solution controls, and zeroes both
' the score and the solved count. The practice reset hides the test panel, shows the solution
' controls, and picks the title shown on Form2.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    Sub szoveg_alap_teszt()
        txt_irasjel.Text = "0"
        txt_ezresekrebontas.Visible = False
        txt_szazalek.ForeColor = Color.FromArgb(100, Color.Black)
        btn_ok.Visible = True
        teszt_eredmeny = 0

        txt_ezresekrebontas.Text = "Megjegyzés: -"
        txt_feladat.Text = "Feladat kérése"
        txt_tesztfeladatokossz.Text = "Feladatok száma: 0"
        txt_jomegoldas.Text = "Jó megoldások száma:0"
        txt_eredmeny.ForeColor = Color.FromArgb(100, Color.Black)
        txt_eredmeny.Text = "Eredmény"
        válasz_texttbox.Clear()
        txt_szazalek.Text = "Százalékos eredmény:  0 %"
        Panel_teszt.Visible = True
        megoldott_feladat = 0
        btn_megoldas.Visible = False
        txt_megoldás.Visible = False

    End Sub
    Sub szoveg_alap_gyakorlo()

        txt_irasjel.Text = "0"

        txt_ezresekrebontas.Visible = False
        txt_ezresekrebontas.Text = "Megjegyzés: -"
        ' The two checks are exclusive. An empty own title on Form2 falls back to this form's task
        ' title, and a non-empty one is used as it stands.
        If Form2.txt_sajatcim.Text = "" Then Form2.txt_felmerocim.Text = txt_feladatcim.Text
        If Form2.txt_sajatcim.Text <> "" Then Form2.txt_felmerocim.Text = Form2.txt_sajatcim.Text
        txt_feladat.Visible = True
        pic_feladat.Visible = False
        Panel_teszt.Visible = False
        megoldott_feladat = 0
        txt_feladat.Text = "Feladat kérése"
        txt_megoldás.Text = "-"
        ' This line runs after megoldott_feladat is reset, so the label reads "Feladatok száma:
        ' 0".
        txt_feladatszam.Text = "Feladatok száma: " & Convert.ToString(megoldott_feladat)
        btn_megoldas.Visible = True
        txt_megoldás.Visible = True
    End Sub
End Class
