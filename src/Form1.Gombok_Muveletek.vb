' Runs a math practice and test window, where each menu handler stores a task key in
' feladat_tipusa, sets the title, applies szoveg_alap_gyakorlo() or szoveg_alap_teszt(), and calls
' feladatok() last. btn_kovetkezo_Click asks for the next task, btn_megoldas_Click reveals the
' solution, and btn_ok_Click compares the typed answer with txt_megoldás. btn_ok_Click then
' updates teszt_eredmeny and the percentage and writes the outcome into the last row of
' aktivitasi_log.aktvitas_databaze. The key, the counters teszt_eredmeny and megoldott_feladat,
' and the timer counters mp, perc and ora are shared by these handlers.
' btn_adatokimportallasa_Click copies the current task into the list on the teszt_nyomtatas form.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Branches on feladat_tipusa against literal keys. These must match the strings the menu
    ''' handlers assign character for character, such as "mertekegyseg hosszusag" from the Hosszúság
    ''' handlers, or no branch is taken. btn_megoldas_Click calls it after making the solution boxes
    ''' visible.
    ''' </summary>
    Public Sub megoldas()

        'matematikai jelek

        If feladat_tipusa = "szerkesztes_nem kell" Then

        End If

        'hosszúság

        If feladat_tipusa = "mertekegyseg hosszusag" Then


        End If

        'Szorzótábla 

        If feladat_tipusa = "szorzotabla" Then

        End If

    End Sub
    ''' <summary>
    ''' Uses the same key tests as megoldas(). btn_ok_Click calls it before comparing the answer
    ''' with txt_megoldás, and btn_kovetkezo_Click calls it after feladatok() when the test panel is
    ''' showing.
    ''' </summary>
    Public Sub teszt_megoldas()

        'matematikai jelek

        If feladat_tipusa = "szerkesztes_nem kell" Then

        End If

        'hosszúság

        If feladat_tipusa = "mertekegyseg hosszusag" Then

        End If

        'Szorzótábla 

        If feladat_tipusa = "szorzotabla" Then

        End If

    End Sub


    ''' <summary>
    ''' Moves to a new task. It puts the answer box, result label and solution view back to their
    ''' blank state, draws sorszam, builds the task with feladatok(), and in test mode runs
    ''' teszt_megoldas(). Showing btn_ok again re-enables scoring, which btn_ok_Click switches off
    ''' after each answer.
    ''' </summary>
    Private Sub btn_kovetkezo_Click(sender As Object, e As EventArgs) Handles btn_kovetkezo.Click

        válasz_texttbox.Clear()
        txt_ezresekrebontas.Visible = False
        btn_ok.Visible = True
        ' Resets the solution text before the new task is built, so nothing from the previous task
        ' is left in it.
        txt_megoldás.Text = "-"

        ' Random.Next excludes its upper bound, so sorszam is a whole number from 1 to 50.
        sorszam = random.Next(1, 51)

        ' An alpha of 100 out of 255 gives a partly transparent grey; btn_ok_Click uses the same
        ' alpha for its green and red result colours.
        txt_eredmeny.ForeColor = Color.FromArgb(100, Color.Black)
        txt_eredmeny.Text = "Eredmény"
        ' megoldott_feladat is shown as it stands; this handler does not change it, and
        ' btn_ok_Click divides by it for the percentage.
        txt_feladatszam.Text = "Feladatok száma: " + Convert.ToString(megoldott_feladat)

        txt_megoldás.Visible = False

        ' feladatok() runs before the test-mode check below, so teszt_megoldas() works on the task
        ' it has just built.
        feladatok()
        Try
            ' Scrolls the activity log to its last row. With an empty list the index is -1, and
            ' the empty Catch swallows that or any other error so the handler still finishes.
            aktivitasi_log.aktvitas_databaze.EnsureVisible(aktivitasi_log.aktvitas_databaze.Items.Count - 1)

        Catch ex As Exception

        End Try

        ' In test mode, teszt_megoldas() runs right after the task is built. In practice mode
        ' nothing here computes the solution; it waits for btn_megoldas_Click.
        If Panel_teszt.Visible = True Then

            teszt_megoldas()

        End If

        ' Puts the keyboard focus back in the answer box, so the next answer can be typed without
        ' clicking.
        válasz_texttbox.Select()


    End Sub

    ''' <summary>
    ''' Reveals the solution and the ezresekrebontas box, which btn_kovetkezo_Click hid, then calls
    ''' megoldas().
    ''' </summary>
    Private Sub btn_megoldas_Click(sender As Object, e As EventArgs) Handles btn_megoldas.Click

        txt_megoldás.Visible = True
        txt_ezresekrebontas.Visible = True

        megoldas()

    End Sub


    ''' <summary>
    ''' Practice-mode selector. It stores the key in feladat_tipusa, gives the title a "Gyakorló:"
    ''' prefix, applies the practice layout, and calls feladatok() only after the key and layout are
    ''' set.
    ''' </summary>
    Private Sub HosszúságToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HosszúságToolStripMenuItem.Click

        txt_feladat.Visible = True
        pic_feladat.Visible = False
        feladat_tipusa = "mertekegyseg hosszusag"
        txt_feladatcim.Text = "Gyakorló: Hosszúság m.e."
        szoveg_alap_gyakorlo()
        feladatok()

    End Sub

    Private Sub SzorzótáblaTS_Click(sender As Object, e As EventArgs) Handles SzorzótáblaTS.Click

    End Sub


    Private Sub MenuStrip1_ItemClicked(sender As Object, e As ToolStripItemClickedEventArgs) Handles MenuStrip1.ItemClicked

    End Sub

    ''' <summary>
    ''' Test-mode counterpart of the handler above. It uses the same key, a "Teszt:" title and
    ''' szoveg_alap_teszt() in place of the practice layout.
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
    ''' Scores one answer. An empty answer only raises a warning. Otherwise the answer is compared
    ''' as text with txt_megoldás, the score and result label are updated, and the percentage is
    ''' recoloured. The log writes and row colouring below run in both cases, so an empty submit
    ''' still copies the empty answer and the current result label into the last log row.
    ''' </summary>
    Private Sub btn_ok_Click(sender As Object, e As EventArgs) Handles btn_ok.Click

        If válasz_texttbox.Text = "" Then
            MessageBox.Show("Nem válaszoltál a feladatra", "MATH - figyelmeztető", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If

        If válasz_texttbox.Text <> "" Then

            ' When txt_irasjel holds "1", the answer is title-cased before the comparison, so
            ' "alma fa" becomes "Alma Fa". ToTitleCase follows the current culture and leaves
            ' all-capital words unchanged.
            If txt_irasjel.Text = "1" Then

                válasz_texttbox.Text = Globalization.CultureInfo.CurrentCulture.TextInfo.ToTitleCase(válasz_texttbox.Text)
            End If

            ' Runs before the comparison, so any solution it sets is in place when txt_megoldás is
            ' read.
            teszt_megoldas()

            ' This is plain string equality: "12,5" and "12.5", or "7" and " 7", count as
            ' different answers. Only the division keys below get a second chance.
            If válasz_texttbox.Text = txt_megoldás.Text Then

                teszt_eredmeny = teszt_eredmeny + 1

                txt_jomegoldas.Text = "Jó megoldások száma: " + Convert.ToString(teszt_eredmeny)

                txt_eredmeny.ForeColor = Color.FromArgb(100, Color.Green)

                txt_eredmeny.Text = "Jó válasz"

            End If

            ' The wrong-answer label is set first, with the expected solution after the slash. For
            ' the four division keys below it can still be overwritten by the green "Jó válasz"
            ' text and a point.
            If válasz_texttbox.Text <> txt_megoldás.Text Then


                txt_eredmeny.ForeColor = Color.FromArgb(100, Color.Red)

                txt_eredmeny.Text = "Rossz válasz / " + txt_megoldás.Text

                'speciális eseteket vizsgálja, osztásnál amikor vagy az hányados vagy a maradék
                ' The quotient cut short also counts, if it keeps the whole part: for 76.923 the
                ' answers 76 and 76.92 are right, but 7 or 9 is not.
                Dim hanyados_eleje As Boolean = txt_megoldás.Text.StartsWith(válasz_texttbox.Text) And válasz_texttbox.Text.StartsWith(txt_megoldás.Text.Split("."c, ","c)(0))

                ' feladat_tipusa holds a single key, so at most one of these four blocks adds a
                ' point. Because Split also cuts at commas, the answer "12" passes for the
                ' solution "12,5". The answer "1" fails, since it does not start with the whole
                ' part "12".
                If feladat_tipusa = "osztas100t" And hanyados_eleje = True Then

                    teszt_eredmeny = teszt_eredmeny + 1

                    txt_jomegoldas.Text = "Jó megoldások száma: " + Convert.ToString(teszt_eredmeny)

                    txt_eredmeny.ForeColor = Color.FromArgb(100, Color.Green)

                    txt_eredmeny.Text = "Jó válasz"

                End If

                If feladat_tipusa = "osztasketjegyu" And hanyados_eleje = True Then

                    teszt_eredmeny = teszt_eredmeny + 1

                    txt_jomegoldas.Text = "Jó megoldások száma: " + Convert.ToString(teszt_eredmeny)

                    txt_eredmeny.ForeColor = Color.FromArgb(100, Color.Green)

                    txt_eredmeny.Text = "Jó válasz"

                End If

                If feladat_tipusa = "osztastizedes" And hanyados_eleje = True Then

                    teszt_eredmeny = teszt_eredmeny + 1

                    txt_jomegoldas.Text = "Jó megoldások száma: " + Convert.ToString(teszt_eredmeny)

                    txt_eredmeny.ForeColor = Color.FromArgb(100, Color.Green)

                    txt_eredmeny.Text = "Jó válasz"

                End If

                If feladat_tipusa = "osztasnegativ-" And hanyados_eleje = True Then

                    teszt_eredmeny = teszt_eredmeny + 1

                    txt_jomegoldas.Text = "Jó megoldások száma: " + Convert.ToString(teszt_eredmeny)

                    txt_eredmeny.ForeColor = Color.FromArgb(100, Color.Green)

                    txt_eredmeny.Text = "Jó válasz"

                End If


            End If

            ' Hiding the button stops the same task from being scored twice; btn_kovetkezo_Click
            ' shows it again.
            btn_ok.Visible = False

            Dim szazalek As Integer

            Try

                ' VB's / divides as floating point and CInt rounds halves to even: 7 right out of
                ' 9 gives 77.78, so 78, and 1 out of 8 gives 12.5, so 12. If the division or the
                ' conversion throws, as with a zero megoldott_feladat, the empty Catch leaves
                ' szazalek at 0, which shows red.
                szazalek = CInt((teszt_eredmeny * 100) / megoldott_feladat)

            Catch ex As Exception

            End Try

            ' The five bands cover every integer exactly once: 90 and up LimeGreen, 75–89
            ' OliveDrab, 45–74 DarkOrange, 25–44 OrangeRed, 24 and below Red. The 78 from 7 out of
            ' 9 lands in OliveDrab.
            If szazalek > 89 Then

                txt_szazalek.ForeColor = Color.FromArgb(100, Color.LimeGreen)

            End If

            If szazalek > 74 And szazalek <= 89 Then

                txt_szazalek.ForeColor = Color.FromArgb(100, Color.OliveDrab)

            End If

            If szazalek > 44 And szazalek <= 74 Then

                txt_szazalek.ForeColor = Color.FromArgb(100, Color.DarkOrange)

            End If

            If szazalek > 24 And szazalek <= 44 Then

                txt_szazalek.ForeColor = Color.FromArgb(100, Color.OrangeRed)

            End If

            If szazalek <= 24 Then

                txt_szazalek.ForeColor = Color.FromArgb(100, Color.Red)

            End If


            txt_szazalek.Text = "Százalékos eredmény:  " + Convert.ToString(szazalek) + " %"

        End If

        'log vizsgálatra

        Try

            ' The last log row is treated as the current task's row: column 2 gets the answer,
            ' column 3 the result label and column 5 the counter text from txt_ido. If the list is
            ' empty or the row has too few subitems, the Catch swallows the error and every write
            ' after the failing one is skipped.
            aktivitasi_log.aktvitas_databaze.Items.Item(aktivitasi_log.aktvitas_databaze.Items.Count - 1).SubItems(2).Text = válasz_texttbox.Text
            aktivitasi_log.aktvitas_databaze.Items.Item(aktivitasi_log.aktvitas_databaze.Items.Count - 1).SubItems(3).Text = txt_eredmeny.Text
            aktivitasi_log.aktvitas_databaze.Items.Item(aktivitasi_log.aktvitas_databaze.Items.Count - 1).SubItems(5).Text = txt_ido.Text

            ' For picture tasks, column 1 also receives the solution text.
            If pic_feladat.Visible = True Then
                aktivitasi_log.aktvitas_databaze.Items.Item(aktivitasi_log.aktvitas_databaze.Items.Count - 1).SubItems(1).Text = txt_megoldás.Text
            End If

        Catch ex As Exception

        End Try

        Try

            ' Every row is recoloured on each answer, not only the last. A row whose column 3
            ' contains "Jó válasz" turns light green, and every other row, including rows not yet
            ' answered, turns light coral. An error on one row ends the loop there, leaving the
            ' later rows unchanged.
            For x = 0 To aktivitasi_log.aktvitas_databaze.Items.Count - 1

                If aktivitasi_log.aktvitas_databaze.Items.Item(x).SubItems(3).Text.Contains("Jó válasz") Then

                    aktivitasi_log.aktvitas_databaze.Items.Item(x).SubItems(0).BackColor = Color.LightGreen
                Else

                    aktivitasi_log.aktvitas_databaze.Items.Item(x).SubItems(0).BackColor = Color.LightCoral
                End If

            Next

        Catch ex As Exception

        End Try

        Try
            ' Scrolls to the newest row again after the updates, with the same empty-list guard as
            ' in btn_kovetkezo_Click.
            aktivitasi_log.aktvitas_databaze.EnsureVisible(aktivitasi_log.aktvitas_databaze.Items.Count - 1)

        Catch ex As Exception

        End Try


    End Sub

    Private Sub InfoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InfoToolStripMenuItem.Click

        ' Each Chr(13) & Chr(10) pair is a carriage return and line feed, so each part of the text
        ' shows on its own line of the info box.
        MessageBox.Show("Matematikai gyakorló és tesztkészítő program" & Chr(13) & Chr(10) & "Tanároknak, diákoknak, otthon, iskolában" & Chr(13) & Chr(10) & " " & Chr(13) & Chr(10) & "MATH © Copyright 2021 Free / Béta " & Chr(13) & Chr(10) & "Mintaiskola - Mintaváros" & Chr(13) & Chr(10) & "Készítette: Mgr. Kovács Péter - Elérhetőség: info@iskola.example", "Információs ablak", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

    ''' <summary>
    ''' txt_ido shows "10" only until the first tick replaces it with the counter text. mp, perc and
    ''' ora are not reset here, so starting again continues from the earlier count.
    ''' </summary>
    Private Sub btn_start_Click(sender As Object, e As EventArgs) Handles btn_start.Click

        txt_ido.Text = "10"
        Timer1.Enabled = True
        Timer1.Start()


    End Sub

    ''' <summary>
    ''' Advances the mp/perc/ora counter by one step per tick and rewrites txt_ido, which
    ''' btn_ok_Click copies into the log.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        mp = mp + 1

        ' Carries at 60: from 0 : 59 : 59 the next tick makes mp 60, so perc becomes 60 and mp 0.
        ' The check below then makes ora 1 and perc 0, giving 1 : 0 : 0.
        If mp = 60 Then
            perc = perc + 1
            mp = 0
        End If

        If perc = 60 Then
            ora = ora + 1
            perc = 0
            mp = 0
        End If

        ' The numbers are not zero-padded, so ora 1, perc 5 and mp 3 show as "1 : 5 : 3", not
        ' "01:05:03".
        txt_ido.Text = Convert.ToString(ora) + " : " + Convert.ToString(perc) + " : " + Convert.ToString(mp)


    End Sub

    Private Sub chk_feladatokidore_CheckedChanged(sender As Object, e As EventArgs)


    End Sub

    Private Sub btn_stop_Click(sender As Object, e As EventArgs)
        Timer1.Enabled = False
        Timer1.Stop()
    End Sub

    Private Sub SzerkesztésiJelekToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SzerkesztésiJelekToolStripMenuItem.Click

    End Sub

    Private Sub SzerkesztésiJelekToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles SzerkesztésiJelekToolStripMenuItem1.Click

    End Sub

    Private Sub SzorzásOsztásToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub SzorzásOsztásToolStripMenuItem1_Click(sender As Object, e As EventArgs)


    End Sub

    Private Sub ToolStripMenuItem17_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem17.Click

        ' szoveg_alap_gyakorlo shows txt_feladat and hides pic_feladat, so a picture task chosen
        ' earlier gives way to this one.
        feladat_tipusa = "szorzas_osztas100"
        txt_feladatcim.Text = "Gyakorló: Szorzás 1-100"
        szoveg_alap_gyakorlo()
        feladatok()

    End Sub

    ''' <summary>
    ''' Uses the same key as the ToolStripMenuItem17 practice handler, so the practice and test
    ''' versions differ only in the title and the layout routine.
    ''' </summary>
    Private Sub ToolStripMenuItem40_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem40.Click

        txt_feladat.Visible = True
        pic_feladat.Visible = False
        feladat_tipusa = "szorzas_osztas100"
        txt_feladatcim.Text = "Teszt: Szorzás 1-100"
        szoveg_alap_teszt()
        feladatok()

    End Sub

    Private Sub ToolStripMenuItem18_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem18.Click

        feladat_tipusa = "szorzas_osztas100+"
        txt_feladatcim.Text = "Gyakorló: Szorzás 100-1000"
        szoveg_alap_gyakorlo()
        feladatok()

    End Sub

    Private Sub ToolStripMenuItem41_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem41.Click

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

    Private Sub ToolStripMenuItem19_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem19.Click

        feladat_tipusa = "szorzas_osztas10_100"
        txt_feladatcim.Text = "Gyakorló: Szorzás 10/100/1000"
        szoveg_alap_gyakorlo()
        feladatok()

    End Sub

    Private Sub ToolStripMenuItem42_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem42.Click

        txt_feladat.Visible = True
        pic_feladat.Visible = False
        feladat_tipusa = "szorzas_osztas10_100"
        txt_feladatcim.Text = "Teszt: Szorzás 10/100/1000"
        szoveg_alap_teszt()
        feladatok()

    End Sub

    ''' <summary>
    ''' "osztas100" is not among the four keys that btn_ok_Click gives the shortened-quotient
    ''' allowance, so for this type only an exact match scores.
    ''' </summary>
    Private Sub KisSzámokkal1100ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem11.Click

        feladat_tipusa = "osztas100"
        txt_feladatcim.Text = "Gyakorló: Osztás egész szám/maradék 1-100"
        szoveg_alap_gyakorlo()
        feladatok()

    End Sub

    ''' <summary>
    ''' "osztas100t" is one of the keys for which btn_ok_Click also accepts a shortened quotient, as
    ''' long as it keeps the whole part.
    ''' </summary>
    Private Sub TizedesSzámEredményToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem12.Click

        feladat_tipusa = "osztas100t"
        txt_feladatcim.Text = "Gyakorló: Osztás tizedes szám 1-100"
        szoveg_alap_gyakorlo()
        feladatok()


    End Sub

    Private Sub KisSzámokkal1100ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem5.Click

        txt_feladat.Visible = True
        pic_feladat.Visible = False
        feladat_tipusa = "osztas100"
        txt_feladatcim.Text = "Teszt: Osztás egész szám/maradék 1-100"
        szoveg_alap_teszt()


        feladatok()


    End Sub

    Private Sub TizedesSzámEredményToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem8.Click

        txt_feladat.Visible = True
        pic_feladat.Visible = False
        feladat_tipusa = "osztas100t"
        txt_feladatcim.Text = "Teszt: Osztás tizedes szám 1-100"
        szoveg_alap_teszt()

        feladatok()


    End Sub

    Private Sub OsztásKétháromjegyűekkelToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem13.Click

        feladat_tipusa = "osztasketjegyu"
        txt_feladatcim.Text = "Gyakorló: Osztás kétjegyű számmal"
        szoveg_alap_gyakorlo()
        feladatok()

    End Sub

    Private Sub OsztásKéjegyűSzámmalToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem45.Click

        txt_feladat.Visible = True
        pic_feladat.Visible = False
        feladat_tipusa = "osztasketjegyu"
        txt_feladatcim.Text = "Teszt: Osztás kétjegyű számmal"
        szoveg_alap_teszt()
        feladatok()

    End Sub

    Private Sub KerekítésToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles KerekítésToolStripMenuItem.Click

    End Sub

    Private Sub OsztásTizedesSzámmalToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem14.Click

        feladat_tipusa = "osztastizedes"
        txt_feladatcim.Text = "Gyakorló: Osztás tizedes számmal"
        szoveg_alap_gyakorlo()
        feladatok()

    End Sub

    Private Sub OsztásTizedesSzámmalToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem46.Click

        txt_feladat.Visible = True
        pic_feladat.Visible = False
        feladat_tipusa = "osztastizedes"
        txt_feladatcim.Text = "Teszt: Osztás tizedes számmal"
        szoveg_alap_teszt()
        feladatok()

    End Sub

    ''' <summary>
    ''' This handles no menu item; it sets the same type and title as the handler for
    ''' ToolStripMenuItem13.
    ''' </summary>
    Private Sub OsztásTizedesSzámmalToolStripMenuItem_Click_1(sender As Object, e As EventArgs)

        feladat_tipusa = "osztasketjegyu"
        txt_feladatcim.Text = "Gyakorló: Osztás kétjegyű számmal"
        szoveg_alap_gyakorlo()
        feladatok()


    End Sub

    Private Sub KerekítésToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles KerekítésToolStripMenuItem1.Click

    End Sub

    Private Sub SzázasSzámkörToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem23.Click

        feladat_tipusa = "osszeadas100"
        txt_feladatcim.Text = "Gyakorló: Összeadás százas számkörben"
        szoveg_alap_gyakorlo()
        feladatok()

    End Sub

    Private Sub NagySzámokkalToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem24.Click

        feladat_tipusa = "osszeadasnagy"
        txt_feladatcim.Text = "Gyakorló: Összeadás nagy számokkal"
        szoveg_alap_gyakorlo()
        feladatok()

    End Sub

    Private Sub SzázasSzámkörToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem6.Click

        txt_feladat.Visible = True
        pic_feladat.Visible = False
        feladat_tipusa = "osszeadas100"
        txt_feladatcim.Text = "Teszt: Összeadás százas számkörben"
        szoveg_alap_teszt()
        feladatok()

    End Sub

    Private Sub NagySzámokkalToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem7.Click

        txt_feladat.Visible = True
        pic_feladat.Visible = False
        feladat_tipusa = "osszeadasnagy"
        txt_feladatcim.Text = "Teszt: Összeadás nagy számokkal"
        szoveg_alap_teszt()
        feladatok()

    End Sub

    Private Sub TizedesSzámokkalToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem25.Click

        feladat_tipusa = "osszeadastizedes"
        txt_feladatcim.Text = "Gyakorló: Összeadás tizedes számkokkal"
        szoveg_alap_gyakorlo()
        feladatok()

    End Sub

    Private Sub TizedesSzámokkalToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem32.Click

        txt_feladat.Visible = True
        pic_feladat.Visible = False
        feladat_tipusa = "osszeadastizedes"
        txt_feladatcim.Text = "Teszt: Összeadás tizedes számkokkal"
        szoveg_alap_teszt()
        feladatok()

    End Sub

    Private Sub SzázasSzámkörToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem28.Click

        feladat_tipusa = "kivonas100"
        txt_feladatcim.Text = "Gyakorló: Kivonás százas számkörben"
        szoveg_alap_gyakorlo()
        feladatok()

    End Sub

    Private Sub SzázasSzámkörToolStripMenuItem3_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem35.Click

        txt_feladat.Visible = True
        pic_feladat.Visible = False
        feladat_tipusa = "kivonas100"
        txt_feladatcim.Text = "Teszt: Kivonás százas számkörben"
        szoveg_alap_teszt()
        feladatok()

    End Sub

    Private Sub NagySzámokkalToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem29.Click

        feladat_tipusa = "kivonasnagy"
        txt_feladatcim.Text = "Gyakorló: Kivonás nagy számokkal"
        szoveg_alap_gyakorlo()
        feladatok()

    End Sub
    Private Sub NagySzámokkalToolStripMenuItem3_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem36.Click

        txt_feladat.Visible = True
        pic_feladat.Visible = False
        feladat_tipusa = "kivonasnagy"
        txt_feladatcim.Text = "Teszt: Kivonás nagy számokkal"
        szoveg_alap_teszt()
        feladatok()

    End Sub

    Private Sub TizedesSzámokkalToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem30.Click

        feladat_tipusa = "kivonastizedes"
        txt_feladatcim.Text = "Gyakorló: Kivonás tizedes számokkal"
        szoveg_alap_gyakorlo()
        feladatok()

    End Sub

    Private Sub TizedesSzámokkalToolStripMenuItem3_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem37.Click

        txt_feladat.Visible = True
        pic_feladat.Visible = False
        feladat_tipusa = "kivonastizedes"
        txt_feladatcim.Text = "Teszt: Kivonás tizedes számokkal"
        szoveg_alap_teszt()
        feladatok()

    End Sub

    ''' <summary>
    ''' One handler serves two menu entries, ToolStripMenuItem26 and ÖsszeadásToolStripMenuItem, so
    ''' both start the same practice type.
    ''' </summary>
    Private Sub PozitívNegatívSzámokToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem26.Click, ÖsszeadásToolStripMenuItem.Click

        feladat_tipusa = "osszeadasnegativ+"
        txt_feladatcim.Text = "Gyakorló:  Összeadás p/n számokkal"
        szoveg_alap_gyakorlo()
        feladatok()

    End Sub

    ''' <summary>
    ''' The subtraction entries use the key "osszeadasnegativ-", whose minus sign tells it apart
    ''' from the addition key "osszeadasnegativ+". Any code that branches on feladat_tipusa must use
    ''' this exact string.
    ''' </summary>
    Private Sub PozitívNegatívSzámokToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem31.Click, KivonásToolStripMenuItem.Click

        feladat_tipusa = "osszeadasnegativ-"
        txt_feladatcim.Text = "Gyakorló:  Kivonás p/n számokkal"
        szoveg_alap_gyakorlo()
        feladatok()

    End Sub

    Private Sub PozitívNegatívSzámokToolStripMenuItem4_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem33.Click, ÖsszeadásToolStripMenuItem1.Click

        txt_feladat.Visible = True
        pic_feladat.Visible = False
        feladat_tipusa = "osszeadasnegativ+"
        txt_feladatcim.Text = "Teszt:  Összeadás p/n számokkal"
        szoveg_alap_teszt()
        feladatok()

    End Sub

    Private Sub PozitívNegatívSzámokToolStripMenuItem5_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem38.Click, KivonásToolStripMenuItem1.Click

        txt_feladat.Visible = True
        pic_feladat.Visible = False
        feladat_tipusa = "osszeadasnegativ-"
        txt_feladatcim.Text = "Teszt:  Kivonás p/n számokkal"
        szoveg_alap_teszt()
        feladatok()

    End Sub

    Private Sub PozitívNegatívSzámokToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem20.Click, SzorzásToolStripMenuItem.Click

        feladat_tipusa = "szorzasnegativ-"
        txt_feladatcim.Text = "Gyakorló:  Szorzás p/n számokkal"
        szoveg_alap_gyakorlo()
        feladatok()

    End Sub

    Private Sub PozitívNegatívSzámokToolStripMenuItem6_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem43.Click, SzorzásToolStripMenuItem1.Click

        txt_feladat.Visible = True
        pic_feladat.Visible = False
        feladat_tipusa = "szorzasnegativ-"
        txt_feladatcim.Text = "Teszt:  Szorzás p/n számokkal"
        szoveg_alap_teszt()
        feladatok()


    End Sub

    ''' <summary>
    ''' "osztasnegativ-" gets the shortened-quotient allowance in btn_ok_Click. For the solution
    ''' "-3,25", the answers "-3" and "-3,2" are accepted, because Split keeps the minus sign in the
    ''' whole part "-3".
    ''' </summary>
    Private Sub PozitívNegatívSzámokToolStripMenuItem3_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem15.Click, OsztásToolStripMenuItem.Click

        feladat_tipusa = "osztasnegativ-"
        txt_feladatcim.Text = "Gyakorló:  Osztás p/n számokkal"
        szoveg_alap_gyakorlo()
        feladatok()

    End Sub

    Private Sub PozitívNegatívSzámokToolStripMenuItem7_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem47.Click, OsztásToolStripMenuItem1.Click

        txt_feladat.Visible = True
        pic_feladat.Visible = False
        feladat_tipusa = "osztasnegativ-"
        txt_feladatcim.Text = "Teszt: Osztás p/n számokkal"
        szoveg_alap_teszt()
        feladatok()

    End Sub

    Private Sub TizedesSzámokkalToolStripMenuItem4_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem21.Click

        feladat_tipusa = "szorzastizedes"
        txt_feladatcim.Text = "Gyakorló: Szorzás tizedes számokkal"
        szoveg_alap_gyakorlo()
        feladatok()

    End Sub

    Private Sub TizedesSzámokkalToolStripMenuItem5_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem44.Click

        txt_feladat.Visible = True
        pic_feladat.Visible = False
        feladat_tipusa = "szorzastizedes"
        txt_feladatcim.Text = "Teszt: Szorzás tizedes számokkal"
        szoveg_alap_teszt()
        feladatok()

    End Sub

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
    ''' Opens the teszt_nyomtatas form, whose feladat_databaze list btn_adatokimportallasa_Click
    ''' fills.
    ''' </summary>
    Private Sub FeladatokKészítéseToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FeladatokKészítéseToolStripMenuItem.Click

        teszt_nyomtatas.Show()

    End Sub

    ''' <summary>
    ''' Copies the current task into teszt_nyomtatas.feladat_databaze as a row holding the number,
    ''' task text, solution and ezresekrebontas text. The three tests are not exclusive: a visible
    ''' picture together with a non-empty txt_szovegesfeladat adds two rows. A hidden picture with
    ''' empty word-problem text adds the plain txt_feladat row.
    ''' </summary>
    Private Sub btn_adatokimportallasa_Click(sender As Object, e As EventArgs) Handles btn_adatokimportallasa.Click


        If pic_feladat.Visible = False And txt_szovegesfeladat.Text = "" Then

            ' The row number is the current count plus one, so the first row gets "1"; it is
            ' stored as text in the first column.
            Dim listviewitem As New ListViewItem(CStr(teszt_nyomtatas.feladat_databaze.Items.Count + 1))
            listviewitem.SubItems.Add(txt_feladat.Text)
            listviewitem.SubItems.Add(txt_megoldás.Text)
            listviewitem.SubItems.Add(txt_ezresekrebontas.Text)

            teszt_nyomtatas.feladat_databaze.Items.Add(listviewitem)

        End If

        If pic_feladat.Visible = True Then

            Dim listviewitem As New ListViewItem(CStr(teszt_nyomtatas.feladat_databaze.Items.Count + 1))
            ' For picture tasks, the text of txt_mi_vana_kepen is used as the task text.
            listviewitem.SubItems.Add(txt_mi_vana_kepen.Text)
            listviewitem.SubItems.Add(txt_megoldás.Text)
            listviewitem.SubItems.Add(txt_ezresekrebontas.Text)

            teszt_nyomtatas.feladat_databaze.Items.Add(listviewitem)

        End If

        ' A non-empty txt_szovegesfeladat adds its own row whether or not a picture is showing.
        If Not (txt_szovegesfeladat.Text = "") Then

            Dim listviewitem As New ListViewItem(CStr(teszt_nyomtatas.feladat_databaze.Items.Count + 1))
            listviewitem.SubItems.Add(txt_szovegesfeladat.Text)
            listviewitem.SubItems.Add(txt_megoldás.Text)
            listviewitem.SubItems.Add(txt_ezresekrebontas.Text)

            teszt_nyomtatas.feladat_databaze.Items.Add(listviewitem)

        End If

    End Sub

    ''' <summary>
    ''' "szorzotabla" is one of the keys that megoldas() and teszt_megoldas() test for.
    ''' </summary>
    Private Sub gyszorzotabla_kicsi_Click(sender As Object, e As EventArgs) Handles gyszorzotabla_kicsi.Click

        txt_feladat.Visible = True
        pic_feladat.Visible = False
        feladat_tipusa = "szorzotabla"
        txt_feladatcim.Text = "Gyakorló: Szorzótábla 1-10"
        szoveg_alap_gyakorlo()
        feladatok()


    End Sub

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
    ''' "szorzotabla1020" is a different string from "szorzotabla", so the "szorzotabla" branches in
    ''' megoldas() and teszt_megoldas() do not match it.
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

End Class
