''' <summary>
''' Order of operations: the solution of every task is the value of the expression shown, with
''' "." for multiplication and both kinds of brackets.
''' </summary>
Public Class MuveletekSorrendjeTest

    ''' <summary>
    ''' The expression being read, with spaces and the trailing "=" removed; the three parser
    ''' functions share it with the read position below.
    ''' </summary>
    Private kifejezes As String
    Private hely As Integer

    ''' <summary>
    ''' Adds and subtracts left to right over products, so "2+3.4" gives 2 + 12 = 14.
    ''' </summary>
    Private Function Osszeg() As Integer
        Dim ertek = Szorzat()
        While hely < kifejezes.Length AndAlso (kifejezes(hely) = "+"c Or kifejezes(hely) = "-"c)
            hely += 1
            ' The sign has already been stepped past, so it is read one place back.
            ertek = If(kifejezes(hely - 1) = "+"c, ertek + Szorzat(), ertek - Szorzat())
        End While
        Return ertek
    End Function

    ''' <summary>
    ''' Multiplication binds tighter than + and -, since each factor is read before any sign is
    ''' looked at.
    ''' </summary>
    Private Function Szorzat() As Integer
        Dim ertek = Tenyezo()
        While hely < kifejezes.Length AndAlso kifejezes(hely) = "."c
            hely += 1
            ertek = ertek * Tenyezo()
        End While
        Return ertek
    End Function

    ''' <summary>
    ''' Reads a unary minus, a bracketed sum or a run of digits.
    ''' </summary>
    Private Function Tenyezo() As Integer
        Dim jel = kifejezes(hely)
        If jel = "-"c Then
            hely += 1
            Return -Tenyezo()
        End If
        If jel = "("c Or jel = "["c Then
            hely += 1
            Dim ertek = Osszeg()
            ' The closing bracket must be of the same kind as the opening one.
            Assert.Equal(If(jel = "("c, ")"c, "]"c), kifejezes(hely))
            hely += 1
            Return ertek
        End If
        Dim kezdet = hely
        While hely < kifejezes.Length AndAlso Char.IsDigit(kifejezes(hely))
            hely += 1
        End While
        ' A place with no digit gives an empty substring, which CInt rejects.
        Return CInt(kifejezes.Substring(kezdet, hely - kezdet))
    End Function

    <Fact>
    Sub Megoldas_a_kifejezes_erteke()
        Futtat(Sub()
                   Dim f = Urlapok.Form1
                   For Each menupont In {f.AlapToolStripMenuItem, f.KözépfokToolStripMenuItem, f.NehézToolStripMenuItem}
                       menupont.PerformClick()
                       For i = 1 To 60
                           ' For example, "12 + 3 . 4 =" becomes "12+3.4".
                           kifejezes = f.txt_feladat.Text.Replace(" ", "").TrimEnd("="c)
                           hely = 0
                           ' The task text is put on both sides so that a mismatch shows which
                           ' expression failed.
                           Assert.Equal(f.txt_feladat.Text & " " & Convert.ToString(Osszeg()), f.txt_feladat.Text & " " & f.txt_megoldás.Text)
                           ' The parse must use up the whole expression.
                           Assert.Equal(kifejezes.Length, hely)
                           f.btn_kovetkezo.PerformClick()
                       Next
                   Next
               End Sub)
    End Sub
End Class
