' Resets the form for three views (word problem, test and practice) and records each task as a row
' in the activity log's list view. szoveges_feladat_nullazo shows and empties the seven
' word-problem labels, which szoveges_feladat_kiir then fills. The test and practice resets both
' clear txt_szovegesfeladat and set megoldott_feladat back to zero. log_teszt builds each log row
' from Panel_teszt's visibility, pic_feladat and txt_szovegesfeladat, so what it writes depends on
' whichever reset or writer ran last.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private feladat_tipusa As String = ""
    ''' <summary>
    ''' Counter of solved tasks. Both mode resets set it to zero, and the practice reset shows it in
    ''' txt_feladatszam.
    ''' </summary>
    Private megoldott_feladat As Integer = 0
    ''' <summary>
    ''' One instance is kept for the whole form, so repeated draws come from a single sequence.
    ''' </summary>
    Private random As New Random

    Private mp As Integer = 0
    Private perc As Integer = 0
    Private ora As Integer = 0

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub szoveges_feladat_nullazo()

        ' The word-problem view hides the single-task label, the picture and the note, and shows
        ' the seven line labels instead.
        Panel_sajat.Visible = False
        txt_szovegesfeladat.Text = ""

        txt_feladat.Visible = False
        pic_feladat.Visible = False
        txt_ezresekrebontas.Visible = False

        txt_szov_feladat1.Visible = True
        txt_szov_feladat2.Visible = True
        txt_szov_feladat3.Visible = True
        txt_szov_feladat4.Visible = True
        txt_szov_feladat5.Visible = True
        txt_szov_feladat6.Visible = True
        txt_szov_feladat7.Visible = True

        txt_megoldás.Visible = False
        txt_megoldás.Text = ""




        txt_szov_feladat1.Text = ""
        txt_szov_feladat2.Text = ""
        txt_szov_feladat3.Text = ""
        txt_szov_feladat4.Text = ""
        txt_szov_feladat5.Text = ""
        txt_szov_feladat6.Text = ""
        txt_szov_feladat7.Text = ""

    End Sub

    ''' <summary>
    ''' Writes a word problem over the seven word-problem labels, a line each, and the whole text into
    ''' txt_szovegesfeladat, which the activity log and the worksheet builder read as the task.
    ''' </summary>
    Public Sub szoveges_feladat_kiir(ParamArray sorok() As String)
        Dim cimkek() As Label = {txt_szov_feladat1, txt_szov_feladat2, txt_szov_feladat3, txt_szov_feladat4, txt_szov_feladat5, txt_szov_feladat6, txt_szov_feladat7}
        For i = 0 To cimkek.Length - 1
            ' Labels past the supplied lines are emptied. For example, three lines fill labels one
            ' to three and blank labels four to seven, so no text is left over from a longer
            ' earlier problem.
            If i < sorok.Length Then
                cimkek(i).Text = sorok(i)
            Else
                cimkek(i).Text = ""
            End If
        Next
        ' The join takes every line, including any past the seventh that no label shows.
        txt_szovegesfeladat.Text = String.Join(" ", sorok)
    End Sub

    Public Sub szoveg_alap_teszt()
        Panel_sajat.Visible = False
        txt_szovegesfeladat.Text = ""

        txt_szov_feladat1.Visible = False
        txt_szov_feladat2.Visible = False
        txt_szov_feladat3.Visible = False
        txt_szov_feladat4.Visible = False
        txt_szov_feladat5.Visible = False
        txt_szov_feladat6.Visible = False
        txt_szov_feladat7.Visible = False
        txt_ezresekrebontas.Visible = True

        txt_feladat.Visible = True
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

        ' Showing this panel is what makes log_teszt write test rows rather than practice rows.
        Panel_teszt.Visible = True
        megoldott_feladat = 0
        btn_megoldas.Visible = False
        txt_megoldás.Visible = False

    End Sub

    Public Sub log_teszt()

        Panel_sajat.Visible = False
        If Panel_teszt.Visible = True Then
            ' A row has seven columns: number, task, two result fields, time, a third result field
            ' and title.
            Dim teszt_sor(0 To 6) As String
            ' Numbering is the current row count plus one, so the first row gets "1". The Integer
            ' is converted to text on assignment.
            teszt_sor(0) = (aktivitasi_log.aktvitas_databaze.Items.Count + 1)
            teszt_sor(1) = txt_feladat.Text
            teszt_sor(2) = ("meg dolgozik")
            teszt_sor(3) = ("meg dolgozik")
            teszt_sor(4) = (txt_ido.Text)
            teszt_sor(5) = ("meg dolgozik")
            teszt_sor(6) = txt_feladatcim.Text
            Dim lvi = New ListViewItem(teszt_sor)
            aktivitasi_log.aktvitas_databaze.Items.Add(lvi)
        End If

        ' The two branches test opposite values of the same visibility, so each call adds exactly
        ' one row.
        If Panel_teszt.Visible = False Then
            Dim gyak_sor(0 To 6) As String
            gyak_sor(0) = (aktivitasi_log.aktvitas_databaze.Items.Count + 1)
            gyak_sor(1) = txt_feladat.Text
            gyak_sor(2) = ("Gyakorlat")
            gyak_sor(3) = ("-")
            gyak_sor(4) = (txt_ido.Text)
            gyak_sor(5) = "-"
            gyak_sor(6) = txt_feladatcim.Text
            Dim lvi = New ListViewItem(gyak_sor)
            aktivitasi_log.aktvitas_databaze.Items.Add(lvi)

        End If


        ' This overwrites the task column of the row just added, which is the last item.
        If pic_feladat.Visible = True Then
            aktivitasi_log.aktvitas_databaze.Items(aktivitasi_log.aktvitas_databaze.Items.Count - 1).SubItems(1).Text = "Képes feladatok"

        End If

        ' Because this runs after the picture check, word-problem text wins when both apply. When
        ' the resets have left it empty, the earlier task text stays.
        If txt_szovegesfeladat.Text <> "" Then
            aktivitasi_log.aktvitas_databaze.Items(aktivitasi_log.aktvitas_databaze.Items.Count - 1).SubItems(1).Text = txt_szovegesfeladat.Text

        End If

    End Sub

    Public Sub szoveg_alap_gyakorlo()
        txt_szovegesfeladat.Text = ""
        txt_szov_feladat1.Visible = False
        txt_szov_feladat2.Visible = False
        txt_szov_feladat3.Visible = False
        txt_szov_feladat4.Visible = False
        txt_szov_feladat5.Visible = False
        txt_szov_feladat6.Visible = False
        txt_szov_feladat7.Visible = False
        txt_feladat.Visible = True
        txt_ezresekrebontas.Visible = True
        txt_irasjel.Text = "0"
        txt_ezresekrebontas.Visible = False
        txt_ezresekrebontas.Text = "Megjegyzés: -"


        ' The print form's title uses its own custom title when one is entered, and otherwise
        ' falls back to this form's task title.
        If teszt_nyomtatas.txt_sajatcim.Text = "" Then
            teszt_nyomtatas.txt_felmerocim.Text = txt_feladatcim.Text
        End If
        If teszt_nyomtatas.txt_sajatcim.Text <> "" Then
            teszt_nyomtatas.txt_felmerocim.Text = teszt_nyomtatas.txt_sajatcim.Text
        End If

        txt_feladat.Visible = True
        pic_feladat.Visible = False
        ' Hiding the test panel switches log_teszt to practice rows that carry "Gyakorlat" and
        ' dashes.
        Panel_teszt.Visible = False
        megoldott_feladat = 0
        txt_feladat.Text = "Feladat kérése"
        txt_megoldás.Text = "-"
        ' This shows "Feladatok száma: 0", because the counter was just reset.
        txt_feladatszam.Text = "Feladatok száma: " + Convert.ToString(megoldott_feladat)
        btn_megoldas.Visible = True
        txt_megoldás.Visible = True

    End Sub

End Class
