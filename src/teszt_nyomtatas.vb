''' <summary>
''' Worksheet builder form. It fills feladat_databaze with tasks generated on Form1 and exports them
''' as HTML. The columns are, in order: number, task, solution, remark. The export code reads them
''' by index, so the column order must not change.
''' </summary>
Public Class teszt_nyomtatas
    ''' <summary>
    ''' Shows btn_adatokimportallasa on Form1. Button3_Click hides it again, and these two handlers
    ''' are the only code here that touches that button.
    ''' </summary>
    Public Sub btn_egyesevel_Click(sender As Object, e As EventArgs) Handles btn_egyesevel.Click
        Form1.btn_adatokimportallasa.Visible = True


    End Sub

    Private Sub MenuStrip1_ItemClicked(sender As Object, e As ToolStripItemClickedEventArgs)

    End Sub

    Private Sub MenuStrip2_ItemClicked(sender As Object, e As ToolStripItemClickedEventArgs)

    End Sub

    ''' <summary>
    ''' Nothing is checked before the menu opens, so the remove item is offered even when no row is
    ''' selected. The remove handler handles that case by swallowing the error.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening

    End Sub

    ''' <summary>
    ''' Removes one selected row from the task list. Later rows keep their old numbers, so removing
    ''' row 3 of 5 leaves 1, 2, 4, 5 until the renumbering menu item runs.
    ''' </summary>
    Private Sub FeladatEltávolításaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FeladatEltávolításaToolStripMenuItem.Click
        Try

            ' With nothing selected, SelectedIndices.Item(0) throws and the empty Catch turns the
            ' click into a no-op. With several rows selected, only the row at the first index in
            ' the selection is removed.
            feladat_databaze.Items.RemoveAt(feladat_databaze.SelectedIndices.Item(0))
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Hides the Form1 button that btn_egyesevel_Click shows.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Form1.btn_adatokimportallasa.Visible = False
    End Sub

    ''' <summary>
    ''' Fills the task list from Form1's generator. Each import block below clicks Form1's
    ''' btn_kovetkezo to produce a new task, then copies Form1's text boxes into a new row: number,
    ''' task text, txt_megoldás and txt_ezresekrebontas. Which text box supplies the task column
    ''' depends on what Form1 shows: the picture text, the word-problem text or the plain task.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ''beszurás fájlból: képes
        If Form1.pic_feladat.Visible Then
            ' The message is shown once, before the loop. The picture rows below are still added
            ' after it is closed.
            MsgBox("A képeket nem lehet a táblázatba importálni, csak nyomtatni: ", , "MATH")
            ' A count that is not a whole number, such as an empty box or letters, makes
            ' Convert.ToInt32 throw. The empty Catch then adds no rows. A failure partway through
            ' the loop keeps the rows already added.
            Try
                ' With A/B checked the count is doubled here, not in feladatszam: 10 gives 20
                ' rows, the first 10 form group A and the next 10 form group B. The box keeps
                ' showing 10, so a second click adds 20 rows again.
                Dim darab As Integer = Convert.ToInt32(feladatszam.Text)
                If chk_ABcsoport.Checked Then darab = darab * 2
                ' PerformClick runs btn_kovetkezo's Click handler synchronously, so the text boxes
                ' read next already hold the task that was just generated.
                For i = 1 To darab
                    Form1.btn_kovetkezo.PerformClick()
                    ' The number is the current row count plus one, so numbering continues after
                    ' rows already in the list. With 4 rows present, the new rows get 5, 6 and so
                    ' on.
                    Dim item As New ListViewItem(feladat_databaze.Items.Count + 1)
                    ' The task column comes from txt_mi_vana_kepen. The export writes this column
                    ' as an img tag when its text contains data\, and as plain cell text
                    ' otherwise.
                    item.SubItems.Add(Form1.txt_mi_vana_kepen.Text)
                    item.SubItems.Add(Form1.txt_megoldás.Text)
                    item.SubItems.Add(Form1.txt_ezresekrebontas.Text)
                    feladat_databaze.Items.Add(item)
                Next
            Catch ex As Exception
            End Try

        End If

        ' Neither warning ends the method. The empty-count and unchosen-type cases are kept out of
        ' the plain-text import by the conditions on its If, not by these messages.
        If feladatszam.Text = "" Then MessageBox.Show("Nem válaszoltál mennyi feladatot szeretnél.", "MATH - figyelmeztető", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        ' The type check compares against Form1's exact placeholder caption. If that caption
        ' changes there, this test and the one on the plain-text import stop recognising the
        ' unchosen state.
        If Form1.txt_feladatcim.Text = "Feladat típusa - válassz a menüpontban" Then MessageBox.Show("Nem válaszoltál feladat típust.", "MATH - figyelmeztető", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

        ' This is a separate If, not an Else. When a picture task is shown and txt_szovegesfeladat
        ' also has text, both imports run.
        If Form1.txt_szovegesfeladat.Text <> "" Then
            ' Same failure handling as the picture import: an empty count throws inside
            ' Convert.ToInt32, and the Catch drops the whole import with no message beyond the
            ' warning above.
            Try
                Dim darab As Integer = Convert.ToInt32(feladatszam.Text)
                If chk_ABcsoport.Checked Then darab = darab * 2
                For i = 1 To darab
                    Form1.btn_kovetkezo.PerformClick()
                    Dim item As New ListViewItem(feladat_databaze.Items.Count + 1)
                    ' The word-problem text becomes the task column; the solution and remark
                    ' columns come from the same boxes as in the other imports.
                    item.SubItems.Add(Form1.txt_szovegesfeladat.Text)
                    item.SubItems.Add(Form1.txt_megoldás.Text)
                    item.SubItems.Add(Form1.txt_ezresekrebontas.Text)
                    feladat_databaze.Items.Add(item)
                Next
            Catch ex As Exception
            End Try
        End If

        ' Runs only when all four conditions hold: no word-problem text, a count entered, a type
        ' chosen and no picture shown. VB's And is not short-circuiting, so all four are evaluated
        ' every time.
        If Form1.txt_szovegesfeladat.Text = "" And feladatszam.Text <> "" And Form1.txt_feladatcim.Text <> "Feladat típusa - válassz a menüpontban" And Form1.pic_feladat.Visible = False Then
            ''beszurás fájlból: szöveges:
            Try
                Dim darab As Integer = Convert.ToInt32(feladatszam.Text)
                ' The same A/B doubling as in the picture import applies here, so with A/B checked
                ' the second half of the new rows becomes group B.
                If chk_ABcsoport.Checked Then darab = darab * 2

                For i = 1 To darab
                    Form1.btn_kovetkezo.PerformClick()
                    Dim item As New ListViewItem(feladat_databaze.Items.Count + 1)
                    ' The plain task text from txt_feladat supplies the task column.
                    item.SubItems.Add(Form1.txt_feladat.Text)
                    item.SubItems.Add(Form1.txt_megoldás.Text)
                    item.SubItems.Add(Form1.txt_ezresekrebontas.Text)
                    feladat_databaze.Items.Add(item)
                Next
            Catch ex As Exception
            End Try

        End If

    End Sub

    ''' <summary>
    ''' Empties the list. The next import numbers from 1 again, because numbers are taken from the
    ''' row count.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        feladat_databaze.Items.Clear()
    End Sub

    ''' <summary>
    ''' Writes the task list as an HTML file in the working directory. The file name encodes the
    ''' version (teacher with solutions, or student) and the layout (group A only, or groups A and B
    ''' side by side), plus the time to the minute. Teacher files carry all four columns; student
    ''' files carry only number and task. Any exception lands in the Catch at the end, which reports
    ''' odd row counts separately.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Try
            Dim nev As String
            ' Fallback name, kept only if neither group box is checked. Once either box has been
            ' toggled, the CheckedChanged handlers at the end keep exactly one checked, so one of
            ' the overrides below replaces this name.
            nev = "Teszt_" & DateTime.Now.ToString("yyyyMMdd_HHmm") & ".html"
            If chk_megoldasok_tanar.Checked Then
                ' The name has minute resolution. A save at 14:05 ends in _1405.html, so a second
                ' save of the same kind within that minute produces the same name and is refused
                ' below.
                If chk_Acsoport.Checked Then nev = "Teszt_A_Tanari_" & DateTime.Now.ToString("yyyyMMdd_HHmm") & ".html"
                If chk_ABcsoport.Checked Then nev = "Teszt_AB_Tanari" & DateTime.Now.ToString("yyyyMMdd_HHmm") & ".html"
            End If
            If Not chk_megoldasok_tanar.Checked Then
                If chk_Acsoport.Checked Then nev = "Teszt_A_diak_" & DateTime.Now.ToString("yyyyMMdd_HHmm") & ".html"
                If chk_ABcsoport.Checked Then nev = "Teszt_AB_diak" & DateTime.Now.ToString("yyyyMMdd_HHmm") & ".html"
            End If

            ' Text-task branch. It and the picture branch further down write identical markup and
            ' file names, so a layout or column change has to be made in both to keep the outputs
            ' alike.
            If Form1.pic_feladat.Visible = False Then
                ' The name is relative, so the check looks in the current working directory, which
                ' is where SaveFile writes. An existing file ends the export with a warning
                ' instead of being overwritten.
                If IO.File.Exists(nev) = True Then
                    MessageBox.Show("HIBA:" & vbNewLine & "Ezen a néven már van egy teszt elmentve." & vbNewLine & "Várj 1 percet, amíg újra mented a tesztet." & vbNewLine & "Teszt most nem lett elmentve!", "Információs ablak", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Exit Sub
                End If

                ' The RichTextBox serves only as a text buffer: AppendText collects the markup,
                ' and SaveFile with PlainText writes it out as plain characters rather than RTF.
                Dim rtb As New RichTextBox
                ' The head and stylesheet are fixed text. Only the title and timestamp inserted
                ' further down vary between exports.
                rtb.AppendText("<HTML><HEAD><TITLE>MATH Exports</TITLE>" & vbNewLine)
                rtb.AppendText("<style>" & vbNewLine)
                rtb.AppendText(".tabs {    width: 1100px;    float: none;    list-style: none;    padding: 00;    margin: 0px auto;font-size:24px;}" & vbNewLine)
                rtb.AppendText(".tabs li {	display: block;font-size:24px;}" & vbNewLine)
                rtb.AppendText(".labels:after {	content: '';	display: table;	clear: both;		font: 67.5%; font-size:14px; text-transform: uppercase;}" & vbNewLine)
                rtb.AppendText(".tabs label {	display: block;	float: left;  padding: 10px 20px 10px 33px ; " & vbNewLine)
                rtb.AppendText("	padding: 10px 10px 10px 10px;	style: bold;    color: #FFFFFF;    font-size:14px;    font-weight: normal;    background: #1e1e1e;    cursor: pointer;}" & vbNewLine)
                rtb.AppendText(".tab-content {    display: none;    width: 99%;    padding: 3px;font-size:24px;    border:0px solid #ccc;    border-top: 10px solid #74A91C;}" & vbNewLine)
                rtb.AppendText(".tabs input[type=radio] {    display:none;}[id^=tab]:checked ~ div[id^=tab-content] {    display: block;}[id^=tab]:checked ~ [id^=label]  {    background: #74A91C;    color: white;}" & vbNewLine)
                rtb.AppendText("#eb_body_real a,div.boltbox a{text-decoration:none;color:#000000;cursor:pointer;}table.mail{border:1px solid #000;width:100%;border-collapse:collapse;}table.mail th,table.mail td{padding:2px;}" & vbNewLine)
                rtb.AppendText("table.mail th,table.mail th a{background-color:#333333;color:#fff!important;}table.mail tbody tr{background-color:;}table.mail tbody tr:hover,table.mail tbody tr.uj:hover{background-color:#AFFF2A;}" & vbNewLine)
                rtb.AppendText("table.mail tbody tr.uj{background-color:#F3DB15;color:#000;}table.mail tbody td,table.mail tbody th{border-bottom:1px dashed #000;}" & vbNewLine)
                rtb.AppendText(".ContentFallbackTextnagy_corona {  width: 87%;	padding-left: 80px;	padding-right: 0px;	 padding-top: 10px;  padding-bottom: 10px;" & vbNewLine)
                rtb.AppendText(" background:#D2D2D2;     border: solid RGBA(136,197,32,0.4) 0px;   	   font-family:Calibri, sans-serif;	  font-size:18px;;" & vbNewLine)
                rtb.AppendText("		 text-align: left;		  font-size: 1.1em;    color: #000;	box-shadow:  0 0px 8px 0 rgba(0, 0, 0, 0.0), 0 20px 50px 0 rgba(0, 0, 0, 0.19);	  text-transform: uppercase;}" & vbNewLine)
                rtb.AppendText(".Contentgreen_uj{  display: block;  margin: 0px 0px 0px 0px;  float: left;  font-family: calibri, sans-serif;   font-weight: normal;	padding-left: 2px;" & vbNewLine)
                rtb.AppendText("	padding-right:2px;	 padding-top: 10px;  padding-bottom: 10px;      font-weight: 4500;    font-size: 1.9em; background-color: RGBA(136,197,32,0.9);    width: 3.2em;    text-align: center;	Height: 2.0em;}" & vbNewLine)
                rtb.AppendText(".ContentFallbackTextnagy_uj {  width: 87%;	padding-left: 95px;	padding-right: 0px;	 padding-top: 10px;  padding-bottom: 10px; background:#D2D2D2;     border: solid RGBA(136,197,32,0.4) 0px;   	   font-family:Calibri, sans-serif;" & vbNewLine)
                rtb.AppendText("	  font-size:18px;;		 text-align: left;		  font-size: 2.1em;    color: #000;	box-shadow:  0 0px 8px 0 rgba(0, 0, 0, 0.0), 0 20px 50px 0 rgba(0, 0, 0, 0.19);	  text-transform: uppercase;}" & vbNewLine)
                rtb.AppendText(".nagybetu {   text-transform: uppercase;   font-family:Calibri, sans-serif;}" & vbNewLine)
                rtb.AppendText("</style></HEAD><body>" & vbNewLine)
                rtb.AppendText("<div id=ContentFallback class=ContentFallback></B><p></FONT></div>" & vbNewLine)
                ' The heading shows txt_felmerocim, which Button1 fills from txt_sajatcim, and the
                ' current date and time to the second. The title is inserted as is, so characters
                ' such as < in it become part of the markup.
                rtb.AppendText("<div class=ContentFallbackTextnagy_uj><div class=nagybetu>&nbsp;&nbsp;MATH export: " & txt_felmerocim.Text & "<BR><FONT SIZE=+1>&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;" & Date.Now.ToString("yyyy.MM.dd - HH:mm:ss") & "</FONT> </div></div>" & vbNewLine)
                rtb.AppendText("<P>&nbsp;<P><div id=reftab>    <ul class=tabs>        <li class=labels>            		            </li>" & vbNewLine)
                rtb.AppendText("				</div> " & vbNewLine)

                ' Teacher version: each row carries the solution and remark columns alongside the
                ' task.
                If chk_megoldasok_tanar.Checked = True Then
                    If chk_Acsoport.Checked = True Then
                        rtb.AppendText("TANÁRI VÁLTOZAT - MEGOLDÁSOKKAL " & vbCrLf)
                        ' Each table row is a run of TD cells closed by the </Tr></Tr> string. The
                        ' ListView columns are read by fixed index 0 to 3.
                        rtb.AppendText("				<table class=mail><tbody> " & vbNewLine)
                        rtb.AppendText("<TD width=50></TD >")
                        rtb.AppendText("<TD>A csoport</TD >")
                        rtb.AppendText("<TD>Megoldások</TD >")
                        rtb.AppendText("</Tr></Tr>" & vbCrLf)

                        ' Items.Count is never negative, so this condition holds for every list.
                        ' An empty list yields a table with only its header cells.
                        If feladat_databaze.Items.Count > -1 Then
                            For i = 0 To feladat_databaze.Items.Count - 1
                                ' Column 0 is the number text stored at import or renumbering, not
                                ' the loop index. A list with gaps left by removals prints those
                                ' gaps.
                                rtb.AppendText("<TD width=50>" & feladat_databaze.Items(i).SubItems(0).Text & "</TD >")
                                ' Task text containing data\ is written as the src of an unquoted
                                ' img tag; any other text becomes the cell content.
                                If feladat_databaze.Items(i).SubItems(1).Text.Contains("data\") Then
                                    rtb.AppendText("<TD><img src=" & feladat_databaze.Items(i).SubItems(1).Text & "></TD >")
                                Else
                                    rtb.AppendText("<TD>" & feladat_databaze.Items(i).SubItems(1).Text & "</TD >")
                                End If
                                ' Solution and remark columns, indexes 2 and 3, filled at import
                                ' from txt_megoldás and txt_ezresekrebontas.
                                rtb.AppendText("<TD>" & feladat_databaze.Items(i).SubItems(2).Text & "</TD >")
                                rtb.AppendText("<TD>" & feladat_databaze.Items(i).SubItems(3).Text & "</TD >")

                                rtb.AppendText("</Tr></Tr>" & vbCrLf)
                            Next
                        End If

                    End If
                    ' A/B teacher layout. The first half of the rows forms group A and the second
                    ' half group B, printed side by side with an empty spacer cell between them.
                    ' This matches the import, which adds twice the requested count when A/B is
                    ' checked.
                    If chk_ABcsoport.Checked = True Then
                        ''Tanári változat AB csoport megoldásokkal:
                        rtb.AppendText("TANÁRI VÁLTOZAT - MEGOLDÁSOKKAL " & vbCrLf)
                        rtb.AppendText("				<table class=mail><tbody> " & vbNewLine)
                        rtb.AppendText("<TD width=50></TD >")
                        rtb.AppendText("<TD>A csoport</TD >")
                        rtb.AppendText("<TD>Megoldások</TD >")
                        rtb.AppendText("<TD>Megjegyzés</TD >")
                        rtb.AppendText("<TD ></TD >")
                        rtb.AppendText("<TD width=50></TD >")
                        rtb.AppendText("<TD>B csoport</TD >")
                        rtb.AppendText("<TD>Megoldások</TD >")
                        rtb.AppendText("<TD>Megjegyzés</TD >")
                        rtb.AppendText("</Tr></Tr>" & vbCrLf)

                        Dim megfelez As Integer
                        ' Half the rows, rounded up. With 20 rows, megfelez is 10 and row 0 pairs
                        ' with row 10. With an odd count such as 5, megfelez is 3, row 2 asks for
                        ' row 5, the index is out of range, and the Catch at the end shows the
                        ' odd-count message.
                        megfelez = Math.Ceiling(feladat_databaze.Items.Count / 2)
                        If feladat_databaze.Items.Count > -1 Then
                            ' i runs over the A half, and i + megfelez picks the matching B row.
                            ' With 20 rows, row 0 pairs with 10 and row 9 with 19.
                            For i = 0 To megfelez - 1
                                rtb.AppendText("<TD width=50>" & feladat_databaze.Items(i).SubItems(0).Text & "</TD >")
                                If feladat_databaze.Items(i).SubItems(1).Text.Contains("data\") Then
                                    rtb.AppendText("<TD><img src=" & feladat_databaze.Items(i).SubItems(1).Text & "></TD >")
                                Else
                                    rtb.AppendText("<TD>" & feladat_databaze.Items(i).SubItems(1).Text & "</TD >")
                                End If
                                rtb.AppendText("<TD>" & feladat_databaze.Items(i).SubItems(2).Text & "</TD >")
                                rtb.AppendText("<TD>" & feladat_databaze.Items(i).SubItems(3).Text & "</TD >")
                                rtb.AppendText("<TD ></TD >")
                                ' The B side's number cell also takes row i's number. In a list
                                ' numbered from 1, both groups show 1 to megfelez.
                                rtb.AppendText("<TD width=50>" & feladat_databaze.Items(i).SubItems(0).Text & "</TD >")
                                ' The same image test as on the A side, applied to the paired B
                                ' row.
                                If feladat_databaze.Items(i + megfelez).SubItems(1).Text.Contains("data\") Then
                                    rtb.AppendText("<TD><img src=" & feladat_databaze.Items(i + megfelez).SubItems(1).Text & "></TD >")
                                Else
                                    rtb.AppendText("<TD>" & feladat_databaze.Items(i + megfelez).SubItems(1).Text & "</TD >")
                                End If
                                rtb.AppendText("<TD>" & feladat_databaze.Items(i + megfelez).SubItems(2).Text & "</TD >")
                                rtb.AppendText("<TD>" & feladat_databaze.Items(i + megfelez).SubItems(3).Text & "</TD >")
                                rtb.AppendText("</Tr></Tr>" & vbCrLf)
                            Next
                        End If
                    End If
                End If
                ' Student version: only the number and task columns are written, so solutions and
                ' remarks stay out of the file.
                If Not chk_megoldasok_tanar.Checked Then
                    If chk_Acsoport.Checked = True Then
                        rtb.AppendText("				<table class=mail><tbody> " & vbNewLine)
                        rtb.AppendText("<TD width=50></TD >")
                        rtb.AppendText("<TD>A csoport</TD >")
                        rtb.AppendText("</Tr></Tr>" & vbCrLf)
                        If feladat_databaze.Items.Count > -1 Then
                            For i = 0 To feladat_databaze.Items.Count - 1
                                rtb.AppendText("<TD width=50>" & feladat_databaze.Items(i).SubItems(0).Text & "</TD >")
                                If feladat_databaze.Items(i).SubItems(1).Text.Contains("data\") Then
                                    rtb.AppendText("<TD><img src=" & feladat_databaze.Items(i).SubItems(1).Text & "></TD >")
                                Else
                                    rtb.AppendText("<TD>" & feladat_databaze.Items(i).SubItems(1).Text & "</TD >")
                                End If
                                rtb.AppendText("</Tr></Tr>" & vbCrLf)
                            Next
                        End If
                    End If
                    ' Student A/B layout. Rows are paired as in the teacher version, but without
                    ' the solution and remark cells.
                    If chk_ABcsoport.Checked = True Then
                        rtb.AppendText("				<table class=mail><tbody> " & vbNewLine)
                        rtb.AppendText("<TD width=50></TD >")
                        rtb.AppendText("<TD>A csoport</TD >")
                        rtb.AppendText("<TD ></TD >")
                        rtb.AppendText("<TD width=50></TD >")
                        rtb.AppendText("<TD>B csoport</TD >")
                        rtb.AppendText("</Tr></Tr>" & vbCrLf)
                        Dim megfelez As Integer
                        ' Rounded up, so with an odd count the last pass indexes one past the end.
                        ' The Catch then reports the odd count, and nothing is saved because
                        ' SaveFile comes after the loop.
                        megfelez = Math.Ceiling(feladat_databaze.Items.Count / 2)
                        If feladat_databaze.Items.Count > -1 Then
                            ' Each pass writes one A task and its B partner on the same row,
                            ' separated by the empty spacer cell.
                            For i = 0 To megfelez - 1
                                rtb.AppendText("<TD width=50>" & feladat_databaze.Items(i).SubItems(0).Text & "</TD >")
                                If feladat_databaze.Items(i).SubItems(1).Text.Contains("data\") Then
                                    rtb.AppendText("<TD><img src=" & feladat_databaze.Items(i).SubItems(1).Text & "></TD >")
                                Else
                                    rtb.AppendText("<TD>" & feladat_databaze.Items(i).SubItems(1).Text & "</TD >")
                                End If
                                rtb.AppendText("<TD ></TD >")
                                rtb.AppendText("<TD width=50>" & feladat_databaze.Items(i).SubItems(0).Text & "</TD >")

                                If feladat_databaze.Items(i + megfelez).SubItems(1).Text.Contains("data\") Then
                                    rtb.AppendText("<TD><img src=" & feladat_databaze.Items(i + megfelez).SubItems(1).Text & "></TD >")
                                Else
                                    rtb.AppendText("<TD>" & feladat_databaze.Items(i + megfelez).SubItems(1).Text & "</TD >")
                                End If
                                rtb.AppendText("</Tr></Tr>" & vbCrLf)
                            Next
                        End If
                    End If
                End If
                ' Closing markup shared by all four layouts. It is appended whichever branch above
                ' ran.
                rtb.AppendText("				</tbody></table>				</h3>           </div>        </li></ul></BODY></HTML>" & vbCrLf)
                rtb.AppendText("" & vbCrLf)
                ' The file name is rebuilt from the same checkboxes and a fresh timestamp,
                ' following the patterns used for nev.
                If chk_megoldasok_tanar.Checked = True Then
                    If chk_Acsoport.Checked = True Then rtb.SaveFile("Teszt_A_Tanari_" & DateTime.Now.ToString("yyyyMMdd_HHmm") & ".html", RichTextBoxStreamType.PlainText)
                    If chk_ABcsoport.Checked = True Then rtb.SaveFile("Teszt_AB_Tanari" & DateTime.Now.ToString("yyyyMMdd_HHmm") & ".html", RichTextBoxStreamType.PlainText)
                End If
                If Not chk_megoldasok_tanar.Checked Then
                    If chk_Acsoport.Checked = True Then rtb.SaveFile("Teszt_A_diak_" & DateTime.Now.ToString("yyyyMMdd_HHmm") & ".html", RichTextBoxStreamType.PlainText)
                    If chk_ABcsoport.Checked = True Then rtb.SaveFile("Teszt_AB_diak" & DateTime.Now.ToString("yyyyMMdd_HHmm") & ".html", RichTextBoxStreamType.PlainText)
                End If
                ' Releases the buffer control once the file is written.
                rtb.Dispose()
            End If

            ' Picture branch, entered when Form1 shows its picture. Its markup, layouts and file
            ' names are the same as in the text branch above.
            If Form1.pic_feladat.Visible = True Then
                '' képes feladat

                If IO.File.Exists(nev) = True Then
                    MessageBox.Show("HIBA:" & vbNewLine & "Ezen a néven már van egy teszt elmentve." & vbNewLine & "Várj 1 percet, amíg újra mented a tesztet." & vbNewLine & "Teszt most nem lett elmentve!", "Információs ablak", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Exit Sub
                End If

                ' A fresh buffer for this branch; the text branch disposed its own.
                Dim rtb As New RichTextBox
                rtb.AppendText("<HTML><HEAD><TITLE>MATH Exports</TITLE>" & vbNewLine)
                rtb.AppendText("<style>" & vbNewLine)
                rtb.AppendText(".tabs {    width: 1100px;    float: none;    list-style: none;    padding: 00;    margin: 0px auto;font-size:24px;}" & vbNewLine)
                rtb.AppendText(".tabs li {	display: block;font-size:24px;}" & vbNewLine)
                rtb.AppendText(".labels:after {	content: '';	display: table;	clear: both;		font: 67.5%; font-size:14px; text-transform: uppercase;}" & vbNewLine)
                rtb.AppendText(".tabs label {	display: block;	float: left;  padding: 10px 20px 10px 33px ; " & vbNewLine)
                rtb.AppendText("	padding: 10px 10px 10px 10px;	style: bold;    color: #FFFFFF;    font-size:14px;    font-weight: normal;    background: #1e1e1e;    cursor: pointer;}" & vbNewLine)
                rtb.AppendText(".tab-content {    display: none;    width: 99%;    padding: 3px;font-size:24px;    border:0px solid #ccc;    border-top: 10px solid #74A91C;}" & vbNewLine)
                rtb.AppendText(".tabs input[type=radio] {    display:none;}[id^=tab]:checked ~ div[id^=tab-content] {    display: block;}[id^=tab]:checked ~ [id^=label]  {    background: #74A91C;    color: white;}" & vbNewLine)
                rtb.AppendText("#eb_body_real a,div.boltbox a{text-decoration:none;color:#000000;cursor:pointer;}table.mail{border:1px solid #000;width:100%;border-collapse:collapse;}table.mail th,table.mail td{padding:2px;}" & vbNewLine)
                rtb.AppendText("table.mail th,table.mail th a{background-color:#333333;color:#fff!important;}table.mail tbody tr{background-color:;}table.mail tbody tr:hover,table.mail tbody tr.uj:hover{background-color:#AFFF2A;}" & vbNewLine)
                rtb.AppendText("table.mail tbody tr.uj{background-color:#F3DB15;color:#000;}table.mail tbody td,table.mail tbody th{border-bottom:1px dashed #000;}" & vbNewLine)
                rtb.AppendText(".ContentFallbackTextnagy_corona {  width: 87%;	padding-left: 80px;	padding-right: 0px;	 padding-top: 10px;  padding-bottom: 10px;" & vbNewLine)
                rtb.AppendText(" background:#D2D2D2;     border: solid RGBA(136,197,32,0.4) 0px;   	   font-family:Calibri, sans-serif;	  font-size:18px;;" & vbNewLine)
                rtb.AppendText("		 text-align: left;		  font-size: 1.1em;    color: #000;	box-shadow:  0 0px 8px 0 rgba(0, 0, 0, 0.0), 0 20px 50px 0 rgba(0, 0, 0, 0.19);	  text-transform: uppercase;}" & vbNewLine)
                rtb.AppendText(".Contentgreen_uj{  display: block;  margin: 0px 0px 0px 0px;  float: left;  font-family: calibri, sans-serif;   font-weight: normal;	padding-left: 2px;" & vbNewLine)
                rtb.AppendText("	padding-right:2px;	 padding-top: 10px;  padding-bottom: 10px;      font-weight: 4500;    font-size: 1.9em; background-color: RGBA(136,197,32,0.9);    width: 3.2em;    text-align: center;	Height: 2.0em;}" & vbNewLine)
                rtb.AppendText(".ContentFallbackTextnagy_uj {  width: 87%;	padding-left: 95px;	padding-right: 0px;	 padding-top: 10px;  padding-bottom: 10px; background:#D2D2D2;     border: solid RGBA(136,197,32,0.4) 0px;   	   font-family:Calibri, sans-serif;" & vbNewLine)
                rtb.AppendText("	  font-size:18px;;		 text-align: left;		  font-size: 2.1em;    color: #000;	box-shadow:  0 0px 8px 0 rgba(0, 0, 0, 0.0), 0 20px 50px 0 rgba(0, 0, 0, 0.19);	  text-transform: uppercase;}" & vbNewLine)
                rtb.AppendText(".nagybetu {   text-transform: uppercase;   font-family:Calibri, sans-serif;}" & vbNewLine)
                rtb.AppendText("</style></HEAD><body>" & vbNewLine)
                rtb.AppendText("<div id=ContentFallback class=ContentFallback></B><p></FONT></div>" & vbNewLine)
                rtb.AppendText("<div class=ContentFallbackTextnagy_uj><div class=nagybetu>&nbsp;&nbsp;MATH export: " & txt_felmerocim.Text & "<BR><FONT SIZE=+1>&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;" & Date.Now.ToString("yyyy.MM.dd - HH:mm:ss") & "</FONT> </div></div>" & vbNewLine)
                rtb.AppendText("<P>&nbsp;<P><div id=reftab>    <ul class=tabs>        <li class=labels>            		            </li>" & vbNewLine)
                rtb.AppendText("				</div> " & vbNewLine)
                ' Teacher version with solution and remark columns, as in the text branch.
                If chk_megoldasok_tanar.Checked = True Then
                    If chk_Acsoport.Checked = True Then
                        rtb.AppendText("TANÁRI VÁLTOZAT - MEGOLDÁSOKKAL " & vbCrLf)
                        rtb.AppendText("				<table class=mail><tbody> " & vbNewLine)
                        rtb.AppendText("<TD width=50></TD >")
                        rtb.AppendText("<TD>A csoport</TD >")
                        rtb.AppendText("<TD>Megoldások</TD >")
                        rtb.AppendText("</Tr></Tr>" & vbCrLf)

                        If feladat_databaze.Items.Count > -1 Then
                            ' Every row is written in list order, with the same image test on the
                            ' task column.
                            For i = 0 To feladat_databaze.Items.Count - 1
                                rtb.AppendText("<TD width=50>" & feladat_databaze.Items(i).SubItems(0).Text & "</TD >")
                                If feladat_databaze.Items(i).SubItems(1).Text.Contains("data\") Then
                                    rtb.AppendText("<TD><img src=" & feladat_databaze.Items(i).SubItems(1).Text & "></TD >")
                                Else
                                    rtb.AppendText("<TD>" & feladat_databaze.Items(i).SubItems(1).Text & "</TD >")
                                End If
                                rtb.AppendText("<TD>" & feladat_databaze.Items(i).SubItems(2).Text & "</TD >")
                                rtb.AppendText("<TD>" & feladat_databaze.Items(i).SubItems(3).Text & "</TD >")
                                rtb.AppendText("</Tr></Tr>" & vbCrLf)
                            Next
                        End If

                    End If
                    ' A/B teacher layout, with row i paired with row i + megfelez.
                    If chk_ABcsoport.Checked = True Then
                        ''Tanári változat AB csoport megoldásokkal:
                        rtb.AppendText("TANÁRI VÁLTOZAT - MEGOLDÁSOKKAL " & vbCrLf)
                        rtb.AppendText("				<table class=mail><tbody> " & vbNewLine)
                        rtb.AppendText("<TD width=50></TD >")
                        rtb.AppendText("<TD>A csoport</TD >")
                        rtb.AppendText("<TD>Megoldások</TD >")
                        rtb.AppendText("<TD>Megjegyzés</TD >")
                        rtb.AppendText("<TD ></TD >")
                        rtb.AppendText("<TD width=50></TD >")
                        rtb.AppendText("<TD>B csoport</TD >")
                        rtb.AppendText("<TD>Megoldások</TD >")
                        rtb.AppendText("<TD>Megjegyzés</TD >")

                        rtb.AppendText("</Tr></Tr>" & vbCrLf)

                        Dim megfelez As Integer
                        ' Rounded up: 12 rows give 6 and work, while 13 rows give 7 and the last
                        ' pass reaches index 13, which does not exist.
                        megfelez = Math.Ceiling(feladat_databaze.Items.Count / 2)
                        If feladat_databaze.Items.Count > -1 Then
                            For i = 0 To megfelez - 1
                                rtb.AppendText("<TD width=50>" & feladat_databaze.Items(i).SubItems(0).Text & "</TD >")
                                If feladat_databaze.Items(i).SubItems(1).Text.Contains("data\") Then
                                    rtb.AppendText("<TD><img src=" & feladat_databaze.Items(i).SubItems(1).Text & "></TD >")
                                Else
                                    rtb.AppendText("<TD>" & feladat_databaze.Items(i).SubItems(1).Text & "</TD >")
                                End If
                                rtb.AppendText("<TD>" & feladat_databaze.Items(i).SubItems(2).Text & "</TD >")
                                rtb.AppendText("<TD>" & feladat_databaze.Items(i).SubItems(3).Text & "</TD >")
                                rtb.AppendText("<TD ></TD >")

                                ' The B number cell again takes row i's number.
                                rtb.AppendText("<TD width=50>" & feladat_databaze.Items(i).SubItems(0).Text & "</TD >")
                                If feladat_databaze.Items(i + megfelez).SubItems(1).Text.Contains("data\") Then
                                    rtb.AppendText("<TD><img src=" & feladat_databaze.Items(i + megfelez).SubItems(1).Text & "></TD >")
                                Else
                                    rtb.AppendText("<TD>" & feladat_databaze.Items(i + megfelez).SubItems(1).Text & "</TD >")
                                End If
                                rtb.AppendText("<TD>" & feladat_databaze.Items(i + megfelez).SubItems(2).Text & "</TD >")
                                rtb.AppendText("<TD>" & feladat_databaze.Items(i + megfelez).SubItems(3).Text & "</TD >")

                                rtb.AppendText("</Tr></Tr>" & vbCrLf)
                            Next
                        End If
                    End If
                End If
                ' Student version, task columns only.
                If Not chk_megoldasok_tanar.Checked Then
                    If chk_Acsoport.Checked = True Then
                        rtb.AppendText("				<table class=mail><tbody> " & vbNewLine)
                        rtb.AppendText("<TD width=50></TD >")
                        rtb.AppendText("<TD>A csoport</TD >")
                        rtb.AppendText("</Tr></Tr>" & vbCrLf)
                        If feladat_databaze.Items.Count > -1 Then
                            ' Rows are written in list order, each with its number and task or
                            ' image.
                            For i = 0 To feladat_databaze.Items.Count - 1
                                rtb.AppendText("<TD width=50>" & feladat_databaze.Items(i).SubItems(0).Text & "</TD >")
                                If feladat_databaze.Items(i).SubItems(1).Text.Contains("data\") Then
                                    rtb.AppendText("<TD><img src=" & feladat_databaze.Items(i).SubItems(1).Text & "></TD >")
                                Else
                                    rtb.AppendText("<TD>" & feladat_databaze.Items(i).SubItems(1).Text & "</TD >")
                                End If
                                rtb.AppendText("</Tr></Tr>" & vbCrLf)
                            Next
                        End If
                    End If
                    ' Student A/B layout, halves side by side.
                    If chk_ABcsoport.Checked = True Then
                        rtb.AppendText("				<table class=mail><tbody> " & vbNewLine)
                        rtb.AppendText("<TD width=50></TD >")
                        rtb.AppendText("<TD>A csoport</TD >")
                        rtb.AppendText("<TD ></TD >")
                        rtb.AppendText("<TD width=50></TD >")
                        rtb.AppendText("<TD>B csoport</TD >")
                        rtb.AppendText("</Tr></Tr>" & vbCrLf)
                        Dim megfelez As Integer
                        ' The same halving as in the other A/B layouts.
                        megfelez = Math.Ceiling(feladat_databaze.Items.Count / 2)
                        If feladat_databaze.Items.Count > -1 Then
                            For i = 0 To megfelez - 1
                                rtb.AppendText("<TD width=50>" & feladat_databaze.Items(i).SubItems(0).Text & "</TD >")
                                If feladat_databaze.Items(i).SubItems(1).Text.Contains("data\") Then
                                    rtb.AppendText("<TD><img src=" & feladat_databaze.Items(i).SubItems(1).Text & "></TD >")
                                Else
                                    rtb.AppendText("<TD>" & feladat_databaze.Items(i).SubItems(1).Text & "</TD >")
                                End If
                                rtb.AppendText("<TD ></TD >")
                                rtb.AppendText("<TD width=50>" & feladat_databaze.Items(i).SubItems(0).Text & "</TD >")
                                If feladat_databaze.Items(i + megfelez).SubItems(1).Text.Contains("data\") Then
                                    rtb.AppendText("<TD><img src=" & feladat_databaze.Items(i + megfelez).SubItems(1).Text & "></TD >")
                                Else
                                    rtb.AppendText("<TD>" & feladat_databaze.Items(i + megfelez).SubItems(1).Text & "</TD >")
                                End If
                                rtb.AppendText("</Tr></Tr>" & vbCrLf)
                            Next
                        End If
                    End If
                End If
                ' Closing markup for the picture branch.
                rtb.AppendText("				</tbody></table>				</h3>           </div>        </li></ul></BODY></HTML>" & vbCrLf)
                rtb.AppendText("" & vbCrLf)
                ' Saves under the name that matches the chosen version and group layout.
                If chk_megoldasok_tanar.Checked = True Then
                    If chk_Acsoport.Checked = True Then rtb.SaveFile("Teszt_A_Tanari_" & DateTime.Now.ToString("yyyyMMdd_HHmm") & ".html", RichTextBoxStreamType.PlainText)
                    If chk_ABcsoport.Checked = True Then rtb.SaveFile("Teszt_AB_Tanari" & DateTime.Now.ToString("yyyyMMdd_HHmm") & ".html", RichTextBoxStreamType.PlainText)

                End If
                If Not chk_megoldasok_tanar.Checked Then
                    If chk_Acsoport.Checked = True Then rtb.SaveFile("Teszt_A_diak_" & DateTime.Now.ToString("yyyyMMdd_HHmm") & ".html", RichTextBoxStreamType.PlainText)
                    If chk_ABcsoport.Checked = True Then rtb.SaveFile("Teszt_AB_diak" & DateTime.Now.ToString("yyyyMMdd_HHmm") & ".html", RichTextBoxStreamType.PlainText)

                End If
                ' Releases the buffer control for this branch.
                rtb.Dispose()

            End If

            ' Reached only when no exception occurred and no existing file stopped the export. The
            ' message shows only the timestamp part of the file name, not its prefix.
            MessageBox.Show("MATH:" & vbNewLine & "Teszt sikeresen mentve" & vbNewLine & DateTime.Now.ToString("yyyyMMdd_HHmm") & ".html", "Információs ablak", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            ' Any failure during the export ends up here. An odd row count, for example 7, gets
            ' its own message, because 7 / 2 rounds to 4 and 4 * 2 is not 7. Other failures get
            ' the general one.
            Dim megfelez As Integer
            megfelez = feladat_databaze.Items.Count
            ' Dividing gives a Double, and assigning it to the Integer rounds to the nearest even
            ' number. So 5 / 2 = 2.5 becomes 2, and 2 * 2 is not 5. Every odd count fails the test
            ' below and every even count passes it.
            megfelez = megfelez / 2
            ' The message depends only on the row count. An odd list therefore shows the odd-count
            ' message even when the exception had another cause, such as a failed file write.
            If megfelez * 2 = feladat_databaze.Items.Count Then
                MsgBox("Teszt: Nem sikerült a mentés, hiba lépett fel a programban. ", vbOKOnly, "MATH")
            Else
                MsgBox("Teszt: Nem sikerült a mentés, Páratlan számú feladat. ", vbOKOnly, "MATH")
            End If
        End Try
    End Sub

    Private Sub chk_ABcsoport_CheckedChanged(sender As Object, e As EventArgs) Handles chk_ABcsoport.CheckedChanged
        ' These two handlers keep exactly one group box checked: checking A/B unchecks A, and
        ' unchecking A/B checks A. Setting the other box raises its handler, which only sets this
        ' box to the value it already has, so the chain stops after one step.
        If chk_ABcsoport.Checked = True Then chk_Acsoport.Checked = False
        If chk_ABcsoport.Checked = False Then chk_Acsoport.Checked = True
    End Sub

    Private Sub chk_Acsoport_CheckedChanged(sender As Object, e As EventArgs) Handles chk_Acsoport.CheckedChanged
        ' Mirror of the handler above, so clicking either box flips both.
        If chk_Acsoport.Checked = True Then chk_ABcsoport.Checked = False
        If chk_Acsoport.Checked = False Then chk_ABcsoport.Checked = True
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Copies the typed title into the field that the export prints in the heading.
        txt_felmerocim.Text = txt_sajatcim.Text
    End Sub

    ''' <summary>
    ''' Renumbers every row from 1 to n in list order. After removing row 3 of 5, the rows read 1,
    ''' 2, 3, 4 again.
    ''' </summary>
    Private Sub SorszámozásJavításaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SorszámozásJavításaToolStripMenuItem.Click
        For i = 0 To feladat_databaze.Items.Count - 1
            ' Column 0 is written only here and at import. The export prints it as stored.
            feladat_databaze.Items(i).SubItems(0).Text = Convert.ToString(i + 1)
        Next
    End Sub

    ''' <summary>
    ''' Entering the count box empties it, so tabbing through clears a previous count. An import
    ''' without retyping then shows the empty-count warning and adds no rows.
    ''' </summary>
    Private Sub feladatszam_Enter(sender As Object, e As EventArgs) Handles feladatszam.Enter
        feladatszam.Text = ""
    End Sub

    ''' <summary>
    ''' Entering the title input clears it the same way. The heading field keeps its value until
    ''' Button1 copies the new text across.
    ''' </summary>
    Private Sub txt_sajatcim_Enter(sender As Object, e As EventArgs) Handles txt_sajatcim.Enter
        txt_sajatcim.Text = ""
    End Sub

    Private Sub teszt_nyomtatas_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
