' Menu and panel handlers on Form1 that choose an exercise kind and start it. Each practice
' ("Gyakorló") or test ("Teszt") item does the same things. It writes a key into the shared field
' feladat_tipusa and a title into txt_feladatcim. It calls szoveg_alap_gyakorlo or
' szoveg_alap_teszt, and for most kinds it then calls feladatok(). Picture kinds switch from
' txt_feladat to pic_feladat after the helper call, and word-problem kinds also call
' szoveges_feladat_nullazo. The custom-range and own-times-table kinds stop at a settings panel;
' Button2 or Button4 calls feladatok only once that panel's checks pass, and CheckedChanged
' handlers keep each checkbox group mutually exclusive.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each starting handler runs in the same order: visibility, then key and title, then the mode
    ''' helper, then feladatok() last. That order means feladatok() runs only after feladat_tipusa
    ''' holds this item's key. If it were called earlier, feladat_tipusa would still hold the
    ''' previously selected key.
    ''' </summary>
    Private Sub szorzotabla_nagy_Click(sender As Object, e As EventArgs) Handles szorzotabla_nagy.Click
        txt_feladat.Visible = True
        pic_feladat.Visible = False

        ' The same key string is shared by the practice and test variants of a topic (for example
        ' "szorzotabla_vegyes" below and in the Teszt item). The two modes differ only in the
        ' title prefix and in which szoveg_alap_* helper is called.
        feladat_tipusa = "szorzotabla1020"
        txt_feladatcim.Text = "Gyakorló: Szorzótábla 10-20"
        szoveg_alap_gyakorlo()
        feladatok()
    End Sub
    ''' <summary>
    ''' Practice item for the 1-20 table. It shares the key "szorzotabla_vegyes" with the test item
    ''' right after it.
    ''' </summary>
    Private Sub szorzotabla_vegyes_Click(sender As Object, e As EventArgs) Handles szorzotabla_vegyes.Click
        txt_feladat.Visible = True
        pic_feladat.Visible = False

        feladat_tipusa = "szorzotabla_vegyes"
        txt_feladatcim.Text = "Gyakorló: Szorzótábla 1-20"
        szoveg_alap_gyakorlo()
        feladatok()
    End Sub
    Private Sub Vegyes120ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles Vegyes120ToolStripMenuItem1.Click
        txt_feladat.Visible = True
        pic_feladat.Visible = False

        feladat_tipusa = "szorzotabla_vegyes"
        txt_feladatcim.Text = "Teszt: Szorzótábla 1-20"
        ' This is the only handler in the file that writes placeholder text into txt_feladat
        ' before the test helper and feladatok() run.
        txt_feladat.Text = "Feladat kérése"
        szoveg_alap_teszt()
        feladatok()
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Show is modeless, so the main form stays usable while interkativ is open; the same holds
        ' for Form2 and aktivitasi_log below.
        interkativ.Show()
    End Sub

    ''' <summary>
    ''' Unlike the table practice items, this one does not touch task box visibility itself;
    ''' szoveg_alap_gyakorlo shows txt_feladat and hides pic_feladat.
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

        ' The test variant sets text-box mode explicitly before szoveg_alap_teszt. It does not
        ' rely on the helper for that, as the practice item above does.
        feladat_tipusa = "terulet_me"
        txt_feladatcim.Text = "Teszt: Felszín m.e."
        szoveg_alap_teszt()
        feladatok()
    End Sub
    Private Sub TérfogatToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TérfogatToolStripMenuItem.Click
        ' "terfogat_szilard" is shared with the test item below. The liquid and mixed volume items
        ' use "terfogat_csepp" and "terfogat_vegyes" in the same way.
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
    Private Sub TérfogatVegyesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TérfogatVegyesToolStripMenuItem.Click
        feladat_tipusa = "terfogat_vegyes"
        txt_feladatcim.Text = "Gyakorló: Vegyes térfogat m.e."
        szoveg_alap_gyakorlo()
        feladatok()
    End Sub
    Private Sub TérfogatVegyesToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles TérfogatVegyesToolStripMenuItem1.Click
        txt_feladat.Visible = True
        pic_feladat.Visible = False

        feladat_tipusa = "terfogat_vegyes"
        txt_feladatcim.Text = "Teszt: Vegyes térfogat m.e."
        szoveg_alap_teszt()
        feladatok()
    End Sub
    Private Sub TömegToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TömegToolStripMenuItem.Click
        feladat_tipusa = "tomeg"
        txt_feladatcim.Text = "Gyakorló: Tömeg m.e."
        szoveg_alap_gyakorlo()
        feladatok()
    End Sub
    Private Sub TömegToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles TömegToolStripMenuItem1.Click
        txt_feladat.Visible = True
        pic_feladat.Visible = False

        feladat_tipusa = "tomeg"
        txt_feladatcim.Text = "Teszt: Tömeg m.e."
        szoveg_alap_teszt()
        feladatok()
    End Sub

    Private Sub KerületToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles KerületToolStripMenuItem.Click
        ' The formula topics use separate keys for each measure: "kerulet_keplet",
        ' "terulet_keplet", "terfogat_keplet", "felszin_keplet", and "vegyes_keplet" for the mix.
        feladat_tipusa = "kerulet_keplet"
        txt_feladatcim.Text = "Gyakorló: Kerület képletei"
        szoveg_alap_gyakorlo()
        feladatok()
    End Sub
    Private Sub KerületToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles KerületToolStripMenuItem1.Click
        txt_feladat.Visible = True
        pic_feladat.Visible = False

        feladat_tipusa = "kerulet_keplet"
        txt_feladatcim.Text = "Teszt: Kerület képletei"
        szoveg_alap_teszt()
        feladatok()
    End Sub

    Private Sub VegyesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VegyesToolStripMenuItem.Click
        feladat_tipusa = "vegyes_keplet"
        txt_feladatcim.Text = "Gyakorló: Vegyes képletek K/T/V/F"
        szoveg_alap_gyakorlo()
        feladatok()
    End Sub
    Private Sub VegyesToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles VegyesToolStripMenuItem1.Click
        txt_feladat.Visible = True
        pic_feladat.Visible = False

        feladat_tipusa = "vegyes_keplet"
        txt_feladatcim.Text = "Teszt: Vegyes képletek K/T/V/F"
        szoveg_alap_teszt()
        feladatok()
    End Sub

    Private Sub TerületToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles TerületToolStripMenuItem1.Click
        feladat_tipusa = "terulet_keplet"
        txt_feladatcim.Text = "Gyakorló: Terület képletek"
        szoveg_alap_gyakorlo()
        feladatok()
    End Sub
    Private Sub TerületToolStripMenuItem3_Click(sender As Object, e As EventArgs) Handles TerületToolStripMenuItem3.Click
        txt_feladat.Visible = True
        pic_feladat.Visible = False

        feladat_tipusa = "terulet_keplet"
        txt_feladatcim.Text = "Teszt: Terület képletek"
        szoveg_alap_teszt()
        feladatok()
    End Sub
    Private Sub TérfogatToolStripMenuItem3_Click(sender As Object, e As EventArgs) Handles TérfogatToolStripMenuItem3.Click
        txt_feladat.Visible = True
        pic_feladat.Visible = False

        feladat_tipusa = "terfogat_keplet"
        txt_feladatcim.Text = "Teszt: Térfogat képletek"
        szoveg_alap_teszt()
        feladatok()
    End Sub
    Private Sub TérfogatToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles TérfogatToolStripMenuItem1.Click
        feladat_tipusa = "terfogat_keplet"
        txt_feladatcim.Text = "Gyakorló: Térfogat képletek"
        szoveg_alap_gyakorlo()
        feladatok()
    End Sub

    Private Sub FelszínToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles FelszínToolStripMenuItem1.Click
        feladat_tipusa = "felszin_keplet"
        txt_feladatcim.Text = "Gyakorló: Felszín képletek"
        szoveg_alap_gyakorlo()
        feladatok()
    End Sub
    Private Sub FelszínToolStripMenuItem3_Click(sender As Object, e As EventArgs) Handles FelszínToolStripMenuItem3.Click
        txt_feladat.Visible = True
        pic_feladat.Visible = False

        feladat_tipusa = "felszin_keplet"
        txt_feladatcim.Text = "Teszt: Felszín képletek"
        szoveg_alap_teszt()
        feladatok()
    End Sub
    Private Sub SíkbeliToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SíkbeliToolStripMenuItem.Click
        feladat_tipusa = "sik_alakzat"
        txt_feladatcim.Text = "Gyakorló: Síkbeli alakzatok"
        szoveg_alap_gyakorlo()
        ' Picture mode is set after szoveg_alap_gyakorlo. That helper shows txt_feladat and hides
        ' pic_feladat, so doing this first would be undone, and feladatok() would start with the
        ' text box showing.
        txt_feladat.Visible = False
        pic_feladat.Visible = True
        feladatok()
    End Sub
    Private Sub SíkbeliToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles SíkbeliToolStripMenuItem1.Click
        ' For picture tests the text-box pair comes first, but the pair after szoveg_alap_teszt
        ' reverses it. The final state before feladatok() is always picture mode.
        txt_feladat.Visible = True
        pic_feladat.Visible = False

        feladat_tipusa = "sik_alakzat"
        txt_feladatcim.Text = "Teszt: Síkbeli alakzatok"
        szoveg_alap_teszt()
        ' This switches to picture mode after the test helper, so whatever that helper left
        ' visible is replaced before the task is generated.
        txt_feladat.Visible = False
        pic_feladat.Visible = True
        feladatok()
    End Sub
    Private Sub TérbeliToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TérbeliToolStripMenuItem.Click
        feladat_tipusa = "ter_alakzat"
        txt_feladatcim.Text = "Gyakorló: Térbeli alakzatok"
        szoveg_alap_gyakorlo()
        ' Same override as the plane-shape item: pic_feladat must be the visible box when
        ' feladatok() runs for "ter_alakzat".
        txt_feladat.Visible = False
        pic_feladat.Visible = True
        feladatok()
    End Sub
    Private Sub TérbeliToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles TérbeliToolStripMenuItem1.Click
        txt_feladat.Visible = True
        pic_feladat.Visible = False

        feladat_tipusa = "ter_alakzat"
        txt_feladatcim.Text = "Teszt: Térbeli alakzatok"
        szoveg_alap_teszt()
        ' Overrides the earlier visibility pair; the net state is txt_feladat hidden and
        ' pic_feladat shown.
        txt_feladat.Visible = False
        pic_feladat.Visible = True
        feladatok()
    End Sub

    Private Sub VegyesToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles VegyesToolStripMenuItem2.Click
        ' "vegyes_alakzat" mixes plane and solid shapes and uses the same picture-mode sequence as
        ' the two separate shape kinds.
        feladat_tipusa = "vegyes_alakzat"
        txt_feladatcim.Text = "Gyakorló: Térbeli/Síkbeli alakzatok"
        szoveg_alap_gyakorlo()
        txt_feladat.Visible = False
        pic_feladat.Visible = True
        feladatok()
    End Sub
    Private Sub VegyesToolStripMenuItem3_Click(sender As Object, e As EventArgs) Handles VegyesToolStripMenuItem3.Click
        txt_feladat.Visible = True
        pic_feladat.Visible = False

        feladat_tipusa = "vegyes_alakzat"
        txt_feladatcim.Text = "Teszt: Térbeli/Síkbeli alakzatok"
        szoveg_alap_teszt()
        ' The final visibility pair wins; the lines at the top of this handler have no lasting
        ' effect on these two controls.
        txt_feladat.Visible = False
        pic_feladat.Visible = True
        feladatok()
    End Sub
    Private Sub ToolStripMenuItem12_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub txt_szov_feladat4_Click(sender As Object, e As EventArgs) Handles txt_szov_feladat4.Click, txt_szov_feladat5.Click, txt_szov_feladat6.Click, txt_szov_feladat7.Click

    End Sub

    Private Sub NégyzetToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NégyzetToolStripMenuItem.Click
        ' Word-problem kinds do not touch txt_feladat or pic_feladat here.
        ' szoveges_feladat_nullazo is called after the mode helper and before feladatok(), so it
        ' runs on top of the helper's setup.
        feladat_tipusa = "kerulet_szoveg_negyzet"
        txt_feladatcim.Text = "Gyakorló: Szöv.feladat - kerület-négyzet"
        szoveg_alap_gyakorlo()
        ' Calling this before feladatok() means the word-problem reset happens before the new task
        ' is generated, not after.
        szoveges_feladat_nullazo()
        feladatok()
    End Sub
    Private Sub NégyzetToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles NégyzetToolStripMenuItem1.Click
        ' The test variant follows the same steps as the practice item, swapping only the helper
        ' and the title prefix.
        feladat_tipusa = "kerulet_szoveg_negyzet"
        txt_feladatcim.Text = "Teszt: Szöv.feladat - kerület-négyzet"
        szoveg_alap_teszt()
        szoveges_feladat_nullazo()
        feladatok()
    End Sub
    Private Sub TéglalapToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TéglalapToolStripMenuItem.Click
        feladat_tipusa = "kerulet_szoveg_teglalap"
        txt_feladatcim.Text = "Gyakorló: Szöv.feladat - kerület-téglalap"
        szoveg_alap_gyakorlo()
        szoveges_feladat_nullazo()
        feladatok()
    End Sub
    Private Sub TéglalapToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles TéglalapToolStripMenuItem1.Click
        feladat_tipusa = "kerulet_szoveg_teglalap"
        txt_feladatcim.Text = "Teszt: Szöv.feladat - kerület-téglalap"
        szoveg_alap_teszt()
        szoveges_feladat_nullazo()
        feladatok()
    End Sub
    Private Sub HáromszögToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HáromszögToolStripMenuItem.Click
        feladat_tipusa = "kerulet_szoveg_haromszog"
        txt_feladatcim.Text = "Gyakorló: Szöv.feladat - kerület-háromszög"
        szoveg_alap_gyakorlo()
        szoveges_feladat_nullazo()
        feladatok()
    End Sub
    Private Sub HáromszögToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles HáromszögToolStripMenuItem1.Click
        feladat_tipusa = "kerulet_szoveg_haromszog"
        txt_feladatcim.Text = "Teszt: Szöv.feladat - kerület-háromszög"
        szoveg_alap_teszt()
        szoveges_feladat_nullazo()
        feladatok()
    End Sub
    Private Sub VersionInfoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VersionInfoToolStripMenuItem.Click
        Form2.Show()
    End Sub


    ''' <summary>
    ''' The custom-range kinds do not call feladatok(). They open Panel_sajat, and tasks come only
    ''' from Button2_Click once its checks pass. Addition, subtraction and multiplication all use
    ''' the same "_sajat" kind, so the title text is the only thing that tells them apart.
    ''' </summary>
    Private Sub SajátFeltételekAlapjánToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SajátFeltételekAlapjánToolStripMenuItem.Click
        feladat_tipusa = "_sajat"
        txt_feladatcim.Text = "Gyakorló: Összeadás saját feltételek alapján"
        szoveg_alap_gyakorlo()
        szoveges_feladat_nullazo()
        ' No task is generated here; the kind stays "_sajat" until Button2_Click passes its checks
        ' and calls feladatok().
        Panel_sajat.Visible = True
    End Sub


    Private Sub SzerkesztésiJelekToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles SzerkesztésiJelekToolStripMenuItem2.Click
        ' Only this practice handler hides txt_megoldás; the "szerkesztes" test handler below does
        ' not touch it.
        txt_megoldás.Visible = False
        feladat_tipusa = "szerkesztes"
        txt_feladatcim.Text = "Gyakorló: Szerkeszétsi jelek"
        szoveg_alap_gyakorlo()
        txt_feladat.Visible = False
        pic_feladat.Visible = True
        feladatok()
    End Sub
    Private Sub SzerkesztésiJelekToolStripMenuItem3_Click(sender As Object, e As EventArgs) Handles SzerkesztésiJelekToolStripMenuItem3.Click

        ' Only this handler in the file shows btn_ok and zeroes teszt_eredmeny directly. Other
        ' test items leave both to szoveg_alap_teszt or feladatok.
        btn_ok.Visible = True
        teszt_eredmeny = 0
        feladat_tipusa = "szerkesztes"
        txt_feladatcim.Text = "Teszt: Szerkesztési jelek"
        szoveg_alap_teszt()
        txt_feladat.Visible = False
        ' Picture mode is set after szoveg_alap_teszt, for the same reason as in the shape tests.
        pic_feladat.Visible = True
        feladatok()
    End Sub
    Private Sub Kerekítés10100ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Kerekítés10100ToolStripMenuItem.Click
        ' "kerekites" is shared by this practice item and the test item below.
        feladat_tipusa = "kerekites"
        txt_feladatcim.Text = "Gyakorló: Kerekítés"
        szoveg_alap_gyakorlo()
        feladatok()
    End Sub
    Private Sub Kerekítés10100ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles Kerekítés10100ToolStripMenuItem1.Click
        txt_feladat.Visible = True
        pic_feladat.Visible = False

        feladat_tipusa = "kerekites"
        txt_feladatcim.Text = "Teszt: Kerekítés"
        szoveg_alap_teszt()
        feladatok()
    End Sub

    Private Sub AktivitásiLogToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AktivitásiLogToolStripMenuItem.Click
        aktivitasi_log.Show()
    End Sub
    Private Sub NégyzetToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles NégyzetToolStripMenuItem2.Click
        ' The area word-problem items mirror the perimeter ones: "terulet_szoveg_negyzet" for
        ' squares and "terulet_szoveg_teglalap" for rectangles.
        feladat_tipusa = "terulet_szoveg_negyzet"
        txt_feladatcim.Text = "Gyakorló: Szöv.feladat - terület-négyzet"
        szoveg_alap_gyakorlo()
        szoveges_feladat_nullazo()
        feladatok()
    End Sub
    Private Sub TéglalapToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles TéglalapToolStripMenuItem2.Click
        feladat_tipusa = "terulet_szoveg_teglalap"
        txt_feladatcim.Text = "Gyakorló: Szöv.feladat - terület-téglalap"
        szoveg_alap_gyakorlo()
        szoveges_feladat_nullazo()
        feladatok()
    End Sub

    Private Sub NégyzetToolStripMenuItem3_Click(sender As Object, e As EventArgs) Handles NégyzetToolStripMenuItem3.Click
        feladat_tipusa = "terulet_szoveg_negyzet"
        txt_feladatcim.Text = "Teszt: Szöv.feladat - terület-négyzet"
        szoveg_alap_teszt()
        szoveges_feladat_nullazo()
        feladatok()
    End Sub
    Private Sub TéglalapToolStripMenuItem3_Click(sender As Object, e As EventArgs) Handles TéglalapToolStripMenuItem3.Click
        feladat_tipusa = "terulet_szoveg_teglalap"
        txt_feladatcim.Text = "Teszt: Szöv.feladat - terület-téglalap"
        szoveg_alap_teszt()
        szoveges_feladat_nullazo()
        feladatok()
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Panel_sajat is positioned once, at load. Panel_szorzotabla, by contrast, is repositioned
        ' each time one of its menu items opens it.
        Panel_sajat.Location = New System.Drawing.Point(100, 100)
        ' Setting Size, MaximumSize and MinimumSize to the same 737 x 506 locks the window, so the
        ' user cannot resize it.
        Me.Size = New System.Drawing.Point(737, 506)
        Me.MaximumSize = New System.Drawing.Point(737, 506)
        Me.MinimumSize = New System.Drawing.Point(737, 506)
    End Sub
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' hiba is a flag, not a count. Every check below runs even after an earlier one fails, and
        ' each failure shows its own message box. feladatok() is reached only if no check set the
        ' flag.
        Dim hiba As Integer = 0
        ' An empty field fails here and again in the parse check below. Convert.ToInt32("")
        ' throws, so an empty min produces two message boxes in a row.
        If txt_sajat_min.Text = "" Or txt_sajat_max.Text = "" Or txt_sajat_max.Text = "0" Then
            hiba = 1
            MessageBox.Show("HIBA:" + vbNewLine + "Választani kell min/max számot." + vbNewLine + " (max nem lehet 0) ", "Információs ablak", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If

        'szam ellenorzes
        Try
            ' These locals only test that both fields parse and are discarded. Text that is not an
            ' integer, or a number outside the Int32 range, throws and is caught below as any
            ' Exception.
            Dim min_feladat_szam As Integer = Convert.ToInt32(txt_sajat_min.Text)
            Dim max_feladat_szam As Integer = Convert.ToInt32(txt_sajat_max.Text)
        Catch ex As Exception
            hiba = 1
            MessageBox.Show("HIBA:" + vbNewLine + "Csak számokat lehet a mezőbe írni." + vbNewLine + " (Betűket/jeleket nem) ", "Információs ablak", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try

        'minel nagyobb ellenorzes
        Try
            ' Example: min 5 and max 5 give 5 >= 5, which is an error; min 3 and max 10 pass. If
            ' either field does not parse, the empty Catch swallows the exception, so the user
            ' gets no third message for the same input.
            If Convert.ToInt32(txt_sajat_min.Text) >= Convert.ToInt32(txt_sajat_max.Text) Then
                hiba = 1
                MessageBox.Show("HIBA:" + vbNewLine + "Maximum nem lehet kisebb/egyenlő, mint a minimum érték" + vbNewLine + " (max nem lehet 0) ", "Információs ablak", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        Catch ex As Exception
        End Try

        'hanyszam
        If chk_2_szam.Checked = False And chk_3_szam.Checked = False And chk_4_szam.Checked = False And chk_5_szam.Checked = False Then
            ' Reached only when none of the four count boxes is checked. Their handlers keep at
            ' most one checked, so passing this check means exactly one count from 2 to 5 is
            ' selected.
            hiba = 1
            MessageBox.Show("HIBA:" + vbNewLine + "Választani kell 2-5 szám, mennyi feladat legyen.", "Információs ablak", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If

        'pozneg szam
        If chk_kevert_pn.Checked = False And chk_negativ.Checked = False And chk_pozitiv.Checked = False Then
            ' chk_kevert_pn, chk_negativ and chk_pozitiv are kept mutually exclusive by the
            ' handlers below, so passing this check means exactly one sign mode is chosen.
            MessageBox.Show("HIBA:" + vbNewLine + "Választani kell poz/neg. szám legyen.", "Információs ablak", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            hiba = 1
        End If

        ' On failure the panel stays open and feladat_tipusa keeps its "_sajat" key, so the user
        ' can correct the fields and press the button again.
        If hiba = 0 Then
            Panel_sajat.Visible = False
            txt_feladat.Visible = True
            feladatok()
        End If
    End Sub

    ''' <summary>
    ''' Checking a box clears its siblings. Clearing them raises their CheckedChanged events, but
    ''' those handlers act only when their own box is checked, so nothing cascades. Unchecking the
    ''' selected box leaves none checked, and Button2_Click catches that.
    ''' </summary>
    Private Sub chk_2_szam_CheckedChanged(sender As Object, e As EventArgs) Handles chk_2_szam.CheckedChanged
        If chk_2_szam.Checked = True Then
            chk_3_szam.Checked = False
            chk_4_szam.Checked = False
            chk_5_szam.Checked = False
        End If
    End Sub
    Private Sub chk_3_szam_CheckedChanged(sender As Object, e As EventArgs) Handles chk_3_szam.CheckedChanged
        If chk_3_szam.Checked = True Then
            chk_2_szam.Checked = False
            chk_4_szam.Checked = False
            chk_5_szam.Checked = False
        End If
    End Sub
    Private Sub chk_4_szam_CheckedChanged(sender As Object, e As EventArgs) Handles chk_4_szam.CheckedChanged
        If chk_4_szam.Checked = True Then
            chk_3_szam.Checked = False
            chk_2_szam.Checked = False
            chk_5_szam.Checked = False
        End If
    End Sub
    Private Sub chk_5_szam_CheckedChanged(sender As Object, e As EventArgs) Handles chk_5_szam.CheckedChanged
        If chk_5_szam.Checked = True Then
            chk_3_szam.Checked = False
            chk_4_szam.Checked = False
            chk_2_szam.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' This handler is also wired to chk_tizedes. Toggling chk_tizedes runs the same body, which
    ''' tests only chk_kevert_pn, so it clears the other sign boxes only if mixed is already
    ''' checked.
    ''' </summary>
    Private Sub chk_kevert_pn_CheckedChanged(sender As Object, e As EventArgs) Handles chk_kevert_pn.CheckedChanged, chk_tizedes.CheckedChanged
        If chk_kevert_pn.Checked = True Then
            chk_negativ.Checked = False
            chk_pozitiv.Checked = False
        End If
    End Sub
    Private Sub chk_negativ_CheckedChanged(sender As Object, e As EventArgs) Handles chk_negativ.CheckedChanged
        If chk_negativ.Checked = True Then
            chk_kevert_pn.Checked = False
            chk_pozitiv.Checked = False
        End If
    End Sub
    Private Sub chk_pozitiv_CheckedChanged(sender As Object, e As EventArgs) Handles chk_pozitiv.CheckedChanged
        If chk_pozitiv.Checked = True Then
            chk_negativ.Checked = False
            chk_kevert_pn.Checked = False
        End If
    End Sub
    Private Sub SajátFeltételekAlapjánToolStripMenuItem4_Click(sender As Object, e As EventArgs) Handles SajátFeltételekAlapjánToolStripMenuItem4.Click
        ' The test variant of custom addition uses the same "_sajat" key and panel; only the
        ' helper and title differ.
        feladat_tipusa = "_sajat"
        txt_feladatcim.Text = "Teszt: Összeadás saját feltételek alapján"
        szoveg_alap_teszt()
        szoveges_feladat_nullazo()
        Panel_sajat.Visible = True
    End Sub

    Private Sub válasz_texttbox_Enter(sender As Object, e As EventArgs) Handles válasz_texttbox.Enter
    End Sub

    Private Sub SajátFeltételekAlapjánToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles SajátFeltételekAlapjánToolStripMenuItem1.Click
        ' Subtraction reuses "_sajat"; title text alone separates it from the addition and
        ' multiplication items.
        feladat_tipusa = "_sajat"
        txt_feladatcim.Text = "Gyakorló: Kivonás saját feltételek alapján"
        szoveg_alap_gyakorlo()
        szoveges_feladat_nullazo()
        Panel_sajat.Visible = True
    End Sub

    Private Sub SajátFeltételekAlapjánToolStripMenuItem5_Click(sender As Object, e As EventArgs) Handles SajátFeltételekAlapjánToolStripMenuItem5.Click
        feladat_tipusa = "_sajat"
        txt_feladatcim.Text = "Teszt: Kivonás saját feltételek alapján"
        szoveg_alap_teszt()
        szoveges_feladat_nullazo()
        Panel_sajat.Visible = True
    End Sub
    Private Sub SajátFeltételekAlapjánToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles SajátFeltételekAlapjánToolStripMenuItem2.Click
        feladat_tipusa = "_sajat"
        txt_feladatcim.Text = "Gyakorló: Szorzás saját feltételek alapján"
        szoveg_alap_gyakorlo()
        szoveges_feladat_nullazo()
        Panel_sajat.Visible = True
    End Sub

    Private Sub SajátFeltételekAlapjánToolStripMenuItem3_Click(sender As Object, e As EventArgs) Handles SajátFeltételekAlapjánToolStripMenuItem3.Click
        feladat_tipusa = "_sajat"
        txt_feladatcim.Text = "Teszt: Szorzás saját feltételek alapján"
        szoveg_alap_teszt()
        szoveges_feladat_nullazo()
        Panel_sajat.Visible = True
    End Sub

    Private Sub RombuszToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RombuszToolStripMenuItem.Click
        ' Rhombus area uses the rectangle key "terulet_szoveg_teglalap". feladatok() receives the
        ' same kind as the rectangle item, and only the title differs.
        feladat_tipusa = "terulet_szoveg_teglalap"
        txt_feladatcim.Text = "Gyakorló: Szöv.feladat - terület-rombusz"
        szoveg_alap_gyakorlo()
        szoveges_feladat_nullazo()
        feladatok()
    End Sub

    Private Sub ParalelogrammaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ParalelogrammaToolStripMenuItem.Click
        ' Parallelogram area also uses the rectangle key, so it gets the same task kind as the
        ' rectangle and rhombus items.
        feladat_tipusa = "terulet_szoveg_teglalap"
        txt_feladatcim.Text = "Gyakorló: Szöv.feladat. - terület-paralelogramma"
        szoveg_alap_gyakorlo()
        szoveges_feladat_nullazo()
        feladatok()
    End Sub

    Private Sub RombuszToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles RombuszToolStripMenuItem1.Click
        feladat_tipusa = "terulet_szoveg_teglalap"
        txt_feladatcim.Text = "Teszt: Szöv.feladat - terület-rombusz"
        szoveg_alap_teszt()
        szoveges_feladat_nullazo()
        feladatok()
    End Sub
    Private Sub ParalelogrammaToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ParalelogrammaToolStripMenuItem1.Click
        feladat_tipusa = "terulet_szoveg_teglalap"
        txt_feladatcim.Text = "Teszt: Szöv.feladat - terület-paralelogramma"
        szoveg_alap_teszt()
        szoveges_feladat_nullazo()
        feladatok()
    End Sub

    Private Sub KisebbSzámOsztásaNagySzámmalToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles KisebbSzámOsztásaNagySzámmalToolStripMenuItem.Click
        ' "osztaskicsi_100t" is shared by this practice item and the test item below, which also
        ' sets text-box mode explicitly.
        feladat_tipusa = "osztaskicsi_100t"
        txt_feladatcim.Text = "Gyakorló: Kisebb szám osztása"
        szoveg_alap_gyakorlo()
        feladatok()
    End Sub

    Private Sub KisebbSzámOsztásaegésztizedesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles KisebbSzámOsztásaegésztizedesToolStripMenuItem.Click
        txt_feladat.Visible = True
        pic_feladat.Visible = False

        feladat_tipusa = "osztaskicsi_100t"
        txt_feladatcim.Text = "Teszt: Kisebb szám osztása"
        szoveg_alap_teszt()
        feladatok()
    End Sub
    Private Sub RombuszToolStripMenuItem3_Click(sender As Object, e As EventArgs) Handles RombuszToolStripMenuItem3.Click
        ' For perimeter, the rhombus items use the square key "kerulet_szoveg_negyzet" and the
        ' parallelogram items use the rectangle key "kerulet_szoveg_teglalap".
        feladat_tipusa = "kerulet_szoveg_negyzet"
        txt_feladatcim.Text = "Teszt: Szöv.feladat - kerület-rombusz"
        szoveg_alap_teszt()
        szoveges_feladat_nullazo()
        feladatok()
    End Sub
    Private Sub ParalelogrammaToolStripMenuItem3_Click(sender As Object, e As EventArgs) Handles ParalelogrammaToolStripMenuItem3.Click
        feladat_tipusa = "kerulet_szoveg_teglalap"
        txt_feladatcim.Text = "Teszt: Szöv.feladat - kerület-paralelogramma"
        szoveg_alap_teszt()
        szoveges_feladat_nullazo()
        feladatok()
    End Sub
    Private Sub RombuszToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles RombuszToolStripMenuItem2.Click
        feladat_tipusa = "kerulet_szoveg_negyzet"
        txt_feladatcim.Text = "Gyakorló: Szöv.feladat - kerület-rombusz"
        szoveg_alap_gyakorlo()
        szoveges_feladat_nullazo()
        feladatok()
    End Sub
    Private Sub ParalelogrammaToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles ParalelogrammaToolStripMenuItem2.Click
        feladat_tipusa = "kerulet_szoveg_teglalap"
        txt_feladatcim.Text = "Gyakorló: Szöv.feladat - kerület-paralelogramma"
        szoveg_alap_gyakorlo()
        szoveges_feladat_nullazo()
        feladatok()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Only an exactly empty string is rejected; any other text, including spaces, is accepted
        ' and copied.
        If txtbox_diakneve.Text = "" Then
            MessageBox.Show("HIBA:" + vbNewLine + "Nem adtad meg a neved.", "Információs ablak", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Else
            Panel_diaknev.Visible = False
            ' The panel closes and the name is copied to the display field only after the check
            ' passes; on failure the panel stays open for another try.
            txt_diakneve.Text = txtbox_diakneve.Text
        End If
    End Sub
    Private Sub DiákNeveToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DiákNeveToolStripMenuItem.Click
        ' The name panel is placed at a fixed point each time it is opened. The menu item and both
        ' PictureBox3 handlers use the same position and focus step.
        Panel_diaknev.Visible = True
        Panel_diaknev.Location = New System.Drawing.Point(385, 62)
        ' Select puts the caret in the name box so the user can type at once.
        txtbox_diakneve.Select()
    End Sub
    Private Sub SajátFelételekkelToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SajátFelételekkelToolStripMenuItem.Click
        ' Own times table: the panel is positioned and shown, and feladatok() is not called here.
        ' Button4_Click starts the task once a table is chosen.
        Panel_szorzotabla.Location = New System.Drawing.Point(100, 100)
        Panel_szorzotabla.Visible = True
        txt_feladat.Visible = True
        ' The key is set now, before the panel closes, so it is already "sajat_szorzotabla" when
        ' Button4_Click calls feladatok().
        feladat_tipusa = "sajat_szorzotabla"
        txt_feladatcim.Text = "Gyakorló: Saját szorzótábla"
        szoveg_alap_gyakorlo()
        szoveges_feladat_nullazo()
    End Sub

    Private Sub Panel_szorzotabla_Paint(sender As Object, e As PaintEventArgs) Handles Panel_szorzotabla.Paint
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' Any one of chk_2 to chk_9 checked passes. The handlers below allow at most one, so
        ' exactly one table is selected when this passes.
        If chk_2.Checked = False And chk_3.Checked = False And chk_4.Checked = False And
            chk_5.Checked = False And chk_6.Checked = False And chk_7.Checked = False And
            chk_8.Checked = False And chk_9.Checked = False Then
            MessageBox.Show("HIBA:" + vbNewLine + "Nem választottál szorzótáblát.", "Információs ablak", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Else
            ' On success the panel is hidden and the text box shown before feladatok() runs; on
            ' failure the panel stays open.
            Panel_szorzotabla.Visible = False
            txt_feladat.Visible = True
            feladatok()
        End If
    End Sub

    ''' <summary>
    ''' The same exclusivity pattern as the count boxes, over eight boxes. Clearing the siblings
    ''' raises their handlers, which do nothing because those boxes are now unchecked.
    ''' </summary>
    Private Sub chk_2_CheckedChanged(sender As Object, e As EventArgs) Handles chk_2.CheckedChanged
        If chk_2.Checked = True Then
            chk_3.Checked = False
            chk_4.Checked = False
            chk_5.Checked = False
            chk_6.Checked = False
            chk_7.Checked = False
            chk_8.Checked = False
            chk_9.Checked = False
        End If
    End Sub
    Private Sub chk_3_CheckedChanged(sender As Object, e As EventArgs) Handles chk_3.CheckedChanged
        If chk_3.Checked = True Then
            chk_2.Checked = False
            chk_4.Checked = False
            chk_5.Checked = False
            chk_6.Checked = False
            chk_7.Checked = False
            chk_8.Checked = False
            chk_9.Checked = False
        End If
    End Sub
    Private Sub chk_4_CheckedChanged(sender As Object, e As EventArgs) Handles chk_4.CheckedChanged
        If chk_4.Checked = True Then
            chk_3.Checked = False
            chk_2.Checked = False
            chk_5.Checked = False
            chk_6.Checked = False
            chk_7.Checked = False
            chk_8.Checked = False
            chk_9.Checked = False
        End If
    End Sub
    Private Sub chk_5_CheckedChanged(sender As Object, e As EventArgs) Handles chk_5.CheckedChanged
        If chk_5.Checked = True Then
            chk_3.Checked = False
            chk_4.Checked = False
            chk_2.Checked = False
            chk_6.Checked = False
            chk_7.Checked = False
            chk_8.Checked = False
            chk_9.Checked = False
        End If
    End Sub
    Private Sub chk_6_CheckedChanged(sender As Object, e As EventArgs) Handles chk_6.CheckedChanged
        If chk_6.Checked = True Then
            chk_3.Checked = False
            chk_4.Checked = False
            chk_5.Checked = False
            chk_2.Checked = False
            chk_7.Checked = False
            chk_8.Checked = False
            chk_9.Checked = False
        End If
    End Sub
    Private Sub chk_7_CheckedChanged(sender As Object, e As EventArgs) Handles chk_7.CheckedChanged
        If chk_7.Checked = True Then
            chk_3.Checked = False
            chk_4.Checked = False
            chk_5.Checked = False
            chk_6.Checked = False
            chk_2.Checked = False
            chk_8.Checked = False
            chk_9.Checked = False
        End If
    End Sub

    Private Sub chk_8_CheckedChanged(sender As Object, e As EventArgs) Handles chk_8.CheckedChanged
        If chk_8.Checked = True Then
            chk_3.Checked = False
            chk_4.Checked = False
            chk_5.Checked = False
            chk_6.Checked = False
            chk_7.Checked = False
            chk_2.Checked = False
            chk_9.Checked = False
        End If
    End Sub

    Private Sub chk_9_CheckedChanged(sender As Object, e As EventArgs) Handles chk_9.CheckedChanged
        If chk_9.Checked = True Then
            chk_3.Checked = False
            chk_4.Checked = False
            chk_5.Checked = False
            chk_6.Checked = False
            chk_7.Checked = False
            chk_8.Checked = False
            chk_2.Checked = False
        End If
    End Sub

    Private Sub SajátFelételekkelToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles SajátFelételekkelToolStripMenuItem1.Click
        ' The test variant opens the same panel with the same key; only the title and
        ' szoveg_alap_teszt differ, and Button4_Click still starts the task.
        Panel_szorzotabla.Location = New System.Drawing.Point(100, 100)
        Panel_szorzotabla.Visible = True
        txt_feladat.Visible = True
        feladat_tipusa = "sajat_szorzotabla"
        txt_feladatcim.Text = "Teszt: Saját szorzótábla"
        szoveg_alap_teszt()
        szoveges_feladat_nullazo()
    End Sub
    Private Sub PictureBox3_DoubleClick(sender As Object, e As EventArgs) Handles PictureBox3.DoubleClick
        ' Runs the same three steps as the Click handler below; they give the same result when
        ' repeated, so running both on one double-click leaves the same state.
        Panel_diaknev.Visible = True
        Panel_diaknev.Location = New System.Drawing.Point(385, 62)
        txtbox_diakneve.Select()
    End Sub
    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click
        ' A single click on PictureBox3 opens the name panel, the same as the DiákNeve menu item.
        Panel_diaknev.Visible = True
        Panel_diaknev.Location = New System.Drawing.Point(385, 62)
        txtbox_diakneve.Select()
    End Sub
End Class
