''' <summary>
''' The worksheet builder (teszt_nyomtatas), opened from Test > Feladatlap nyomtatása.
''' </summary>
Public Class FeladatlapTest

    ''' <summary>
    ''' Each test in this class starts here. A small multiplication-table practice is chosen on the
    ''' main form, the builder is opened from the menu and must be visible, and its Button2 is
    ''' pressed.
    ''' </summary>
    Private Shared Function Megnyit() As Math_2021.teszt_nyomtatas
        Dim f = Urlapok.Form1
        f.gyszorzotabla_kicsi.PerformClick()
        f.FeladatokKészítéseToolStripMenuItem.PerformClick()
        Dim lap = Urlapok.teszt_nyomtatas
        Assert.True(lap.Visible)
        lap.Button2.PerformClick()
        Return lap
    End Function

    ''' <summary>
    ''' Each row of the task list becomes an array of cell texts: index 0 is the number, 1 the task
    ''' and 2 the solution.
    ''' </summary>
    Private Shared Function Sorai(lap As Math_2021.teszt_nyomtatas) As String()()
        Return lap.feladat_databaze.Items.Cast(Of ListViewItem)().Select(Function(s) s.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(x) x.Text).ToArray()).ToArray()
    End Function

    ''' <summary>
    ''' Earlier files that match the pattern are deleted before the save. The save must then give
    ''' exactly one success message, and Single throws unless exactly one matching file exists.
    ''' </summary>
    Private Shared Function Mentes(lap As Math_2021.teszt_nyomtatas, minta As String) As String
        For Each regi In IO.Directory.GetFiles(".", minta)
            IO.File.Delete(regi)
        Next
        Dim uzenet = Uzenetek(Sub() lap.Button5.PerformClick())
        Assert.Single(uzenet)
        Assert.StartsWith("Információs ablak: MATH:" & vbNewLine & "Teszt sikeresen mentve", uzenet(0))
        Return IO.File.ReadAllText(IO.Directory.GetFiles(".", minta).Single())
    End Function

    <Fact>
    Sub Automatikus_import_es_tanari_mentes()
        Futtat(Sub()
                   Dim lap = Megnyit()
                   lap.chk_Acsoport.Checked = True
                   lap.feladatszam.Text = "4"
                   lap.Button4.PerformClick()
                   Dim sorok = Sorai(lap)
                   ' The four rows are numbered 1 to 4. Each solution must equal the product of
                   ' the two factors in the task, so "6 . 7 = " must show 42.
                   Assert.Equal({"1", "2", "3", "4"}, sorok.Select(Function(s) s(0)).ToArray())
                   For Each s In sorok
                       Dim tenyezok = s(1).Replace(" = ", "").Split({" . "}, StringSplitOptions.None)
                       Assert.Equal(Convert.ToString(CInt(tenyezok(0)) * CInt(tenyezok(1))), s(2))
                   Next

                   ' With a custom title and the teacher version, the saved file carries the title
                   ' and each task next to its solution.
                   lap.txt_sajatcim.Text = "Dolgozat"
                   lap.Button1.PerformClick()
                   lap.chk_megoldasok_tanar.Checked = True
                   Dim html = Mentes(lap, "Teszt_A_Tanari_*.html")
                   Assert.Contains("MATH export: Dolgozat", html)
                   For Each s In sorok
                       Assert.Contains("<TD>" & s(1) & "</TD ><TD>" & s(2) & "</TD >", html)
                   Next
               End Sub)
    End Sub

    <Fact>
    Sub AB_csoport_ketszer_annyi_feladat_diak_valtozat_megoldas_nelkul()
        Futtat(Sub()
                   Dim lap = Megnyit()
                   lap.chk_ABcsoport.Checked = True
                   lap.chk_megoldasok_tanar.Checked = False
                   lap.feladatszam.Text = "3"
                   lap.Button4.PerformClick()
                   Dim sorok = Sorai(lap)
                   ' In A/B mode the count applies to each group, so 3 gives 6 rows, and the last
                   ' row appears in the B group's part of the file.
                   Assert.Equal(6, sorok.Length)
                   Dim html = Mentes(lap, "Teszt_AB_diak*.html")
                   Assert.Contains("B csoport", html)
                   Assert.Contains("<TD>" & sorok(5)(1) & "</TD >", html)
                   ' The student version has no solution column at all.
                   Assert.DoesNotContain("Megold", html)

                   ' Saving again under the same name is refused with one message.
                   Dim masodik = Uzenetek(Sub() lap.Button5.PerformClick())
                   Assert.Single(masodik)
                   Assert.Contains("Ezen a néven már van egy teszt elmentve.", masodik(0))

                   ' Five rows cannot be split into two groups: nothing is saved.
                   lap.feladat_databaze.Items.RemoveAt(5)
                   ' Matching teacher files are removed first, so the empty check at the end can
                   ' only pass if this save wrote nothing.
                   lap.chk_megoldasok_tanar.Checked = True
                   For Each regi In IO.Directory.GetFiles(".", "Teszt_AB_Tanari*.html")
                       IO.File.Delete(regi)
                   Next
                   Assert.Equal({"MATH: Teszt: Nem sikerült a mentés, Páratlan számú feladat. "}, Uzenetek(Sub() lap.Button5.PerformClick()))
                   Assert.Empty(IO.Directory.GetFiles(".", "Teszt_AB_Tanari*.html"))
               End Sub)
    End Sub

    <Fact>
    Sub Kezi_import_torles_es_ujraszamozas()
        Futtat(Sub()
                   Dim f = Urlapok.Form1
                   Dim lap = Megnyit()
                   ' In one-by-one import, each press of btn_adatokimportallasa on the main form
                   ' adds the current task to the list. Button3 ends the import and hides that
                   ' button again.
                   lap.btn_egyesevel.PerformClick()
                   Assert.True(f.btn_adatokimportallasa.Visible)
                   Dim feladatok As New List(Of String)
                   For i = 1 To 3
                       f.btn_kovetkezo.PerformClick()
                       feladatok.Add(f.txt_feladat.Text)
                       f.btn_adatokimportallasa.PerformClick()
                   Next
                   lap.Button3.PerformClick()
                   Assert.False(f.btn_adatokimportallasa.Visible)
                   Assert.Equal(feladatok, Sorai(lap).Select(Function(s) s(1)))

                   lap.feladat_databaze.Items(0).Selected = True
                   ' Removing the first row leaves the remaining numbers as 2 and 3. Only the
                   ' renumber item rewrites them to 1 and 2, and it keeps the task order.
                   lap.FeladatEltávolításaToolStripMenuItem.PerformClick()
                   Assert.Equal({"2", "3"}, Sorai(lap).Select(Function(s) s(0)).ToArray())
                   lap.SorszámozásJavításaToolStripMenuItem.PerformClick()
                   Assert.Equal({"1", "2"}, Sorai(lap).Select(Function(s) s(0)).ToArray())
                   Assert.Equal(feladatok.Skip(1), Sorai(lap).Select(Function(s) s(1)))
               End Sub)
    End Sub

    <Fact>
    Sub Feladatszam_nelkul_figyelmeztet_es_nem_importal()
        Futtat(Sub()
                   Dim lap = Megnyit()
                   ' An empty count gives one warning and imports nothing.
                   lap.feladatszam.Text = ""
                   Dim uzenet = Uzenetek(Sub() lap.Button4.PerformClick())
                   Assert.Equal({"MATH - figyelmeztető: Nem válaszoltál mennyi feladatot szeretnél."}, uzenet)
                   Assert.Empty(Sorai(lap))
               End Sub)
    End Sub
End Class
