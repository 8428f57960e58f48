Imports System.Drawing
Imports System.Text.RegularExpressions

''' <summary>
''' The activity log: one row per task that the main window makes, filled in by the test's OK,
''' and its HTML export.
''' </summary>
Public Class AktivitasiLogTest

    ''' <summary>
    ''' Reads the ListView from the log form's default instance on each call, so each assertion sees
    ''' the rows as they are at that moment.
    ''' </summary>
    Private Shared Function Naplo() As ListView
        Return Urlapok.aktivitasi_log.aktvitas_databaze
    End Function

    ''' <summary>
    ''' Returns the texts of the last row's subitems in column order. Index 0 is the row's own text,
    ''' so UtolsoSor()(6) is the seventh column. An empty log gives index -1, and the call throws.
    ''' </summary>
    Private Shared Function UtolsoSor() As String()
        Dim sor = Naplo().Items(Naplo().Items.Count - 1)
        Return sor.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(x) x.Text).ToArray()
    End Function

    ''' <summary>
    ''' The steps cover one practice task, one test task answered right and one answered wrong, with
    ''' a row count after each new task, and then the export and its two failure messages.
    ''' </summary>
    <Fact>
    Sub Soronkent_egy_feladat_valasszal_es_exporttal()
        Futtat(Sub()
                   Dim f = Urlapok.Form1
                   f.txt_diakneve.Text = "Kovacs"
                   ' Rows from earlier tests on the shared form stay in the log, so counts are
                   ' taken relative to kezdet. The number in column 0 continues from it: with 5
                   ' earlier rows, the first new row reads "6".
                   Dim kezdet = Naplo().Items.Count
                   f.HosszúságToolStripMenuItem.PerformClick()
                   Assert.Equal(kezdet + 1, Naplo().Items.Count)
                   Assert.Equal({Convert.ToString(kezdet + 1), f.txt_feladat.Text, "Gyakorlat", "-"}, UtolsoSor().Take(4))
                   Assert.Equal("Gyakorló: Hosszúság m.e.", UtolsoSor()(6))
                   f.btn_kovetkezo.PerformClick()
                   Assert.Equal(kezdet + 2, Naplo().Items.Count)

                   f.Kics110ToolStripMenuItem.PerformClick()
                   Assert.Equal(kezdet + 3, Naplo().Items.Count)
                   Assert.Equal({f.txt_feladat.Text, "meg dolgozik", "meg dolgozik"}, UtolsoSor().Skip(1).Take(3))
                   ' The task text is kept before answering, because the next task replaces it and
                   ' the HTML checks need the tasks that were answered right and wrong.
                   Dim jo = f.txt_feladat.Text
                   FoablakTest.Valaszol(f, f.txt_megoldás.Text)
                   Assert.Equal({f.txt_megoldás.Text, "Jó válasz"}, UtolsoSor().Skip(2).Take(2))
                   ' Rows are zero-based, so kezdet+2 is the third new row, the task answered
                   ' right; the wrong one, in kezdet+3, is coloured LightCoral below.
                   Assert.Equal(Color.LightGreen, Naplo().Items(kezdet + 2).SubItems(0).BackColor)

                   f.btn_kovetkezo.PerformClick()
                   Assert.Equal(kezdet + 4, Naplo().Items.Count)
                   Dim rossz = f.txt_feladat.Text
                   FoablakTest.Valaszol(f, "x")
                   Assert.Equal({"x", "Rossz válasz / " & f.txt_megoldás.Text}, UtolsoSor().Skip(2).Take(2))
                   Assert.Equal(Color.LightCoral, Naplo().Items(kezdet + 3).SubItems(0).BackColor)

                   f.AktivitásiLogToolStripMenuItem.PerformClick()
                   Dim naplo_ablak = Urlapok.aktivitasi_log
                   Assert.True(naplo_ablak.Visible)
                   ' Earlier exports that match the pattern are removed, so Single finds only the
                   ' file this export writes.
                   For Each regi In IO.Directory.GetFiles(".", "Export_Kovacs_*.html")
                       IO.File.Delete(regi)
                   Next
                   Dim uzenet = Uzenetek(Sub() naplo_ablak.Button2.PerformClick())
                   Assert.Single(uzenet)
                   Assert.StartsWith("Információs ablak: MATH:" & vbNewLine & "EXPORT el lett mentve", uzenet(0))
                   Dim html = IO.File.ReadAllText(IO.Directory.GetFiles(".", "Export_Kovacs_*.html").Single())
                   ' The export writes each cell as "<TD>…</TD >" with a space before the closing
                   ' bracket, so the expected strings keep that space.
                   Assert.Contains("<TD>" & jo & "</TD >", html)
                   Assert.Contains("<TD>" & rossz & "</TD ><TD>x</TD >", html)

                   ' A second export under the same student name is refused with one message
                   ' instead of writing another file.
                   Dim masodik = Uzenetek(Sub() naplo_ablak.Button2.PerformClick())
                   Assert.Single(masodik)
                   Assert.Contains("Ezen a néven már van egy export elmentve.", masodik(0))

                   ' A class such as 4/b in the name is no file name: the export says it failed.
                   f.txt_diakneve.Text = "4/b Kovacs"
                   Dim hiba = Uzenetek(Sub() naplo_ablak.Button2.PerformClick())
                   Assert.Single(hiba)
                   Assert.StartsWith("Információs ablak: HIBA:" & vbNewLine & "Nem sikerült az EXPORT mentése.", hiba(0))
                   naplo_ablak.Button1.PerformClick()
                   Assert.False(naplo_ablak.Visible)
               End Sub)
    End Sub

    <Fact>
    Sub Kepes_es_szoveges_feladat_sora()
        Futtat(Sub()
                   Dim f = Urlapok.Form1
                   f.SíkbeliToolStripMenuItem1.PerformClick()
                   Assert.Equal("Képes feladatok", UtolsoSor()(1))
                   FoablakTest.Valaszol(f, "x")
                   Assert.Equal(f.txt_megoldás.Text, UtolsoSor()(1))

                   f.HáromszögToolStripMenuItem.PerformClick()
                   Assert.Equal(f.txt_szovegesfeladat.Text, UtolsoSor()(1))
               End Sub)
    End Sub

    <Fact>
    Sub Gyakorlo_osztas_tizedes_szammal()
        Futtat(Sub()
                   Dim f = Urlapok.Form1
                   f.ToolStripMenuItem14.PerformClick()
                   Assert.Equal("Gyakorló: Osztás tizedes számmal", f.txt_feladatcim.Text)
                   Dim m = Regex.Match(f.txt_feladat.Text, "^(\d+) : ([\d.,]+) = $")
                   Assert.True(m.Success, f.txt_feladat.Text)
                   Dim oszto = Double.Parse(m.Groups(2).Value)
                   Assert.True(oszto > 1 And oszto < 10, f.txt_feladat.Text)
                   Assert.Equal(Convert.ToString(CInt(m.Groups(1).Value) / oszto), f.txt_megoldás.Text)
               End Sub)
    End Sub
End Class
