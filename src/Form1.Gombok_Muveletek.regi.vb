' Runs the task screen of a maths practice and test form: menu handlers pick a task type, buttons
' move to the next task, reveal the solution and grade an answer, and a timer counts elapsed time.
' Each filled-in menu handler stores a key string in the shared field feladat_tipusa and a title
' in txt_feladatcim. It then calls szoveg_alap_gyakorlo for practice or szoveg_alap_teszt for a
' test, and finally feladatok, so the key is always in place before feladatok runs. megoldas and
' teszt_megoldas branch on the same key strings. btn_ok_Click compares the answer box with
' txt_megoldás.Text, raises teszt_eredmeny on a correct answer and derives a percentage from
' megoldott_feladat, then hides itself until btn_kovetkezo_Click shows it again. In this file the
' elapsed-time counters mp, perc and ora change only in Timer1_Tick.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs when the learner asks for the solution and branches on the key in feladat_tipusa, so
    ''' each key tested here must match the string a menu handler writes, character for character.
    ''' </summary>
    Public Sub megoldas()

        If feladat_tipusa = "szerkesztes_nem kell" Then

        End If
        If feladat_tipusa = "mertekegyseg hosszusag" Then

        End If
        If feladat_tipusa = "szorzotabla" Then

        End If

    End Sub
    ''' <summary>
    ''' Test-mode counterpart of megoldas. btn_ok_Click calls it before comparing, so it must leave
    ''' the expected answer for the current task in txt_megoldás.Text.
    ''' </summary>
    Public Sub teszt_megoldas()
        If feladat_tipusa = "szerkesztes_nem kell" Then

        End If
        If feladat_tipusa = "mertekegyseg hosszusag" Then

        End If
        If feladat_tipusa = "szorzotabla" Then

        End If

    End Sub

    ''' <summary>
    ''' Moves to a new task: it clears the answer and the grading texts, hides the solution again
    ''' and draws a fresh sorszam before feladatok runs. It also makes btn_ok visible again, which
    ''' btn_ok_Click hid after grading.
    ''' </summary>
    Private Sub btn_kovetkezo_Click(sender As Object, e As EventArgs) Handles btn_kovetkezo.Click
        válasz_texttbox.Clear()
        txt_ezresekrebontas.Visible = False
        btn_ok.Visible = True
        txt_megoldás.Text = "-"
        ' Random.Next excludes its upper bound, so sorszam falls in 1 to 50 inclusive.
        sorszam = random.Next(1, 51)

        ' Alpha 100 of 255 makes the placeholder "Eredmény" a faded black until btn_ok_Click
        ' recolours it green or red.
        txt_eredmeny.ForeColor = Color.FromArgb(100, Color.Black)
        txt_eredmeny.Text = "Eredmény"
        ' Shows megoldott_feladat as it stands; this handler only displays the counter and does
        ' not change it.
        txt_feladatszam.Text = "Feladatok száma: " & Convert.ToString(megoldott_feladat)
        txt_megoldás.Visible = False

        ' feladatok must run before teszt_megoldas, because teszt_megoldas works from the task
        ' that is now current. In test mode, which Panel_teszt being visible marks, the expected
        ' answer is therefore ready before the learner presses btn_ok.
        feladatok()
        If Panel_teszt.Visible = True Then teszt_megoldas()
        ' Puts the keyboard focus in the answer box so the learner can type at once.
        válasz_texttbox.Select()
    End Sub

    ''' <summary>
    ''' Shows the solution box and the txt_ezresekrebontas box first, then lets megoldas fill them
    ''' for the current feladat_tipusa.
    ''' </summary>
    Private Sub btn_megoldas_Click(sender As Object, e As EventArgs) Handles btn_megoldas.Click
        txt_megoldás.Visible = True
        txt_ezresekrebontas.Visible = True
        megoldas()
    End Sub

    ''' <summary>
    ''' Practice mode for length units: it switches the display to the text task, sets the key
    ''' "mertekegyseg hosszusag", which megoldas and teszt_megoldas test for, and sets the practice
    ''' title.
    ''' </summary>
    Private Sub HosszúságToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HosszúságToolStripMenuItem.Click
        txt_feladat.Visible = True
        pic_feladat.Visible = False
        feladat_tipusa = "mertekegyseg hosszusag"
        txt_feladatcim.Text = "Gyakorló: Hosszúság m.e."
        ' The mode setup runs before feladatok, so the first task is generated after the practice
        ' layout is in place.
        szoveg_alap_gyakorlo()
        feladatok()
    End Sub

    Private Sub SzorzótáblaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SzorzótáblaToolStripMenuItem.Click

    End Sub

    Private Sub MenuStrip1_ItemClicked(sender As Object, e As ToolStripItemClickedEventArgs) Handles MenuStrip1.ItemClicked

    End Sub

    ''' <summary>
    ''' Test-mode twin of HosszúságToolStripMenuItem_Click. It uses the same key, but the "Teszt:"
    ''' title and szoveg_alap_teszt in place of the practice setup.
    ''' </summary>
    Private Sub HosszúságToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles HosszúságToolStripMenuItem1.Click
        txt_feladat.Visible = True
        pic_feladat.Visible = False
        feladat_tipusa = "mertekegyseg hosszusag"
        txt_feladatcim.Text = "Teszt: Hosszúság m.e."
        szoveg_alap_teszt()
        feladatok()
    End Sub

    Private Sub SzorzótáblaToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles SzorzótáblaToolStripMenuItem1.Click

    End Sub




    ''' <summary>
    ''' Grades one answer. An empty box only shows a warning and grades nothing. Otherwise the
    ''' answer is compared with the expected text that teszt_megoldas leaves in txt_megoldás,
    ''' teszt_eredmeny rises by at most 1, and the running percentage is recoloured.
    ''' </summary>
    Private Sub btn_ok_Click(sender As Object, e As EventArgs) Handles btn_ok.Click
        If válasz_texttbox.Text = "" Then

            MessageBox.Show("Nem válaszoltál a feladatra", "MATH - figyelmeztető",
                           MessageBoxButtons.OK,
                           MessageBoxIcon.Warning)
        End If
        ' This is a separate test rather than an Else, but it is the exact negation of the one
        ' above, so the warning and the grading never both run on one click.
        If Not válasz_texttbox.Text = "" Then
            ' When txt_irasjel holds "1", the answer is title-cased before the compare, so
            ' "kilométer" becomes "Kilométer". ToTitleCase leaves words that are already all
            ' capitals unchanged.
            If txt_irasjel.Text = "1" Then válasz_texttbox.Text = System.Globalization.CultureInfo.CurrentCulture.TextInfo.ToTitleCase(válasz_texttbox.Text)

            teszt_megoldas()

            ' An exact string comparison, so "12,50" does not match a solution of "12,5" here. For
            ' the listed division types the prefix rule below can still accept it.
            If válasz_texttbox.Text = txt_megoldás.Text Then
                teszt_eredmeny += 1
                txt_jomegoldas.Text = "Jó megoldások száma: " & Convert.ToString(teszt_eredmeny)
                txt_eredmeny.ForeColor = Color.FromArgb(100, Color.Green)
                txt_eredmeny.Text = "Jó válasz"
            End If

            ' The prefix checks sit inside this mismatch branch, so one click adds at most 1 to
            ' teszt_eredmeny.
            If Not válasz_texttbox.Text = txt_megoldás.Text Then
                ' The wrong-answer text shows the expected solution after the slash. If a prefix
                ' rule below accepts the answer, it overwrites this with "Jó válasz".
                txt_eredmeny.ForeColor = Color.FromArgb(100, Color.Red)
                txt_eredmeny.Text = "Rossz válasz / " & txt_megoldás.Text

                ' For the division types listed here, an answer also counts when it is the start
                ' of the solution text and keeps its whole part. For example, against a solution
                ' "12,5" the answer "12" is also accepted, but "1" or "5" is not.
                Dim hanyados_eleje As Boolean = txt_megoldás.Text.StartsWith(válasz_texttbox.Text) And válasz_texttbox.Text.StartsWith(txt_megoldás.Text.Split("."c, ","c)(0))
                ' With a solution of "-3,25", both "-3" and "-3,2" pass. Each starts the solution,
                ' and each starts with "-3", the part before the first "." or ",". The answer "-"
                ' fails the second test.
                If feladat_tipusa = "osztas100t" And hanyados_eleje Then
                    teszt_eredmeny += 1
                    txt_jomegoldas.Text = "Jó megoldások száma: " & Convert.ToString(teszt_eredmeny)
                    txt_eredmeny.ForeColor = Color.FromArgb(100, Color.Green)
                    txt_eredmeny.Text = "Jó válasz"
                End If

                ' The same prefix rule for the two-digit divisor type. Only the four keys checked
                ' in this branch get it, so "osztas100" answers must match exactly.
                If feladat_tipusa = "osztasketjegyu" And hanyados_eleje Then
                    teszt_eredmeny += 1
                    txt_jomegoldas.Text = "Jó megoldások száma: " & Convert.ToString(teszt_eredmeny)
                    txt_eredmeny.ForeColor = Color.FromArgb(100, Color.Green)
                    txt_eredmeny.Text = "Jó válasz"
                End If
                If feladat_tipusa = "osztastizedes" And hanyados_eleje Then
                    teszt_eredmeny += 1
                    txt_jomegoldas.Text = "Jó megoldások száma: " & Convert.ToString(teszt_eredmeny)
                    txt_eredmeny.ForeColor = Color.FromArgb(100, Color.Green)
                    txt_eredmeny.Text = "Jó válasz"
                End If
                ' The key "osztasnegativ-" is the one set by the positive/negative division menu
                ' items.
                If feladat_tipusa = "osztasnegativ-" And hanyados_eleje Then
                    teszt_eredmeny += 1
                    txt_jomegoldas.Text = "Jó megoldások száma: " & Convert.ToString(teszt_eredmeny)
                    txt_eredmeny.ForeColor = Color.FromArgb(100, Color.Green)
                    txt_eredmeny.Text = "Jó válasz"
                End If

            End If
            ' Hiding btn_ok stops the same task from being graded twice. btn_kovetkezo_Click shows it
            ' again.
            btn_ok.Visible = False
            ' beosztas starts at 0 and keeps that value if the division below throws. In that case
            ' the percentage shows as 0 % in red.
            Dim beosztas As Integer
            Try
                ' "/" always divides in floating point, and storing the result in the Integer
                ' rounds to the nearest whole number, with halves going to the even one. For
                ' example, 2 correct out of 3 gives 66.67, stored as 67, which falls in the
                ' DarkOrange band.
                beosztas = (teszt_eredmeny * 100) / megoldott_feladat
            Catch ex As Exception
            End Try


            ' The five tests cover every integer once: 90 and up, 75–89, 45–74, 25–44, and 24 or
            ' less. Exactly one colour is applied, each at alpha 100.
            If beosztas > 89 Then txt_szazalek.ForeColor = Color.FromArgb(100, Color.LimeGreen)
            If beosztas > 74 And beosztas <= 89 Then txt_szazalek.ForeColor = Color.FromArgb(100, Color.OliveDrab)
            If beosztas > 44 And beosztas <= 74 Then txt_szazalek.ForeColor = Color.FromArgb(100, Color.DarkOrange)
            If beosztas > 24 And beosztas <= 44 Then txt_szazalek.ForeColor = Color.FromArgb(100, Color.OrangeRed)
            If beosztas <= 24 Then txt_szazalek.ForeColor = Color.FromArgb(100, Color.Red)
            txt_szazalek.Text = "Százalékos eredmény:  " & Convert.ToString(beosztas) & " %"

        End If


    End Sub

    ''' <summary>
    ''' Shows a fixed information text in a message box; it reads and changes no form state.
    ''' </summary>
    Private Sub InfoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InfoToolStripMenuItem.Click
        MessageBox.Show("Matematikai gyakorló és tesztkészítő program" & vbCrLf &
                     "Tanároknak, diákoknak, otthon, iskolában" &
                     vbCrLf & " " & vbCrLf &
                     "MATH © Copyright 2021 Free / Béta " & vbCrLf &
                     "Minta Iskola - Mintaváros / Szlovákia" & vbCrLf &
                     "Készítette: Mgr.Minta Péter - Elérhetőség: info@pelda.example",
                    "Információs ablak", MessageBoxButtons.OK,
                    MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' Puts "10" in the time box and starts Timer1. The counters mp, perc and ora are not reset
    ''' here, so the display continues from their current values at the first tick, which overwrites
    ''' the "10".
    ''' </summary>
    Private Sub btn_start_Click(sender As Object, e As EventArgs) Handles btn_start.Click
        txt_ido.Text = "10"
        Timer1.Enabled = True

        Timer1.Start()


    End Sub

    ''' <summary>
    ''' Counts ticks in a seconds/minutes/hours style. mp rolls into perc at 60, and perc rolls into
    ''' ora at 60. For example, ora 0, perc 59, mp 59 becomes mp 60, then perc 60 with mp 0, then
    ''' ora 1 with perc 0, and the box shows "1 : 0 : 0".
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        mp += 1
        If mp = 60 Then
            perc += 1
            mp = 0
        End If
        ' This check follows the minute carry in the same tick, so a carry from mp into perc that
        ' reaches 60 also reaches ora at once.
        If perc = 60 Then
            ora += 1
            perc = 0
            mp = 0
        End If
        ' The numbers are written without zero padding, so 5 minutes 7 ticks shows as "0 : 5 : 7".
        txt_ido.Text = Convert.ToString(ora) & " : " & Convert.ToString(perc) & " : " & Convert.ToString(mp)
    End Sub

    ''' <summary>
    ''' The checkbox turns timing on or off: checked shows the start button and the time box,
    ''' unchecked hides them and stops the timer.
    ''' </summary>
    Private Sub chk_feladatokidore_CheckedChanged(sender As Object, e As EventArgs) Handles chk_feladatokidore.CheckedChanged

        If chk_feladatokidore.Checked = True Then
            btn_start.Visible = True
            txt_ido.Visible = True

        End If
        If chk_feladatokidore.Checked = False Then
            btn_start.Visible = False
            txt_ido.Visible = False
            ' Unchecking stops the timer and puts "10" back into the box, but mp, perc and ora
            ' keep their values for the next start.
            Timer1.Stop()
            Timer1.Enabled = False
            txt_ido.Text = "10"


        End If

    End Sub

    ''' <summary>
    ''' Pauses counting without touching mp, perc, ora or the displayed time, so btn_start resumes
    ''' from the same counts.
    ''' </summary>
    Private Sub btn_stop_Click(sender As Object, e As EventArgs) Handles btn_stop.Click
        Timer1.Enabled = False
        Timer1.Stop()

    End Sub

    ''' <summary>
    ''' Practice for editing marks uses a picture task: pic_feladat is shown and txt_feladat hidden.
    ''' The solution box is hidden before the new task, and the key is "szerkesztes".
    ''' </summary>
    Private Sub SzerkesztésiJelekToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SzerkesztésiJelekToolStripMenuItem.Click
        txt_megoldás.Visible = False
        feladat_tipusa = "szerkesztes"
        txt_feladatcim.Text = "Gyakorló: Szerkeszétsi jelek"
        szoveg_alap_gyakorlo()
        txt_feladat.Visible = False
        pic_feladat.Visible = True

        feladatok()
    End Sub

    ''' <summary>
    ''' Test for editing marks. It is the only handler in this file that sets teszt_eredmeny back to
    ''' 0 and makes btn_ok visible when the mode is chosen.
    ''' </summary>
    Private Sub SzerkesztésiJelekToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles SzerkesztésiJelekToolStripMenuItem1.Click
        txt_feladat.Visible = False
        pic_feladat.Visible = True
        btn_ok.Visible = True
        teszt_eredmeny = 0
        feladat_tipusa = "szerkesztes"
        txt_feladatcim.Text = "Teszt: Szerkesztési jelek"
        szoveg_alap_teszt()
        feladatok()
    End Sub

    Private Sub SzorzásOsztásToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SzorzásOsztásToolStripMenuItem.Click

    End Sub

    Private Sub SzorzásOsztásToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles SzorzásOsztásToolStripMenuItem1.Click

    End Sub

    ''' <summary>
    ''' Sets the key for multiplication 1–100. Unlike its test twin, it leaves the visibility of
    ''' txt_feladat and pic_feladat as it was.
    ''' </summary>
    Private Sub ToolStripMenuItem3_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem3.Click
        feladat_tipusa = "szorzas_osztas100"
        txt_feladatcim.Text = "Gyakorló: Szorzás 1-100"
        szoveg_alap_gyakorlo()
        feladatok()
    End Sub

    ''' <summary>
    ''' Test twin of ToolStripMenuItem3_Click. It also switches the display to the text task.
    ''' </summary>
    Private Sub ToolStripMenuItem4_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem4.Click
        txt_feladat.Visible = True
        pic_feladat.Visible = False
        feladat_tipusa = "szorzas_osztas100"
        txt_feladatcim.Text = "Teszt: Szorzás 1-100"
        szoveg_alap_teszt()
        feladatok()
    End Sub

    ''' <summary>
    ''' The trailing "+" makes this a separate key from "szorzas_osztas100", so the two ranges are
    ''' told apart wherever feladat_tipusa is tested.
    ''' </summary>
    Private Sub ToolStripMenuItem6_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem6.Click
        feladat_tipusa = "szorzas_osztas100+"

        txt_feladatcim.Text = "Gyakorló: Szorzás 100-1000"
        szoveg_alap_gyakorlo()
        feladatok()
    End Sub

    Private Sub ToolStripMenuItem5_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem5.Click
        txt_feladat.Visible = True
        pic_feladat.Visible = False
        feladat_tipusa = "szorzas_osztas100+"

        txt_feladatcim.Text = "Teszt: Szorzás 100-1000"
        szoveg_alap_teszt()
        feladatok()
    End Sub

    Private Sub Szozás101001000ToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Szorzás101001000ToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Practice for multiplying by 10, 100 and 1000, under the key "szorzas_osztas10_100". The
    ''' display visibility is left unchanged.
    ''' </summary>
    Private Sub ToolStripMenuItem7_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem7.Click
        feladat_tipusa = "szorzas_osztas10_100"

        txt_feladatcim.Text = "Gyakorló: Szorzás 10/100/1000"
        szoveg_alap_gyakorlo()
        feladatok()
    End Sub

    Private Sub ToolStripMenuItem8_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem8.Click
        txt_feladat.Visible = True
        pic_feladat.Visible = False
        feladat_tipusa = "szorzas_osztas10_100"

        txt_feladatcim.Text = "Teszt: Szorzás 10/100/1000"
        szoveg_alap_teszt()
        feladatok()
    End Sub

    ''' <summary>
    ''' Division with a whole-number result and remainder. Its key "osztas100" is not among the
    ''' prefix-accepted types in btn_ok_Click, so a test answer must equal the solution text.
    ''' </summary>
    Private Sub KisSzámokkal1100ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles KisSzámokkal1100ToolStripMenuItem.Click
        feladat_tipusa = "osztas100"

        txt_feladatcim.Text = "Gyakorló: Osztás egész szám/maradék 1-100"
        szoveg_alap_gyakorlo()
        feladatok()

    End Sub

    ''' <summary>
    ''' Division with a decimal result, under the key "osztas100t". In a test, btn_ok_Click also
    ''' accepts an answer that starts the solution and keeps its whole part.
    ''' </summary>
    Private Sub TizedesSzámEredményToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles TizedesSzámEredményToolStripMenuItem1.Click
        feladat_tipusa = "osztas100t"
        txt_feladatcim.Text = "Gyakorló: Osztás tizedes szám 1-100"
        szoveg_alap_gyakorlo()
        feladatok()
    End Sub

    Private Sub KisSzámokkal1100ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles KisSzámokkal1100ToolStripMenuItem1.Click
        txt_feladat.Visible = True
        pic_feladat.Visible = False
        feladat_tipusa = "osztas100"
        txt_feladatcim.Text = "Teszt: Osztás egész szám/maradék 1-100"
        szoveg_alap_teszt()
        feladatok()
    End Sub

    ''' <summary>
    ''' Test twin of TizedesSzámEredményToolStripMenuItem1_Click, with the same "osztas100t" key and
    ''' therefore the same prefix acceptance.
    ''' </summary>
    Private Sub TizedesSzámEredményToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TizedesSzámEredményToolStripMenuItem.Click
        txt_feladat.Visible = True
        pic_feladat.Visible = False
        feladat_tipusa = "osztas100t"
        txt_feladatcim.Text = "Teszt: Osztás tizedes szám 1-100"
        szoveg_alap_teszt()
        feladatok()
    End Sub

    ''' <summary>
    ''' Practice for division by a two-digit number, under the key "osztasketjegyu", which
    ''' btn_ok_Click grades with the prefix rule.
    ''' </summary>
    Private Sub OsztásKétháromjegyűekkelToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OsztásKétháromjegyűekkelToolStripMenuItem.Click
        feladat_tipusa = "osztasketjegyu"
        txt_feladatcim.Text = "Gyakorló: Osztás kétjegyű számmal"
        szoveg_alap_gyakorlo()
        feladatok()
    End Sub

    Private Sub OsztásKéjegyűSzámmalToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OsztásKéjegyűSzámmalToolStripMenuItem.Click
        txt_feladat.Visible = True
        pic_feladat.Visible = False
        feladat_tipusa = "osztasketjegyu"
        txt_feladatcim.Text = "Teszt: Osztás kétjegyű számmal"
        szoveg_alap_teszt()
        feladatok()
    End Sub

    ''' <summary>
    ''' Practice for rounding, under the key "kerekites". The display visibility is left as it was.
    ''' </summary>
    Private Sub KerekítésToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles KerekítésToolStripMenuItem.Click
        feladat_tipusa = "kerekites"
        txt_feladatcim.Text = "Gyakorló: Kerekítés"
        szoveg_alap_gyakorlo()
        feladatok()
    End Sub

    ''' <summary>
    ''' Practice for division by a decimal number. Its key "osztastizedes" is one of the four
    ''' prefix-accepted types.
    ''' </summary>
    Private Sub OsztásTizedesSzámmalToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OsztásTizedesSzámmalToolStripMenuItem.Click
        feladat_tipusa = "osztastizedes"
        txt_feladatcim.Text = "Gyakorló: Osztás tizedes számmal"
        szoveg_alap_gyakorlo()
        feladatok()
    End Sub

    Private Sub OsztásTizedesSzámmalToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles OsztásTizedesSzámmalToolStripMenuItem1.Click
        txt_feladat.Visible = True
        pic_feladat.Visible = False
        feladat_tipusa = "osztastizedes"
        txt_feladatcim.Text = "Teszt: Osztás tizedes számmal"
        szoveg_alap_teszt()
        feladatok()
    End Sub

    ''' <summary>
    ''' This handles no menu item; it sets the key "osztasketjegyu" and the two-digit division
    ''' title, the same as OsztásKétháromjegyűekkelToolStripMenuItem_Click.
    ''' </summary>
    Private Sub OsztásTizedesSzámmalToolStripMenuItem_Click_1(sender As Object, e As EventArgs)
        feladat_tipusa = "osztasketjegyu"
        txt_feladatcim.Text = "Gyakorló: Osztás kétjegyű számmal"
        szoveg_alap_gyakorlo()
        feladatok()
    End Sub

    ''' <summary>
    ''' Test twin of KerekítésToolStripMenuItem_Click, with the same "kerekites" key and the text
    ''' task shown.
    ''' </summary>
    Private Sub KerekítésToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles KerekítésToolStripMenuItem1.Click
        txt_feladat.Visible = True
        pic_feladat.Visible = False

        feladat_tipusa = "kerekites"
        txt_feladatcim.Text = "Teszt: Kerekítés"
        szoveg_alap_teszt()
        feladatok()
    End Sub

    ''' <summary>
    ''' Addition within 100, under the key "osszeadas100". Like the other practice handlers below,
    ''' it does not change the display visibility.
    ''' </summary>
    Private Sub SzázasSzámkörToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles SzázasSzámkörToolStripMenuItem1.Click
        feladat_tipusa = "osszeadas100"
        txt_feladatcim.Text = "Gyakorló: Összeadás százas számkörben"
        szoveg_alap_gyakorlo()
        feladatok()
    End Sub

    ''' <summary>
    ''' Addition with large numbers, under the key "osszeadasnagy".
    ''' </summary>
    Private Sub NagySzámokkalToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NagySzámokkalToolStripMenuItem.Click
        feladat_tipusa = "osszeadasnagy"
        txt_feladatcim.Text = "Gyakorló: Összeadás nagy számokkal"
        szoveg_alap_gyakorlo()
        feladatok()
    End Sub

    Private Sub SzázasSzámkörToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SzázasSzámkörToolStripMenuItem.Click
        txt_feladat.Visible = True
        pic_feladat.Visible = False

        feladat_tipusa = "osszeadas100"
        txt_feladatcim.Text = "Teszt: Összeadás százas számkörben"
        szoveg_alap_teszt()
        feladatok()
    End Sub

    Private Sub NagySzámokkalToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles NagySzámokkalToolStripMenuItem1.Click
        txt_feladat.Visible = True
        pic_feladat.Visible = False


        feladat_tipusa = "osszeadasnagy"
        txt_feladatcim.Text = "Teszt: Összeadás nagy számokkal"
        szoveg_alap_teszt()
        feladatok()
    End Sub

    ''' <summary>
    ''' Addition with decimal numbers, under the key "osszeadastizedes".
    ''' </summary>
    Private Sub TizedesSzámokkalToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TizedesSzámokkalToolStripMenuItem.Click
        feladat_tipusa = "osszeadastizedes"
        txt_feladatcim.Text = "Gyakorló: Összeadás tizedes számkokkal"
        szoveg_alap_gyakorlo()
        feladatok()
    End Sub

    Private Sub TizedesSzámokkalToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles TizedesSzámokkalToolStripMenuItem1.Click
        txt_feladat.Visible = True
        pic_feladat.Visible = False
        feladat_tipusa = "osszeadastizedes"
        txt_feladatcim.Text = "Teszt: Összeadás tizedes számkokkal"
        szoveg_alap_teszt()
        feladatok()
    End Sub

    ''' <summary>
    ''' Subtraction within 100, under the key "kivonas100".
    ''' </summary>
    Private Sub SzázasSzámkörToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles SzázasSzámkörToolStripMenuItem2.Click
        feladat_tipusa = "kivonas100"
        txt_feladatcim.Text = "Gyakorló: Kivonás százas számkörben"
        szoveg_alap_gyakorlo()
        feladatok()
    End Sub

    Private Sub SzázasSzámkörToolStripMenuItem3_Click(sender As Object, e As EventArgs) Handles SzázasSzámkörToolStripMenuItem3.Click
        txt_feladat.Visible = True
        pic_feladat.Visible = False

        feladat_tipusa = "kivonas100"
        txt_feladatcim.Text = "Teszt: Kivonás százas számkörben"
        szoveg_alap_teszt()
        feladatok()
    End Sub

    ''' <summary>
    ''' Subtraction with large numbers, under the key "kivonasnagy".
    ''' </summary>
    Private Sub NagySzámokkalToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles NagySzámokkalToolStripMenuItem2.Click
        feladat_tipusa = "kivonasnagy"
        txt_feladatcim.Text = "Gyakorló: Kivonás nagy számokkal"
        szoveg_alap_gyakorlo()
        feladatok()
    End Sub

    Private Sub NagySzámokkalToolStripMenuItem3_Click(sender As Object, e As EventArgs) Handles NagySzámokkalToolStripMenuItem3.Click
        txt_feladat.Visible = True
        pic_feladat.Visible = False
        feladat_tipusa = "kivonasnagy"
        txt_feladatcim.Text = "Teszt: Kivonás nagy számokkal"
        szoveg_alap_teszt()
        feladatok()
    End Sub

    ''' <summary>
    ''' Subtraction with decimal numbers, under the key "kivonastizedes"; the key, not the title, is
    ''' what feladatok and the solution methods branch on.
    ''' </summary>
    Private Sub TizedesSzámokkalToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles TizedesSzámokkalToolStripMenuItem2.Click
        feladat_tipusa = "kivonastizedes"
        txt_feladatcim.Text = "Gyakorló: Kivonás nagy számokkal"
        szoveg_alap_gyakorlo()
        feladatok()
    End Sub

    Private Sub TizedesSzámokkalToolStripMenuItem3_Click(sender As Object, e As EventArgs) Handles TizedesSzámokkalToolStripMenuItem3.Click
        txt_feladat.Visible = True
        pic_feladat.Visible = False
        feladat_tipusa = "kivonastizedes"
        txt_feladatcim.Text = "Teszt: Kivonás nagy számokkal"
        szoveg_alap_teszt()
        feladatok()
    End Sub

    ''' <summary>
    ''' Addition with positive and negative numbers. The key ends in "+", which separates it from
    ''' the "-" variant used for subtraction.
    ''' </summary>
    Private Sub PozitívNegatívSzámokToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PozitívNegatívSzámokToolStripMenuItem.Click
        feladat_tipusa = "osszeadasnegativ+"
        txt_feladatcim.Text = "Gyakorló:  Összeadás p/n számokkal"
        szoveg_alap_gyakorlo()
        feladatok()
    End Sub

    ''' <summary>
    ''' Subtraction with positive and negative numbers. It shares the "osszeadas" stem and differs
    ''' from the addition key only in the final "-".
    ''' </summary>
    Private Sub PozitívNegatívSzámokToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles PozitívNegatívSzámokToolStripMenuItem1.Click
        feladat_tipusa = "osszeadasnegativ-"
        txt_feladatcim.Text = "Gyakorló:  Kivonás p/n számokkal"
        szoveg_alap_gyakorlo()
        feladatok()
    End Sub

    Private Sub PozitívNegatívSzámokToolStripMenuItem4_Click(sender As Object, e As EventArgs) Handles PozitívNegatívSzámokToolStripMenuItem4.Click
        txt_feladat.Visible = True
        pic_feladat.Visible = False
        feladat_tipusa = "osszeadasnegativ+"
        txt_feladatcim.Text = "Teszt:  Összeadás p/n számokkal"
        szoveg_alap_teszt()
        feladatok()
    End Sub

    Private Sub PozitívNegatívSzámokToolStripMenuItem5_Click(sender As Object, e As EventArgs) Handles PozitívNegatívSzámokToolStripMenuItem5.Click
        txt_feladat.Visible = True
        pic_feladat.Visible = False
        feladat_tipusa = "osszeadasnegativ-"
        txt_feladatcim.Text = "Teszt:  Kivonás p/n számokkal"
        szoveg_alap_teszt()
        feladatok()
    End Sub

    ''' <summary>
    ''' Multiplication with positive and negative numbers, under the key "szorzasnegativ-". This key
    ''' is not in the prefix list, so test answers need an exact match.
    ''' </summary>
    Private Sub PozitívNegatívSzámokToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles PozitívNegatívSzámokToolStripMenuItem2.Click
        feladat_tipusa = "szorzasnegativ-"

        txt_feladatcim.Text = "Gyakorló:  Szorzás p/n számokkal"


        szoveg_alap_gyakorlo()
        feladatok()
    End Sub

    Private Sub PozitívNegatívSzámokToolStripMenuItem6_Click(sender As Object, e As EventArgs) Handles PozitívNegatívSzámokToolStripMenuItem6.Click
        txt_feladat.Visible = True
        pic_feladat.Visible = False


        feladat_tipusa = "szorzasnegativ-"

        txt_feladatcim.Text = "Teszt:  Szorzás p/n számokkal"

        szoveg_alap_teszt()
        feladatok()
    End Sub

    ''' <summary>
    ''' Division with positive and negative numbers, under the key "osztasnegativ-", which
    ''' btn_ok_Click grades with the prefix rule.
    ''' </summary>
    Private Sub PozitívNegatívSzámokToolStripMenuItem3_Click(sender As Object, e As EventArgs) Handles PozitívNegatívSzámokToolStripMenuItem3.Click
        feladat_tipusa = "osztasnegativ-"
        txt_feladatcim.Text = "Gyakorló:  Osztás p/n számokkal"
        szoveg_alap_gyakorlo()
        feladatok()
    End Sub

    Private Sub PozitívNegatívSzámokToolStripMenuItem7_Click(sender As Object, e As EventArgs) Handles PozitívNegatívSzámokToolStripMenuItem7.Click
        txt_feladat.Visible = True
        pic_feladat.Visible = False
        feladat_tipusa = "osztasnegativ-"
        txt_feladatcim.Text = "Teszt:  Osztás p/n számokkal"
        szoveg_alap_teszt()
        feladatok()
    End Sub

    ''' <summary>
    ''' Multiplication with decimal numbers, under the key "szorzastizedes".
    ''' </summary>
    Private Sub TizedesSzámokkalToolStripMenuItem4_Click(sender As Object, e As EventArgs) Handles TizedesSzámokkalToolStripMenuItem4.Click
        feladat_tipusa = "szorzastizedes"
        txt_feladatcim.Text = "Gyakorló:  Szorzás tizedes számokkal"
        szoveg_alap_gyakorlo()
        feladatok()
    End Sub

    Private Sub TizedesSzámokkalToolStripMenuItem5_Click(sender As Object, e As EventArgs) Handles TizedesSzámokkalToolStripMenuItem5.Click
        txt_feladat.Visible = True
        pic_feladat.Visible = False

        feladat_tipusa = "szorzastizedes"
        txt_feladatcim.Text = "Teszt:  Szorzás tizedes számokkal"
        szoveg_alap_teszt()
        feladatok()
    End Sub

    ''' <summary>
    ''' Order of operations at the basic level, under the key "muveletek_alap". The key changes with
    ''' each level: "muveletek_kozep" and "muveletek_nehez" follow.
    ''' </summary>
    Private Sub AlapToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AlapToolStripMenuItem.Click
        feladat_tipusa = "muveletek_alap"
        txt_feladatcim.Text = "Gyakorló:  Műveletek sorrendje - alap"
        szoveg_alap_gyakorlo()
        feladatok()
    End Sub

    Private Sub AlapToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles AlapToolStripMenuItem1.Click
        txt_feladat.Visible = True
        pic_feladat.Visible = False
        feladat_tipusa = "muveletek_alap"
        txt_feladatcim.Text = "Teszt:  Műveletek sorrendje - alap"
        szoveg_alap_teszt()
        feladatok()
    End Sub

    ''' <summary>
    ''' Order of operations at the middle level, under the key "muveletek_kozep".
    ''' </summary>
    Private Sub KözépfokToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles KözépfokToolStripMenuItem.Click
        feladat_tipusa = "muveletek_kozep"
        txt_feladatcim.Text = "Gyakorló:  Műveletek sorrendje - középfok"
        szoveg_alap_gyakorlo()
        feladatok()
    End Sub

    Private Sub KözépfokToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles KözépfokToolStripMenuItem1.Click
        txt_feladat.Visible = True
        pic_feladat.Visible = False
        feladat_tipusa = "muveletek_kozep"
        txt_feladatcim.Text = "Teszt:  Műveletek sorrendje - középfok"
        szoveg_alap_teszt()
        feladatok()
    End Sub

    ''' <summary>
    ''' Order of operations at the hard level, under the key "muveletek_nehez".
    ''' </summary>
    Private Sub NehézToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NehézToolStripMenuItem.Click
        feladat_tipusa = "muveletek_nehez"
        txt_feladatcim.Text = "Gyakorló:  Műveletek sorrendje - nehéz"
        szoveg_alap_gyakorlo()
        feladatok()
    End Sub

    Private Sub NehézToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles NehézToolStripMenuItem1.Click
        txt_feladat.Visible = True
        pic_feladat.Visible = False
        feladat_tipusa = "muveletek_nehez"
        txt_feladatcim.Text = "Teszt:  Műveletek sorrendje - nehéz"
        szoveg_alap_teszt()
        feladatok()
    End Sub

    ''' <summary>
    ''' Area units, under the key "terulet_me". The surface-area menu items reuse this same key, so
    ''' the two differ only in their titles.
    ''' </summary>
    Private Sub TerületToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TerületToolStripMenuItem.Click
        feladat_tipusa = "terulet_me"
        txt_feladatcim.Text = "Gyakorló:  Terület m.e."
        szoveg_alap_gyakorlo()
        feladatok()
    End Sub

    Private Sub TerületToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles TerületToolStripMenuItem2.Click
        txt_feladat.Visible = True
        pic_feladat.Visible = False
        feladat_tipusa = "terulet_me"
        txt_feladatcim.Text = "Teszt:  Terület m.e."
        szoveg_alap_teszt()
        feladatok()
    End Sub

    ''' <summary>
    ''' Opens the default instance of Form2, the same instance whose feladat_databaze list
    ''' btn_adatokimportallasa_Click fills.
    ''' </summary>
    Private Sub FeladatokKészítéseToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FeladatokKészítéseToolStripMenuItem.Click
        Form2.Show()
    End Sub

    ''' <summary>
    ''' Copies the task shown on screen into a new row of Form2's list: a running number, the task
    ''' text, the solution text and the txt_ezresekrebontas text. The number is the row count before
    ''' the add, plus 1. The texts are taken as they are, so the solution column holds whatever
    ''' txt_megoldás shows at that moment.
    ''' </summary>
    Private Sub btn_adatokimportallasa_Click(sender As Object, e As EventArgs) Handles btn_adatokimportallasa.Click
        Dim lvw As New ListViewItem(CStr(Form2.feladat_databaze.Items.Count + 1))
        lvw.SubItems.Add(txt_feladat.Text)
        lvw.SubItems.Add(txt_megoldás.Text)
        lvw.SubItems.Add(txt_ezresekrebontas.Text)
        Form2.feladat_databaze.Items.Add(lvw)
    End Sub

    ''' <summary>
    ''' Practice for the 1–10 times table, under the key "szorzotabla", which megoldas and
    ''' teszt_megoldas test for.
    ''' </summary>
    Private Sub Kicsi110ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Kicsi110ToolStripMenuItem.Click
        txt_feladat.Visible = True
        pic_feladat.Visible = False
        feladat_tipusa = "szorzotabla"
        txt_feladatcim.Text = "Gyakorló: Szorzótábla 1-10"
        szoveg_alap_gyakorlo()
        feladatok()
    End Sub

    ''' <summary>
    ''' Test twin for the 1–10 table. It sets the task text to "Feladat kérése" before calling
    ''' szoveg_alap_teszt and feladatok, which run afterwards and can replace that text.
    ''' </summary>
    Private Sub Kics110ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Kics110ToolStripMenuItem.Click
        txt_feladat.Visible = True
        pic_feladat.Visible = False
        feladat_tipusa = "szorzotabla"
        txt_feladatcim.Text = "Teszt: Szorzótábla 1-10"
        txt_feladat.Text = "Feladat kérése"
        szoveg_alap_teszt()
        feladatok()
    End Sub

    ''' <summary>
    ''' Test for the 10–20 table, under the key "szorzotabla1020", with the same placeholder task
    ''' text set before the test setup.
    ''' </summary>
    Private Sub Nagy1020ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles Nagy1020ToolStripMenuItem1.Click
        txt_feladat.Visible = True
        pic_feladat.Visible = False
        feladat_tipusa = "szorzotabla1020"
        txt_feladatcim.Text = "Teszt: Szorzótábla 10-20"
        txt_feladat.Text = "Feladat kérése"
        szoveg_alap_teszt()
        feladatok()
    End Sub

    ''' <summary>
    ''' Practice for the 10–20 table. Unlike the test handler, it writes no placeholder task text.
    ''' </summary>
    Private Sub Nagy1020ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Nagy1020ToolStripMenuItem.Click
        txt_feladat.Visible = True
        pic_feladat.Visible = False
        feladat_tipusa = "szorzotabla1020"
        txt_feladatcim.Text = "Gyakorló: Szorzótábla 10-20"
        szoveg_alap_gyakorlo()
        feladatok()

    End Sub

    ''' <summary>
    ''' Practice for the mixed 1–20 table, under the key "szorzotabla_vegyes".
    ''' </summary>
    Private Sub Vegyes120ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Vegyes120ToolStripMenuItem.Click
        txt_feladat.Visible = True
        pic_feladat.Visible = False
        feladat_tipusa = "szorzotabla_vegyes"
        txt_feladatcim.Text = "Gyakorló: Szorzótábla 1-20"
        szoveg_alap_gyakorlo()
        feladatok()
    End Sub

    ''' <summary>
    ''' Test for the mixed 1–20 table, following the same order as the other table tests: key,
    ''' title, placeholder text, test setup, then feladatok.
    ''' </summary>
    Private Sub Vegyes120ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles Vegyes120ToolStripMenuItem1.Click
        txt_feladat.Visible = True
        pic_feladat.Visible = False
        feladat_tipusa = "szorzotabla_vegyes"
        txt_feladatcim.Text = "Teszt: Szorzótábla 1-20"
        txt_feladat.Text = "Feladat kérése"
        szoveg_alap_teszt()
        feladatok()
    End Sub

    ''' <summary>
    ''' Opens the default instance of the interkativ form; nothing is passed to it from this form.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        interkativ.Show()

    End Sub

    ''' <summary>
    ''' Practice for surface-area units. It uses the area key "terulet_me", so the tasks come from
    ''' the same branch as TerületToolStripMenuItem_Click.
    ''' </summary>
    Private Sub FelszínToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FelszínToolStripMenuItem.Click
        feladat_tipusa = "terulet_me"
        txt_feladatcim.Text = "Gyakorló: Felszín m.e."
        szoveg_alap_gyakorlo()
        feladatok()
    End Sub

    Private Sub FelszínToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles FelszínToolStripMenuItem2.Click
        txt_feladat.Visible = True
        pic_feladat.Visible = False
        feladat_tipusa = "terulet_me"
        txt_feladatcim.Text = "Teszt: Felszín m.e."
        szoveg_alap_teszt()
        feladatok()
    End Sub

    ''' <summary>
    ''' Practice for solid volume units, under the key "terfogat_szilard".
    ''' </summary>
    Private Sub TérfogatToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TérfogatToolStripMenuItem.Click
        feladat_tipusa = "terfogat_szilard"
        txt_feladatcim.Text = "Gyakorló: Szilárd térfogat m.e."
        szoveg_alap_gyakorlo()
        feladatok()
    End Sub

    Private Sub TérfogatToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles TérfogatToolStripMenuItem2.Click
        txt_feladat.Visible = True
        pic_feladat.Visible = False
        feladat_tipusa = "terfogat_szilard"
        txt_feladatcim.Text = "Teszt: Szilárd térfogat m.e."
        szoveg_alap_teszt()
        feladatok()
    End Sub

    ''' <summary>
    ''' Practice for liquid volume units, under the key "terfogat_csepp". Its test twin below shares
    ''' the key and shows the text task.
    ''' </summary>
    Private Sub TérfogatFolyékonyToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TérfogatFolyékonyToolStripMenuItem.Click
        feladat_tipusa = "terfogat_csepp"
        txt_feladatcim.Text = "Gyakorló: Cseppfolyós térfogat m.e."
        szoveg_alap_gyakorlo()
        feladatok()
    End Sub

    Private Sub TérfogatCseppfolyósToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TérfogatCseppfolyósToolStripMenuItem.Click
        txt_feladat.Visible = True
        pic_feladat.Visible = False
        feladat_tipusa = "terfogat_csepp"
        txt_feladatcim.Text = "Teszt: Cseppfolyós térfogat m.e."
        szoveg_alap_teszt()
        feladatok()
    End Sub


End Class
