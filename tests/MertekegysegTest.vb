Imports System.Text.RegularExpressions

''' <summary>
''' The unit conversion kinds: every task's solution is the conversion of the number shown.
''' </summary>
Public Class MertekegysegTest

    ''' <summary>
    ''' Each unit maps to its quantity and its factor to that quantity's base unit (m, m^2, m^3, g):
    ''' l and dm^3 are both 0.001 m^3, and a is 100 m^2.
    ''' </summary>
    Private Shared ReadOnly valtoszam As New Dictionary(Of String, Tuple(Of String, Double)) From {
        {"km", Tuple.Create("hossz", 1000.0)}, {"m", Tuple.Create("hossz", 1.0)}, {"dm", Tuple.Create("hossz", 0.1)}, {"cm", Tuple.Create("hossz", 0.01)}, {"mm", Tuple.Create("hossz", 0.001)},
        {"km^2", Tuple.Create("terulet", 1000000.0)}, {"ha", Tuple.Create("terulet", 10000.0)}, {"a", Tuple.Create("terulet", 100.0)}, {"m^2", Tuple.Create("terulet", 1.0)}, {"dm^2", Tuple.Create("terulet", 0.01)}, {"cm^2", Tuple.Create("terulet", 0.0001)}, {"mm^2", Tuple.Create("terulet", 0.000001)},
        {"km^3", Tuple.Create("terfogat", 1000000000.0)}, {"m^3", Tuple.Create("terfogat", 1.0)}, {"hl", Tuple.Create("terfogat", 0.1)}, {"dm^3", Tuple.Create("terfogat", 0.001)}, {"l", Tuple.Create("terfogat", 0.001)}, {"dl", Tuple.Create("terfogat", 0.0001)}, {"cl", Tuple.Create("terfogat", 0.00001)}, {"cm^3", Tuple.Create("terfogat", 0.000001)}, {"ml", Tuple.Create("terfogat", 0.000001)}, {"mm^3", Tuple.Create("terfogat", 0.000000001)},
        {"t", Tuple.Create("tomeg", 1000000.0)}, {"q", Tuple.Create("tomeg", 100000.0)}, {"kg", Tuple.Create("tomeg", 1000.0)}, {"dag", Tuple.Create("tomeg", 10.0)}, {"g", Tuple.Create("tomeg", 1.0)}, {"dg", Tuple.Create("tomeg", 0.1)}, {"cg", Tuple.Create("tomeg", 0.01)}, {"mg", Tuple.Create("tomeg", 0.001)}}

    <Fact>
    Sub Atvaltasok_eredmenye()
        Futtat(Sub()
                   Dim f = Urlapok.Form1
                   Dim hibak As New List(Of String)
                   For Each menupont In {f.HosszúságToolStripMenuItem, f.TerületToolStripMenuItem, f.FelszínToolStripMenuItem, f.TérfogatToolStripMenuItem, f.TérfogatFolyékonyToolStripMenuItem, f.TérfogatVegyesToolStripMenuItem, f.TömegToolStripMenuItem}
                       menupont.PerformClick()
                       ' 150 tasks are checked for each kind before the next menu item is chosen.
                       For i = 1 To 150
                           ' The number may be whole, have a "." or "," fraction and an E
                           ' exponent; the two units are any text without spaces around the arrow.
                           Dim m = Regex.Match(f.txt_feladat.Text, "^(\d+(?:[.,]\d+)?(?:E[+-]\d+)?) *(\S+) *--> *(\S+) *$")
                           Assert.True(m.Success, f.txt_feladat.Text)
                           Dim innen = valtoszam(m.Groups(2).Value), ide = valtoszam(m.Groups(3).Value)
                           ' The value is scaled through the base unit: "3 km --> m" gives 3 *
                           ' 1000 / 1 = 3000.
                           Dim varhato = Double.Parse(m.Groups(1).Value) * innen.Item2 / ide.Item2
                           ' A conversion across two quantities is wrong whatever its number;
                           ' otherwise a relative gap of up to 1e-9 of the expected value is
                           ' allowed.
                           If innen.Item1 <> ide.Item1 Or Math.Abs(Double.Parse(f.txt_megoldás.Text) - varhato) > varhato * 0.000000001 Then
                               ' Wrong tasks are collected rather than asserted at once, so one
                               ' run lists all of them.
                               hibak.Add(f.txt_feladat.Text & " = " & f.txt_megoldás.Text)
                           End If
                           f.btn_kovetkezo.PerformClick()
                       Next
                   Next
                   ' A wrong task that comes up more than once is reported only once.
                   Assert.Empty(hibak.Distinct())
               End Sub)
    End Sub
End Class
