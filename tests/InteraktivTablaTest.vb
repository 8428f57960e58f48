''' <summary>
''' The interactive number board of the test panel.
''' </summary>
Public Class InteraktivTablaTest

    <Fact>
    Sub Tabla_beirja_a_valaszt_es_OK_pontozza()
        Futtat(Sub()
                   Dim f = Urlapok.Form1
                   f.Kics110ToolStripMenuItem.PerformClick()
                   f.Button1.PerformClick()
                   Dim tabla = Urlapok.interkativ
                   Assert.True(tabla.Visible)
                   ' A board button is found by its caption among the board's direct controls;
                   ' Single fails if a caption is missing or appears twice.
                   Dim gomb = Function(felirat As String) tabla.Controls.Cast(Of Control)().OfType(Of Button)().Single(Function(b) b.Text = felirat)
                   gomb("9").PerformClick()
                   gomb("Törlés").PerformClick()
                   ' The Törlés button empties the answer box even after a digit has been typed.
                   Assert.Equal("", f.válasz_texttbox.Text)
                   ' Typing each character of the solution on the board must rebuild the same text
                   ' in the answer box.
                   For Each jel In f.txt_megoldás.Text
                       gomb(jel.ToString()).PerformClick()
                   Next
                   Assert.Equal(f.txt_megoldás.Text, f.válasz_texttbox.Text)
                   ' The board's OK scores the answer like the main form's OK.
                   gomb("OK").PerformClick()
                   Assert.Equal("Jó válasz", f.txt_eredmeny.Text)
                   tabla.Close()
               End Sub)
    End Sub

    <Fact>
    Sub Tabla_tizedes_es_minusz_jele()
        Futtat(Sub()
                   Dim f = Urlapok.Form1
                   f.Kics110ToolStripMenuItem.PerformClick()
                   f.Button1.PerformClick()
                   Dim tabla = Urlapok.interkativ
                   tabla.btn_minusz.PerformClick()
                   tabla.btn_1.PerformClick()
                   tabla.btn_tizedes.PerformClick()
                   tabla.btn_5.PerformClick()
                   ' Minus, 1, decimal point and 5 give -1.5, written in the culture's own decimal
                   ' form, since Convert.ToString formats it.
                   Assert.Equal(Convert.ToString(-1.5), f.válasz_texttbox.Text)
                   tabla.Close()
               End Sub)
    End Sub
End Class
