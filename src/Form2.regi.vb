''' <summary>
''' Builds the worksheet table in feladat_databaze and exports it as HTML. Every row has four columns:
''' 0 is the row number, 1 the task (or an image path for picture tasks), 2 the solution and 3 the
''' note. The export reads all four by index, so each row must keep that shape.
''' </summary>
Public Class Form2
    'adatok kézi importállása egyessével
    Sub btn_egyesevel_Click(sender As Object, e As EventArgs) Handles btn_egyesevel.Click
        ' Manual picking happens on Form1 through this button. Button3_Click hides it again, so
        ' these two handlers must stay paired.
        Form1.btn_adatokimportallasa.Visible = True
    End Sub
    ''' <summary>
    ''' Empty handler with no Handles clause, so this declaration does not attach it to any menu
    ''' event.
    ''' </summary>
    Private Sub MenuStrip1_ItemClicked(sender As Object, e As ToolStripItemClickedEventArgs)

    End Sub

    ''' <summary>
    ''' Empty handler with no Handles clause, so it does nothing unless something attaches it to an
    ''' event.
    ''' </summary>
    Private Sub MenuStrip2_ItemClicked(sender As Object, e As ToolStripItemClickedEventArgs)

    End Sub

    ''' <summary>
    ''' Empty handler for the context menu's Opening event, so the menu opens without any checks or
    ''' changes.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening

    End Sub

    ''' <summary>
    ''' Removes one row from the worksheet table, chosen from the context menu.
    ''' </summary>
    Private Sub FeladatEltávolításaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FeladatEltávolításaToolStripMenuItem.Click
        'törölje a kiválaszott sort a listáről
        Try
            ' SelectedIndices(0) throws when no row is selected, and the empty Catch turns that
            ' into a silent no-op. Only the first selected row is removed. The other rows keep the
            ' number they got when added, and Button4_Click numbers new rows from the current
            ' count, so removing row 2 of 3 and adding one gives the numbers 1, 3, 3. Removing a
            ' row also shifts the halves that the A/B export pairs up.
            feladat_databaze.Items.RemoveAt(feladat_databaze.SelectedIndices(0))
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Hides the import button on Form1 again.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        'importállás kikapcsolása
        Form1.btn_adatokimportallasa.Visible = False
    End Sub

    ''' <summary>
    ''' Fills the worksheet table with new tasks from Form1. Which branch runs depends on
    ''' Form1.pic_feladat.Visible. Button5_Click later tests the same flag to decide how column 1 is
    ''' written, so rows added in one mode and exported in the other are rendered differently.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click

        ' Picture mode. Rows are added here without checking the task title, and the warnings
        ' below still run afterwards.
        If Form1.pic_feladat.Visible = True Then
            ' The message only informs. It does not stop the rows from being added, because the
            ' loop below runs right after it.
            MsgBox("A képeket nem lehet a táblázatba importálni, csak nyomtatni: ", , "MATH")
            Try
                ' A non-numeric or empty count makes Convert.ToInt32 throw. The empty Catch then
                ' adds no rows, and the empty-count warning below still appears. If an exception
                ' occurs partway through the loop, the rows already added stay in the table.
                Dim darab As Integer = Convert.ToInt32(feladatszam.Text)
                If chk_ABcsoport.Checked = True Then
                    ' The count is doubled here, not in the text box, so a second click with A/B
                    ' still checked adds the same number again. For example, 5 gives 10 rows.
                    darab = darab * 2
                End If
                ' The loop bound is inclusive, so darab rows are added. A count of 0 or less adds
                ' nothing.
                For I = 1 To darab
                    'kiválasztott feladat típust, növekvő számban teszteli másik válogatások között.
                    Form1.btn_kovetkezo.PerformClick()
                    ' Column 0 is the count before this add plus one. An empty table therefore
                    ' gets 1, 2, 3 and so on, and numbering continues from rows already present.
                    Dim megoldas As New ListViewItem(feladat_databaze.Items.Count + 1)
                    ' In picture mode column 1 comes from a different Form1 box than in
                    ' calculation mode. Columns 2 and 3 come from the same boxes in both modes.
                    megoldas.SubItems.Add(Form1.txt_mi_vana_kepen.Text)
                    megoldas.SubItems.Add(Form1.txt_megoldás.Text)
                    megoldas.SubItems.Add(Form1.txt_ezresekrebontas.Text)
                    ' Each row carries exactly the four columns that Button5_Click reads by index
                    ' 0 to 3.
                    feladat_databaze.Items.Add(megoldas)
                Next
            Catch ex As Exception
            End Try
        End If


        'példák begyűjtése a feladatból 
        'figyelmeztetés bemenetek compolása
        'figyelmeztető programok
        If feladatszam.Text = "" Then MessageBox.Show("Nem válaszoltál mennyi feladatot szeretnél.", "MATH - figyelmeztető", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        ' The check compares against the exact placeholder text, so any other title counts as
        ' chosen. This warning and the empty-count warning can both appear on one click.
        If Form1.txt_feladatcim.Text = "Feladat típusa - válassz a menüpontban" Then MessageBox.Show("Nem válaszoltál feladat típust.", "MATH - figyelmeztető", MessageBoxButtons.OK, MessageBoxIcon.Warning)

        ' Calculation rows are added only when a count is given, a task type is chosen and picture
        ' mode is off. This means the two filling branches never both run on one click.
        If feladatszam.Text <> "" And Form1.txt_feladatcim.Text <> "Feladat típusa - válassz a menüpontban" And Form1.pic_feladat.Visible = False Then
            Try
                ' Calculation mode parses the count the same way as the picture branch. A parse
                ' failure falls into the empty Catch and adds no rows.
                Dim darab As Integer = Convert.ToInt32(feladatszam.Text)
                If chk_ABcsoport.Checked = True Then
                    ' The same doubling as in the picture branch. With A/B, 4 per group becomes 8
                    ' rows: rows 1 to 4 for A and 5 to 8 for B.
                    darab = darab * 2
                End If
                For I = 1 To darab
                    'kiválasztott feladat típust, növekvő számban teszteli másik válogatások között.
                    Form1.btn_kovetkezo.PerformClick()
                    Dim megoldas As New ListViewItem(feladat_databaze.Items.Count + 1)
                    ' In calculation mode column 1 holds the task text itself. The picture branch
                    ' stores an image path in this column instead.
                    megoldas.SubItems.Add(Form1.txt_feladat.Text)
                    megoldas.SubItems.Add(Form1.txt_megoldás.Text)
                    megoldas.SubItems.Add(Form1.txt_ezresekrebontas.Text)
                    feladat_databaze.Items.Add(megoldas)
                Next
            Catch ex As Exception
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Empties the table. The next Button4_Click numbers its rows from 1 again, because numbering
    ''' uses the row count.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        'feladatlap kiürítése gombbal új üres feladat táblázat létrehozása
        feladat_databaze.Items.Clear()
    End Sub

    ''' <summary>
    ''' Writes the table as an HTML file with a relative name, so it lands in the process's current
    ''' directory. The name and the layout depend on the teacher checkbox (with or without
    ''' solutions) and on the A or A/B group choice. The calculation and picture branches build the
    ''' same page and differ only in that picture rows put column 1 into an img tag. Any exception
    ''' in the whole process shows the failure message.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        'html dokumentum formájában mentse és a debug mappába mentődjön
        Try
            ' The timestamp has minute resolution. A second export with the same settings in the
            ' same minute therefore gets the same name and is refused by the existence check
            ' below. This default name is kept only when neither group box is checked.
            Dim fileName = "Teszt_" + DateTime.Now.ToString("yyyyMMdd_HHmm") + ".html"
            ' The name prefix follows the same checkbox tests as the SaveFile calls further down.
            ' The existence check is only meaningful while these name expressions match the saved
            ' names exactly.
            If chk_megoldasok_tanar.Checked = True Then
                If chk_Acsoport.Checked = True Then
                    fileName = "Teszt_A_Tanari_" + DateTime.Now.ToString("yyyyMMdd_HHmm") + ".html"
                End If
                ' A/B overrides the A name. The CheckedChanged handlers keep the two group boxes
                ' from both staying checked, so at most one of these lines applies.
                If chk_ABcsoport.Checked = True Then fileName = "Teszt_AB_Tanari" + DateTime.Now.ToString("yyyyMMdd_HHmm") + ".html"
            End If
            If chk_megoldasok_tanar.Checked = False Then
                ' Student names follow the same pattern as the teacher names, with a different
                ' word in the prefix.
                If chk_Acsoport.Checked = True Then fileName = "Teszt_A_diak_" + DateTime.Now.ToString("yyyyMMdd_HHmm") + ".html"
                If chk_ABcsoport.Checked = True Then fileName = "Teszt_AB_diak" + DateTime.Now.ToString("yyyyMMdd_HHmm") + ".html"
            End If


            'mentés html-be ellenőrzés - számítás feladatokhoz
            If Form1.pic_feladat.Visible = False Then
                ' When a file of that name already exists, nothing is built or written, and the
                ' user is told so.
                If IO.File.Exists(fileName) Then
                    MsgBox("Teszt: Ezen a néven már van egy teszt elmentve, várj 1 percet. ", , "MATH")
                    Exit Sub
                Else

                    ' The RichTextBox is used only as an off-screen text buffer. AppendText builds
                    ' the document step by step, and SaveFile with PlainText writes it out as
                    ' plain text rather than RTF.
                    Dim rtb As New RichTextBox
                    ' The head and style block is repeated word for word in the picture branch, so
                    ' a change to the page's look must be made in both places.
                    rtb.AppendText("<HTML><HEAD><TITLE>MATH Exports</TITLE>" + vbNewLine)
                    rtb.AppendText("<style>" + vbNewLine)
                    rtb.AppendText(".tabs {    width: 1100px;    float: none;    list-style: none;    padding: 00;    margin: 0px auto;font-size:24px;}" + vbNewLine)
                    rtb.AppendText(".tabs li {	display: block;font-size:24px;}" + vbNewLine)
                    rtb.AppendText(".labels:after {	content: '';	display: table;	clear: both;		font: 67.5%; font-size:14px; text-transform: uppercase;}" + vbNewLine)
                    rtb.AppendText(".tabs label {	display: block;	float: left;  padding: 10px 20px 10px 33px ; " + vbNewLine)
                    rtb.AppendText("	padding: 10px 10px 10px 10px;	style: bold;    color: #FFFFFF;    font-size:14px;    font-weight: normal;    background: #1e1e1e;    cursor: pointer;}" + vbNewLine)
                    rtb.AppendText(".tab-content {    display: none;    width: 99%;    padding: 3px;font-size:24px;    border:0px solid #ccc;    border-top: 10px solid #74A91C;}" + vbNewLine)
                    rtb.AppendText(".tabs input[type=radio] {    display:none;}[id^=tab]:checked ~ div[id^=tab-content] {    display: block;}[id^=tab]:checked ~ [id^=label]  {    background: #74A91C;    color: white;}" + vbNewLine)
                    rtb.AppendText("#eb_body_real a,div.boltbox a{text-decoration:none;color:#000000;cursor:pointer;}table.mail{border:1px solid #000;width:100%;border-collapse:collapse;}table.mail th,table.mail td{padding:2px;}" + vbNewLine)
                    rtb.AppendText("table.mail th,table.mail th a{background-color:#333333;color:#fff!important;}table.mail tbody tr{background-color:;}table.mail tbody tr:hover,table.mail tbody tr.uj:hover{background-color:#AFFF2A;}" + vbNewLine)
                    rtb.AppendText("table.mail tbody tr.uj{background-color:#F3DB15;color:#000;}table.mail tbody td,table.mail tbody th{border-bottom:1px dashed #000;}" + vbNewLine)
                    rtb.AppendText(".ContentFallbackTextnagy_corona {  width: 87%;	padding-left: 80px;	padding-right: 0px;	 padding-top: 10px;  padding-bottom: 10px;" + vbNewLine)
                    rtb.AppendText(" background:#D2D2D2;     border: solid RGBA(136,197,32,0.4) 0px;   	   font-family:Calibri, sans-serif;	  font-size:18px;;" + vbNewLine)
                    rtb.AppendText("		 text-align: left;		  font-size: 1.1em;    color: #000;	box-shadow:  0 0px 8px 0 rgba(0, 0, 0, 0.0), 0 20px 50px 0 rgba(0, 0, 0, 0.19);	  text-transform: uppercase;}" + vbNewLine)
                    rtb.AppendText(".Contentgreen_uj{  display: block;  margin: 0px 0px 0px 0px;  float: left;  font-family: calibri, sans-serif;   font-weight: normal;	padding-left: 2px;" + vbNewLine)
                    rtb.AppendText("	padding-right:2px;	 padding-top: 10px;  padding-bottom: 10px;      font-weight: 4500;    font-size: 1.9em; background-color: RGBA(136,197,32,0.9);    width: 3.2em;    text-align: center;	Height: 2.0em;}" + vbNewLine)
                    rtb.AppendText(".ContentFallbackTextnagy_uj {  width: 87%;	padding-left: 95px;	padding-right: 0px;	 padding-top: 10px;  padding-bottom: 10px; background:#D2D2D2;     border: solid RGBA(136,197,32,0.4) 0px;   	   font-family:Calibri, sans-serif;" + vbNewLine)
                    rtb.AppendText("	  font-size:18px;;		 text-align: left;		  font-size: 2.1em;    color: #000;	box-shadow:  0 0px 8px 0 rgba(0, 0, 0, 0.0), 0 20px 50px 0 rgba(0, 0, 0, 0.19);	  text-transform: uppercase;}" + vbNewLine)
                    rtb.AppendText(".nagybetu {   text-transform: uppercase;   font-family:Calibri, sans-serif;}" + vbNewLine)
                    rtb.AppendText("</style></HEAD><body>" + vbNewLine)
                    rtb.AppendText("<div id=ContentFallback class=ContentFallback></B><p></FONT></div>" + vbNewLine)
                    ' The page title comes from txt_felmerocim, which Button1_Click can fill from
                    ' txt_sajatcim. It is followed by the export time down to the second.
                    rtb.AppendText("<div class=ContentFallbackTextnagy_uj><div class=nagybetu>&nbsp;&nbsp;MATH export: " + txt_felmerocim.Text + "<BR><FONT SIZE=+1>&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;" + DateTime.Now.ToString("yyyy.MM.dd - HH:mm:ss") + "</FONT> </div></div>" + vbNewLine)
                    rtb.AppendText("<P>&nbsp;<P><div id=reftab>    <ul class=tabs>        <li class=labels>            		            </li>" + vbNewLine)
                    rtb.AppendText("				</div> " + vbNewLine)

                    ' The teacher version includes columns 2 and 3, the solution and the note. The
                    ' student version further down writes only columns 0 and 1.
                    If chk_megoldasok_tanar.Checked = True Then
                        If chk_Acsoport.Checked = True Then
                            rtb.AppendText("TANÁRI VÁLTOZAT - MEGOLDÁSOKKAL " + vbNewLine)
                            rtb.AppendText("				<table class=mail><tbody> " + vbNewLine)
                            rtb.AppendText("<TD width=50></TD >")
                            rtb.AppendText("<TD>A csoport</TD >")
                            rtb.AppendText("<TD>Megoldások</TD >")
                            ' This closing sequence ends the header row. Every data row below ends
                            ' with the same string.
                            rtb.AppendText("</Tr></Tr>" + vbNewLine)
                            If feladat_databaze.Items.Count > -1 Then
                                ' Every row is written in table order. A row with fewer than four
                                ' columns would throw on SubItems(3) and send the whole export to
                                ' the Catch.
                                For i = 0 To feladat_databaze.Items.Count - 1
                                    rtb.AppendText("<TD width=50>" + feladat_databaze.Items(i).SubItems(0).Text + "</TD >")
                                    rtb.AppendText("<TD>" + feladat_databaze.Items(i).SubItems(1).Text + "</TD >")
                                    rtb.AppendText("<TD>" + feladat_databaze.Items(i).SubItems(2).Text + "</TD >")
                                    rtb.AppendText("<TD>" + feladat_databaze.Items(i).SubItems(3).Text + "</TD >")
                                    rtb.AppendText("</Tr></Tr>" + vbNewLine)
                                Next
                            End If
                        End If
                        'Mentés ha a/b csoport lett kiválasztva:
                        If chk_ABcsoport.Checked = True Then
                            rtb.AppendText("TANÁRI VÁLTOZAT - MEGOLDÁSOKKAL " + vbNewLine)
                            rtb.AppendText("				<table class=mail><tbody> " + vbNewLine)
                            rtb.AppendText("<TD width=50></TD >")
                            rtb.AppendText("<TD>A csoport</TD >")
                            rtb.AppendText("<TD>Megoldások</TD >")
                            rtb.AppendText("<TD>Megjegyzés</TD >")
                            rtb.AppendText("<TD ></TD >")
                            rtb.AppendText("<TD width=50></TD >")
                            rtb.AppendText("<TD>B csoport</TD >")
                            rtb.AppendText("<TD>Megoldások</TD >")
                            rtb.AppendText("<TD>Megjegyzés</TD >")
                            rtb.AppendText("</Tr></Tr>" + vbNewLine)
                            ' Half the rows, rounded up. With 8 rows this gives 4, so row i of
                            ' group A is placed beside row i + 4 of group B. The layout relies on
                            ' the first half of the rows being A and the second half being B,
                            ' which the doubled count in Button4_Click produces. An odd count has
                            ' no B row for the last A row, and the export ends in the Catch.
                            Dim osszlist As Integer = Math.Ceiling(feladat_databaze.Items.Count / 2)
                            If feladat_databaze.Items.Count > -1 Then
                                ' The loop runs once per A row. With 0 rows osszlist is 0, so only
                                ' the header row is written.
                                For i = 0 To osszlist - 1
                                    rtb.AppendText("<TD width=50>" + feladat_databaze.Items(i).SubItems(0).Text + "</TD >")
                                    rtb.AppendText("<TD>" + feladat_databaze.Items(i).SubItems(1).Text + "</TD >")
                                    rtb.AppendText("<TD>" + feladat_databaze.Items(i).SubItems(2).Text + "</TD >")
                                    rtb.AppendText("<TD>" + feladat_databaze.Items(i).SubItems(3).Text + "</TD >")
                                    rtb.AppendText("<TD ></TD >")
                                    ' The B side's number cell also reads row i. With 8 rows both
                                    ' halves are therefore labelled 1 to 4, not 5 to 8.
                                    rtb.AppendText("<TD width=50>" + feladat_databaze.Items(i).SubItems(0).Text + "</TD >")
                                    ' Row i + osszlist is the matching B row. With 8 rows, i = 0
                                    ' pairs row index 0 with row index 4.
                                    rtb.AppendText("<TD>" + feladat_databaze.Items(i + osszlist).SubItems(1).Text + "</TD >")
                                    rtb.AppendText("<TD>" + feladat_databaze.Items(i + osszlist).SubItems(2).Text + "</TD >")
                                    rtb.AppendText("<TD>" + feladat_databaze.Items(i + osszlist).SubItems(3).Text + "</TD >")
                                    rtb.AppendText("</Tr></Tr>" + vbNewLine)
                                Next
                            End If
                        End If
                    End If
                    'ha ez nem egészítejük ki tanári verziót, hanem diák verzió:
                    If chk_megoldasok_tanar.Checked = False Then

                        ' The student table has only the number and task columns, so solutions and
                        ' notes never reach the student file.
                        If chk_Acsoport.Checked = True Then
                            rtb.AppendText("				<table class=mail><tbody> " + vbNewLine)
                            rtb.AppendText("<TD width=50></TD >")
                            rtb.AppendText("<TD>A csoport</TD >")
                            rtb.AppendText("</Tr></Tr>" + vbNewLine)
                            If feladat_databaze.Items.Count > -1 Then
                                ' Every row is written in order, like the teacher A table, but
                                ' only SubItems 0 and 1 are read.
                                For i = 0 To feladat_databaze.Items.Count - 1
                                    rtb.AppendText("<TD width=50>" + feladat_databaze.Items(i).SubItems(0).Text + "</TD >")
                                    rtb.AppendText("<TD>" + feladat_databaze.Items(i).SubItems(1).Text + "</TD >")
                                    rtb.AppendText("</Tr></Tr>" + vbNewLine)
                                Next
                            End If
                        End If
                        'Mentés ha a/b csoport lett kiválasztva:
                        If chk_ABcsoport.Checked = True Then
                            rtb.AppendText("				<table class=mail><tbody> " + vbNewLine)
                            rtb.AppendText("<TD width=50></TD >")
                            rtb.AppendText("<TD>A csoport</TD >")
                            rtb.AppendText("<TD ></TD >")
                            rtb.AppendText("<TD width=50></TD >")
                            rtb.AppendText("<TD>B csoport</TD >")
                            rtb.AppendText("</Tr></Tr>" + vbNewLine)
                            ' As in the teacher layout, 7 rows give Ceiling(3.5) = 4. The last
                            ' pass, i = 3, reads index 7, but the indices only run from 0 to 6, so
                            ' the export ends in the Catch.
                            Dim osszlist As Integer = Math.Ceiling(feladat_databaze.Items.Count / 2)
                            If feladat_databaze.Items.Count > -1 Then
                                For i = 0 To osszlist - 1
                                    rtb.AppendText("<TD width=50>" + feladat_databaze.Items(i).SubItems(0).Text + "</TD >")
                                    rtb.AppendText("<TD>" + feladat_databaze.Items(i).SubItems(1).Text + "</TD >")
                                    rtb.AppendText("<TD ></TD >")
                                    rtb.AppendText("<TD width=50>" + feladat_databaze.Items(i).SubItems(0).Text + "</TD >")
                                    ' Row i + osszlist supplies the B task. The B number cell
                                    ' above again repeats row i's number.
                                    rtb.AppendText("<TD>" + feladat_databaze.Items(i + osszlist).SubItems(1).Text + "</TD >")
                                    rtb.AppendText("</Tr></Tr>" + vbNewLine)
                                Next
                            End If
                        End If
                    End If

                    ' One closing string ends whichever table was opened, along with the list and
                    ' body that the head section opened.
                    rtb.AppendText("				</tbody></table>				</h3>           </div>        </li></ul></BODY></HTML>" + vbNewLine)
                    rtb.AppendText("" + vbNewLine)
                    ' The save name is rebuilt here from the same checkbox tests instead of
                    ' reusing fileName. DateTime.Now is read again at this point.
                    If chk_megoldasok_tanar.Checked = True Then
                        If chk_Acsoport.Checked = True Then
                            ' SaveFile with a relative name writes to the current directory, the
                            ' same place where the existence check looked.
                            rtb.SaveFile("Teszt_A_Tanari_" + DateTime.Now.ToString("yyyyMMdd_HHmm") + ".html", RichTextBoxStreamType.PlainText)
                        End If
                        If chk_ABcsoport.Checked = True Then rtb.SaveFile("Teszt_AB_Tanari" + DateTime.Now.ToString("yyyyMMdd_HHmm") + ".html", RichTextBoxStreamType.PlainText)
                    End If
                    If chk_megoldasok_tanar.Checked = False Then
                        If chk_Acsoport.Checked = True Then
                            rtb.SaveFile("Teszt_A_diak_" + DateTime.Now.ToString("yyyyMMdd_HHmm") + ".html", RichTextBoxStreamType.PlainText)
                        End If
                        If chk_ABcsoport.Checked = True Then rtb.SaveFile("Teszt_AB_diak" + DateTime.Now.ToString("yyyyMMdd_HHmm") + ".html", RichTextBoxStreamType.PlainText)
                    End If
                    ' The buffer control is disposed once the file is written.
                    rtb.Dispose()
                End If
            End If


            'mentés html-be ellenőrzés - kép feladatokhoz
            If Form1.pic_feladat.Visible = True Then
                ' Same guard as the calculation branch. An existing file of that name stops the
                ' export with no file written.
                If IO.File.Exists(fileName) Then
                    MsgBox("Teszt: Ezen a néven már van egy teszt elmentve, várj 1 percet. ", , "MATH")
                    Exit Sub
                Else

                    ' A fresh buffer is created for the picture page, so nothing from the
                    ' calculation branch is carried over.
                    Dim rtb As New RichTextBox
                    rtb.AppendText("<HTML><HEAD><TITLE>MATH Exports</TITLE>" + vbNewLine)
                    rtb.AppendText("<style>" + vbNewLine)
                    rtb.AppendText(".tabs {    width: 1100px;    float: none;    list-style: none;    padding: 00;    margin: 0px auto;font-size:24px;}" + vbNewLine)
                    rtb.AppendText(".tabs li {	display: block;font-size:24px;}" + vbNewLine)
                    rtb.AppendText(".labels:after {	content: '';	display: table;	clear: both;		font: 67.5%; font-size:14px; text-transform: uppercase;}" + vbNewLine)
                    rtb.AppendText(".tabs label {	display: block;	float: left;  padding: 10px 20px 10px 33px ; " + vbNewLine)
                    rtb.AppendText("	padding: 10px 10px 10px 10px;	style: bold;    color: #FFFFFF;    font-size:14px;    font-weight: normal;    background: #1e1e1e;    cursor: pointer;}" + vbNewLine)
                    rtb.AppendText(".tab-content {    display: none;    width: 99%;    padding: 3px;font-size:24px;    border:0px solid #ccc;    border-top: 10px solid #74A91C;}" + vbNewLine)
                    rtb.AppendText(".tabs input[type=radio] {    display:none;}[id^=tab]:checked ~ div[id^=tab-content] {    display: block;}[id^=tab]:checked ~ [id^=label]  {    background: #74A91C;    color: white;}" + vbNewLine)
                    rtb.AppendText("#eb_body_real a,div.boltbox a{text-decoration:none;color:#000000;cursor:pointer;}table.mail{border:1px solid #000;width:100%;border-collapse:collapse;}table.mail th,table.mail td{padding:2px;}" + vbNewLine)
                    rtb.AppendText("table.mail th,table.mail th a{background-color:#333333;color:#fff!important;}table.mail tbody tr{background-color:;}table.mail tbody tr:hover,table.mail tbody tr.uj:hover{background-color:#AFFF2A;}" + vbNewLine)
                    rtb.AppendText("table.mail tbody tr.uj{background-color:#F3DB15;color:#000;}table.mail tbody td,table.mail tbody th{border-bottom:1px dashed #000;}" + vbNewLine)
                    rtb.AppendText(".ContentFallbackTextnagy_corona {  width: 87%;	padding-left: 80px;	padding-right: 0px;	 padding-top: 10px;  padding-bottom: 10px;" + vbNewLine)
                    rtb.AppendText(" background:#D2D2D2;     border: solid RGBA(136,197,32,0.4) 0px;   	   font-family:Calibri, sans-serif;	  font-size:18px;;" + vbNewLine)
                    rtb.AppendText("		 text-align: left;		  font-size: 1.1em;    color: #000;	box-shadow:  0 0px 8px 0 rgba(0, 0, 0, 0.0), 0 20px 50px 0 rgba(0, 0, 0, 0.19);	  text-transform: uppercase;}" + vbNewLine)
                    rtb.AppendText(".Contentgreen_uj{  display: block;  margin: 0px 0px 0px 0px;  float: left;  font-family: calibri, sans-serif;   font-weight: normal;	padding-left: 2px;" + vbNewLine)
                    rtb.AppendText("	padding-right:2px;	 padding-top: 10px;  padding-bottom: 10px;      font-weight: 4500;    font-size: 1.9em; background-color: RGBA(136,197,32,0.9);    width: 3.2em;    text-align: center;	Height: 2.0em;}" + vbNewLine)
                    rtb.AppendText(".ContentFallbackTextnagy_uj {  width: 87%;	padding-left: 95px;	padding-right: 0px;	 padding-top: 10px;  padding-bottom: 10px; background:#D2D2D2;     border: solid RGBA(136,197,32,0.4) 0px;   	   font-family:Calibri, sans-serif;" + vbNewLine)
                    rtb.AppendText("	  font-size:18px;;		 text-align: left;		  font-size: 2.1em;    color: #000;	box-shadow:  0 0px 8px 0 rgba(0, 0, 0, 0.0), 0 20px 50px 0 rgba(0, 0, 0, 0.19);	  text-transform: uppercase;}" + vbNewLine)
                    rtb.AppendText(".nagybetu {   text-transform: uppercase;   font-family:Calibri, sans-serif;}" + vbNewLine)
                    rtb.AppendText("</style></HEAD><body>" + vbNewLine)
                    rtb.AppendText("<div id=ContentFallback class=ContentFallback></B><p></FONT></div>" + vbNewLine)
                    rtb.AppendText("<div class=ContentFallbackTextnagy_uj><div class=nagybetu>&nbsp;&nbsp;MATH export: " + txt_felmerocim.Text + "<BR><FONT SIZE=+1>&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;" + DateTime.Now.ToString("yyyy.MM.dd - HH:mm:ss") + "</FONT> </div></div>" + vbNewLine)
                    rtb.AppendText("<P>&nbsp;<P><div id=reftab>    <ul class=tabs>        <li class=labels>            		            </li>" + vbNewLine)
                    rtb.AppendText("				</div> " + vbNewLine)

                    ' The teacher picture table again writes four cells per row. The task cell
                    ' shows the image, and the solution and note stay as text.
                    If chk_megoldasok_tanar.Checked = True Then

                        If chk_Acsoport.Checked = True Then
                            rtb.AppendText("TANÁRI VÁLTOZAT - MEGOLDÁSOKKAL " + vbNewLine)
                            rtb.AppendText("				<table class=mail><tbody> " + vbNewLine)
                            rtb.AppendText("<TD width=50></TD >")
                            rtb.AppendText("<TD>A csoport</TD >")
                            rtb.AppendText("<TD>Megoldások</TD >")
                            rtb.AppendText("</Tr></Tr>" + vbNewLine)
                            If feladat_databaze.Items.Count > -1 Then
                                For i = 0 To feladat_databaze.Items.Count - 1
                                    rtb.AppendText("<TD width=50>" + feladat_databaze.Items(i).SubItems(0).Text + "</TD >")
                                    ' The stored path is written as the image source. A relative
                                    ' path is resolved by the browser against the location of the
                                    ' saved HTML file.
                                    rtb.AppendText("<TD><img src=" + feladat_databaze.Items(i).SubItems(1).Text + "></TD >")
                                    rtb.AppendText("<TD>" + feladat_databaze.Items(i).SubItems(2).Text + "</TD >")
                                    rtb.AppendText("<TD>" + feladat_databaze.Items(i).SubItems(3).Text + "</TD >")
                                    rtb.AppendText("</Tr></Tr>" + vbNewLine)
                                Next
                            End If
                        End If
                        'Mentés ha a/b csoport lett kiválasztva - ************* KÉP feladatokhoz:
                        If chk_ABcsoport.Checked = True Then
                            rtb.AppendText("TANÁRI VÁLTOZAT - MEGOLDÁSOKKAL " + vbNewLine)
                            rtb.AppendText("				<table class=mail><tbody> " + vbNewLine)
                            rtb.AppendText("<TD width=50></TD >")
                            rtb.AppendText("<TD>A csoport</TD >")
                            rtb.AppendText("<TD>Megoldások</TD >")
                            rtb.AppendText("<TD>Megjegyzés</TD >")
                            rtb.AppendText("<TD ></TD >")
                            rtb.AppendText("<TD width=50></TD >")
                            rtb.AppendText("<TD>B csoport</TD >")
                            rtb.AppendText("<TD>Megoldások</TD >")
                            rtb.AppendText("<TD>Megjegyzés</TD >")
                            rtb.AppendText("</Tr></Tr>" + vbNewLine)
                            ' The same rounding-up split as the calculation layout. An odd row
                            ' count runs past the end of the table on the last B row.
                            Dim osszlist As Integer = Math.Ceiling(feladat_databaze.Items.Count / 2)
                            If feladat_databaze.Items.Count > -1 Then
                                For i = 0 To osszlist - 1
                                    rtb.AppendText("<TD width=50>" + feladat_databaze.Items(i).SubItems(0).Text + "</TD >")
                                    ' In A/B picture mode both the A and the B task cells are
                                    ' images, taken from rows i and i + osszlist.
                                    rtb.AppendText("<TD><img src=" + feladat_databaze.Items(i).SubItems(1).Text + "></TD >")
                                    rtb.AppendText("<TD>" + feladat_databaze.Items(i).SubItems(2).Text + "</TD >")
                                    rtb.AppendText("<TD>" + feladat_databaze.Items(i).SubItems(3).Text + "</TD >")
                                    rtb.AppendText("<TD ></TD >")
                                    rtb.AppendText("<TD width=50>" + feladat_databaze.Items(i).SubItems(0).Text + "</TD >")
                                    rtb.AppendText("<TD><img src=" + feladat_databaze.Items(i + osszlist).SubItems(1).Text + "></TD >")
                                    rtb.AppendText("<TD>" + feladat_databaze.Items(i + osszlist).SubItems(2).Text + "</TD >")
                                    rtb.AppendText("<TD>" + feladat_databaze.Items(i + osszlist).SubItems(3).Text + "</TD >")
                                    rtb.AppendText("</Tr></Tr>" + vbNewLine)
                                Next
                            End If
                        End If
                    End If
                    'ha ez nem egészítejük ki tanári verziót, hanem diák verzió:
                    If chk_megoldasok_tanar.Checked = False Then

                        ' The student picture table shows only the number and the image.
                        If chk_Acsoport.Checked = True Then
                            rtb.AppendText("				<table class=mail><tbody> " + vbNewLine)
                            rtb.AppendText("<TD width=50></TD >")
                            rtb.AppendText("<TD>A csoport</TD >")
                            rtb.AppendText("</Tr></Tr>" + vbNewLine)
                            If feladat_databaze.Items.Count > -1 Then
                                For i = 0 To feladat_databaze.Items.Count - 1
                                    rtb.AppendText("<TD width=50>" + feladat_databaze.Items(i).SubItems(0).Text + "</TD >")
                                    rtb.AppendText("<TD><img src=" + feladat_databaze.Items(i).SubItems(1).Text + "></TD >")
                                    rtb.AppendText("</Tr></Tr>" + vbNewLine)
                                Next
                            End If
                        End If
                        'Mentés ha a/b csoport lett kiválasztva:
                        If chk_ABcsoport.Checked = True Then
                            rtb.AppendText("				<table class=mail><tbody> " + vbNewLine)
                            rtb.AppendText("<TD width=50></TD >")
                            rtb.AppendText("<TD>A csoport</TD >")
                            rtb.AppendText("<TD ></TD >")
                            rtb.AppendText("<TD width=50></TD >")
                            rtb.AppendText("<TD>B csoport</TD >")
                            rtb.AppendText("</Tr></Tr>" + vbNewLine)
                            Dim osszlist As Integer = Math.Ceiling(feladat_databaze.Items.Count / 2)
                            If feladat_databaze.Items.Count > -1 Then
                                For i = 0 To osszlist - 1
                                    rtb.AppendText("<TD width=50>" + feladat_databaze.Items(i).SubItems(0).Text + "</TD >")
                                    ' The A image comes from row i and the B image from row i +
                                    ' osszlist, with the same shared numbering as the other A/B
                                    ' layouts.
                                    rtb.AppendText("<TD><img src=" + feladat_databaze.Items(i).SubItems(1).Text + "></TD >")
                                    rtb.AppendText("<TD ></TD >")
                                    rtb.AppendText("<TD width=50>" + feladat_databaze.Items(i).SubItems(0).Text + "</TD >")
                                    rtb.AppendText("<TD><img src=" + feladat_databaze.Items(i + osszlist).SubItems(1).Text + "></TD >")
                                    rtb.AppendText("</Tr></Tr>" + vbNewLine)
                                Next
                            End If
                        End If
                    End If

                    rtb.AppendText("				</tbody></table>				</h3>           </div>        </li></ul></BODY></HTML>" + vbNewLine)
                    rtb.AppendText("" + vbNewLine)
                    If chk_megoldasok_tanar.Checked = True Then
                        If chk_Acsoport.Checked = True Then
                            ' Same naming as the calculation branch, so both kinds of export share
                            ' one name space. A calculation export and a picture export with the
                            ' same settings in the same minute therefore collide.
                            rtb.SaveFile("Teszt_A_Tanari_" + DateTime.Now.ToString("yyyyMMdd_HHmm") + ".html", RichTextBoxStreamType.PlainText)
                        End If
                        If chk_ABcsoport.Checked = True Then rtb.SaveFile("Teszt_AB_Tanari" + DateTime.Now.ToString("yyyyMMdd_HHmm") + ".html", RichTextBoxStreamType.PlainText)
                    End If
                    If chk_megoldasok_tanar.Checked = False Then
                        If chk_Acsoport.Checked = True Then
                            rtb.SaveFile("Teszt_A_diak_" + DateTime.Now.ToString("yyyyMMdd_HHmm") + ".html", RichTextBoxStreamType.PlainText)
                        End If
                        If chk_ABcsoport.Checked = True Then rtb.SaveFile("Teszt_AB_diak" + DateTime.Now.ToString("yyyyMMdd_HHmm") + ".html", RichTextBoxStreamType.PlainText)
                    End If
                    ' Disposes the picture buffer after saving.
                    rtb.Dispose()
                End If
            End If

            ' The message shows only the timestamp part of the name, not the group or teacher
            ' prefix. It is reached only when neither branch exited early.
            MsgBox("Teszt: " + DateTime.Now.ToString("yyyyMMdd_HHmm") + ".html", , "MATH")
        Catch ex As Exception
            ' Any exception ends up here, whether from a missing column, the odd A/B row count or
            ' a failed write. No file is written for it, because SaveFile is the last step.
            MsgBox("Teszt: Nem sikerült a mentés, hiba lépett fel a programban. ", , "MATH")
        End Try
    End Sub

    ''' <summary>
    ''' Keeps the two group boxes exclusive. Checking A/B unchecks A, and unchecking A/B checks A.
    ''' That change fires chk_Acsoport_CheckedChanged, which sets A/B to the value it already has,
    ''' so the chain stops.
    ''' </summary>
    Private Sub chk_ABcsoport_CheckedChanged(sender As Object, e As EventArgs) Handles chk_ABcsoport.CheckedChanged
        If chk_ABcsoport.Checked = True Then chk_Acsoport.Checked = False
        If chk_ABcsoport.Checked = False Then chk_Acsoport.Checked = True
    End Sub

    ''' <summary>
    ''' Mirror of the A/B handler: checking A unchecks A/B, and unchecking A checks A/B. After
    ''' either box changes, exactly one of the two is checked.
    ''' </summary>
    Private Sub chk_Acsoport_CheckedChanged(sender As Object, e As EventArgs) Handles chk_Acsoport.CheckedChanged
        If chk_Acsoport.Checked = True Then chk_ABcsoport.Checked = False
        If chk_Acsoport.Checked = False Then chk_ABcsoport.Checked = True

    End Sub

    ''' <summary>
    ''' Copies the user's own title into the title box that Button5_Click writes at the top of the
    ''' exported page.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        txt_felmerocim.Text = txt_sajatcim.Text
    End Sub

End Class
