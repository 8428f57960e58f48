Imports System.Text.RegularExpressions

''' <summary>
''' The task kinds that have a panel, the word problems, the smaller-by-larger division and the
''' average, each through its own menu item.
''' </summary>
Public Class FeladatTipusTest

    ''' <summary>
    ''' Reads a menu item by its name through reflection, as a non-public instance property of Form1
    ''' taken from the default instance. A name that is not found makes GetProperty return Nothing,
    ''' and the GetValue call then throws.
    ''' </summary>
    Private Shared Function Menupont(nev As String) As ToolStripMenuItem
        Return CType(GetType(Math_2021.Form1).GetProperty(nev, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(Urlapok.Form1), ToolStripMenuItem)
    End Function

    ''' <summary>
    ''' Types the shown solution as the answer, so each caller checks that the solution field and
    ''' the scoring agree on the same task.
    ''' </summary>
    Private Shared Sub JoValasz(f As Math_2021.Form1)
        FoablakTest.Valaszol(f, f.txt_megoldás.Text)
        Assert.Equal("Jó válasz", f.txt_eredmeny.Text)
    End Sub

    ''' <summary>
    ''' Only the 7 table is chosen, and five tasks must each start with "7 . " and pass the
    ''' multiplication check. Next is pressed only between tasks, so the fifth stays shown for the
    ''' scored answer at the end.
    ''' </summary>
    <Fact>
    Sub Sajat_szorzotabla_a_kivalasztott_tablabol()
        Futtat(Sub()
                   Dim f = Urlapok.Form1
                   f.SajátFelételekkelToolStripMenuItem1.PerformClick()
                   Assert.True(f.Panel_szorzotabla.Visible)
                   f.chk_7.Checked = True
                   f.Button4.PerformClick()
                   Assert.False(f.Panel_szorzotabla.Visible)
                   For i = 1 To 5
                       FoablakTest.SzorzasEllenoriz(f)
                       Assert.StartsWith("7 . ", f.txt_feladat.Text)
                       If i < 5 Then f.btn_kovetkezo.PerformClick()
                   Next
                   JoValasz(f)
               End Sub)
    End Sub

    ''' <summary>
    ''' With every table unchecked, Button4 shows exactly one error box and creates no task: the
    ''' panel stays open, the task keeps its prompt and the counter stays at 0. The panel is hidden
    ''' by hand at the end, so the shared form does not carry it into the next test.
    ''' </summary>
    <Fact>
    Sub Sajat_szorzotabla_tabla_nelkul_uzen_es_nem_all_le()
        Futtat(Sub()
                   Dim f = Urlapok.Form1
                   f.SajátFelételekkelToolStripMenuItem.PerformClick()
                   For Each c In {f.chk_2, f.chk_3, f.chk_4, f.chk_5, f.chk_6, f.chk_7, f.chk_8, f.chk_9}
                       c.Checked = False
                   Next
                   Dim uzenet = Uzenetek(Sub() f.Button4.PerformClick())
                   Assert.Equal({"Információs ablak: HIBA:" & vbNewLine & "Nem választottál szorzótáblát."}, uzenet)
                   Assert.True(f.Panel_szorzotabla.Visible)
                   Assert.Equal("Feladat kérése", f.txt_feladat.Text)
                   Assert.Equal("Feladatok száma: 0", f.txt_feladatszam.Text)
                   f.Panel_szorzotabla.Visible = False
               End Sub)
    End Sub

    ''' <summary>
    ''' Fills Panel_sajat and presses its OK button.
    ''' </summary>
    Private Shared Function SajatBeallit(f As Math_2021.Form1, min As String, max As String, darab As CheckBox, elojel As CheckBox, tizedes As Boolean) As List(Of String)
        ' The count and sign boxes are all cleared first, because the form is shared between tests
        ' and earlier choices would otherwise remain. Passing Nothing for darab or elojel leaves
        ' that group with no choice, which the validation test relies on.
        f.txt_sajat_min.Text = min
        f.txt_sajat_max.Text = max
        For Each c In {f.chk_2_szam, f.chk_3_szam, f.chk_4_szam, f.chk_5_szam, f.chk_pozitiv, f.chk_negativ, f.chk_kevert_pn}
            c.Checked = False
        Next
        If darab IsNot Nothing Then darab.Checked = True
        If elojel IsNot Nothing Then elojel.Checked = True
        f.chk_tizedes.Checked = tizedes
        ' The message texts that OK opened are returned, in order; the list is empty when the
        ' settings are accepted.
        Return Uzenetek(Sub() f.Button2.PerformClick())
    End Function

    ''' <summary>
    ''' Splits the shown task at the sign and checks the numbers and the solution.
    ''' </summary>
    Private Shared Function SajatSzamok(f As Math_2021.Form1, jel As String) As Double()
        ' The trailing " = " is cut off, the rest is split on the spaced sign, and brackets are
        ' stripped so that "(-12)" parses as -12. The numbers are folded from left to right:
        ' "(-12) - (-15) - (-10) = " gives -12 + 15 + 10 = 13, and that must equal the solution
        ' text as Convert.ToString writes it.
        Assert.EndsWith(" = ", f.txt_feladat.Text)
        Dim szamok = f.txt_feladat.Text.Substring(0, f.txt_feladat.Text.Length - 3).Split({jel}, StringSplitOptions.None).Select(Function(x) Double.Parse(x.Trim("("c, ")"c))).ToArray()
        Dim ertek = szamok(0)
        For Each szam In szamok.Skip(1)
            If jel = " + " Then ertek = ertek + szam
            If jel = " - " Then ertek = ertek - szam
            If jel = " . " Then ertek = ertek * szam
        Next
        Assert.Equal(Convert.ToString(ertek), f.txt_megoldás.Text)
        Return szamok
    End Function

    <Fact>
    Sub Sajat_feltetelek_gyakorlo_kivonas_negativ_egesz()
        Futtat(Sub()
                   Dim f = Urlapok.Form1
                   f.SajátFeltételekAlapjánToolStripMenuItem1.PerformClick()
                   Assert.True(f.Panel_sajat.Visible)
                   ' Three whole numbers, negative only: with min 10 and max 20, each number must
                   ' lie between -20 and -10 and is shown in brackets.
                   Assert.Empty(SajatBeallit(f, "10", "20", f.chk_3_szam, f.chk_negativ, False))
                   Assert.False(f.Panel_sajat.Visible)
                   For i = 1 To 5
                       Dim szamok = SajatSzamok(f, " - ")
                       Assert.Equal(3, szamok.Length)
                       Assert.All(szamok, Sub(x) Assert.True(x <= -10 And x >= -20 And x = Math.Floor(x), Convert.ToString(x)))
                       Assert.Contains("(-", f.txt_feladat.Text)
                       f.btn_kovetkezo.PerformClick()
                   Next
               End Sub)
    End Sub

    <Fact>
    Sub Sajat_feltetelek_teszt_szorzas_kevert_tizedes()
        Futtat(Sub()
                   Dim f = Urlapok.Form1
                   f.SajátFeltételekAlapjánToolStripMenuItem3.PerformClick()
                   ' Five numbers with mixed signs and decimals: the absolute value of each lies
                   ' strictly between 1 and 9, and none is whole.
                   Assert.Empty(SajatBeallit(f, "1", "9", f.chk_5_szam, f.chk_kevert_pn, True))
                   Dim szamok = SajatSzamok(f, " . ")
                   Assert.Equal(5, szamok.Length)
                   Assert.All(szamok, Sub(x) Assert.True(Math.Abs(x) > 1 And Math.Abs(x) < 9 And x <> Math.Floor(x), Convert.ToString(x)))
                   JoValasz(f)
               End Sub)
    End Sub

    <Fact>
    Sub Sajat_feltetelek_hibas_mezok()
        Futtat(Sub()
                   Dim f = Urlapok.Form1
                   f.SajátFeltételekAlapjánToolStripMenuItem.PerformClick()
                   ' Each case pairs the messages from one OK press with the fragments they must
                   ' contain, in the same order. An empty min yields two messages; each other
                   ' faulty setting yields one.
                   Dim esetek As New List(Of Tuple(Of List(Of String), String()))
                   esetek.Add(Tuple.Create(SajatBeallit(f, "", "10", f.chk_2_szam, f.chk_pozitiv, False), {"min/max számot", "Csak számokat"}))
                   esetek.Add(Tuple.Create(SajatBeallit(f, "a", "10", f.chk_2_szam, f.chk_pozitiv, False), {"Csak számokat"}))
                   ' Equal min and max is rejected, the same as a max below the min.
                   esetek.Add(Tuple.Create(SajatBeallit(f, "10", "10", f.chk_2_szam, f.chk_pozitiv, False), {"Maximum nem lehet kisebb/egyenlő"}))
                   esetek.Add(Tuple.Create(SajatBeallit(f, "1", "10", Nothing, f.chk_pozitiv, False), {"2-5 szám"}))
                   esetek.Add(Tuple.Create(SajatBeallit(f, "1", "10", f.chk_2_szam, Nothing, False), {"poz/neg"}))
                   For Each eset In esetek
                       Assert.Equal(eset.Item2.Length, eset.Item1.Count)
                       For i = 0 To eset.Item2.Length - 1
                           Assert.Contains(eset.Item2(i), eset.Item1(i))
                       Next
                   Next
                   ' After all five rejected settings the panel is still open and no task was
                   ' generated.
                   Assert.True(f.Panel_sajat.Visible)
                   Assert.Equal("Feladat kérése", f.txt_feladat.Text)
                   f.Panel_sajat.Visible = False
               End Sub)
    End Sub

    ''' <summary>
    ''' Each word-problem item: its shape in the text, the lengths drawn, and the perimeter or area
    ''' from them as the solution; the test items also score it.
    ''' </summary>
    <Theory>
    <InlineData("NégyzetToolStripMenuItem", "négyzet", "4a")>
    <InlineData("RombuszToolStripMenuItem3", "rombusz", "4a")>
    <InlineData("TéglalapToolStripMenuItem1", "téglalap", "2(a+b)")>
    <InlineData("ParalelogrammaToolStripMenuItem2", "paralelogramma", "2(a+b)")>
    <InlineData("HáromszögToolStripMenuItem1", "háromszög", "a+b+c")>
    <InlineData("NégyzetToolStripMenuItem3", "négyzet", "a.a")>
    <InlineData("TéglalapToolStripMenuItem2", "téglalap", "a.b")>
    <InlineData("ParalelogrammaToolStripMenuItem1", "paralelogramma", "a.m")>
    Sub Szoveges_feladat(menu_nev As String, alakzat As String, keplet As String)
        Futtat(Sub()
                   Dim f = Urlapok.Form1
                   Menupont(menu_nev).PerformClick()
                   ' The word problem is spread over seven labels. The non-empty ones, joined by
                   ' single spaces, must give the full problem text.
                   Dim sorok = {f.txt_szov_feladat1, f.txt_szov_feladat2, f.txt_szov_feladat3, f.txt_szov_feladat4, f.txt_szov_feladat5, f.txt_szov_feladat6, f.txt_szov_feladat7}
                   Assert.All(sorok, Sub(l) Assert.True(l.Visible))
                   Assert.False(f.txt_feladat.Visible)
                   Dim szoveg = String.Join(" ", sorok.Select(Function(l) l.Text).Where(Function(t) t <> ""))
                   Assert.Equal(szoveg, f.txt_szovegesfeladat.Text)
                   Assert.Contains("Egy " & alakzat & " alakú", szoveg)
                   ' Of these items, only the parallelogram area mentions a height; for every
                   ' other item the word must be absent.
                   Assert.Equal(keplet = "a.m", szoveg.Contains("magassága"))
                   ' The whole numbers in the text, in order, are the lengths. For a rectangle
                   ' with 7 and 4, "2(a+b)" gives 2*(7+4) = 22 and "a.b" gives 28.
                   Dim h = Regex.Matches(szoveg, "\d+").Cast(Of Match)().Select(Function(m) CInt(m.Value)).ToArray()
                   Dim megoldas As Integer
                   If keplet = "4a" Then megoldas = 4 * h(0)
                   If keplet = "2(a+b)" Then megoldas = 2 * (h(0) + h(1))
                   If keplet = "a+b+c" Then
                       ' The third side must keep the triangle inequality. With sides 5 and 7, it
                       ' can only be 3 to 11, and the solution is the sum of all three.
                       Assert.True(h(2) < h(0) + h(1) And h(2) > Math.Abs(h(0) - h(1)))
                       megoldas = h(0) + h(1) + h(2)
                   End If
                   If keplet = "a.a" Then megoldas = h(0) * h(0)
                   If keplet = "a.b" Or keplet = "a.m" Then megoldas = h(0) * h(1)
                   Assert.Equal(Convert.ToString(megoldas), f.txt_megoldás.Text)
                   ' Only items that show the test panel are answered here; practice items are
                   ' checked for their solution only.
                   If f.Panel_teszt.Visible Then JoValasz(f)
               End Sub)
    End Sub

    <Fact>
    Sub Kisebb_szam_osztasa_nagyobbal()
        Futtat(Sub()
                   Dim f = Urlapok.Form1
                   f.KisebbSzámOsztásaegésztizedesToolStripMenuItem.PerformClick()
                   ' Each of fifteen draws is scored. Next is pressed before every task but the
                   ' first, because the menu item already shows one.
                   For i = 1 To 15
                       If i > 1 Then f.btn_kovetkezo.PerformClick()
                       Dim m = Regex.Match(f.txt_feladat.Text, "^(\d+) : (\d+) = $")
                       Assert.True(m.Success, f.txt_feladat.Text)
                       Dim osztando = CInt(m.Groups(1).Value), oszto = CInt(m.Groups(2).Value)
                       ' A smaller number by a larger one, with a quotient of at most two decimals.
                       Assert.True(osztando < oszto And osztando * 100 Mod oszto = 0, f.txt_feladat.Text)
                       ' For example, 3 : 4 must show 0.75, in the number format Convert.ToString
                       ' gives.
                       Assert.Equal(Convert.ToString(osztando / oszto), f.txt_megoldás.Text)
                       JoValasz(f)
                   Next
               End Sub)
    End Sub

    <Fact>
    Sub Atlagszamitas()
        Futtat(Sub()
                   Dim f = Urlapok.Form1
                   f.ÁtlagszámításToolStripMenuItem1.PerformClick()
                   ' At least two whole numbers, separated by "; ", come before " átlaga = ". The
                   ' solution is their mean: 4; 5; 9 gives 6, and 4; 5 gives 4.5 in the current
                   ' number format.
                   Dim m = Regex.Match(f.txt_feladat.Text, "^(\d+(; \d+)+) átlaga = $")
                   Assert.True(m.Success, f.txt_feladat.Text)
                   Dim szamok = m.Groups(1).Value.Split({"; "}, StringSplitOptions.None).Select(Function(x) CInt(x)).ToArray()
                   Assert.Equal(Convert.ToString(szamok.Average()), f.txt_megoldás.Text)
                   JoValasz(f)
               End Sub)
    End Sub
End Class
