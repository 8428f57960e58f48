' Switches the form to the averaging task from two menu items, one for practice and one for test,
' and releases the designer's components when the form is disposed. Both handlers show the text
' task area, hide the picture, record the task type and set the title. They then run the mode's
' text setup before calling feladatok.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub ÁtlagszámításToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ÁtlagszámításToolStripMenuItem.Click
        txt_feladat.Visible = True
        pic_feladat.Visible = False
        feladat_tipusa = "atlag"
        txt_feladatcim.Text = "Gyakorló: Átlagszámítás"
        szoveg_alap_gyakorlo()
        feladatok()
    End Sub

    Private Sub ÁtlagszámításToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ÁtlagszámításToolStripMenuItem1.Click
        txt_feladat.Visible = True
        pic_feladat.Visible = False
        feladat_tipusa = "atlag"
        txt_feladatcim.Text = "Teszt: Átlagszámítás"
        ' This setup call and the title are the only differences from the practice handler.
        szoveg_alap_teszt()
        feladatok()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Kept in Finally so base disposal still runs if disposing the components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
