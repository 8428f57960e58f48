Imports System.Media
Imports System.IO.File
Imports System.IO.Directory

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds one exercise for the mode in feladat_tipusa. Each block is a separate If on a
    ''' distinct literal, so at most one block runs; the literal must match exactly, including the
    ''' space in "mertekegyseg hosszusag" and trailing signs such as "osszeadasnegativ+". A block
    ''' writes the prompt to txt_feladat or a picture to pic_feladat, and the expected answer to
    ''' txt_megoldás, which it hides. kombinacio, sorszam, elso_szam, masodik_szam, maradek and
    ''' eredmeny are shared fields, overwritten on every call.
    ''' </summary>
    Sub feladatok()

        ' Picture modes hide the answer and set txt_irasjel to "1". The image comes from the
        ' embedded resources, while txt_mi_vana_kepen only holds a relative path as text, so an
        ' edited case must keep both naming the same picture.
        If feladat_tipusa = "vegyes_alakzat" Then
            ' The answer label is hidden before the draw below writes the new expected name into
            ' it. Nothing later in this method shows it again, so the name the learner must give
            ' is never on screen together with the picture.
            txt_megoldás.Visible = False
            ' Only the picture blocks, the formula blocks and szerkesztes write txt_irasjel. The
            ' unit, arithmetic, word-problem and average blocks leave it as it was. After
            ' szoveg_alap_gyakorlo or szoveg_alap_teszt that value is "0", but after an earlier
            ' picture or formula exercise it can still be "1".
            txt_irasjel.Text = "1"
            ' random.Next(1, 14) never returns its upper bound, so kombinacio is 1 to 13, one
            ' value per case below. In every block the upper bound must stay one above the last
            ' case number; otherwise a case is never drawn, or a draw matches no case and the
            ' previous prompt and answer stay in place.
            kombinacio = random.Next(1, 14)
            ' The cases are separate Ifs rather than ElseIf. Each compares kombinacio with a
            ' different constant and no case changes kombinacio, so exactly one case runs for any
            ' draw from 1 to 13.
            If kombinacio = 1 Then
                ' Each case writes three outputs as a set: the picture, the expected name and the
                ' path text. A new case has to set all three; an output it skips keeps the value
                ' from the previous exercise and no longer matches the other two.
                pic_feladat.Image = My.Resources.negyzet
                ' The expected name keeps the capital letter and accents of this literal, e.g.
                ' "Négyzet". The other blocks in this method write the same shape names with the
                ' same spelling, so a change to one spelling has to be repeated wherever that name
                ' is an answer.
                txt_megoldás.Text = "Négyzet"
                ' The path is relative and uses a backslash, so if it is ever opened as a file it
                ' resolves against the process's current directory. The picture on screen does not
                ' depend on that file, since it was loaded from the resources just above.
                txt_mi_vana_kepen.Text = "data\negyzet.png"
            End If
            If kombinacio = 2 Then
                pic_feladat.Image = My.Resources.teglalap
                txt_megoldás.Text = "Téglalap"
                txt_mi_vana_kepen.Text = "data\teglalap.png"
            End If
            If kombinacio = 3 Then
                pic_feladat.Image = My.Resources.haromszog
                txt_megoldás.Text = "Háromszög"
                txt_mi_vana_kepen.Text = "data\haromszog.png"
            End If
            If kombinacio = 4 Then
                pic_feladat.Image = My.Resources.rombusz
                txt_megoldás.Text = "Rombusz"
                txt_mi_vana_kepen.Text = "data\rombusz.png"
            End If
            If kombinacio = 5 Then
                pic_feladat.Image = My.Resources.paralelogramma
                txt_megoldás.Text = "Paralelogramma"
                txt_mi_vana_kepen.Text = "data\paralelogramma.png"
            End If
            If kombinacio = 6 Then
                pic_feladat.Image = My.Resources.trapez
                txt_megoldás.Text = "Trapéz"
                txt_mi_vana_kepen.Text = "data\trapez.png"
            End If
            If kombinacio = 7 Then
                pic_feladat.Image = My.Resources.kor
                txt_megoldás.Text = "Kör"
                ' From this case on, the path text ends in .jpg, while cases 1 to 6 of this block
                ' end in .png. The extension is part of the stored text, so a copied case has to
                ' keep the extension that belongs to its own picture.
                txt_mi_vana_kepen.Text = "data\kor.jpg"
            End If
            If kombinacio = 8 Then
                pic_feladat.Image = My.Resources.teglatest
                txt_megoldás.Text = "Téglatest"
                txt_mi_vana_kepen.Text = "data\teglatest.jpg"
            End If
            If kombinacio = 9 Then
                pic_feladat.Image = My.Resources.kocka
                txt_megoldás.Text = "Kocka"
                txt_mi_vana_kepen.Text = "data\kocka.jpg"
            End If
            If kombinacio = 10 Then
                pic_feladat.Image = My.Resources.henger
                txt_megoldás.Text = "Henger"
                txt_mi_vana_kepen.Text = "data\henger.jpg"
            End If
            If kombinacio = 11 Then
                pic_feladat.Image = My.Resources.kup
                txt_megoldás.Text = "Kúp"
                txt_mi_vana_kepen.Text = "data\kup.jpg"
            End If
            If kombinacio = 12 Then
                pic_feladat.Image = My.Resources.gula
                txt_megoldás.Text = "Gúla"
                txt_mi_vana_kepen.Text = "data\gula.jpg"
            End If
            If kombinacio = 13 Then
                pic_feladat.Image = My.Resources.gomb
                txt_megoldás.Text = "Gömb"
                txt_mi_vana_kepen.Text = "data\gomb.jpg"
            End If
        End If
        ' Solid shapes only; kombinacio is 1 to 6, with the same answers as cases 8 to 13 of the
        ' mixed mode.
        If feladat_tipusa = "ter_alakzat" Then
            ' This block sets txt_irasjel before hiding the answer, the reverse of the mixed
            ' block. Neither line reads what the other writes, so the order has no effect on the
            ' result.
            txt_irasjel.Text = "1"
            txt_megoldás.Visible = False
            ' With an upper bound of 7 the draw is 1 to 6. For example, a draw of 4 shows
            ' My.Resources.kup and stores "Kúp" as the expected answer.
            kombinacio = random.Next(1, 7)
            If kombinacio = 1 Then
                ' feladatok only assigns pic_feladat.Image and never sets pic_feladat.Visible, so
                ' whether the picture is seen depends on the state the caller left.
                ' szoveg_alap_gyakorlo hides it, and log_teszt relabels the new row as "Képes
                ' feladatok" only while the picture is visible.
                pic_feladat.Image = My.Resources.teglatest
                txt_megoldás.Text = "Téglatest"
                txt_mi_vana_kepen.Text = "data\teglatest.jpg"
            End If
            If kombinacio = 2 Then
                pic_feladat.Image = My.Resources.kocka
                txt_megoldás.Text = "Kocka"
                txt_mi_vana_kepen.Text = "data\kocka.jpg"
            End If
            If kombinacio = 3 Then
                pic_feladat.Image = My.Resources.henger
                txt_megoldás.Text = "Henger"
                txt_mi_vana_kepen.Text = "data\henger.jpg"
            End If
            If kombinacio = 4 Then
                pic_feladat.Image = My.Resources.kup
                txt_megoldás.Text = "Kúp"
                txt_mi_vana_kepen.Text = "data\kup.jpg"
            End If
            If kombinacio = 5 Then
                pic_feladat.Image = My.Resources.gula
                txt_megoldás.Text = "Gúla"
                txt_mi_vana_kepen.Text = "data\gula.jpg"
            End If
            If kombinacio = 6 Then
                pic_feladat.Image = My.Resources.gomb
                txt_megoldás.Text = "Gömb"
                txt_mi_vana_kepen.Text = "data\gomb.jpg"
            End If

        End If
        ' Plane shapes only; kombinacio is 1 to 7, with the same answers as cases 1 to 7 of the
        ' mixed mode.
        If feladat_tipusa = "sik_alakzat" Then
            txt_irasjel.Text = "1"
            txt_megoldás.Visible = False
            kombinacio = random.Next(1, 8)
            ' Cases 1 to 6 here write the same image, answer and path as cases 1 to 6 of the mixed
            ' block, so a change to one of those shapes has to be made in both blocks to keep them
            ' alike.
            If kombinacio = 1 Then
                pic_feladat.Image = My.Resources.negyzet
                txt_megoldás.Text = "Négyzet"
                txt_mi_vana_kepen.Text = "data\negyzet.png"
            End If
            If kombinacio = 2 Then
                pic_feladat.Image = My.Resources.teglalap
                txt_megoldás.Text = "Téglalap"
                txt_mi_vana_kepen.Text = "data\teglalap.png"
            End If
            If kombinacio = 3 Then
                pic_feladat.Image = My.Resources.haromszog
                txt_megoldás.Text = "Háromszög"
                txt_mi_vana_kepen.Text = "data\haromszog.png"
            End If
            If kombinacio = 4 Then
                pic_feladat.Image = My.Resources.rombusz
                txt_megoldás.Text = "Rombusz"
                txt_mi_vana_kepen.Text = "data\rombusz.png"
            End If
            If kombinacio = 5 Then
                pic_feladat.Image = My.Resources.paralelogramma
                txt_megoldás.Text = "Paralelogramma"
                txt_mi_vana_kepen.Text = "data\paralelogramma.png"
            End If
            If kombinacio = 6 Then
                pic_feladat.Image = My.Resources.trapez
                txt_megoldás.Text = "Trapéz"
                txt_mi_vana_kepen.Text = "data\trapez.png"
            End If
            If kombinacio = 7 Then
                pic_feladat.Image = My.Resources.kor
                txt_megoldás.Text = "Kör"
                txt_mi_vana_kepen.Text = "data\kor.png"
            End If

        End If
        ' Formula modes reset txt_irasjel to "0" first, so a "1" left by the previous exercise
        ' does not carry over. Only the cases whose prompt is the formula and whose answer is a
        ' name set it back to "1".
        If feladat_tipusa = "vegyes_keplet" Then
            txt_irasjel.Text = "0"
            txt_megoldás.Visible = False
            ' kombinacio is 1 to 52. Areas are 1 to 14, volumes 29 to 40 and surfaces 41 to 52; in
            ' these, odd cases ask for the formula and even cases show the formula and ask for the
            ' shape. Perimeters 15 to 21 ask for the formula and 22 to 28 the reverse.
            kombinacio = random.Next(1, 53)
            ' Formula answers are plain text that writes multiplication as "." and pi spelled out,
            ' e.g. "T=r.r.pi". The "(pi=π)" in the prompt pairs the symbol with the spelled-out
            ' word used in the stored answer.
            If kombinacio = 1 Then
                txt_feladat.Text = "Kör Területe (pi=π)"
                txt_megoldás.Text = "T=r.r.pi"
            End If
            If kombinacio = 2 Then
                ' In this even case the prompt carries "Területe" after the formula, and the
                ' expected answer is the bare name "Kör". Cases 4 to 14 show only the formula and
                ' expect the name followed by "Területe".
                txt_feladat.Text = "T=r.r.pi Területe"
                txt_irasjel.Text = "1"
                txt_megoldás.Text = "Kör"

            End If
            If kombinacio = 3 Then
                txt_feladat.Text = "Négyzet Területe"
                txt_megoldás.Text = "T=a.a"
            End If
            If kombinacio = 4 Then
                txt_feladat.Text = "T=a.a"
                txt_irasjel.Text = "1"
                ' The expected text here is exactly the prompt of the odd partner case, "Négyzet
                ' Területe", so each even case asks for the same wording its odd partner shows.
                txt_megoldás.Text = "Négyzet Területe"
            End If
            If kombinacio = 5 Then
                txt_feladat.Text = "Téglalap Területe"
                txt_megoldás.Text = "T=a.b"
            End If
            If kombinacio = 6 Then
                txt_feladat.Text = "T=a.b"
                txt_irasjel.Text = "1"
                txt_megoldás.Text = "Téglalap Területe"

            End If
            If kombinacio = 7 Then
                txt_feladat.Text = "Rombusz Területe"
                txt_megoldás.Text = "T=a.m"
            End If
            If kombinacio = 8 Then
                txt_feladat.Text = "T=a.m"
                txt_irasjel.Text = "1"
                txt_megoldás.Text = "Rombusz Területe"
            End If
            If kombinacio = 9 Then
                txt_feladat.Text = "Paralelogramma Területe"
                txt_megoldás.Text = "T=a.ma"
            End If
            If kombinacio = 10 Then
                txt_feladat.Text = "T=a.ma"
                txt_irasjel.Text = "1"
                txt_megoldás.Text = "Paralelogramma Területe"
            End If
            If kombinacio = 11 Then
                txt_feladat.Text = "Trapéz Területe"
                txt_megoldás.Text = "T=(a+c).m/2"
            End If
            If kombinacio = 12 Then
                txt_feladat.Text = "T=(a+c).m/2"
                txt_irasjel.Text = "1"
                txt_megoldás.Text = "Trapéz Területe"

            End If
            If kombinacio = 13 Then
                txt_feladat.Text = "Háromszög Területe"
                txt_megoldás.Text = "T=a.ma/2"
            End If
            If kombinacio = 14 Then
                txt_feladat.Text = "T=a.ma/2"
                txt_irasjel.Text = "1"
                txt_megoldás.Text = "Háromszög Területe"

            End If

            ' Cases 15 to 21 never write txt_irasjel, so they keep the "0" set at the top of this
            ' block, like the other cases that ask for a formula.
            If kombinacio = 15 Then
                txt_feladat.Text = "Négyzet Kerülete"
                txt_megoldás.Text = "K=4.a"
            End If
            If kombinacio = 16 Then
                txt_feladat.Text = "Téglalap Kerülete"
                txt_megoldás.Text = "K=2.(a+b)"
            End If
            If kombinacio = 17 Then
                txt_feladat.Text = "Háromszög Kerülete"
                txt_megoldás.Text = "K=a+b+c"
            End If
            If kombinacio = 18 Then
                txt_feladat.Text = "Trapéz Kerülete"
                txt_megoldás.Text = "K=a+b+c+d"
            End If
            If kombinacio = 19 Then
                txt_feladat.Text = "Rombusz Kerülete"
                ' This case stores the same expected text as case 15, and case 20 the same as case
                ' 16. Only the prompt tells these formula-asking cases apart.
                txt_megoldás.Text = "K=4.a"
            End If
            If kombinacio = 20 Then
                txt_feladat.Text = "Paralelogramma Kerülete"
                txt_megoldás.Text = "K=2.(a+b)"
            End If
            If kombinacio = 21 Then
                txt_feladat.Text = "Kör (pi=π) Kerülete"
                txt_megoldás.Text = "K=2.r.pi"
            End If

            If kombinacio = 22 Then
                ' Some perimeter formulas belong to two shapes (K=4.a to square and rhombus,
                ' K=2.(a+b) to rectangle and parallelogram), so the prompt adds the suffix "-
                ' derékszög" or "- nem derékszőgű" to tell them apart. The bare "K=4.a" prompt
                ' expects the rhombus.
                txt_feladat.Text = "K=4.a - derékszög"
                txt_irasjel.Text = "1"
                txt_megoldás.Text = "Négyzet Kerülete"
            End If
            If kombinacio = 23 Then
                txt_feladat.Text = "K=2.(a+b) - derékszög"
                txt_irasjel.Text = "1"
                txt_megoldás.Text = "Téglalap Kerülete"
            End If
            If kombinacio = 24 Then
                txt_feladat.Text = "K=4.a"
                txt_irasjel.Text = "1"
                txt_megoldás.Text = "Rombusz Kerülete"
            End If
            If kombinacio = 25 Then
                txt_feladat.Text = "K=2.(a+b) - nem derékszőgű"
                txt_irasjel.Text = "1"
                txt_megoldás.Text = "Paralelogramma Kerülete"
            End If
            If kombinacio = 26 Then
                txt_feladat.Text = "K=a+b+c"
                txt_irasjel.Text = "1"
                txt_megoldás.Text = "Háromszög Kerülete"
            End If
            If kombinacio = 27 Then
                ' This prompt writes the symbol π, whereas case 21 expects the formula with "pi"
                ' spelled out. Here only the name "Kör Kerülete" is expected back, so the formula
                ' text is never typed.
                txt_feladat.Text = "K=2.r.π"
                txt_irasjel.Text = "1"
                txt_megoldás.Text = "Kör Kerülete"
            End If
            If kombinacio = 28 Then
                txt_feladat.Text = "K=a+b+c+d"
                txt_irasjel.Text = "1"
                txt_megoldás.Text = "Trapéz Kerülete"
            End If

            'Térfogatok
            If kombinacio = 29 Then
                ' Volumes come in six odd and even pairs from 29 to 40, one per solid. They follow
                ' the order of terfogat_keplet cases 1 to 12, with "Térfogata" added to the name.
                txt_feladat.Text = "Kocka Térfogata"
                txt_megoldás.Text = "V=a.a.a"
            End If
            If kombinacio = 30 Then
                ' Letters such as M and Ta are only part of the stored text. Nothing in this
                ' method evaluates the formula, so the expected string is exactly what is written
                ' here.
                txt_feladat.Text = "V=a.a.a"
                txt_irasjel.Text = "1"
                txt_megoldás.Text = "Kocka Térfogata"

            End If
            If kombinacio = 31 Then
                txt_feladat.Text = "Téglatest Térfogata"
                txt_megoldás.Text = "V=a.b.c"
            End If
            If kombinacio = 32 Then
                txt_feladat.Text = "V=a.b.c"
                txt_irasjel.Text = "1"
                txt_megoldás.Text = "Téglatest Térfogata"
            End If
            If kombinacio = 33 Then
                txt_feladat.Text = "Henger (pi=π) Térfogata"
                txt_megoldás.Text = "V=r.r.pi.M"
            End If
            If kombinacio = 34 Then
                txt_feladat.Text = "V=r.r.pi.M"
                txt_irasjel.Text = "1"
                txt_megoldás.Text = "Henger Térfogata"
            End If
            If kombinacio = 35 Then
                txt_feladat.Text = "Kúp Térfogata"
                txt_megoldás.Text = "V=r.r.pi.M/3"
            End If
            If kombinacio = 36 Then
                txt_feladat.Text = "V=r.r.pi.M/3"
                txt_irasjel.Text = "1"
                txt_megoldás.Text = "Kúp Térfogata"
            End If
            If kombinacio = 37 Then
                txt_feladat.Text = "Gúla Térfogata"
                txt_megoldás.Text = "V=Ta.M/3"
            End If
            If kombinacio = 38 Then
                txt_feladat.Text = "V=Ta.M/3"
                txt_irasjel.Text = "1"
                txt_megoldás.Text = "Gúla Térfogata"
            End If
            If kombinacio = 39 Then
                txt_feladat.Text = "Gömb (pi=π) Térfogata"
                txt_megoldás.Text = "V=4.r.r.r.pi/3"
            End If
            If kombinacio = 40 Then
                txt_feladat.Text = "V=4.r.r.r.pi/3"
                txt_irasjel.Text = "1"
                txt_megoldás.Text = "Gömb Térfogata"
            End If

            'Feluszínek
            If kombinacio = 41 Then
                ' Surfaces 41 to 52 follow the same six solids in the same order as the volumes.
                ' Their formulas match felszin_keplet cases 1 to 12, with "Felszíne" added to the
                ' prompt or answer.
                txt_feladat.Text = "Kocka Felszíne"
                txt_megoldás.Text = "F=6.a.a"
            End If
            If kombinacio = 42 Then
                txt_feladat.Text = "F=6.a.a"
                txt_irasjel.Text = "1"
                txt_megoldás.Text = "Kocka Felszíne"
            End If
            If kombinacio = 43 Then
                txt_feladat.Text = "Téglatest Felszíne"
                txt_megoldás.Text = "F=2.(a.b+b.c+c.a)"
            End If
            If kombinacio = 44 Then
                txt_feladat.Text = "F=2.(a.b+b.c+c.a)"
                txt_irasjel.Text = "1"
                txt_megoldás.Text = "Téglatest Felszíne"
            End If
            If kombinacio = 45 Then
                txt_feladat.Text = "Henger (pi=π) Felszíne"
                txt_megoldás.Text = "F=2.pi.r.r+2.pi.r.M"
            End If
            If kombinacio = 46 Then
                txt_feladat.Text = "F=2.pi.r.r.+2.pi.r.M"
                txt_irasjel.Text = "1"
                txt_megoldás.Text = "Henger Felszíne"
            End If
            If kombinacio = 47 Then
                txt_feladat.Text = "Kúp Felszíne"
                txt_megoldás.Text = "F=pi.r.r+pi.r.a"
            End If
            If kombinacio = 48 Then
                txt_feladat.Text = "F=pi.r.r+pi.r.a"
                txt_irasjel.Text = "1"
                txt_megoldás.Text = "Kúp Felszíne"
            End If
            If kombinacio = 49 Then
                txt_feladat.Text = "Gúla Felszíne"
                txt_megoldás.Text = "F=Ta+PL"
            End If
            If kombinacio = 50 Then
                txt_feladat.Text = "F=Ta+PL"
                txt_irasjel.Text = "1"
                txt_megoldás.Text = "Gúla Felszíne"
            End If
            If kombinacio = 51 Then
                txt_feladat.Text = "Göm (pi=π) Felszíne"
                txt_megoldás.Text = "F=4.pi.r.r"
            End If
            If kombinacio = 52 Then
                txt_feladat.Text = "F=4.pi.r.r"
                txt_irasjel.Text = "1"
                txt_megoldás.Text = "Gömb Felszíne"
            End If

        End If

        ' Volume formulas by shape name, kombinacio 1 to 12: odd cases ask for the formula, even
        ' cases show it and expect the shape.
        If feladat_tipusa = "terfogat_keplet" Then
            ' Unlike vegyes_keplet, the odd prompts here are the bare shape name without
            ' "Térfogata", and the even cases expect the bare name as well.
            txt_irasjel.Text = "0"
            txt_megoldás.Visible = False
            ' random.Next(1, 13) returns 1 to 12. For example, 7 shows "Kúp" and expects
            ' "V=r.r.pi.M/3".
            kombinacio = random.Next(1, 13)

            If kombinacio = 1 Then
                txt_feladat.Text = "Kocka"
                txt_megoldás.Text = "V=a.a.a"
            End If
            If kombinacio = 2 Then
                txt_feladat.Text = "V=a.a.a"
                txt_irasjel.Text = "1"
                txt_megoldás.Text = "Kocka"

            End If
            If kombinacio = 3 Then
                txt_feladat.Text = "Téglatest"
                txt_megoldás.Text = "V=a.b.c"
            End If
            If kombinacio = 4 Then
                txt_feladat.Text = "V=a.b.c"
                txt_irasjel.Text = "1"
                txt_megoldás.Text = "Téglatest"
            End If
            If kombinacio = 5 Then
                txt_feladat.Text = "Henger (pi=π)"
                txt_megoldás.Text = "V=r.r.pi.M"
            End If
            If kombinacio = 6 Then
                txt_feladat.Text = "V=r.r.pi.M"
                txt_irasjel.Text = "1"
                txt_megoldás.Text = "Henger"
            End If
            If kombinacio = 7 Then
                txt_feladat.Text = "Kúp"
                txt_megoldás.Text = "V=r.r.pi.M/3"
            End If
            If kombinacio = 8 Then
                txt_feladat.Text = "V=r.r.pi.M/3"
                txt_irasjel.Text = "1"
                txt_megoldás.Text = "Kúp"
            End If
            If kombinacio = 9 Then
                txt_feladat.Text = "Gúla"
                txt_megoldás.Text = "V=Ta.M/3"
            End If
            If kombinacio = 10 Then
                txt_feladat.Text = "V=Ta.M/3"
                txt_irasjel.Text = "1"
                txt_megoldás.Text = "Gúla"
            End If
            If kombinacio = 11 Then
                txt_feladat.Text = "Gömb (pi=π)"
                txt_megoldás.Text = "V=4.r.r.r.pi/3"
            End If
            If kombinacio = 12 Then
                txt_feladat.Text = "V=4.r.r.r.pi/3"
                txt_irasjel.Text = "1"
                txt_megoldás.Text = "Gömb"
            End If

        End If

        ' Surface formulas, with the same odd and even pairing, kombinacio 1 to 12.
        If feladat_tipusa = "felszin_keplet" Then
            txt_irasjel.Text = "0"
            txt_megoldás.Visible = False
            ' For example, a draw of 3 shows "Téglatest" and expects "F=2.(a.b+b.c+c.a)", while 4
            ' shows that formula and expects "Téglatest".
            kombinacio = random.Next(1, 13)

            If kombinacio = 1 Then
                txt_feladat.Text = "Kocka"
                txt_megoldás.Text = "F=6.a.a"
            End If
            If kombinacio = 2 Then
                txt_feladat.Text = "F=6.a.a"
                txt_irasjel.Text = "1"
                txt_megoldás.Text = "Kocka"

            End If
            If kombinacio = 3 Then
                txt_feladat.Text = "Téglatest"
                txt_megoldás.Text = "F=2.(a.b+b.c+c.a)"
            End If
            If kombinacio = 4 Then
                txt_feladat.Text = "F=2.(a.b+b.c+c.a)"
                txt_irasjel.Text = "1"
                txt_megoldás.Text = "Téglatest"
            End If
            If kombinacio = 5 Then
                txt_feladat.Text = "Henger (pi=π)"
                txt_megoldás.Text = "F=2.pi.r.r+2.pi.r.M"
            End If
            If kombinacio = 6 Then
                txt_feladat.Text = "F=2.pi.r.r.+2.pi.r.M"
                txt_irasjel.Text = "1"
                txt_megoldás.Text = "Henger"
            End If
            If kombinacio = 7 Then
                txt_feladat.Text = "Kúp"
                txt_megoldás.Text = "F=pi.r.r+pi.r.a"
            End If
            If kombinacio = 8 Then
                txt_feladat.Text = "F=pi.r.r+pi.r.a"
                txt_irasjel.Text = "1"
                txt_megoldás.Text = "Kúp"
            End If
            If kombinacio = 9 Then
                txt_feladat.Text = "Gúla"
                txt_megoldás.Text = "F=Ta+PL"
            End If
            If kombinacio = 10 Then
                txt_feladat.Text = "F=Ta+PL"
                txt_irasjel.Text = "1"
                txt_megoldás.Text = "Gúla"
            End If
            If kombinacio = 11 Then
                txt_feladat.Text = "Göm (pi=π)"
                txt_megoldás.Text = "F=4.pi.r.r"
            End If
            If kombinacio = 12 Then
                txt_feladat.Text = "F=4.pi.r.r"
                txt_irasjel.Text = "1"
                txt_megoldás.Text = "Gömb"
            End If

        End If

        ' Area formulas, with the same odd and even pairing, kombinacio 1 to 14.
        If feladat_tipusa = "terulet_keplet" Then
            ' Only case 1 adds the quantity word to its prompt, "Kör területe (pi=π)". The other
            ' odd cases show the bare shape name.
            txt_irasjel.Text = "0"
            txt_megoldás.Visible = False
            ' random.Next(1, 15) gives 1 to 14. For example, 11 shows "Trapéz" and expects
            ' "T=(a+c).m/2".
            kombinacio = random.Next(1, 15)
            If kombinacio = 1 Then
                txt_feladat.Text = "Kör területe (pi=π)"
                txt_megoldás.Text = "T=r.r.pi"
            End If
            If kombinacio = 2 Then
                txt_feladat.Text = "T=r.r.pi"
                txt_irasjel.Text = "1"
                txt_megoldás.Text = "Kör"

            End If
            If kombinacio = 3 Then
                txt_feladat.Text = "Négyzet"
                txt_megoldás.Text = "T=a.a"
            End If
            If kombinacio = 4 Then
                txt_feladat.Text = "T=a.a"
                txt_irasjel.Text = "1"
                txt_megoldás.Text = "Négyzet"
            End If
            If kombinacio = 5 Then
                txt_feladat.Text = "Téglalap"
                txt_megoldás.Text = "T=a.b"
            End If
            If kombinacio = 6 Then
                txt_feladat.Text = "T=a.b"
                txt_irasjel.Text = "1"
                txt_megoldás.Text = "Téglalap"

            End If
            If kombinacio = 7 Then
                txt_feladat.Text = "Rombusz"
                txt_megoldás.Text = "T=a.m"
            End If
            If kombinacio = 8 Then
                txt_feladat.Text = "T=a.m"
                txt_irasjel.Text = "1"
                txt_megoldás.Text = "Rombusz"
            End If
            If kombinacio = 9 Then
                txt_feladat.Text = "Paralelogramma"
                txt_megoldás.Text = "T=a.ma"
            End If
            If kombinacio = 10 Then
                txt_feladat.Text = "T=a.ma"
                txt_irasjel.Text = "1"
                txt_megoldás.Text = "Paralelogramma"
            End If
            If kombinacio = 11 Then
                txt_feladat.Text = "Trapéz"
                txt_megoldás.Text = "T=(a+c).m/2"
            End If
            If kombinacio = 12 Then
                txt_feladat.Text = "T=(a+c).m/2"
                txt_irasjel.Text = "1"
                txt_megoldás.Text = "Trapéz"

            End If
            If kombinacio = 13 Then
                txt_feladat.Text = "Háromszög"
                txt_megoldás.Text = "T=a.ma/2"
            End If
            If kombinacio = 14 Then
                txt_feladat.Text = "T=a.ma/2"
                txt_irasjel.Text = "1"
                txt_megoldás.Text = "Háromszög"

            End If

        End If
        ' Perimeters: cases 1 to 7 ask for the formula, and 8 to 14 show it and expect the bare
        ' shape name.
        If feladat_tipusa = "kerulet_keplet" Then
            txt_irasjel.Text = "0"
            txt_megoldás.Visible = False
            ' For example, a draw of 10 shows "K=4.a" and expects "Rombusz", while 5 shows
            ' "Rombusz Kerülete" and expects "K=4.a".
            kombinacio = random.Next(1, 15)
            If kombinacio = 1 Then
                txt_feladat.Text = "Négyzet Kerülete"
                txt_megoldás.Text = "K=4.a"
            End If
            If kombinacio = 2 Then
                txt_feladat.Text = "Téglalap Kerülete"
                txt_megoldás.Text = "K=2.(a+b)"
            End If
            If kombinacio = 3 Then
                txt_feladat.Text = "Háromszög Kerülete"
                txt_megoldás.Text = "K=a+b+c"
            End If
            If kombinacio = 4 Then
                txt_feladat.Text = "Trapéz Kerülete"
                txt_megoldás.Text = "K=a+b+c+d"
            End If
            If kombinacio = 5 Then
                txt_feladat.Text = "Rombusz Kerülete"
                txt_megoldás.Text = "K=4.a"
            End If
            If kombinacio = 6 Then
                txt_feladat.Text = "Paralelogramma Kerülete"
                txt_megoldás.Text = "K=2.(a+b)"
            End If
            If kombinacio = 7 Then
                txt_feladat.Text = "Kör (pi=π) Kerülete"
                txt_megoldás.Text = "K=2.r.pi"
            End If

            If kombinacio = 8 Then
                txt_feladat.Text = "K=4.a - derékszög"
                txt_irasjel.Text = "1"
                ' Cases 22 to 28 of vegyes_keplet expect the name followed by "Kerülete". The
                ' reverse cases here expect the bare name, e.g. "Négyzet".
                txt_megoldás.Text = "Négyzet"
            End If
            If kombinacio = 9 Then
                txt_feladat.Text = "K=2.(a+b) - derékszög"
                txt_irasjel.Text = "1"
                txt_megoldás.Text = "Téglalap"
            End If
            If kombinacio = 10 Then
                txt_feladat.Text = "K=4.a"
                txt_irasjel.Text = "1"
                txt_megoldás.Text = "Rombusz"
            End If
            If kombinacio = 11 Then
                txt_feladat.Text = "K=2.(a+b) - nem derékszőgű"
                txt_irasjel.Text = "1"
                txt_megoldás.Text = "Paralelogramma"
            End If
            If kombinacio = 12 Then
                txt_feladat.Text = "K=a+b+c"
                txt_irasjel.Text = "1"
                txt_megoldás.Text = "Háromszög"
            End If
            If kombinacio = 13 Then
                txt_feladat.Text = "K=2.r.π"
                txt_irasjel.Text = "1"
                txt_megoldás.Text = "Kör"
            End If
            If kombinacio = 14 Then
                txt_feladat.Text = "K=a+b+c+d"
                txt_irasjel.Text = "1"
                txt_megoldás.Text = "Trapéz"
            End If

        End If
        'tömeg feladatok
        If feladat_tipusa = "tomeg" Then
            txt_megoldás.Visible = False
            ' elso_szam is 1 to 99 and kombinacio 1 to 25. Each case shows elso_szam, or a scaled
            ' form of it, in the source unit and stores the value in the target unit.
            elso_szam = random.Next(1, 100)
            ' Both draws use the form's single Random, elso_szam first and kombinacio second. The
            ' number therefore does not depend on which case is picked, and the same elso_szam can
            ' come with any conversion.
            kombinacio = random.Next(1, 26)
            If kombinacio = 1 Then
                ' The number and the unit are joined with no space, e.g. "37t --> q", unlike the
                ' length block. The stored answer is the number alone, without a unit.
                txt_feladat.Text = elso_szam & "t --> q"
                ' 1 t = 10 q, so 37 t gives 370.
                txt_megoldás.Text = Convert.ToString(elso_szam * 10)
            End If
            If kombinacio = 2 Then
                txt_feladat.Text = elso_szam & "t --> kg"
                ' 1 t = 1000 kg, so 37 t gives 37000, and the largest draw, 99 t, gives 99000.
                txt_megoldás.Text = Convert.ToString(elso_szam * 1000)
            End If
            If kombinacio = 3 Then
                txt_feladat.Text = elso_szam & "t --> dag"
                ' 1 t = 1000 kg = 100000 dag, so 37 t gives 3700000.
                txt_megoldás.Text = Convert.ToString(elso_szam * 100000)
            End If
            If kombinacio = 4 Then
                txt_feladat.Text = elso_szam & "q --> kg"
                ' 1 q = 100 kg, so 37 q gives 3700.
                txt_megoldás.Text = Convert.ToString(elso_szam * 100)
            End If
            If kombinacio = 5 Then
                txt_feladat.Text = elso_szam & "q --> t"
                ' "/" keeps the fraction, so 37 q gives 3.7 t rather than a truncated 3.
                txt_megoldás.Text = Convert.ToString(elso_szam / 10)
            End If

            If kombinacio = 6 Then
                txt_feladat.Text = elso_szam & "q --> dag"
                ' 1 q = 100 kg = 10000 dag.
                txt_megoldás.Text = Convert.ToString(elso_szam * 10000)
            End If
            If kombinacio = 7 Then
                txt_feladat.Text = elso_szam & "kg --> q"
                ' 37 kg gives 0.37 q, a decimal answer, because "/" keeps the fraction.
                txt_megoldás.Text = Convert.ToString(elso_szam / 100)
            End If
            If kombinacio = 8 Then
                ' The prompt shows elso_szam * 10 kg so the answer in tonnes is a short decimal,
                ' e.g. 37 gives "370kg --> t" and 0.37.
                txt_feladat.Text = elso_szam * 10 & "kg --> t"
                txt_megoldás.Text = Convert.ToString((elso_szam * 10) / 1000)
            End If
            If kombinacio = 9 Then
                txt_feladat.Text = elso_szam & "kg --> dag"
                ' 1 kg = 100 dag, so 37 kg gives 3700.
                txt_megoldás.Text = Convert.ToString(elso_szam * 100)
            End If
            If kombinacio = 10 Then
                txt_feladat.Text = elso_szam & "kg --> g"
                ' 37 kg gives 37000 g.
                txt_megoldás.Text = Convert.ToString(elso_szam * 1000)
            End If
            If kombinacio = 11 Then
                txt_feladat.Text = elso_szam & "kg --> dg"
                ' 1 kg = 1000 g = 10000 dg.
                txt_megoldás.Text = Convert.ToString(elso_szam * 10000)
            End If
            If kombinacio = 12 Then
                ' Scaling down first keeps the prompt a small decimal: 37 gives 0.37 kg, and 0.37
                ' * 100000 gives 37000 cg.
                txt_feladat.Text = Convert.ToString(elso_szam / 100) & "kg --> cg"
                txt_megoldás.Text = Convert.ToString((elso_szam / 100) * 100000)
            End If
            If kombinacio = 13 Then
                txt_feladat.Text = elso_szam & "g --> kg"
                ' 37 g gives 0.037 kg.
                txt_megoldás.Text = Convert.ToString(elso_szam / 1000)
            End If
            If kombinacio = 14 Then
                txt_feladat.Text = elso_szam & "g --> mg"
                ' 1 g = 1000 mg, so 37 g gives 37000.
                txt_megoldás.Text = Convert.ToString(elso_szam * 1000)
            End If
            If kombinacio = 15 Then
                txt_feladat.Text = elso_szam & "g --> dg"
                ' 1 g = 10 dg, so 37 g gives 370.
                txt_megoldás.Text = Convert.ToString(elso_szam * 10)
            End If
            If kombinacio = 16 Then
                txt_feladat.Text = elso_szam & "g --> cg"
                ' 1 g = 100 cg, so 37 g gives 3700.
                txt_megoldás.Text = Convert.ToString(elso_szam * 100)
            End If
            If kombinacio = 17 Then
                txt_feladat.Text = elso_szam * 10 & "dg --> kg"
                ' The prompt is multiplied by 10 first, so 37 shows "370dg --> kg". Since 1 kg =
                ' 10000 dg, the answer is 0.037.
                txt_megoldás.Text = Convert.ToString((elso_szam * 10) / 10000)
            End If
            If kombinacio = 18 Then
                txt_feladat.Text = elso_szam & "dg --> mg"
                ' 1 dg = 100 mg, so 37 dg gives 3700.
                txt_megoldás.Text = Convert.ToString(elso_szam * 100)
            End If
            If kombinacio = 19 Then
                txt_feladat.Text = elso_szam & "mg --> dg"
                ' 37 mg gives 0.37 dg.
                txt_megoldás.Text = Convert.ToString(elso_szam / 100)
            End If
            If kombinacio = 20 Then
                ' 37 gives 37000 mg, and the answer is 0.037 kg, since 1 kg = 1000000 mg.
                txt_feladat.Text = (elso_szam * 1000) & "mg --> kg"
                txt_megoldás.Text = Convert.ToString((elso_szam * 1000) / 1000000)
            End If
            If kombinacio = 21 Then
                ' 37 gives 0.00037 t; 1 t = 1000000000 mg, so the answer is 370000.
                txt_feladat.Text = Convert.ToString(elso_szam / 100000) & "t --> mg"
                txt_megoldás.Text = Convert.ToString((elso_szam / 100000) * 1000000000)
            End If
            If kombinacio = 22 Then
                ' This case repeats case 17, and case 23 repeats case 19, so those two conversions
                ' come up twice as often as the others.
                txt_feladat.Text = elso_szam * 10 & "dg --> kg"
                txt_megoldás.Text = Convert.ToString((elso_szam * 10) / 10000)
            End If
            If kombinacio = 23 Then
                txt_feladat.Text = elso_szam & "mg --> dg"
                txt_megoldás.Text = Convert.ToString(elso_szam / 100)
            End If
            If kombinacio = 24 Then
                ' 37 gives 3700 cg, which is 0.037 kg.
                txt_feladat.Text = (elso_szam * 100) & "cg --> kg"
                txt_megoldás.Text = Convert.ToString((elso_szam * 100) / 100000)
            End If
            If kombinacio = 25 Then
                txt_feladat.Text = Convert.ToString(elso_szam / 1000) & "q --> g"
                ' 37 gives 0.037 q in the prompt. Since 1 q = 100000 g, the answer is 3700.
                txt_megoldás.Text = Convert.ToString((elso_szam / 1000) * 100000)
            End If
        End If
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''  feltölések
        If feladat_tipusa = "terfogat_vegyes" Then
            txt_megoldás.Visible = False
            ' elso_szam is 1 to 99 and kombinacio 1 to 34, mixing litre units with cubic units.
            elso_szam = random.Next(1, 100)
            kombinacio = random.Next(1, 35)
            If kombinacio = 1 Then
                txt_feladat.Text = elso_szam & "hl --> l"
                ' 1 hl = 100 l, so 37 hl gives 3700.
                txt_megoldás.Text = Convert.ToString(elso_szam * 100)
            End If
            If kombinacio = 2 Then
                ' 37 gives 3.7 hl, which is 3700 dl. Products such as 0.57 * 100 carry binary
                ' rounding error in Double, but Convert.ToString on .NET Framework prints at most
                ' 15 significant digits, so the text shows 57.
                txt_feladat.Text = Convert.ToString(elso_szam / 10) & "hl --> dl"
                txt_megoldás.Text = Convert.ToString((elso_szam / 10) * 1000)
            End If
            If kombinacio = 3 Then
                txt_feladat.Text = Convert.ToString(elso_szam / 100) & "hl --> cl"
                ' 37 gives 0.37 hl. Since 1 hl = 10000 cl, the answer is 3700.
                txt_megoldás.Text = Convert.ToString((elso_szam / 100) * 10000)
            End If
            If kombinacio = 4 Then
                ' 37 gives 0.037 hl; 1 hl = 100000 ml, so the answer is 3700.
                txt_feladat.Text = Convert.ToString(elso_szam / 1000) & "hl --> ml"
                txt_megoldás.Text = Convert.ToString((elso_szam / 1000) * 100000)
            End If
            If kombinacio = 5 Then
                txt_feladat.Text = elso_szam & "l --> hl"
                ' 37 l gives 0.37 hl.
                txt_megoldás.Text = Convert.ToString(elso_szam / 100)
            End If
            If kombinacio = 6 Then
                txt_feladat.Text = Convert.ToString(elso_szam / 100) & "l --> dl"
                ' 37 gives 0.37 l, which is 3.7 dl.
                txt_megoldás.Text = Convert.ToString((elso_szam / 100) * 10)
            End If

            If kombinacio = 7 Then
                ' 1 l = 100 cl, so 37 l gives 3700.
                txt_feladat.Text = elso_szam & "l --> cl"
                txt_megoldás.Text = Convert.ToString(elso_szam * 100)
            End If
            If kombinacio = 8 Then
                txt_feladat.Text = Convert.ToString(elso_szam / 10) & "l --> ml"
                ' 37 gives 3.7 l, which is 3700 ml.
                txt_megoldás.Text = Convert.ToString((elso_szam / 10) * 1000)
            End If
            If kombinacio = 9 Then
                txt_feladat.Text = elso_szam & "dl --> l"
                ' 37 dl gives 3.7 l.
                txt_megoldás.Text = Convert.ToString(elso_szam / 10)
            End If
            If kombinacio = 10 Then
                txt_feladat.Text = Convert.ToString(elso_szam / 100) & "dl --> cl"
                ' 37 gives 0.37 dl, which is 3.7 cl.
                txt_megoldás.Text = Convert.ToString((elso_szam / 100) * 10)
            End If
            If kombinacio = 11 Then
                txt_feladat.Text = Convert.ToString(elso_szam / 100) & "m^3 --> cm^3"
                ' 37 gives 0.37 m^3. Since 1 m^3 = 1000000 cm^3, the answer is 370000.
                txt_megoldás.Text = Convert.ToString((elso_szam / 100) * 1000000)
            End If
            '----------------------------------
            If kombinacio = 12 Then
                ' 37 gives 0.000037 km^3, and times 1000000000 that is 37000 m^3.
                txt_feladat.Text = Convert.ToString(elso_szam / 1000000) & "km^3 --> m^3"
                txt_megoldás.Text = Convert.ToString((elso_szam / 1000000) * 1000000000)
            End If

            If kombinacio = 13 Then
                txt_feladat.Text = elso_szam & "mm^3 --> cm^3"
                ' 1 cm^3 = 1000 mm^3, so 37 mm^3 gives 0.037.
                txt_megoldás.Text = Convert.ToString(elso_szam / 1000)
            End If
            If kombinacio = 14 Then
                ' The prompt is scaled up by 1000, so 37 shows 37000 mm^3, which is 0.037 dm^3.
                txt_feladat.Text = (elso_szam * 1000) & "mm^3 --> dm^3"
                txt_megoldás.Text = Convert.ToString((elso_szam * 1000) / 1000000)
            End If
            If kombinacio = 15 Then
                ' 37 shows 370 cm^3, which is 0.00037 m^3.
                txt_feladat.Text = (elso_szam * 10) & "cm^3 --> m^3"
                txt_megoldás.Text = Convert.ToString((elso_szam * 10) / 1000000)
            End If
            If kombinacio = 16 Then
                ' 37 shows 370 cm^3, which is 0.37 dm^3.
                txt_feladat.Text = (elso_szam * 10) & "cm^3 --> dm^3"
                txt_megoldás.Text = Convert.ToString((elso_szam * 10) / 1000)
            End If
            If kombinacio = 17 Then
                ' Unlike case 15, the prompt is scaled by 1000, so 37 shows 37000 cm^3 and the
                ' answer is 0.037 m^3.
                txt_feladat.Text = (elso_szam * 1000) & "cm^3 --> m^3"
                txt_megoldás.Text = Convert.ToString((elso_szam * 1000) / 1000000)
            End If
            If kombinacio = 18 Then
                txt_feladat.Text = elso_szam & "dm^3 --> m^3"
                ' 37 dm^3 gives 0.037 m^3.
                txt_megoldás.Text = Convert.ToString(elso_szam / 1000)
            End If
            If kombinacio = 19 Then
                ' At most 99000000 m^3 is shown; 37 gives 37000000 m^3, which is 0.037 km^3.
                txt_feladat.Text = (elso_szam * 1000000) & "m^3 --> km^3"
                txt_megoldás.Text = Convert.ToString((elso_szam * 1000000) / 1000000000)
            End If
            If kombinacio = 20 Then
                txt_feladat.Text = elso_szam & "dm^3 --> dm^3"
                ' Source and target unit are the same, so the expected answer is the number shown,
                ' e.g. 37 gives 37.
                txt_megoldás.Text = Convert.ToString(elso_szam)
            End If
            If kombinacio = 21 Then
                txt_feladat.Text = elso_szam & "ml -->mm^3 "
                ' 1 ml = 1 cm^3 = 1000 mm^3, so 37 ml gives 37000.
                txt_megoldás.Text = Convert.ToString(elso_szam * 1000)
            End If
            If kombinacio = 22 Then
                txt_feladat.Text = elso_szam & "dl --> cm^3"
                ' 1 dl = 100 ml = 100 cm^3, so 37 dl gives 3700.
                txt_megoldás.Text = Convert.ToString(elso_szam * 100)
            End If
            If kombinacio = 23 Then
                ' 3700 mm^3 = 3.7 cm^3 = 0.037 dl.
                txt_feladat.Text = (elso_szam * 100) & "mm^3 --> dl"
                txt_megoldás.Text = Convert.ToString((elso_szam * 100) / 100000)
            End If
            If kombinacio = 24 Then
                txt_feladat.Text = elso_szam & "cm^3 --> l"
                ' 1 l = 1000 cm^3, so 37 cm^3 gives 0.037.
                txt_megoldás.Text = Convert.ToString(elso_szam / 1000)
            End If
            If kombinacio = 25 Then
                ' 1 dm^3 equals 1 l, and 1 ml equals 1 cm^3, so these two cases multiply by 1.
                txt_feladat.Text = elso_szam & "dm^3 --> l"
                txt_megoldás.Text = Convert.ToString(elso_szam * 1)
            End If
            If kombinacio = 26 Then
                txt_feladat.Text = elso_szam & "ml --> cm^3"
                txt_megoldás.Text = Convert.ToString(elso_szam * 1)
            End If
            If kombinacio = 27 Then
                ' 0.37 hl = 37 l = 37000 cm^3.
                txt_feladat.Text = Convert.ToString(elso_szam / 100) & "hl --> cm^3"
                txt_megoldás.Text = Convert.ToString((elso_szam / 100) * 100000)
            End If
            If kombinacio = 28 Then
                txt_feladat.Text = elso_szam & "dl --> m^3"
                ' 1 m^3 = 10000 dl, so 37 dl gives 0.0037.
                txt_megoldás.Text = Convert.ToString(elso_szam / 10000)
            End If
            If kombinacio = 29 Then
                txt_feladat.Text = Convert.ToString(elso_szam / 100) & "l --> mm^3"
                ' 37 gives 0.37 l. Since 1 l = 1000000 mm^3, the answer is 370000.
                txt_megoldás.Text = Convert.ToString((elso_szam / 100) * 1000000)
            End If
            If kombinacio = 30 Then
                txt_feladat.Text = elso_szam & "m^3 --> l"
                ' 1 m^3 = 1000 l, so 37 m^3 gives 37000.
                txt_megoldás.Text = Convert.ToString(elso_szam * 1000)
            End If
            If kombinacio = 31 Then
                ' 3.7 m^3 = 3700 l = 37000 dl.
                txt_feladat.Text = Convert.ToString(elso_szam / 10) & "m^3 --> dl"
                txt_megoldás.Text = Convert.ToString((elso_szam / 10) * 10000)
            End If
            If kombinacio = 32 Then
                txt_feladat.Text = Convert.ToString(elso_szam / 100) & "m^3 --> cl"
                ' 37 gives 0.37 m^3. Since 1 m^3 = 100000 cl, the answer is 37000.
                txt_megoldás.Text = Convert.ToString((elso_szam / 100) * 100000)
            End If
            If kombinacio = 33 Then
                ' 3700 cl = 37 l = 0.037 m^3.
                txt_feladat.Text = (elso_szam * 100) & "cl --> m^3"
                txt_megoldás.Text = Convert.ToString((elso_szam * 100) / 100000)
            End If
            If kombinacio = 34 Then
                txt_feladat.Text = Convert.ToString(elso_szam / 1000000) & "km^3 --> hl"
                ' 1 km^3 = 10000000000 hl. The literal is written as a Double because it is beyond
                ' the Integer range; 37 gives 0.000037 km^3, which is 370000 hl.
                txt_megoldás.Text = Convert.ToString((elso_szam / 1000000) * 10000000000.0)
            End If
        End If

        '------------------------
        If feladat_tipusa = "terfogat_csepp" Then
            txt_megoldás.Visible = False
            ' Litre-based units only, kombinacio 1 to 20; cases 1 to 10 are the same as in
            ' terfogat_vegyes.
            elso_szam = random.Next(1, 100)
            kombinacio = random.Next(1, 21)
            ' The first ten cases are copies of the same cases in terfogat_vegyes, not shared
            ' code. A change to one of those conversions has to be made in both blocks to keep
            ' them alike.
            If kombinacio = 1 Then
                txt_feladat.Text = elso_szam & "hl --> l"
                txt_megoldás.Text = Convert.ToString(elso_szam * 100)
            End If
            If kombinacio = 2 Then
                txt_feladat.Text = Convert.ToString(elso_szam / 10) & "hl --> dl"
                txt_megoldás.Text = Convert.ToString((elso_szam / 10) * 1000)
            End If
            If kombinacio = 3 Then
                txt_feladat.Text = Convert.ToString(elso_szam / 100) & "hl --> cl"
                txt_megoldás.Text = Convert.ToString((elso_szam / 100) * 10000)
            End If
            If kombinacio = 4 Then
                txt_feladat.Text = Convert.ToString(elso_szam / 1000) & "hl --> ml"
                txt_megoldás.Text = Convert.ToString((elso_szam / 1000) * 100000)
            End If
            If kombinacio = 5 Then
                txt_feladat.Text = elso_szam & "l --> hl"
                txt_megoldás.Text = Convert.ToString(elso_szam / 100)
            End If
            If kombinacio = 6 Then
                txt_feladat.Text = Convert.ToString(elso_szam / 100) & "l --> dl"
                txt_megoldás.Text = Convert.ToString((elso_szam / 100) * 10)
            End If

            If kombinacio = 7 Then
                txt_feladat.Text = elso_szam & "l --> cl"
                txt_megoldás.Text = Convert.ToString(elso_szam * 100)
            End If
            If kombinacio = 8 Then
                txt_feladat.Text = Convert.ToString(elso_szam / 10) & "l --> ml"
                txt_megoldás.Text = Convert.ToString((elso_szam / 10) * 1000)
            End If
            If kombinacio = 9 Then
                txt_feladat.Text = elso_szam & "dl --> l"
                txt_megoldás.Text = Convert.ToString(elso_szam / 10)
            End If
            If kombinacio = 10 Then
                txt_feladat.Text = Convert.ToString(elso_szam / 100) & "dl --> cl"
                txt_megoldás.Text = Convert.ToString((elso_szam / 100) * 10)
            End If
            If kombinacio = 11 Then
                ' 1 dl = 100 ml, so 37 dl gives 3700.
                txt_feladat.Text = elso_szam & "dl --> ml"
                txt_megoldás.Text = Convert.ToString(elso_szam * 100)
            End If
            If kombinacio = 12 Then
                ' 370 dl is 0.37 hl, since 1 hl = 1000 dl.
                txt_feladat.Text = (elso_szam * 10) & "dl --> hl"
                txt_megoldás.Text = Convert.ToString((elso_szam * 10) / 1000)
            End If
            If kombinacio = 13 Then
                txt_feladat.Text = elso_szam & "cl --> l"
                ' 37 cl gives 0.37 l.
                txt_megoldás.Text = Convert.ToString(elso_szam / 100)
            End If
            If kombinacio = 14 Then
                txt_feladat.Text = elso_szam & "cl --> dl"
                ' 37 cl gives 3.7 dl.
                txt_megoldás.Text = Convert.ToString(elso_szam / 10)
            End If
            If kombinacio = 15 Then
                txt_feladat.Text = elso_szam & "cl --> ml"
                ' 37 cl gives 370 ml.
                txt_megoldás.Text = Convert.ToString(elso_szam * 10)
            End If
            If kombinacio = 16 Then
                ' 3700 cl is 0.37 hl.
                txt_feladat.Text = (elso_szam * 100) & "cl --> hl"
                txt_megoldás.Text = Convert.ToString((elso_szam * 100) / 10000)
            End If
            If kombinacio = 17 Then
                txt_feladat.Text = elso_szam & "ml --> cl"
                ' 37 ml gives 3.7 cl.
                txt_megoldás.Text = Convert.ToString(elso_szam / 10)
            End If
            If kombinacio = 18 Then
                txt_feladat.Text = elso_szam & "ml --> dl"
                ' 37 ml gives 0.37 dl.
                txt_megoldás.Text = Convert.ToString(elso_szam / 100)
            End If
            If kombinacio = 19 Then
                txt_feladat.Text = elso_szam & "ml  --> l"
                ' 1 l = 1000 ml, so 37 ml gives 0.037.
                txt_megoldás.Text = Convert.ToString(elso_szam / 1000)
            End If
            If kombinacio = 20 Then
                ' 3700 ml is 0.037 hl, since 1 hl = 100000 ml.
                txt_feladat.Text = (elso_szam * 100) & "ml --> hl"
                txt_megoldás.Text = Convert.ToString((elso_szam * 100) / 100000)
            End If
        End If

        If feladat_tipusa = "terfogat_szilard" Then
            txt_megoldás.Visible = False
            ' Cases 11 to 20 are the same as cases 11 to 20 of terfogat_vegyes, and cases 1, 3 and
            ' 5 are the same m^3 to dm^3 question, so that one is drawn three times as often.
            elso_szam = random.Next(1, 100)
            kombinacio = random.Next(1, 21)
            If kombinacio = 1 Then
                txt_feladat.Text = elso_szam & "m^3 --> dm^3"
                ' 1 m^3 = 1000 dm^3, so 37 gives 37000.
                txt_megoldás.Text = Convert.ToString(elso_szam * 1000)
            End If
            If kombinacio = 2 Then
                txt_feladat.Text = elso_szam & "dm^3 --> m^3"
                ' 37 dm^3 gives 0.037 m^3.
                txt_megoldás.Text = Convert.ToString(elso_szam / 1000)
            End If
            If kombinacio = 3 Then
                txt_feladat.Text = elso_szam & "m^3 --> dm^3"
                txt_megoldás.Text = Convert.ToString(elso_szam * 1000)
            End If
            If kombinacio = 4 Then
                txt_feladat.Text = Convert.ToString(elso_szam / 1000) & "km^3 --> m^3"
                ' 37 gives 0.037 km^3, which is 37000000 m^3.
                txt_megoldás.Text = Convert.ToString((elso_szam / 1000) * 1000000000)
            End If
            If kombinacio = 5 Then
                txt_feladat.Text = elso_szam & "m^3 --> dm^3"
                txt_megoldás.Text = Convert.ToString(elso_szam * 1000)
            End If
            If kombinacio = 6 Then
                txt_feladat.Text = Convert.ToString(elso_szam / 10000) & "m^3 --> cm^3"
                ' 37 gives 0.0037 m^3, which is 3700 cm^3.
                txt_megoldás.Text = Convert.ToString((elso_szam / 10000) * 1000000)
            End If

            If kombinacio = 7 Then
                ' 37 gives 0.00037 m^3, which is 370000 mm^3.
                txt_feladat.Text = Convert.ToString(elso_szam / 100000) & "m^3 --> mm^3"
                txt_megoldás.Text = Convert.ToString((elso_szam / 100000) * 1000000000)
            End If
            If kombinacio = 8 Then
                txt_feladat.Text = Convert.ToString(elso_szam / 100) & "dm^3 --> cm^3"
                ' 37 gives 0.37 dm^3, which is 370 cm^3.
                txt_megoldás.Text = Convert.ToString((elso_szam / 100) * 1000)
            End If
            If kombinacio = 9 Then
                txt_feladat.Text = elso_szam & "cm^3 --> mm^3"
                ' 1 cm^3 = 1000 mm^3, so 37 gives 37000.
                txt_megoldás.Text = Convert.ToString(elso_szam * 1000)
            End If
            If kombinacio = 10 Then
                txt_feladat.Text = Convert.ToString(elso_szam / 10) & "cm^3 --> mm^3"
                ' 37 gives 3.7 cm^3, which is 3700 mm^3.
                txt_megoldás.Text = Convert.ToString((elso_szam / 10) * 1000)
            End If
            ' Cases 11 to 20 are written out again here rather than shared with terfogat_vegyes,
            ' so an edit to one of those conversions has to be made in both blocks.
            If kombinacio = 11 Then
                txt_feladat.Text = Convert.ToString(elso_szam / 100) & "m^3 --> cm^3"
                txt_megoldás.Text = Convert.ToString((elso_szam / 100) * 1000000)
            End If
            '----------------------------------
            If kombinacio = 12 Then
                txt_feladat.Text = Convert.ToString(elso_szam / 1000000) & "km^3 --> m^3"
                txt_megoldás.Text = Convert.ToString((elso_szam / 1000000) * 1000000000)
            End If

            If kombinacio = 13 Then
                txt_feladat.Text = elso_szam & "mm^3 --> cm^3"
                txt_megoldás.Text = Convert.ToString(elso_szam / 1000)
            End If
            If kombinacio = 14 Then
                txt_feladat.Text = (elso_szam * 1000) & "mm^3 --> dm^3"
                txt_megoldás.Text = Convert.ToString((elso_szam * 1000) / 1000000)
            End If
            If kombinacio = 15 Then
                txt_feladat.Text = (elso_szam * 10) & "cm^3 --> m^3"
                txt_megoldás.Text = Convert.ToString((elso_szam * 10) / 1000000)
            End If
            If kombinacio = 16 Then
                txt_feladat.Text = (elso_szam * 10) & "cm^3 --> dm^3"
                txt_megoldás.Text = Convert.ToString((elso_szam * 10) / 1000)
            End If
            If kombinacio = 17 Then
                txt_feladat.Text = (elso_szam * 1000) & "cm^3 --> m^3"
                txt_megoldás.Text = Convert.ToString((elso_szam * 1000) / 1000000)
            End If
            If kombinacio = 18 Then
                txt_feladat.Text = elso_szam & "dm^3 --> m^3"
                txt_megoldás.Text = Convert.ToString(elso_szam / 1000)
            End If
            If kombinacio = 19 Then
                txt_feladat.Text = (elso_szam * 1000000) & "m^3 --> km^3"
                txt_megoldás.Text = Convert.ToString((elso_szam * 1000000) / 1000000000)
            End If
            If kombinacio = 20 Then
                txt_feladat.Text = elso_szam & "dm^3 --> dm^3"
                txt_megoldás.Text = Convert.ToString(elso_szam)
            End If

        End If

        If feladat_tipusa = "mertekegyseg hosszusag" Then
            txt_megoldás.Visible = False
            ' elso_szam is 1 to 99. Cases 1 and 4, and 2 and 5, ask the same question; prompts
            ' here put a space before the unit, unlike the other conversion modes.
            elso_szam = random.Next(1, 100)
            kombinacio = random.Next(1, 21)
            ' Cases 1 to 12 and 20 multiply the drawn number. Cases 13 to 19 scale the prompt up
            ' first and then divide, so every answer in this block is a whole number, e.g. 3700 mm
            ' gives 370.
            If kombinacio = 1 Then
                txt_feladat.Text = elso_szam & " km --> m"
                ' 1 km = 1000 m, so 37 gives 37000.
                txt_megoldás.Text = Convert.ToString(elso_szam * 1000)
            End If
            If kombinacio = 2 Then
                txt_feladat.Text = elso_szam & " m --> dm"
                ' 37 m gives 370 dm.
                txt_megoldás.Text = Convert.ToString(elso_szam * 10)
            End If
            If kombinacio = 3 Then
                txt_feladat.Text = elso_szam & " km --> dm"
                ' 1 km = 10000 dm.
                txt_megoldás.Text = Convert.ToString(elso_szam * 10000)
            End If
            If kombinacio = 4 Then
                txt_feladat.Text = elso_szam & " km --> m"
                txt_megoldás.Text = Convert.ToString(elso_szam * 1000)
            End If
            If kombinacio = 5 Then
                txt_feladat.Text = elso_szam & " m --> dm"
                txt_megoldás.Text = Convert.ToString(elso_szam * 10)
            End If
            If kombinacio = 6 Then
                txt_feladat.Text = elso_szam & " m --> cm"
                ' 37 m gives 3700 cm.
                txt_megoldás.Text = Convert.ToString(elso_szam * 100)
            End If
            '----------------------------------
            If kombinacio = 7 Then
                txt_feladat.Text = elso_szam & " m --> mm"
                ' 37 m gives 37000 mm.
                txt_megoldás.Text = Convert.ToString(elso_szam * 1000)
            End If
            If kombinacio = 8 Then
                txt_feladat.Text = elso_szam & " dm --> cm"
                ' 37 dm gives 370 cm.
                txt_megoldás.Text = Convert.ToString(elso_szam * 10)
            End If
            If kombinacio = 9 Then
                txt_feladat.Text = elso_szam & " cm --> mm"
                ' 37 cm gives 370 mm.
                txt_megoldás.Text = Convert.ToString(elso_szam * 10)
            End If
            If kombinacio = 10 Then
                txt_feladat.Text = elso_szam & " dm --> mm"
                ' 37 dm gives 3700 mm.
                txt_megoldás.Text = Convert.ToString(elso_szam * 100)
            End If
            If kombinacio = 11 Then
                txt_feladat.Text = elso_szam & " km --> mm"
                ' The largest answer is 99 km = 99000000 mm.
                txt_megoldás.Text = Convert.ToString(elso_szam * 1000000)
            End If
            If kombinacio = 12 Then
                txt_feladat.Text = elso_szam & " km --> cm"
                ' 1 km = 100000 cm, so 37 gives 3700000. Case 20 asks the same question, so this
                ' conversion is drawn twice as often.
                txt_megoldás.Text = Convert.ToString(elso_szam * 100000)
            End If
            If kombinacio = 13 Then
                ' The prompt is scaled up so the answer stays whole: 3700 mm gives 370 cm.
                txt_feladat.Text = (elso_szam * 100) & " mm --> cm"
                txt_megoldás.Text = Convert.ToString((elso_szam * 100) / 10)
            End If
            If kombinacio = 14 Then
                txt_feladat.Text = (elso_szam * 1000) & " mm --> dm"
                ' 37 shows 37000 mm, which is 370 dm.
                txt_megoldás.Text = Convert.ToString((elso_szam * 1000) / 100)
            End If
            If kombinacio = 15 Then
                txt_feladat.Text = (elso_szam * 10000) & " mm --> m"
                ' 370000 mm gives 370 m.
                txt_megoldás.Text = Convert.ToString((elso_szam * 10000) / 1000)
            End If
            If kombinacio = 16 Then
                txt_feladat.Text = (elso_szam * 100) & " cm --> dm"
                ' 37 shows 3700 cm, which is 370 dm.
                txt_megoldás.Text = Convert.ToString((elso_szam * 100) / 10)
            End If
            If kombinacio = 17 Then
                txt_feladat.Text = (elso_szam * 1000) & " cm --> m"
                ' 37 shows 37000 cm, which is 370 m.
                txt_megoldás.Text = Convert.ToString((elso_szam * 1000) / 100)
            End If
            If kombinacio = 18 Then
                txt_feladat.Text = (elso_szam * 100) & " dm --> m"
                ' 37 shows 3700 dm, which is 370 m.
                txt_megoldás.Text = Convert.ToString((elso_szam * 100) / 10)
            End If
            If kombinacio = 19 Then
                txt_feladat.Text = (elso_szam * 1000000) & " m --> km"
                ' 37000000 m gives 37000 km.
                txt_megoldás.Text = Convert.ToString((elso_szam * 1000000) / 1000)
            End If
            If kombinacio = 20 Then
                txt_feladat.Text = elso_szam & " km --> cm"
                txt_megoldás.Text = Convert.ToString(elso_szam * 100000)
            End If
        End If

        '###############FELADATOK FELTÖLTÉSE2,nehéz#############
        If feladat_tipusa = "muveletek_nehez" Then
            txt_megoldás.Visible = False
            ' elso_szam is 10 to 19 and masodik_szam 1 to 9, so elso_szam is always the larger
            ' one; the signs from maradek and eredmeny are applied only when the expression is
            ' built.
            elso_szam = random.Next(10, 20)
            ' masodik_szam is never zero, so every product built in the templates below takes its
            ' sign from maradek and eredmeny alone and never drops to zero.
            masodik_szam = random.Next(1, 10)
            maradek = random.Next(1, 5)
            eredmeny = random.Next(1, 5)
            ' kombinacio picks one of the four expression templates below, each with even odds,
            ' independent of the two sign draws.
            kombinacio = random.Next(1, 5)


            ' Maps the draw 1 to 4 to a sign: 1 and 2 give +1, 3 and 4 give -1, each with even
            ' odds. The chain uses separate Ifs, so it only works while no mapped value equals a
            ' key tested later; 1 and -1 never do.
            If maradek = 1 Then
                maradek = 1
            End If
            If maradek = 2 Then
                maradek = 1
            End If
            If maradek = 3 Then
                maradek = -1
            End If
            If maradek = 4 Then
                maradek = -1
            End If
            '----------------------------------------
            If eredmeny = 1 Then
                ' eredmeny becomes -1 for draws 1 and 3 and +1 for draws 2 and 4, independent of
                ' maradek.
                eredmeny = -1
            End If
            If eredmeny = 2 Then
                eredmeny = 1
            End If
            If eredmeny = 3 Then
                eredmeny = -1
            End If
            If eredmeny = 4 Then
                eredmeny = 1
            End If

            If kombinacio = 1 Then
                ' Prompt and answer must encode the same expression: "." is shown as the
                ' multiplication sign, and the answer applies the same brackets. With elso_szam
                ' 12, masodik_szam 3, maradek 1 and eredmeny -1 the prompt is
                ' "[12.(15)+3-(-36)].-3=", and the answer is (180 + 3 + 36) * -3 = -657.
                txt_feladat.Text = "[" & Convert.ToString(elso_szam * maradek) & "." & "(" & Convert.ToString(((masodik_szam * maradek) + elso_szam)) &
                ")" & "+" & Convert.ToString(masodik_szam) & "-" & "(" & Convert.ToString(((masodik_szam * elso_szam * eredmeny))) & ")" & "]" & "." &
                Convert.ToString(masodik_szam * eredmeny) & "="
                txt_megoldás.Text = Convert.ToString(((((elso_szam * maradek) * ((masodik_szam * maradek) + elso_szam) + masodik_szam) - (masodik_szam * elso_szam * eredmeny)) * masodik_szam * eredmeny))
            End If

            If kombinacio = 2 Then
                ' With 12, 3, maradek -1 and eredmeny 1 the prompt is "-12+15+[3.(36)].-12=", and
                ' the answer is -12 + 15 + 3 * 36 * -12 = -1293.
                txt_feladat.Text = Convert.ToString(elso_szam * maradek) & "+" & Convert.ToString(masodik_szam + elso_szam) & "+" & "[" &
                Convert.ToString(masodik_szam) & "." & "(" & Convert.ToString((masodik_szam * elso_szam * eredmeny)) & ")" & "]" & "." &
                Convert.ToString(elso_szam * maradek) & "="
                txt_megoldás.Text = Convert.ToString(((elso_szam * maradek) + (elso_szam + masodik_szam) + ((masodik_szam * masodik_szam) * elso_szam * eredmeny * (elso_szam * maradek))))
            End If

            If kombinacio = 3 Then
                ' With 12, 3, maradek -1 and eredmeny 1 the prompt is "[-12-(-9)].3+(36)=", which
                ' gives -9 + 36 = 27; the square bracket always reduces to -masodik_szam.
                txt_feladat.Text = "[" & Convert.ToString(elso_szam * maradek) & "-" & "(" & Convert.ToString(masodik_szam + elso_szam * maradek) &
                ")" & "]" & "." & Convert.ToString(masodik_szam) & "+" & "(" & Convert.ToString(masodik_szam * elso_szam * eredmeny) & ")" & "="
                txt_megoldás.Text = Convert.ToString((((elso_szam * maradek) - ((elso_szam * maradek) + masodik_szam)) * masodik_szam) + (masodik_szam * elso_szam * eredmeny))
            End If

            If kombinacio = 4 Then
                ' With 12, 3, 1 and 1 the prompt is "[12-(15)]+3.(36)=", which gives -3 + 108 =
                ' 105.
                txt_feladat.Text = "[" & Convert.ToString(elso_szam * maradek) & "-" & "(" & Convert.ToString(masodik_szam * maradek + elso_szam) &
                ")" & "]" & "+" & Convert.ToString(masodik_szam) & "." & "(" & Convert.ToString(masodik_szam * elso_szam * eredmeny) & ")" & "="
                txt_megoldás.Text = Convert.ToString((((elso_szam * maradek) - (elso_szam + (masodik_szam * maradek))) + (masodik_szam * masodik_szam * elso_szam * eredmeny)))
            End If

        End If
        '###############FELADATOK FELTÖLTÉSE1,közepes#############
        If feladat_tipusa = "muveletek_kozep" Then
            txt_megoldás.Visible = False
            ' Same ranges and sign draws as the hard mode, but the prompts have no square
            ' brackets.
            elso_szam = random.Next(10, 20)
            masodik_szam = random.Next(1, 10)
            maradek = random.Next(1, 5)
            eredmeny = random.Next(1, 5)
            kombinacio = random.Next(1, 5)


            If maradek = 1 Then
                maradek = 1
            End If
            If maradek = 2 Then
                maradek = 1
            End If
            If maradek = 3 Then
                maradek = -1
            End If
            If maradek = 4 Then
                maradek = -1
            End If
            '----------------------------------------
            If eredmeny = 1 Then
                eredmeny = -1
            End If
            If eredmeny = 2 Then
                eredmeny = 1
            End If
            If eredmeny = 3 Then
                eredmeny = -1
            End If
            If eredmeny = 4 Then
                eredmeny = 1
            End If

            If kombinacio = 1 Then
                ' With 12, 3, 1 and 1 the prompt is "12.(15)+3-(36)=", and the answer is 180 + 3 -
                ' 36 = 147.
                txt_feladat.Text = Convert.ToString(elso_szam * maradek) & "." & "(" & Convert.ToString(((masodik_szam * maradek) + elso_szam)) &
               ")" & "+" & Convert.ToString(masodik_szam) & "-" & "(" & Convert.ToString((masodik_szam * elso_szam * eredmeny)) & ")" & "="
                txt_megoldás.Text = Convert.ToString((((elso_szam * maradek) * (elso_szam + (masodik_szam * maradek)) + masodik_szam) - ((masodik_szam * elso_szam * eredmeny))))
            End If

            If kombinacio = 2 Then
                ' With 12, 3, 1 and -1 the prompt is "12+15+3.(-36)=", and the answer is 12 + 15 -
                ' 108 = -81.
                txt_feladat.Text = Convert.ToString(elso_szam * maradek) & "+" & Convert.ToString(masodik_szam + elso_szam) & "+" &
               Convert.ToString(masodik_szam) & "." & "(" & Convert.ToString((masodik_szam * elso_szam * eredmeny)) & ")" & "="
                txt_megoldás.Text = Convert.ToString(((elso_szam * maradek) + (elso_szam + masodik_szam) + ((masodik_szam * masodik_szam) * elso_szam * eredmeny)))
            End If

            If kombinacio = 3 Then
                ' With 12, 3, 1 and 1 the prompt is "12-(9).3+(36)=". The product binds before the
                ' minus and the plus, so the answer is 12 - 27 + 36 = 21, which is the order the
                ' answer expression below uses.
                txt_feladat.Text = Convert.ToString(elso_szam * maradek) & "-" & "(" & Convert.ToString(elso_szam * maradek - masodik_szam) &
                ")" & "." & Convert.ToString(masodik_szam) & "+" & "(" & Convert.ToString(masodik_szam * elso_szam * eredmeny) & ")" & "="
                txt_megoldás.Text = Convert.ToString(((elso_szam * maradek) - ((elso_szam * maradek) - masodik_szam) * masodik_szam + (masodik_szam * elso_szam * eredmeny)))
            End If

            If kombinacio = 4 Then
                ' With 12, 3, -1 and 1 the prompt is "-12-(9)+3.(36)=", and the answer is -12 - 9
                ' + 108 = 87.
                txt_feladat.Text = Convert.ToString(elso_szam * maradek) & "-" & "(" & Convert.ToString(masodik_szam * maradek + elso_szam) &
                ")" & "+" & Convert.ToString(masodik_szam) & "." & "(" & Convert.ToString((masodik_szam * elso_szam * eredmeny)) & ")" & "="
                txt_megoldás.Text = Convert.ToString(((elso_szam * maradek) - (elso_szam + masodik_szam * maradek) + ((masodik_szam * masodik_szam * elso_szam * eredmeny))))
            End If

        End If

        '###############FELADATOK FELTÖLTÉSE1#############
        If feladat_tipusa = "muveletek_alap" Then
            txt_megoldás.Visible = False
            elso_szam = random.Next(10, 20)
            masodik_szam = random.Next(1, 10)
            maradek = random.Next(1, 5)
            eredmeny = random.Next(1, 5)
            kombinacio = random.Next(1, 5)


            If maradek = 1 Then
                maradek = 1
            End If
            If maradek = 2 Then
                maradek = 1
            End If
            If maradek = 3 Then
                maradek = -1
            End If
            If maradek = 4 Then
                maradek = -1
            End If
            '----------------------------------------
            If eredmeny = 1 Then
                ' In the basic mode every draw maps eredmeny to 1, so the products built with
                ' eredmeny are never negative.
                eredmeny = 1
            End If
            If eredmeny = 2 Then
                eredmeny = 1
            End If
            If eredmeny = 3 Then
                eredmeny = 1
            End If
            If eredmeny = 4 Then
                eredmeny = 1
            End If

            If kombinacio = 1 Then
                ' With 12 and 3 the prompt is "12.15+3-36 =", where "." binds before "+" and "-";
                ' the answer is 180 + 3 - 36 = 147.
                txt_feladat.Text = Convert.ToString(elso_szam) & "." & Convert.ToString((masodik_szam + elso_szam)) & "+" & Convert.ToString(masodik_szam) & "-" & Convert.ToString((masodik_szam * elso_szam * eredmeny)) & " ="
                txt_megoldás.Text = Convert.ToString(((elso_szam * (elso_szam + masodik_szam)) + masodik_szam - (masodik_szam * elso_szam * eredmeny)))
            End If

            If kombinacio = 2 Then
                ' With 12 and 3 the prompt is "12+15+3.36 =", and the answer is 12 + 15 + 108 =
                ' 135.
                txt_feladat.Text = Convert.ToString(elso_szam) & "+" & Convert.ToString((masodik_szam + elso_szam)) & "+" & Convert.ToString(masodik_szam) & "." & Convert.ToString((masodik_szam * elso_szam * eredmeny)) & " ="
                txt_megoldás.Text = Convert.ToString((elso_szam + (elso_szam + masodik_szam)) + ((masodik_szam * masodik_szam * elso_szam * eredmeny)))
            End If

            If kombinacio = 3 Then
                ' With 12 and 3 the prompt is "62-9.3+36 =", and the answer is 62 - 27 + 36 = 71.
                ' elso_szam is at least 10 and masodik_szam at most 9, so the bracketed difference
                ' is never negative.
                txt_feladat.Text = Convert.ToString(elso_szam + 50) & "-" & Convert.ToString(elso_szam - masodik_szam) & "." & Convert.ToString(masodik_szam) & "+" & Convert.ToString(masodik_szam * elso_szam * eredmeny) & " ="
                txt_megoldás.Text = Convert.ToString(((elso_szam + 50) - (((elso_szam) - (masodik_szam)) * masodik_szam)) + (masodik_szam * elso_szam * eredmeny))
            End If

            If kombinacio = 4 Then
                ' With 12 and 3 the prompt is "42-15+3.36 =", and the answer is 27 + 108 = 135.
                txt_feladat.Text = Convert.ToString(elso_szam + 30) & "-" & Convert.ToString(masodik_szam + elso_szam) & "+" & Convert.ToString(masodik_szam) & "." & Convert.ToString((masodik_szam * elso_szam * eredmeny)) & " ="
                txt_megoldás.Text = Convert.ToString(((elso_szam + 30) - ((elso_szam + masodik_szam))) + ((masodik_szam * masodik_szam * elso_szam * eredmeny)))
            End If

        End If

        '###############FELADATOK FELTÖLTÉSE2#############
        If feladat_tipusa = "szorzastizedes" Then
            txt_megoldás.Visible = False
            ' Both integers are 10 to 499 before scaling, so with the divisor 10000 a factor can
            ' be as small as 0.001.
            elso_szam = random.Next(10, 500)
            masodik_szam = random.Next(10, 500)
            ' In this block maradek and eredmeny hold powers of ten, not signs. The shared fields
            ' take whatever meaning the running block gives them, and each block redraws them, so
            ' nothing from an earlier exercise carries over.
            maradek = random.Next(1, 5)
            eredmeny = random.Next(1, 5)


            ' Maps draws 1 to 4 to the divisors 10, 100, 1000 and 10000, giving one to four
            ' decimal places. The mapped values are above 4, so no later test remaps them.
            If maradek = 1 Then
                maradek = 10
            End If
            If maradek = 2 Then
                maradek = 100
            End If
            If maradek = 3 Then
                maradek = 1000
            End If
            If maradek = 4 Then
                maradek = 10000
            End If
            '----------------------------------------
            If eredmeny = 1 Then
                eredmeny = 10
            End If
            If eredmeny = 2 Then
                eredmeny = 100
            End If
            If eredmeny = 3 Then
                eredmeny = 1000
            End If
            If eredmeny = 4 Then
                eredmeny = 10000
            End If
            ' 123 / 100 and 45 / 10 give "1.23 . 4.5 = " with the answer 5.535. Both sides are
            ' Doubles written with the current culture's decimal separator.
            txt_feladat.Text = Convert.ToString(elso_szam / maradek) & " . " & Convert.ToString(masodik_szam / eredmeny) & " = "
            ' The product can have up to eight decimal places. For example, 1.23 . 0.045 gives
            ' 0.05535.
            txt_megoldás.Text = Convert.ToString((elso_szam / maradek) * (masodik_szam / eredmeny))
        End If
        '###############FELADATOK FELTÖLTÉSE2############# negativ számok 1
        If feladat_tipusa = "szorzasnegativ-" Then
            txt_megoldás.Visible = False
            elso_szam = random.Next(1, 100)
            ' elso_szam starts at 1 but masodik_szam at 10, so the second factor always has two
            ' digits before its sign.
            masodik_szam = random.Next(10, 100)
            maradek = random.Next(1, 5)
            eredmeny = random.Next(1, 5)


            ' Draws 1 and 4 give +1, and 2 and 3 give -1; eredmeny below uses the opposite
            ' mapping. The draws are independent, so each sign pair is equally likely.
            If maradek = 1 Then
                maradek = 1
            End If
            If maradek = 2 Then
                maradek = -1
            End If
            If maradek = 3 Then
                maradek = -1
            End If
            If maradek = 4 Then
                maradek = 1
            End If
            '----------------------------------------
            If eredmeny = 1 Then
                eredmeny = -1
            End If
            If eredmeny = 2 Then
                eredmeny = 1
            End If
            If eredmeny = 3 Then
                eredmeny = 1
            End If
            If eredmeny = 4 Then
                eredmeny = -1
            End If

            ' Both factors are bracketed, positive ones too, e.g. "(12) . (-35) = ".
            txt_feladat.Text = "(" & Convert.ToString(elso_szam * maradek) & ")" & " . " &
            "(" & Convert.ToString(masodik_szam * eredmeny) & ")" & " = "
            ' For example (-12) . (35) gives -420.
            txt_megoldás.Text = Convert.ToString((elso_szam * maradek) * (masodik_szam * eredmeny))

        End If
        '###############FELADATOK FELTÖLTÉSE2############# negativ számok 1
        If feladat_tipusa = "osztasnegativ-" Then
            txt_megoldás.Visible = False
            elso_szam = random.Next(1, 100)
            ' masodik_szam starts at 10, so the divisor is never zero.
            masodik_szam = random.Next(10, 100)
            maradek = random.Next(1, 5)
            eredmeny = random.Next(1, 5)


            If maradek = 1 Then
                maradek = 1
            End If
            If maradek = 2 Then
                maradek = -1
            End If
            If maradek = 3 Then
                maradek = -1
            End If
            If maradek = 4 Then
                maradek = 1
            End If
            '----------------------------------------
            If eredmeny = 1 Then
                eredmeny = -1
            End If
            If eredmeny = 2 Then
                eredmeny = 1
            End If
            If eredmeny = 3 Then
                eredmeny = 1
            End If
            If eredmeny = 4 Then
                eredmeny = -1
            End If

            ' Both numbers are bracketed, and the divisor keeps its sign, e.g. "(-45) : (20) = ".
            txt_feladat.Text = "(" & Convert.ToString(elso_szam * maradek) & ")" & " : " & "(" &
                Convert.ToString(masodik_szam * eredmeny) & ")" & " = "
            ' "/" gives a Double quotient, e.g. (-45) : (20) gives -2.25, and 10 : 30 shows up to
            ' 15 significant digits.
            txt_megoldás.Text = Convert.ToString((elso_szam * maradek) / (masodik_szam * eredmeny))

        End If
        '###############FELADATOK FELTÖLTÉSE2############# negativ számok 1
        If feladat_tipusa = "osszeadasnegativ+" Then
            txt_megoldás.Visible = False
            elso_szam = random.Next(1, 100)
            masodik_szam = random.Next(10, 100)
            maradek = random.Next(1, 5)
            eredmeny = random.Next(1, 5)


            If maradek = 1 Then
                maradek = 1
            End If
            If maradek = 2 Then
                maradek = -1
            End If
            If maradek = 3 Then
                maradek = -1
            End If
            If maradek = 4 Then
                maradek = 1
            End If
            '----------------------------------------
            If eredmeny = 1 Then
                eredmeny = -1
            End If
            If eredmeny = 2 Then
                eredmeny = 1
            End If
            If eredmeny = 3 Then
                eredmeny = 1
            End If
            If eredmeny = 4 Then
                eredmeny = -1
            End If

            ' The answer is the signed sum. For example, "(12) + (-35) = " gives -23, and sums
            ' range from -198 to 198.
            txt_feladat.Text = "(" & Convert.ToString(elso_szam * maradek) & ")" & " + " &
            "(" & Convert.ToString(masodik_szam * eredmeny) & ")" & " = "
            ' For example (-12) + (35) gives 23.
            txt_megoldás.Text = Convert.ToString((elso_szam * maradek) + (masodik_szam * eredmeny))

        End If
        ' -----------------
        If feladat_tipusa = "osszeadasnegativ-" Then
            txt_megoldás.Visible = False
            ' Unlike the other negative modes, masodik_szam here starts at 1.
            elso_szam = random.Next(1, 100)
            masodik_szam = random.Next(1, 100)
            maradek = random.Next(1, 5)
            eredmeny = random.Next(1, 5)


            If maradek = 1 Then
                maradek = 1
            End If
            If maradek = 2 Then
                maradek = -1
            End If
            If maradek = 3 Then
                maradek = -1
            End If
            If maradek = 4 Then
                maradek = 1
            End If
            '----------------------------------------
            If eredmeny = 1 Then
                eredmeny = -1
            End If
            If eredmeny = 2 Then
                eredmeny = 1
            End If
            If eredmeny = 3 Then
                eredmeny = 1
            End If
            If eredmeny = 4 Then
                eredmeny = -1
            End If

            ' The second number is shown with its own sign inside the brackets, so subtracting a
            ' negative adds, as in (12) - (-5) = 17.
            txt_feladat.Text = "(" & Convert.ToString(elso_szam * maradek) & ")" & " - " &
            "(" & Convert.ToString(masodik_szam * eredmeny) & ")" & " = "
            ' For example (-12) - (-35) gives 23.
            txt_megoldás.Text = Convert.ToString((elso_szam * maradek) - (masodik_szam * eredmeny))

        End If

        '###############FELADATOK FELTÖLTÉSE3############# kerekítések
        If feladat_tipusa = "kerekites" Then
            txt_megoldás.Visible = False
            ' elso_szam is 100 to 899, so rounding to 1000 gives 0 below 500 and 1000 from 500 up,
            ' and rounding to 10000 always gives 0.
            elso_szam = random.Next(100, 900)
            ' Draws 1 to 4 become 10, 100, 1000 or 10000, the place to round to.
            masodik_szam = random.Next(1, 5)

            If masodik_szam = 1 Then
                masodik_szam = 10
            End If
            If masodik_szam = 2 Then
                masodik_szam = 100
            End If
            If masodik_szam = 3 Then
                masodik_szam = 1000
            End If
            If masodik_szam = 4 Then
                masodik_szam = 10000
            End If
            ' The prompt names only the number and the place, e.g. "347 --> 100", and the answer
            ' is the rounded number itself.
            txt_feladat.Text = Convert.ToString((elso_szam)) & " --> " & Convert.ToString((masodik_szam))
            ' maradek is the part below the rounding place, and 5 * (masodik_szam / 10) is half of
            ' that place. The two Ifs below are complementary, so exactly one of them sets the
            ' answer, and a remainder of exactly half rounds up: 347 to 10 gives 7 ≥ 5, so 350;
            ' 347 to 100 gives 47 < 50, so 300; 350 to 100 gives 50 ≥ 50, so 400.
            maradek = elso_szam Mod masodik_szam
            ' For rounding to 1000 the half is 500. 650 gives a remainder of 650, which is at
            ' least 500, so Ceiling(0.65) * 1000 = 1000.
            If maradek >= 5 * (masodik_szam / 10) Then
                ' "/" is floating-point division in Visual Basic, so Ceiling and Floor see the
                ' fractional quotient, e.g. 347 / 10 = 34.7, which gives 35 * 10 = 350.
                txt_megoldás.Text = Convert.ToString(Math.Ceiling(elso_szam / masodik_szam) * masodik_szam)
            End If
            ' A remainder of 0 also takes this branch, and Floor leaves the number unchanged: 340
            ' to 10 gives Floor(34) * 10 = 340.
            If maradek < 5 * (masodik_szam / 10) Then
                ' Floor drops the fraction: 347 / 100 = 3.47 gives 3 * 100 = 300.
                txt_megoldás.Text = Convert.ToString(Math.Floor(elso_szam / masodik_szam) * masodik_szam)
            End If
        End If
        '###############FELADATOK FELTÖLTÉSE3############# törtekkel
        If feladat_tipusa = "kivonastizedes" Then
            txt_megoldás.Visible = False
            ' elso_szam is 500 to 1499 and masodik_szam 100 to 499. Each is scaled by its own
            ' divisor below.
            elso_szam = random.Next(500, 1500)
            masodik_szam = random.Next(100, 500)
            maradek = random.Next(1, 5)
            eredmeny = random.Next(1, 5)


            ' The divisor of elso_szam is 10 or 100 for draws 1 and 2, and 1 for draws 3 and 4, so
            ' half the prompts start with a whole number. The mapped 1 comes after the test for 1,
            ' so it is not remapped to 10.
            If maradek = 1 Then
                maradek = 10
            End If
            If maradek = 2 Then
                maradek = 100
            End If
            If maradek = 3 Then
                maradek = 1
            End If
            If maradek = 4 Then
                maradek = 1
            End If
            '----------------------------------------
            If eredmeny = 1 Then
                eredmeny = 10
            End If
            If eredmeny = 2 Then
                eredmeny = 100
            End If
            If eredmeny = 3 Then
                eredmeny = 1000
            End If
            If eredmeny = 4 Then
                eredmeny = 10000
            End If
            ' 1234 / 100 - 345 / 1000 gives "12.34 - 0.345 = " with the answer 11.995.
            txt_feladat.Text = Convert.ToString(elso_szam / maradek) & " - " & Convert.ToString(masodik_szam / eredmeny) & " = "
            ' With the divisor 100 the first term can be as small as 5 and the second as large as
            ' 49.9, so the expected difference can be negative, e.g. 5.12 - 49.9 gives -44.78.
            txt_megoldás.Text = Convert.ToString((elso_szam / maradek) - (masodik_szam / eredmeny))
        End If

        '###############FELADATOK FELTÖLTÉSE4#############
        If feladat_tipusa = "kivonasnagy" Then
            txt_megoldás.Visible = False
            ' 5000 to 14999 minus 1000 to 4999, so the difference is at least 1.
            elso_szam = random.Next(5000, 15000)
            ' The difference ranges from 5000 - 4999 = 1 up to 14999 - 1000 = 13999.
            masodik_szam = random.Next(1000, 5000)

            txt_feladat.Text = Convert.ToString(elso_szam) & " - " & Convert.ToString(masodik_szam) & " = "
            txt_megoldás.Text = Convert.ToString(elso_szam - masodik_szam)
        End If

        '###############FELADATOK FELTÖLTÉSE5#############
        If feladat_tipusa = "kivonas100" Then
            txt_megoldás.Visible = False
            ' 500 to 999 minus 1 to 499, so the difference is at least 1.
            elso_szam = random.Next(500, 1000)
            ' The difference ranges from 500 - 499 = 1 up to 999 - 1 = 998.
            masodik_szam = random.Next(1, 500)

            txt_feladat.Text = Convert.ToString(elso_szam) & " - " & Convert.ToString(masodik_szam) & " = "
            txt_megoldás.Text = Convert.ToString(elso_szam - masodik_szam)
        End If
        '###############FELADATOK FELTÖLTÉSE6#############
        If feladat_tipusa = "osszeadastizedes" Then
            txt_megoldás.Visible = False
            ' Both integers are 100 to 499, so after scaling each term lies between 0.01 and 49.9.
            elso_szam = random.Next(100, 500)
            masodik_szam = random.Next(100, 500)
            maradek = random.Next(1, 5)
            eredmeny = random.Next(1, 5)


            If maradek = 1 Then
                maradek = 10
            End If
            If maradek = 2 Then
                maradek = 100
            End If
            If maradek = 3 Then
                maradek = 1000
            End If
            If maradek = 4 Then
                maradek = 10000
            End If
            '----------------------------------------
            If eredmeny = 1 Then
                eredmeny = 10
            End If
            If eredmeny = 2 Then
                eredmeny = 100
            End If
            If eredmeny = 3 Then
                eredmeny = 1000
            End If
            If eredmeny = 4 Then
                eredmeny = 10000
            End If
            ' 123 / 10 + 456 / 1000 gives "12.3 + 0.456 = " with the answer 12.756.
            txt_feladat.Text = Convert.ToString(elso_szam / maradek) & " + " & Convert.ToString(masodik_szam / eredmeny) & " = "
            ' The sum can need up to four decimal places, e.g. 12.3 + 0.0456 gives 12.3456.
            txt_megoldás.Text = Convert.ToString((elso_szam / maradek) + (masodik_szam / eredmeny))
        End If

        '###############FELADATOK FELTÖLTÉSE7#############
        If feladat_tipusa = "osszeadasnagy" Then
            txt_megoldás.Visible = False
            ' Both terms are 1000 to 9999, so the sum is 2000 to 19998.
            elso_szam = random.Next(1000, 10000)
            masodik_szam = random.Next(1000, 10000)

            txt_feladat.Text = Convert.ToString(elso_szam) & " + " & Convert.ToString(masodik_szam) & " = "
            txt_megoldás.Text = Convert.ToString(elso_szam + masodik_szam)
        End If

        '###############FELADATOK FELTÖLTÉSE8#############
        If feladat_tipusa = "osszeadas100" Then
            txt_megoldás.Visible = False
            ' Both terms are 1 to 999.
            elso_szam = random.Next(1, 1000)
            masodik_szam = random.Next(1, 1000)

            txt_feladat.Text = Convert.ToString(elso_szam) & " + " & Convert.ToString(masodik_szam) & " = "
            ' The sum ranges from 2 to 1998.
            txt_megoldás.Text = Convert.ToString(elso_szam + masodik_szam)
        End If

        '###############FELADATOK FELTÖLTÉSE9 #############
        If feladat_tipusa = "osztastizedes" Then
            txt_megoldás.Visible = False
            elso_szam = random.Next(600, 5000)
            masodik_szam = random.Next(11, 99)


            ' masodik_szam 11 to 98, divided by 10, gives a divisor from 1.1 to 9.8 that is never
            ' zero; e.g. 1000 : 2.5 gives 400.
            txt_feladat.Text = Convert.ToString(elso_szam) & " : " & Convert.ToString(masodik_szam / 10) & " = "
            txt_megoldás.Text = Convert.ToString(elso_szam / (masodik_szam / 10))

        End If
        '###############FELADATOK FELTÖLTÉSE9 #############...végén osztunk...
        If feladat_tipusa = "osztasketjegyu" Then
            txt_megoldás.Visible = False
            elso_szam = random.Next(600, 5000)
            ' The dividend is 600 to 4999 and the divisor 11 to 98, always two digits.
            masodik_szam = random.Next(11, 99)


            txt_feladat.Text = Convert.ToString(elso_szam) & " : " & Convert.ToString(masodik_szam) & " = "
            ' The quotient is a Double, e.g. 1000 : 13 shows 76.9230769230769.
            txt_megoldás.Text = Convert.ToString(elso_szam / masodik_szam)

        End If

        '###############FELADATOK FELTÖLTÉSE10 #############
        If feladat_tipusa = "osztas100t" Then
            txt_megoldás.Visible = False
            ' The dividend is 50 to 499, the same range as osztas100, so both kinds show prompts
            ' of the same size.
            elso_szam = random.Next(50, 500)
            masodik_szam = random.Next(1, 11)

            txt_feladat.Text = Convert.ToString(elso_szam) & " : " & Convert.ToString(masodik_szam) & " = "
            ' masodik_szam is 1 to 10, and "/" keeps the fraction, e.g. 499 : 10 gives 49.9.
            txt_megoldás.Text = Convert.ToString(elso_szam / masodik_szam)

        End If

        '###############FELADATOK FELTÖLTÉSE10 #############
        If feladat_tipusa = "osztas100" Then
            txt_megoldás.Visible = False
            elso_szam = random.Next(50, 500)
            masodik_szam = random.Next(1, 11)

            txt_feladat.Text = Convert.ToString(elso_szam) & " : " & Convert.ToString(masodik_szam) & " = "
            ' "\" is integer division, so the expected answer drops the remainder, e.g. 499 \ 10 =
            ' 49, while osztas100t above expects 49.9 for the same prompt.
            txt_megoldás.Text = Convert.ToString(elso_szam \ masodik_szam)

        End If


        '###############FELADATOK FELTÖLTÉSE10 #############
        If feladat_tipusa = "szorzas_osztas10_100" Then
            txt_megoldás.Visible = False
            elso_szam = random.Next(1, 5)

            ' Draws 1 to 4 become 10, 100, 1000 or 10000; the mapped values are above 4, so later
            ' tests do not hit them.
            If elso_szam = 1 Then
                elso_szam = 10
            End If
            If elso_szam = 2 Then
                elso_szam = 100
            End If
            If elso_szam = 3 Then
                elso_szam = 1000
            End If
            If elso_szam = 4 Then
                elso_szam = 10000
            End If
            ' random.Next(1, 1000) gives 1 to 999, so the number shown has one to three digits.
            masodik_szam = random.Next(1, 1000)

            txt_feladat.Text = Convert.ToString(masodik_szam) & " . " & Convert.ToString(elso_szam) & " = "
            ' For example 347 . 100 gives 34700; the largest answer is 999 * 10000 = 9990000.
            txt_megoldás.Text = Convert.ToString(elso_szam * masodik_szam)

        End If

        '###############FELADATOK FELTÖLTÉSE10 #############
        If feladat_tipusa = "szorzas_osztas100" Then
            txt_megoldás.Visible = False
            ' Both factors are 1 to 99.
            elso_szam = random.Next(1, 100)
            masodik_szam = random.Next(1, 100)

            txt_feladat.Text = Convert.ToString(elso_szam) & " . " & Convert.ToString(masodik_szam) & " = "
            txt_megoldás.Text = Convert.ToString(elso_szam * masodik_szam)

        End If

        '################ÚJ 9 BETÖLTÉSHEZ TÖRTÉNŐ KÓD  10db feladatbil
        If feladat_tipusa = "szorzas_osztas100+" Then
            txt_megoldás.Visible = False
            ' Both factors are 99 to 998, so the product is at most 996004.
            elso_szam = random.Next(99, 999)
            masodik_szam = random.Next(99, 999)

            txt_feladat.Text = Convert.ToString(elso_szam) & " . " & Convert.ToString(masodik_szam) & " = "
            txt_megoldás.Text = Convert.ToString(elso_szam * masodik_szam)

        End If

        If feladat_tipusa = "szerkesztes" Then
            ' Like the shape blocks, this one sets txt_irasjel to "1" and hides the answer before
            ' the draw.
            txt_irasjel.Text = "1"
            txt_megoldás.Visible = False
            ' sorszam is 1 to 28. Cases 15 to 28 repeat cases 1 to 14 one for one, so each of the
            ' 14 pictures is equally likely; picture pairs such as eleme and eleme_jel expect the
            ' same answer.
            sorszam = random.Next(1, 29)
            ' Each case sets the picture, the path text and the answer as a set. A case in the
            ' second half has to stay identical to its twin in the first half, or the odds between
            ' pictures stop being even.
            If sorszam = 1 Then
                pic_feladat.Image = My.Resources.egyenes
                txt_mi_vana_kepen.Text = "data\egyenes.png"
                txt_megoldás.Text = "Egyenes"

            End If
            If sorszam = 2 Then
                pic_feladat.Image = My.Resources.egyenesek
                txt_mi_vana_kepen.Text = "data\egyenesek.png"
                txt_megoldás.Text = "Egyenesek"
            End If
            If sorszam = 3 Then
                pic_feladat.Image = My.Resources.eleme
                txt_mi_vana_kepen.Text = "data\eleme.png"
                txt_megoldás.Text = "Eleme"
            End If
            If sorszam = 4 Then
                pic_feladat.Image = My.Resources.eleme_jel
                txt_mi_vana_kepen.Text = "data\eleme_jel.png"
                ' This case shows a different picture from case 3 but expects the same "Eleme".
                ' Cases 6 and 7, and 10 and 11, work the same way; case 9 expects "Metszet", while
                ' case 8 expects "Metszéspont".
                txt_megoldás.Text = "Eleme"
            End If
            If sorszam = 5 Then
                pic_feladat.Image = My.Resources.felegyenes
                txt_mi_vana_kepen.Text = "data\felegyenes.png"
                txt_megoldás.Text = "Félegyenes"
            End If
            If sorszam = 6 Then
                pic_feladat.Image = My.Resources.meroleges
                txt_mi_vana_kepen.Text = "data\meroleges.png"
                txt_megoldás.Text = "Merőleges"
            End If
            If sorszam = 7 Then
                pic_feladat.Image = My.Resources.meroleges_jel
                txt_mi_vana_kepen.Text = "data\meroleges_jel.png"
                txt_megoldás.Text = "Merőleges"
            End If
            If sorszam = 8 Then
                pic_feladat.Image = My.Resources.metszespont
                txt_mi_vana_kepen.Text = "data\metszespont.png"
                txt_megoldás.Text = "Metszéspont"
            End If
            If sorszam = 9 Then
                pic_feladat.Image = My.Resources.metszet_jel
                txt_mi_vana_kepen.Text = "data\metszet_jel.png"
                txt_megoldás.Text = "Metszet"
            End If
            If sorszam = 10 Then
                pic_feladat.Image = My.Resources.parhuzamos
                txt_mi_vana_kepen.Text = "data\parhuzamos.png"
                txt_megoldás.Text = "Párhuzamos"
            End If
            If sorszam = 11 Then
                pic_feladat.Image = My.Resources.parhuzamos_jel
                txt_mi_vana_kepen.Text = "data\parhuzamos_jel.png"
                txt_megoldás.Text = "Párhuzamos"
            End If
            If sorszam = 12 Then
                ' Case 12 writes the path before the picture. The two assignments are independent,
                ' so the order does not matter.
                txt_mi_vana_kepen.Text = "data\pontok.png"
                pic_feladat.Image = My.Resources.pontok
                txt_megoldás.Text = "Pontok"
            End If
            If sorszam = 13 Then
                pic_feladat.Image = My.Resources.szakasz
                txt_mi_vana_kepen.Text = "data\szakasz.png"
                txt_megoldás.Text = "Szakasz"
            End If
            If sorszam = 14 Then
                pic_feladat.Image = My.Resources.tavolsag
                txt_mi_vana_kepen.Text = "data\tavolsag.png"
                txt_megoldás.Text = "Távolság"
            End If


            If sorszam = 15 Then
                pic_feladat.Image = My.Resources.egyenes
                txt_mi_vana_kepen.Text = "data\egyenes.png"
                txt_megoldás.Text = "Egyenes"
            End If
            If sorszam = 16 Then
                pic_feladat.Image = My.Resources.egyenesek
                txt_mi_vana_kepen.Text = "data\egyenesek.png"
                txt_megoldás.Text = "Egyenesek"
            End If
            If sorszam = 17 Then
                pic_feladat.Image = My.Resources.eleme
                txt_mi_vana_kepen.Text = "data\eleme.png"
                txt_megoldás.Text = "Eleme"
            End If
            If sorszam = 18 Then
                pic_feladat.Image = My.Resources.eleme_jel
                txt_mi_vana_kepen.Text = "data\eleme_jel.png"
                txt_megoldás.Text = "Eleme"
            End If
            If sorszam = 19 Then
                pic_feladat.Image = My.Resources.felegyenes
                txt_mi_vana_kepen.Text = "data\felegyenes.png"
                txt_megoldás.Text = "Félegyenes"
            End If
            If sorszam = 20 Then
                txt_mi_vana_kepen.Text = "data\meroleges.png"
                pic_feladat.Image = My.Resources.meroleges
                txt_megoldás.Text = "Merőleges"
            End If
            If sorszam = 21 Then
                pic_feladat.Image = My.Resources.meroleges_jel
                txt_mi_vana_kepen.Text = "data\meroleges_jel.png"
                txt_megoldás.Text = "Merőleges"
            End If
            If sorszam = 22 Then
                pic_feladat.Image = My.Resources.metszespont
                txt_mi_vana_kepen.Text = "data\metszespont.png"
                txt_megoldás.Text = "Metszéspont"
            End If
            If sorszam = 23 Then
                txt_mi_vana_kepen.Text = "data\metszet_jel.png"
                pic_feladat.Image = My.Resources.metszet_jel
                txt_megoldás.Text = "Metszet"
            End If
            If sorszam = 24 Then
                txt_mi_vana_kepen.Text = "data\parhuzamos.png"
                pic_feladat.Image = My.Resources.parhuzamos
                txt_megoldás.Text = "Párhuzamos"
            End If
            If sorszam = 25 Then
                txt_mi_vana_kepen.Text = "data\parhuzamos_jel.png"
                pic_feladat.Image = My.Resources.parhuzamos_jel
                txt_megoldás.Text = "Párhuzamos"
            End If
            If sorszam = 26 Then
                txt_mi_vana_kepen.Text = "data\pontok.png"
                pic_feladat.Image = My.Resources.pontok
                txt_megoldás.Text = "Pontok"
            End If
            If sorszam = 27 Then
                txt_mi_vana_kepen.Text = "data\szakasz.png"
                pic_feladat.Image = My.Resources.szakasz
                txt_megoldás.Text = "Szakasz"
            End If
            If sorszam = 28 Then
                txt_mi_vana_kepen.Text = "data\tavolsag.png"
                pic_feladat.Image = My.Resources.tavolsag
                txt_megoldás.Text = "Távolság"
            End If
        End If
        '######################################
        ' FELADAT feltöltése 20-as feldata,


        If feladat_tipusa = "terulet_me" Then   ' 20- as lista feladatfeltöltés
            ' elso_szam is 1 to 99 and kombinacio 1 to 20.
            txt_megoldás.Visible = False
            elso_szam = random.Next(1, 100)
            kombinacio = random.Next(1, 21)
            If kombinacio = 1 Then
                txt_feladat.Text = elso_szam & "km^2 --> ha"
                ' 1 km^2 = 100 ha, so 37 gives 3700.
                txt_megoldás.Text = Convert.ToString(elso_szam * 100)
            End If
            If kombinacio = 2 Then
                txt_feladat.Text = elso_szam & "ha --> dm^2"
                ' 1 ha = 10000 m^2 = 1000000 dm^2.
                txt_megoldás.Text = Convert.ToString(elso_szam * 1000000)
            End If
            If kombinacio = 3 Then
                txt_feladat.Text = elso_szam & "km^2 --> a"
                ' 1 km^2 = 100 ha = 10000 a.
                txt_megoldás.Text = Convert.ToString(elso_szam * 10000)
            End If
            If kombinacio = 4 Then
                txt_feladat.Text = elso_szam & "km^2 --> m^2"
                ' 1 km^2 = 1000000 m^2, so the largest draw, 99, gives 99000000.
                txt_megoldás.Text = Convert.ToString(elso_szam * 1000000)
            End If
            If kombinacio = 5 Then
                txt_feladat.Text = elso_szam & "m^2 --> dm^2"
                ' 1 m^2 = 100 dm^2, so 37 gives 3700.
                txt_megoldás.Text = Convert.ToString(elso_szam * 100)
            End If
            If kombinacio = 6 Then
                txt_feladat.Text = elso_szam & "m^2 --> cm^2"
                ' 1 m^2 = 10000 cm^2, so 37 gives 370000.
                txt_megoldás.Text = Convert.ToString(elso_szam * 10000)
            End If
            If kombinacio = 7 Then
                txt_feladat.Text = elso_szam & "m^2 --> mm^2"
                ' 1 m^2 = 1000000 mm^2, so 37 gives 37000000.
                txt_megoldás.Text = Convert.ToString(elso_szam * 1000000)
            End If
            If kombinacio = 8 Then
                txt_feladat.Text = Convert.ToString(elso_szam / 100) & "dm^2 --> cm^2"
                ' 0.37 dm^2 is 37 cm^2.
                txt_megoldás.Text = Convert.ToString((elso_szam / 100) * 100)
            End If

            If kombinacio = 9 Then
                txt_feladat.Text = elso_szam & "cm^2 --> mm^2"
                ' 1 cm^2 = 100 mm^2, so 37 gives 3700.
                txt_megoldás.Text = Convert.ToString(elso_szam * 100)
            End If
            If kombinacio = 10 Then
                txt_feladat.Text = Convert.ToString(elso_szam / 10) & "cm^2 --> mm^2"
                ' 37 gives 3.7 cm^2, which is 370 mm^2.
                txt_megoldás.Text = Convert.ToString((elso_szam / 10) * 100)
            End If
            If kombinacio = 11 Then
                txt_feladat.Text = Convert.ToString(elso_szam / 100) & "km^2 --> dm^2"
                ' 0.37 km^2 is 37000000 dm^2, since 1 km^2 = 100000000 dm^2.
                txt_megoldás.Text = Convert.ToString((elso_szam / 100) * 100000000)
            End If
            If kombinacio = 12 Then
                txt_feladat.Text = Convert.ToString(elso_szam / 100000) & "km^2 --> mm^2"
                ' 37 gives 0.00037 km^2. 1 km^2 = 1000000000000 mm^2, so the answer is 370000000;
                ' the literal is a Double because it is beyond the Integer range.
                txt_megoldás.Text = Convert.ToString((elso_szam / 100000) * 1000000000000.0)
            End If
            If kombinacio = 13 Then
                txt_feladat.Text = elso_szam & "mm^2 --> cm^2"
                ' 37 mm^2 gives 0.37 cm^2.
                txt_megoldás.Text = Convert.ToString(elso_szam / 100)
            End If
            If kombinacio = 14 Then
                txt_feladat.Text = elso_szam & "mm^2 --> dm^2"
                ' 1 dm^2 = 10000 mm^2, so 37 gives 0.0037.
                txt_megoldás.Text = Convert.ToString(elso_szam / 10000)
            End If
            If kombinacio = 15 Then
                txt_feladat.Text = elso_szam & "mm^2 --> m^2"
                txt_megoldás.Text = Convert.ToString(elso_szam / 1000000)
            End If
            If kombinacio = 16 Then
                txt_feladat.Text = elso_szam & "cm^2 --> dm^2"
                ' 37 cm^2 gives 0.37 dm^2.
                txt_megoldás.Text = Convert.ToString(elso_szam / 100)
            End If
            If kombinacio = 17 Then
                txt_feladat.Text = elso_szam & "cm^2 --> m^2"
                ' 1 m^2 = 10000 cm^2, so 37 gives 0.0037.
                txt_megoldás.Text = Convert.ToString(elso_szam / 10000)
            End If
            If kombinacio = 18 Then
                txt_feladat.Text = elso_szam & "dm^2 --> m^2"
                ' 37 dm^2 gives 0.37 m^2.
                txt_megoldás.Text = Convert.ToString(elso_szam / 100)
            End If
            If kombinacio = 19 Then
                txt_feladat.Text = elso_szam & "m^2 --> km^2"
                txt_megoldás.Text = Convert.ToString(elso_szam / 1000000)
            End If
            If kombinacio = 20 Then
                txt_feladat.Text = Convert.ToString(elso_szam / 1000) & "km^2 --> cm^2"
                ' 1 km^2 = 10000000000 cm^2, so 37 gives 0.037 km^2, which is 370000000 cm^2.
                txt_megoldás.Text = Convert.ToString((elso_szam / 1000) * 10000000000.0)
            End If
        End If


        ''31 FŐVÁLASZTÉK ELINDITASA
        If feladat_tipusa = "szorzotabla" Then

            txt_megoldás.Visible = False
            ' random.Next(1, 11) gives 1 to 10. These locals exist only inside this If, so the
            ' other tables can reuse the names.
            Dim szorzo_elso As Integer = random.Next(1, 11)
            Dim szorzo_masodik As Integer = random.Next(1, 11)
            ' Both factors are 1 to 10, so the product is 1 to 100. For example, "7 . 8 = "
            ' expects 56.
            txt_feladat.Text = Convert.ToString(szorzo_elso) & " . " & Convert.ToString(szorzo_masodik) & " = "
            txt_megoldás.Text = Convert.ToString(szorzo_elso * szorzo_masodik)
        End If
        If feladat_tipusa = "szorzotabla1020" Then

            txt_megoldás.Visible = False
            ' The first factor is 10 to 20 and the second 1 to 10.
            Dim szorzo_elso As Integer = random.Next(10, 21)
            ' The products range from 10 * 1 = 10 to 20 * 10 = 200.
            Dim szorzo_masodik As Integer = random.Next(1, 11)
            txt_feladat.Text = Convert.ToString(szorzo_elso) & " . " & Convert.ToString(szorzo_masodik) & " = "
            txt_megoldás.Text = Convert.ToString(szorzo_elso * szorzo_masodik)
        End If
        If feladat_tipusa = "szorzotabla_vegyes" Then

            txt_megoldás.Visible = False
            ' The first factor is 1 to 20 and the second 1 to 10.
            Dim szorzo_elso As Integer = random.Next(1, 21)
            Dim szorzo_masodik As Integer = random.Next(1, 11)
            txt_feladat.Text = Convert.ToString(szorzo_elso) & " . " & Convert.ToString(szorzo_masodik) & " = "
            txt_megoldás.Text = Convert.ToString(szorzo_elso * szorzo_masodik)
        End If
        If feladat_tipusa = "sajat_szorzotabla" Then

            txt_megoldás.Visible = False
            ' The table is the ticked box of Panel_szorzotabla, 2 to 9; the second factor is 1 to
            ' 10. With no box ticked there is no table, and the task stays as it was.
            Dim szorzotabla As Integer = 0
            ' The Ifs run in order, and each overwrites szorzotabla. If several boxes are ticked,
            ' the highest table wins; with 3 and 7 ticked the table is 7.
            If chk_2.Checked = True Then szorzotabla = 2
            If chk_3.Checked = True Then szorzotabla = 3
            If chk_4.Checked = True Then szorzotabla = 4
            If chk_5.Checked = True Then szorzotabla = 5
            If chk_6.Checked = True Then szorzotabla = 6
            If chk_7.Checked = True Then szorzotabla = 7
            If chk_8.Checked = True Then szorzotabla = 8
            If chk_9.Checked = True Then szorzotabla = 9
            If szorzotabla > 0 Then
                Dim szorzo_masodik As Integer = random.Next(1, 11)
                ' For example, table 7 with a draw of 8 shows "7 . 8 = " and expects 56.
                txt_feladat.Text = Convert.ToString(szorzotabla) & " . " & Convert.ToString(szorzo_masodik) & " = "
                txt_megoldás.Text = Convert.ToString(szorzotabla * szorzo_masodik)
            End If
        End If
        If feladat_tipusa = "_sajat" Then

            txt_megoldás.Visible = False
            ' Addition, subtraction and multiplication share this kind; the title tells which
            ' one it is. The count box gives how many numbers the task joins, and each number
            ' is drawn between the minimum and the maximum, then gets the chosen sign.
            Dim muveleti_jel As String = " + "
            ' The title is searched for both words in turn. A title holding both "Kivonás" and
            ' "Szorzás" gets the multiplication sign, and String.Contains compares
            ' case-sensitively, so a lower-case "kivonás" keeps the plus sign.
            If txt_feladatcim.Text.Contains("Kivonás") Then muveleti_jel = " - "
            If txt_feladatcim.Text.Contains("Szorzás") Then muveleti_jel = " . "
            Dim darab As Integer = 2
            If chk_3_szam.Checked = True Then darab = 3
            If chk_4_szam.Checked = True Then darab = 4
            ' As with the tables, the last ticked box wins, so with 3 and 5 both ticked the task
            ' joins five numbers.
            If chk_5_szam.Checked = True Then darab = 5
            ' The fields were checked by the panel's OK button. Before that, or if they were
            ' changed since, a field that is not a whole number leaves the task as it was.
            Try
                ' Convert.ToInt32 throws on empty text, on text that is not a whole number and on
                ' a value beyond the Integer range. Each of these ends in the Catch below before
                ' any output is written.
                Dim sajat_min As Integer = Convert.ToInt32(txt_sajat_min.Text)
                Dim sajat_max As Integer = Convert.ToInt32(txt_sajat_max.Text)
                Dim sajat_feladat As String = ""
                Dim sajat_eredmeny As Double = 0
                For i = 1 To darab
                    ' The +1 makes the maximum itself reachable. If the minimum is more than one
                    ' above the maximum, Next throws and the Catch leaves the previous task in
                    ' place.
                    Dim szam As Double = random.Next(sajat_min, sajat_max + 1)
                    If chk_tizedes.Checked = True Then
                        ' A decimal number with two places, still between the minimum and the
                        ' maximum, e.g. 37.45.
                        szam = random.Next(sajat_min, sajat_max) + random.Next(1, 100) / 100
                    End If
                    ' Math.Abs is applied after the draw, so with a negative minimum this box
                    ' folds the range onto positive numbers, e.g. -20 becomes 20.
                    If chk_pozitiv.Checked = True Then szam = Math.Abs(szam)
                    ' This line runs after the positive check, so with both boxes ticked every
                    ' number ends up negative.
                    If chk_negativ.Checked = True Then szam = -Math.Abs(szam)
                    ' And, unlike AndAlso, evaluates both sides, so random.Next(1, 3) is drawn for
                    ' every number even when the box is not ticked. When it is ticked, each number
                    ' flips sign with even odds, after the two checks above, so with chk_negativ
                    ' ticked as well half the numbers turn positive.
                    If chk_kevert_pn.Checked = True And random.Next(1, 3) = 1 Then szam = -szam
                    ' Negative numbers stand in brackets, as in the other negative-number kinds.
                    If szam < 0 Then
                        sajat_feladat = sajat_feladat & "(" & Convert.ToString(szam) & ")"
                    Else
                        sajat_feladat = sajat_feladat & Convert.ToString(szam)
                    End If
                    ' The first number seeds the result, and each later one is applied left to
                    ' right. This matches the shown task because only one sign is used: 8 - 3 - 2
                    ' gives 3.
                    If i = 1 Then
                        sajat_eredmeny = szam
                    Else
                        If muveleti_jel = " + " Then sajat_eredmeny = sajat_eredmeny + szam
                        If muveleti_jel = " - " Then sajat_eredmeny = sajat_eredmeny - szam
                        If muveleti_jel = " . " Then sajat_eredmeny = sajat_eredmeny * szam
                    End If
                    ' No sign follows the last number, so the text ends with a number and then
                    ' gets " = " below, e.g. "8 - 3 - 2 = ".
                    If i < darab Then sajat_feladat = sajat_feladat & muveleti_jel
                Next
                txt_feladat.Text = sajat_feladat & " = "
                ' A product of two-place decimals can carry more places, e.g. 1.5 . 2.25 gives
                ' 3.375.
                txt_megoldás.Text = Convert.ToString(sajat_eredmeny)
            Catch ex As Exception
            End Try
        End If

        ' Word problems. The rhombus and the parallelogram reuse the square's and the rectangle's
        ' kinds, so the shape is read from the end of the title, e.g. "kerület-rombusz".
        Dim alakzat As String = txt_feladatcim.Text.Substring(txt_feladatcim.Text.LastIndexOf("-") + 1)
        ' LastIndexOf returns -1 for a title without "-", so the Substring starts at 0 and the
        ' whole title becomes the shape word. The shape word is computed on every call, for every
        ' mode, but only the word-problem blocks use it.
        If feladat_tipusa = "kerulet_szoveg_negyzet" Then
            txt_megoldás.Visible = False
            ' The side is 2 to 50 m, so the fence is 8 to 200 m.
            elso_szam = random.Next(2, 51)
            ' szoveges_feladat_kiir puts each argument on its own label, clears the unused labels
            ' and copies the joined text into txt_szovegesfeladat, which log_teszt writes into the
            ' task column of the new row. This block changes neither txt_feladat nor the labels'
            ' visibility; szoveges_feladat_nullazo shows the labels.
            szoveges_feladat_kiir("Egy " & alakzat & " alakú kert oldala " & Convert.ToString(elso_szam) & " m.",
                                  "A kertet körbe kerítik.",
                                  "Hány méter kerítés kell hozzá?")
            txt_megoldás.Text = Convert.ToString(4 * elso_szam)
        End If
        If feladat_tipusa = "kerulet_szoveg_teglalap" Then
            txt_megoldás.Visible = False
            elso_szam = random.Next(3, 51)
            ' Next(2, elso_szam) never returns elso_szam, so the second side is 2 up to one less
            ' than the first and always shorter. elso_szam starts at 3, so the range is never
            ' empty.
            masodik_szam = random.Next(2, elso_szam)
            szoveges_feladat_kiir("Egy " & alakzat & " alakú kert egyik oldala " & Convert.ToString(elso_szam) & " m,",
                                  "a másik oldala " & Convert.ToString(masodik_szam) & " m.",
                                  "A kertet körbe kerítik.",
                                  "Hány méter kerítés kell hozzá?")
            ' 12 and 7 give 2 * (12 + 7) = 38.
            txt_megoldás.Text = Convert.ToString(2 * (elso_szam + masodik_szam))
        End If
        If feladat_tipusa = "kerulet_szoveg_haromszog" Then
            txt_megoldás.Visible = False
            ' The third side is shorter than the other two together and longer than their
            ' difference, so the three sides make a triangle.
            elso_szam = random.Next(2, 51)
            masodik_szam = random.Next(2, 51)
            ' For example, 5 and 9 give a third side from 5 to 13. Both sides are at least 2, so
            ' the upper bound is always above the lower one.
            harmadik_szam = random.Next(Math.Abs(elso_szam - masodik_szam) + 1, elso_szam + masodik_szam)
            szoveges_feladat_kiir("Egy háromszög alakú kert oldalai",
                                  Convert.ToString(elso_szam) & " m, " & Convert.ToString(masodik_szam) & " m és " & Convert.ToString(harmadik_szam) & " m.",
                                  "A kertet körbe kerítik.",
                                  "Hány méter kerítés kell hozzá?")
            ' 5, 9 and 7 give 21.
            txt_megoldás.Text = Convert.ToString(elso_szam + masodik_szam + harmadik_szam)
        End If
        If feladat_tipusa = "terulet_szoveg_negyzet" Then
            txt_megoldás.Visible = False
            elso_szam = random.Next(2, 51)
            ' This prompt writes "négyzet" itself rather than the shape word taken from the title.
            szoveges_feladat_kiir("Egy négyzet alakú kert oldala " & Convert.ToString(elso_szam) & " m.",
                                  "Hány négyzetméter a kert területe?")
            ' 12 gives 12 * 12 = 144.
            txt_megoldás.Text = Convert.ToString(elso_szam * elso_szam)
        End If
        If feladat_tipusa = "terulet_szoveg_teglalap" Then
            txt_megoldás.Visible = False
            elso_szam = random.Next(3, 51)
            masodik_szam = random.Next(2, elso_szam)
            ' A rectangle has two sides; a rhombus and a parallelogram a side and the height on
            ' it, which is shorter than the side.
            Dim szoveg_masodik_sor As String
            ' The test is an exact, case-sensitive match on the lower-case word, so only a title
            ' ending in "-téglalap" gets the wording for the second side. Every other ending,
            ' including an empty one, gets the height wording.
            If alakzat = "téglalap" Then
                szoveg_masodik_sor = "a másik oldala " & Convert.ToString(masodik_szam) & " m."
            Else
                szoveg_masodik_sor = "az oldalhoz tartozó magassága " & Convert.ToString(masodik_szam) & " m."
            End If
            szoveges_feladat_kiir("Egy " & alakzat & " alakú kert egyik oldala " & Convert.ToString(elso_szam) & " m,",
                                  szoveg_masodik_sor,
                                  "Hány négyzetméter a kert területe?")
            ' 12 and 7 give 84, whichever wording was chosen.
            txt_megoldás.Text = Convert.ToString(elso_szam * masodik_szam)
        End If

        If feladat_tipusa = "osztaskicsi_100t" Then
            txt_megoldás.Visible = False
            ' The divisor divides 100 and the dividend is smaller than it, so the quotient is
            ' below 1 with at most two decimals, e.g. 3 : 4 gives 0.75 and 7 : 20 gives 0.35.
            Dim osztok() As Integer = {2, 4, 5, 10, 20, 25, 50, 100}
            masodik_szam = osztok(random.Next(0, osztok.Length))
            ' Next(1, masodik_szam) returns 1 up to one less than the divisor, so the divisor 2
            ' always gives 1 : 2 and the answer 0.5.
            elso_szam = random.Next(1, masodik_szam)

            txt_feladat.Text = Convert.ToString(elso_szam) & " : " & Convert.ToString(masodik_szam) & " = "
            txt_megoldás.Text = Convert.ToString(elso_szam / masodik_szam)
        End If

        If feladat_tipusa = "atlag" Then
            txt_megoldás.Visible = False
            ' Three to five numbers from 1 to 100. The first one is raised until the sum divides
            ' by the count, so the average is a whole number: 12; 45; 78 gives 45.
            Dim darab As Integer = random.Next(3, 6)
            ' A Visual Basic array bound is the last index, so darab - 1 gives darab elements, 3
            ' to 5.
            Dim szamok(darab - 1) As Integer
            Dim osszeg As Integer = 0
            For i = 0 To darab - 1
                szamok(i) = random.Next(1, 101)
                osszeg = osszeg + szamok(i)
            Next
            If osszeg Mod darab > 0 Then
                ' For example, a sum of 136 over three numbers leaves a remainder of 1, so potlas
                ' is 2: the first number rises by 2, the sum becomes 138 and the average 46. With
                ' five numbers the first one can reach 100 + 4 = 104.
                Dim potlas As Integer = darab - osszeg Mod darab
                szamok(0) = szamok(0) + potlas
                osszeg = osszeg + potlas
            End If
            ' String.Join writes the numbers after the adjustment, so the list shown and the sum
            ' used for the answer agree.
            txt_feladat.Text = String.Join("; ", szamok) & " átlaga = "
            ' osszeg / darab is a Double, but the sum now divides evenly, so the text shows a
            ' whole number such as 46.
            txt_megoldás.Text = Convert.ToString(osszeg / darab)
        End If
        ' Fills the thousands-separated note from the expected answer. For a shape name or a
        ' formula the Double conversion throws, and the Catch resets the note to "-".
        Try
            ' n exists only inside the Try, so a failed conversion leaves nothing behind except
            ' the Catch text.
            Dim n As Integer
            ' The text was written by Convert.ToString under the current culture and is read back
            ' under the same culture, so the decimal separator matches. Math.Round rounds half to
            ' even by default, so 2.5 gives 2 and 3.5 gives 4. The Double is then narrowed to
            ' Integer, and a value beyond the Integer range would throw and end in the Catch.
            n = Math.Round(CType(txt_megoldás.Text, Double))
            ' "N0" shows no decimals and groups digits with the current culture's separator, e.g.
            ' 34700 becomes "34,700" under en-US; other cultures use their own group sign.
            txt_ezresekrebontas.Text = "Megjegyzés: " & n.ToString("N0")
        Catch ex As Exception
            ' This is the same note text that szoveg_alap_gyakorlo and szoveg_alap_teszt write, so
            ' a non-numeric answer leaves the note looking as it does after a reset.
            txt_ezresekrebontas.Text = "Megjegyzés: -"
        End Try
        ' The counter goes up on every call, also when feladat_tipusa matched none of the blocks
        ' above; both labels get the same count.
        megoldott_feladat += 1
        ' The menu handlers run szoveg_alap_gyakorlo or szoveg_alap_teszt, which set
        ' megoldott_feladat to 0, before they call this method, so the first task after a menu
        ' click shows "Feladatok száma: 1".
        txt_feladatszam.Text = "Feladatok száma: " & Convert.ToString(megoldott_feladat)
        ' szoveg_alap_teszt resets txt_tesztfeladatokossz and szoveg_alap_gyakorlo resets
        ' txt_feladatszam. This method writes both labels, whichever mode is active.
        txt_tesztfeladatokossz.Text = "Feladatok száma: " & Convert.ToString(megoldott_feladat)
        ' Every task made here gets its row in the activity log.
        log_teszt()

    End Sub


End Class
