Imports System.Drawing
Imports System.Reflection
Imports System.Text.RegularExpressions

''' <summary>
''' The main window's jobs: start, practice, test, the pupil's name, the timer, the info and
''' version windows.
''' </summary>
Public Class FoablakTest

    ''' <summary>
    ''' Checks that the shown task is "a . b = " and its hidden solution is a * b.
    ''' </summary>
    Friend Shared Sub SzorzasEllenoriz(f As Math_2021.Form1)
        Dim m = Regex.Match(f.txt_feladat.Text, "^(\d+) \. (\d+) = $")
        Assert.True(m.Success, f.txt_feladat.Text)
        Assert.Equal(Convert.ToString(CInt(m.Groups(1).Value) * CInt(m.Groups(2).Value)), f.txt_megoldás.Text)
    End Sub

    Friend Shared Sub Valaszol(f As Math_2021.Form1, valasz As String)
        f.válasz_texttbox.Text = valasz
        f.btn_ok.PerformClick()
    End Sub

    <Fact>
    Sub Indulas_a_foablak_ket_menuvel()
        Futtat(Sub()
                   Dim alkalmazas = Math_2021.My.MyProject.Application
                   alkalmazas.GetType().GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(alkalmazas, Nothing)
                   Dim fo = CType(alkalmazas.GetType().GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public).GetValue(alkalmazas), Form)
                   Assert.Same(Urlapok.Form1, fo)
                   Assert.Equal({"Feladatok gyakorlása", "Teszt"}, Urlapok.Form1.MenuStrip1.Items.Cast(Of ToolStripItem)().Select(Function(x) x.Text).ToArray())
               End Sub)
    End Sub

    <Fact>
    Sub Gyakorlas_feladat_kovetkezo_megoldas()
        Futtat(Sub()
                   Dim f = Urlapok.Form1
                   f.gyszorzotabla_kicsi.PerformClick()
                   Assert.Equal("Gyakorló: Szorzótábla 1-10", f.txt_feladatcim.Text)
                   SzorzasEllenoriz(f)
                   ' In practice mode the solution box stays hidden until the solution button is
                   ' pressed, and each press of the next button raises the task count by one, so a
                   ' single press makes it 2.
                   Assert.False(f.txt_megoldás.Visible)
                   f.btn_kovetkezo.PerformClick()
                   SzorzasEllenoriz(f)
                   Assert.Equal("Feladatok száma: 2", f.txt_feladatszam.Text)
                   f.btn_megoldas.PerformClick()
                   Assert.True(f.txt_megoldás.Visible)
               End Sub)
    End Sub

    <Fact>
    Sub Teszt_jo_es_rossz_valasz_szazalekkal()
        Futtat(Sub()
                   Dim f = Urlapok.Form1
                   f.Kics110ToolStripMenuItem.PerformClick()
                   Assert.True(f.Panel_teszt.Visible)
                   SzorzasEllenoriz(f)
                   Valaszol(f, f.txt_megoldás.Text)
                   Assert.Equal("Jó válasz", f.txt_eredmeny.Text)
                   Assert.Equal("Jó megoldások száma: 1", f.txt_jomegoldas.Text)
                   Assert.Equal("Százalékos eredmény:  100 %", f.txt_szazalek.Text)
                   ' The percentage colour is checked with alpha 100, so a LimeGreen of another
                   ' alpha would fail the comparison.
                   Assert.Equal(Color.FromArgb(100, Color.LimeGreen), f.txt_szazalek.ForeColor)
                   Assert.False(f.btn_ok.Visible)

                   ' "x" is never a right answer, so the second task leaves 1 good answer out of 2
                   ' (50 %) in DarkOrange, and the wrong-answer text ends with the correct
                   ' solution.
                   f.btn_kovetkezo.PerformClick()
                   Valaszol(f, "x")
                   Assert.Equal("Rossz válasz / " & f.txt_megoldás.Text, f.txt_eredmeny.Text)
                   Assert.Equal("Jó megoldások száma: 1", f.txt_jomegoldas.Text)
                   Assert.Equal("Százalékos eredmény:  50 %", f.txt_szazalek.Text)
                   Assert.Equal(Color.FromArgb(100, Color.DarkOrange), f.txt_szazalek.ForeColor)
               End Sub)
    End Sub

    <Fact>
    Sub Teszt_ures_valasz_csak_figyelmeztet()
        Futtat(Sub()
                   Dim f = Urlapok.Form1
                   f.Kics110ToolStripMenuItem.PerformClick()
                   f.válasz_texttbox.Text = ""
                   ' Pressing OK on an empty answer gives exactly one warning message, and the
                   ' test state stays as it was: OK still visible, the result label still
                   ' "Eredmény" and the percentage still 0 %.
                   Dim uzenet = Uzenetek(Sub() f.btn_ok.PerformClick())
                   Assert.Equal({"MATH - figyelmeztető: Nem válaszoltál a feladatra"}, uzenet)
                   Assert.True(f.btn_ok.Visible)
                   Assert.Equal("Eredmény", f.txt_eredmeny.Text)
                   Assert.Equal("Százalékos eredmény:  0 %", f.txt_szazalek.Text)
               End Sub)
    End Sub

    <Fact>
    Sub Teszt_szazalek_savjai()
        Futtat(Sub()
                   Dim f = Urlapok.Form1
                   f.Kics110ToolStripMenuItem.PerformClick()
                   ' The answers are traced after tasks 1, 3 and 8: R gives 0/1 = 0 % in Red, R J
                   ' R gives 1/3 ≈ 33 % in OrangeRed, and all eight with six J give 6/8 = 75 % in
                   ' OliveDrab, which the final text check repeats.
                   Dim varhato As New Dictionary(Of Integer, Color) From {{1, Color.Red}, {3, Color.OrangeRed}, {8, Color.OliveDrab}}
                   Dim sor = "RJRJJJJJ"
                   For i = 1 To sor.Length
                       If i > 1 Then f.btn_kovetkezo.PerformClick()
                       ' A J answers with the hidden solution and an R with "x", so the pattern
                       ' alone fixes the score.
                       Valaszol(f, If(sor(i - 1) = "J"c, f.txt_megoldás.Text, "x"))
                       If varhato.ContainsKey(i) Then Assert.Equal(Color.FromArgb(100, varhato(i)), f.txt_szazalek.ForeColor)
                   Next
                   Assert.Equal("Százalékos eredmény:  75 %", f.txt_szazalek.Text)
               End Sub)
    End Sub

    <Fact>
    Sub Teszt_osztasnal_a_hanyados_eleje_is_jo()
        Futtat(Sub()
                   Dim f = Urlapok.Form1
                   f.ToolStripMenuItem45.PerformClick()
                   Dim m = Regex.Match(f.txt_feladat.Text, "^(\d+) : (\d+) = $")
                   Assert.True(m.Success, f.txt_feladat.Text)
                   ' The quotient is computed as a Double, so for 7 : 2 the expected text is the
                   ' culture's form of 3.5.
                   Assert.Equal(Convert.ToString(CInt(m.Groups(1).Value) / CInt(m.Groups(2).Value)), f.txt_megoldás.Text)
                   ' Only the first four characters are typed, so a long quotient such as
                   ' "3,333333" is answered as "3,33" and must still count as good; Math.Min keeps
                   ' a short solution like "7" whole.
                   Valaszol(f, f.txt_megoldás.Text.Substring(0, Math.Min(4, f.txt_megoldás.Text.Length)))
                   Assert.Equal("Jó válasz", f.txt_eredmeny.Text)
                   ' One digit of a quotient of two or more whole digits is a wrong answer.
                   Do
                       ' Tasks are skipped until the part of the solution before "." or "," has
                       ' two or more digits: "21" stops the loop, while "2,5" gives "2" and does
                       ' not.
                       f.btn_kovetkezo.PerformClick()
                   Loop While f.txt_megoldás.Text.Split("."c, ","c)(0).Length < 2
                   ' For "21" this types just "2", the first digit.
                   Valaszol(f, f.txt_megoldás.Text.Substring(0, 1))
                   Assert.StartsWith("Rossz válasz", f.txt_eredmeny.Text)
               End Sub)
    End Sub

    <Fact>
    Sub Teszt_kepes_feladat_valasza_nagy_kezdobetus_lesz()
        Futtat(Sub()
                   Dim f = Urlapok.Form1
                   f.SíkbeliToolStripMenuItem1.PerformClick()
                   Assert.True(f.pic_feladat.Visible)
                   Dim megoldas = f.txt_megoldás.Text
                   Valaszol(f, megoldas.ToLower())
                   ' After OK the answer box holds the solution's own spelling again, not the
                   ' lower-case text that was typed.
                   Assert.Equal(megoldas, f.válasz_texttbox.Text)
                   Assert.Equal("Jó válasz", f.txt_eredmeny.Text)
                   ' A text test after it shows the task text, not the picture.
                   f.HosszúságToolStripMenuItem1.PerformClick()
                   Assert.True(f.txt_feladat.Visible)
                   Assert.False(f.pic_feladat.Visible)
               End Sub)
    End Sub

    <Fact>
    Sub Diak_neve()
        Futtat(Sub()
                   Dim f = Urlapok.Form1
                   f.DiákNeveToolStripMenuItem.PerformClick()
                   Assert.True(f.Panel_diaknev.Visible)
                   f.txtbox_diakneve.Text = "Kiss Anna"
                   ' Button3 submits the typed name: the panel closes and the name label takes the
                   ' text.
                   f.Button3.PerformClick()
                   Assert.False(f.Panel_diaknev.Visible)
                   Assert.Equal("Kiss Anna", f.txt_diakneve.Text)
               End Sub)
    End Sub

    <Fact>
    Sub Diak_neve_kepre_kattintva_uresen_nem_megy()
        Futtat(Sub()
                   Dim f = Urlapok.Form1
                   ' A click on PictureBox3 opens the same name panel as the menu item.
                   Kattint(f.PictureBox3)
                   Assert.True(f.Panel_diaknev.Visible)
                   Dim nev = f.txt_diakneve.Text
                   f.txtbox_diakneve.Text = ""
                   Dim uzenet = Uzenetek(Sub() f.Button3.PerformClick())
                   Assert.Equal({"Információs ablak: HIBA:" & vbNewLine & "Nem adtad meg a neved."}, uzenet)
                   Assert.True(f.Panel_diaknev.Visible)
                   ' The empty name is rejected with one error message, the panel stays open and
                   ' the shown name keeps its earlier value.
                   Assert.Equal(nev, f.txt_diakneve.Text)
                   ' The panel is closed by hand, because the rejected name left it open.
                   f.Panel_diaknev.Visible = False
               End Sub)
    End Sub

    ''' <summary>
    ''' The designer hides btn_start and starts Timer1 itself, so the button is pressed through its
    ''' Click event.
    ''' </summary>
    <Fact>
    Sub Ora_elindul()
        Futtat(Sub()
                   Dim f = Urlapok.Form1
                   Kattint(f.btn_start)
                   ' Right after the start click the time label reads "10".
                   Assert.Equal("10", f.txt_ido.Text)
                   Var(1300)
                   Dim elso = Regex.Match(f.txt_ido.Text, "^(\d+) : (\d+) : (\d+)$")
                   Assert.True(elso.Success, f.txt_ido.Text)
                   Var(1300)
                   Dim masodik = Regex.Match(f.txt_ido.Text, "^(\d+) : (\d+) : (\d+)$")
                   ' Turns "h : m : s" into seconds, e.g. "0 : 1 : 5" gives 65, so two readings
                   ' can be compared as numbers.
                   Dim mp = Function(m As Match) CInt(m.Groups(1).Value) * 3600 + CInt(m.Groups(2).Value) * 60 + CInt(m.Groups(3).Value)
                   Assert.True(mp(masodik) > mp(elso), f.txt_ido.Text)
               End Sub)
    End Sub

    <Fact>
    Sub Program_info()
        Futtat(Sub()
                   Dim uzenet = Uzenetek(Sub() Urlapok.Form1.InfoToolStripMenuItem.PerformClick())
                   Assert.Single(uzenet)
                   ' The info menu shows exactly one message, whose title and first text are
                   ' checked.
                   Assert.StartsWith("Információs ablak: Matematikai gyakorló és tesztkészítő program", uzenet(0))
               End Sub)
    End Sub

    <Fact>
    Sub Verzio_ablak_OK_bezarja()
        Futtat(Sub()
                   Urlapok.Form1.VersionInfoToolStripMenuItem.PerformClick()
                   Dim v = Urlapok.Form2
                   Assert.True(v.Visible)
                   ' The version window must be open and mention MATH.
                   Assert.Contains("MATH", v.TextBox1.Text)
                   v.Button1.PerformClick()
                   ' The window's own OK button disposes it, not just hides it.
                   Assert.True(v.IsDisposed)
               End Sub)
    End Sub
End Class
