''' <summary>
''' Shows an activity log in the ListView aktvitas_databaze and exports it as an HTML report.
''' Button1 hides the form, so the instance and its list rows stay for the next time it is shown.
''' Button2 builds the page line by line in an off-screen RichTextBox. It reads the pupil name and
''' the result from Form1's text boxes, and each list row becomes one table row. It then saves the
''' text to a file named after the pupil and the current minute. If a file with that name already
''' exists, it warns the user and writes nothing.
''' </summary>
Public Class aktivitasi_log

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Hide keeps the form object and its list items, whereas Close could dispose the form and
        ' lose the rows.
        Me.Hide()
    End Sub

    Private Sub aktivitasi_log_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Lets a click anywhere in a row select the whole row, not only its first column.
        aktvitas_databaze.FullRowSelect = True
    End Sub

    ''' <summary>
    ''' Writes the log as an HTML report in the current working directory. Any exception, for
    ''' example a pupil name with characters not allowed in file names, ends in the Catch, which
    ''' tells the user that the export was not saved.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Try


            Dim fajlnev As String ' log file neve

            ' The timestamp stops at the minute, so pupil "Pupil" at 14:05 gives
            ' Export_Pupil_<yyyyMMdd>_1405.html. A second export in the same minute gets the same
            ' name and is caught by the check below.
            fajlnev = "Export_" & Form1.txt_diakneve.Text & "_" & DateTime.Now.ToString("yyyyMMdd_HHmm") & ".html"

            ' The existing file is left as it is rather than overwritten. The message asks for a
            ' minute's wait because the name only changes when the minute does.
            If System.IO.File.Exists(fajlnev) = True Then

                MessageBox.Show("HIBA:" & vbNewLine & "Ezen a néven már van egy export elmentve." & vbNewLine & "Várj 1 percet, amíg újra mented." & vbNewLine & "Most nem lett elmentve az aktivtás!", "Információs ablak", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

            Else

                    ' The RichTextBox only collects text and is never shown. Its Text is what
                    ' SaveFile writes later.
                    Dim rtb As New RichTextBox

                    ' Head and inline stylesheet. Because all styling is embedded, the exported
                    ' .html file needs no other files to display.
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
                    ' The header shows the time to the second, while the file name only carries
                    ' the minute. The pupil name is inserted exactly as typed in Form1.
                    rtb.AppendText("<div class=ContentFallbackTextnagy_uj><div class=nagybetu>&nbsp;&nbsp;MATH export: " & Form1.txt_diakneve.Text & "<BR><FONT SIZE=+1>&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;" & DateTime.Now.ToString("yyyy.MM.dd - HH:mm:ss") & "</FONT> </div></div>" & vbNewLine)
                    rtb.AppendText("<P>&nbsp;<P><div id=reftab>    <ul class=tabs>        <li class=labels>            		            </li>" & vbNewLine)
                    rtb.AppendText("				</div> " & vbNewLine)
                    rtb.AppendText("EXPORT - AKTIVITÁSI LISTA " & vbNewLine)
                    rtb.AppendText("				<table class=mail><tbody> " & vbNewLine)
                    ' Seven header cells, the first unlabelled. They line up with subitems 0 to 6
                    ' written for each list row below.
                    rtb.AppendText("<TD width=50></TD >")
                    rtb.AppendText("<TD>Feladat</TD >")
                    rtb.AppendText("<TD>Diák megoldása</TD >")
                    rtb.AppendText("<TD>Eredmény</TD >")
                    rtb.AppendText("<TD>K.idő</TD >")
                    rtb.AppendText("<TD>V.idő</TD >")
                    rtb.AppendText("<TD>Típus</TD >")
                    rtb.AppendText("</Tr></Tr>" & vbNewLine)

                    ' Items.Count is zero or more, so this branch is taken every time. With an
                    ' empty list the loop runs zero times, and the table keeps only its header
                    ' row.
                    If aktvitas_databaze.Items.Count > -1 Then
                        For i As Integer = 0 To aktvitas_databaze.Items.Count - 1
                            ' Each row must have seven subitems, indexes 0 to 6, matching the
                            ' columns. A shorter row throws, and the whole export fails.
                            rtb.AppendText("<TD width=50>" & aktvitas_databaze.Items.Item(i).SubItems.Item(0).Text & "</TD >")
                            rtb.AppendText("<TD>" & aktvitas_databaze.Items.Item(i).SubItems.Item(1).Text & "</TD >")
                            rtb.AppendText("<TD>" & aktvitas_databaze.Items.Item(i).SubItems.Item(2).Text & "</TD >")
                            rtb.AppendText("<TD>" & aktvitas_databaze.Items.Item(i).SubItems.Item(3).Text & "</TD >")
                            rtb.AppendText("<TD>" & aktvitas_databaze.Items.Item(i).SubItems.Item(4).Text & "</TD >")
                            rtb.AppendText("<TD>" & aktvitas_databaze.Items.Item(i).SubItems.Item(5).Text & "</TD >")
                            rtb.AppendText("<TD>" & aktvitas_databaze.Items.Item(i).SubItems.Item(6).Text & "</TD >")
                            rtb.AppendText("</Tr></Tr>" & vbNewLine)
                        Next
                    End If

                    ' Closes the table and the document. Anything appended after this line lands
                    ' after the closing HTML tag.
                    rtb.AppendText("				</tbody></table>				</h3>           </div>        </li></ul></BODY></HTML>" & vbNewLine)
                    rtb.AppendText(vbNewLine)

                    ' The result line is added only when Form1's percentage box holds text. For
                    ' example, "85%" yields "Eredmény: 85%" in bold.
                    If Form1.txt_szazalek.Text <> "" Then
                        rtb.AppendText("<p><b>Eredmény: " & Form1.txt_szazalek.Text & vbNewLine)
                    End If

                    ' PlainText writes the markup as raw characters rather than wrapping it in
                    ' RTF, so the file stays readable HTML. A failure here, such as a name with
                    ' characters not allowed in file names, jumps to the Catch.
                    rtb.SaveFile(fajlnev, RichTextBoxStreamType.PlainText)
                    rtb.Dispose()
                    ' Shows the relative file name, which resolves against the current working
                    ' directory.
                    MessageBox.Show("MATH:" & vbNewLine & "EXPORT el lett mentve" & vbNewLine & fajlnev, "Információs ablak", MessageBoxButtons.OK, MessageBoxIcon.Information)


                End If


            Catch ex As Exception
                ' Appends the exception message so the user sees the cause, for example an invalid
                ' path or a missing subitem.
                MessageBox.Show("HIBA:" & vbNewLine & "Nem sikerült az EXPORT mentése." & vbNewLine & ex.Message, "Információs ablak", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End Try


    End Sub
End Class
