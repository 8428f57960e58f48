' Handles the task-selection menu, where each topic has a practice item and a test item. Both
' items write the same key into the shared field feladat_tipusa and a matching title into
' txt_feladatcim. Each then calls a mode-specific setup routine, szoveg_alap_gyakorlo or
' szoveg_alap_teszt, followed by feladatok(). The key is always assigned before feladatok() is
' called, so that call runs with the topic just chosen. Test handlers first show txt_feladat and
' hide pic_feladat, and the three shape topics switch to the picture box in both modes. The
' Dispose override releases the designer's components container before the base form's own
' cleanup.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Practice handlers follow this order: key, title, practice setup, then feladatok(). Unlike
    ''' the test handler below, this one leaves the visibility of txt_feladat and pic_feladat as the
    ''' previous selection left it.
    ''' </summary>
    Private Sub TérfogatVegyesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TérfogatVegyesToolStripMenuItem.Click
        feladat_tipusa = "terfogat_vegyes"
        txt_feladatcim.Text = "Gyakorló: Vegyes térfogat m.e."
        szoveg_alap_gyakorlo()
        feladatok()
    End Sub
    ''' <summary>
    ''' The test counterpart resets the display to the text box before setup. Without this, a topic
    ''' picked right after a shape topic would keep showing the picture box.
    ''' </summary>
    Private Sub TérfogatVegyesToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles TérfogatVegyesToolStripMenuItem1.Click
        txt_feladat.Visible = True
        pic_feladat.Visible = False
        feladat_tipusa = "terfogat_vegyes"
        txt_feladatcim.Text = "Teszt: Vegyes térfogat m.e."
        szoveg_alap_teszt()
        feladatok()
    End Sub
    ''' <summary>
    ''' The key "tomeg" is shared by this practice item and the test item below; only the title
    ''' prefix and the setup routine differ between them.
    ''' </summary>
    Private Sub TömegToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TömegToolStripMenuItem.Click
        feladat_tipusa = "tomeg"
        txt_feladatcim.Text = "Gyakorló: Tömeg m.e."
        szoveg_alap_gyakorlo()
        feladatok()
    End Sub
    Private Sub TömegToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles TömegToolStripMenuItem1.Click
        txt_feladat.Visible = True
        pic_feladat.Visible = False
        feladat_tipusa = "tomeg"
        txt_feladatcim.Text = "Teszt: Tömeg m.e."
        szoveg_alap_teszt()
        feladatok()
    End Sub
    Private Sub KerületToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles KerületToolStripMenuItem.Click
        feladat_tipusa = "kerulet_keplet"
        txt_feladatcim.Text = "Gyakorló: Kerület képletei"
        szoveg_alap_gyakorlo()
        feladatok()
    End Sub
    Private Sub KerületToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles KerületToolStripMenuItem1.Click
        txt_feladat.Visible = True
        pic_feladat.Visible = False
        feladat_tipusa = "kerulet_keplet"
        txt_feladatcim.Text = "Teszt: Kerület képletei"
        szoveg_alap_teszt()
        feladatok()
    End Sub
    ''' <summary>
    ''' vegyes_keplet is the key for the mixed formula set; both the practice and the test entry
    ''' write exactly this string.
    ''' </summary>
    Private Sub VegyesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VegyesToolStripMenuItem.Click
        feladat_tipusa = "vegyes_keplet"
        txt_feladatcim.Text = "Gyakorló: Vegyes képletek K/T/V/F"
        szoveg_alap_gyakorlo()
        feladatok()
    End Sub
    Private Sub VegyesToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles VegyesToolStripMenuItem1.Click
        txt_feladat.Visible = True
        pic_feladat.Visible = False
        feladat_tipusa = "vegyes_keplet"
        txt_feladatcim.Text = "Teszt: Vegyes képletek K/T/V/F"
        szoveg_alap_teszt()
        feladatok()
    End Sub
    ''' <summary>
    ''' The area pair uses differently numbered menu items (1 for practice, 3 for test). The Handles
    ''' clause, not the name suffix, decides which mode a handler serves, so check it before moving
    ''' code between handlers.
    ''' </summary>
    Private Sub TerületToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles TerületToolStripMenuItem1.Click
        feladat_tipusa = "terulet_keplet"
        txt_feladatcim.Text = "Gyakorló: Terület képletek"
        szoveg_alap_gyakorlo()
        feladatok()
    End Sub
    Private Sub TerületToolStripMenuItem3_Click(sender As Object, e As EventArgs) Handles TerületToolStripMenuItem3.Click
        txt_feladat.Visible = True
        pic_feladat.Visible = False
        feladat_tipusa = "terulet_keplet"
        txt_feladatcim.Text = "Teszt: Terület képletek"
        szoveg_alap_teszt()
        feladatok()
    End Sub
    Private Sub TérfogatToolStripMenuItem3_Click(sender As Object, e As EventArgs) Handles TérfogatToolStripMenuItem3.Click
        txt_feladat.Visible = True
        pic_feladat.Visible = False
        feladat_tipusa = "terfogat_keplet"
        txt_feladatcim.Text = "Teszt: Térfogat képletek"
        szoveg_alap_teszt()
        feladatok()
    End Sub
    Private Sub TérfogatToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles TérfogatToolStripMenuItem1.Click
        feladat_tipusa = "terfogat_keplet"
        txt_feladatcim.Text = "Gyakorló: Térfogat képletek"
        szoveg_alap_gyakorlo()
        feladatok()
    End Sub
    Private Sub FelszínToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles FelszínToolStripMenuItem1.Click
        feladat_tipusa = "felszin_keplet"
        txt_feladatcim.Text = "Gyakorló: Felszín képletek"
        szoveg_alap_gyakorlo()
        feladatok()
    End Sub
    Private Sub FelszínToolStripMenuItem3_Click(sender As Object, e As EventArgs) Handles FelszínToolStripMenuItem3.Click
        txt_feladat.Visible = True
        pic_feladat.Visible = False
        feladat_tipusa = "felszin_keplet"
        txt_feladatcim.Text = "Teszt: Felszín képletek"
        szoveg_alap_teszt()
        feladatok()
    End Sub
    ''' <summary>
    ''' Shape topics need the picture box. It is made visible after the practice setup and before
    ''' feladatok(), so the task is generated with pic_feladat already showing.
    ''' </summary>
    Private Sub SíkbeliToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SíkbeliToolStripMenuItem.Click
        feladat_tipusa = "sik_alakzat"
        txt_feladatcim.Text = "Gyakorló: Síkbeli alakzatok"
        szoveg_alap_gyakorlo()
        txt_feladat.Visible = False
        pic_feladat.Visible = True
        feladatok()
    End Sub
    ''' <summary>
    ''' Like the other test handlers, this first shows the text box, but the lines after
    ''' szoveg_alap_teszt() switch back to the picture box. The text box is therefore visible only
    ''' while the test setup runs.
    ''' </summary>
    Private Sub SíkbeliToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles SíkbeliToolStripMenuItem1.Click
        txt_feladat.Visible = True
        pic_feladat.Visible = False
        feladat_tipusa = "sik_alakzat"
        txt_feladatcim.Text = "Teszt: Síkbeli alakzatok"
        szoveg_alap_teszt()
        txt_feladat.Visible = False
        pic_feladat.Visible = True
        feladatok()
    End Sub
    Private Sub TérbeliToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TérbeliToolStripMenuItem.Click
        feladat_tipusa = "ter_alakzat"
        txt_feladatcim.Text = "Gyakorló: Térbeli alakzatok"
        szoveg_alap_gyakorlo()
        txt_feladat.Visible = False
        pic_feladat.Visible = True
        feladatok()
    End Sub
    Private Sub TérbeliToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles TérbeliToolStripMenuItem1.Click
        txt_feladat.Visible = True
        pic_feladat.Visible = False
        feladat_tipusa = "ter_alakzat"
        txt_feladatcim.Text = "Teszt: Térbeli alakzatok"
        szoveg_alap_teszt()
        txt_feladat.Visible = False
        pic_feladat.Visible = True
        feladatok()
    End Sub
    ''' <summary>
    ''' vegyes_alakzat mixes plane and solid shapes and, like the two single-kind shape topics, uses
    ''' the picture box instead of the text box.
    ''' </summary>
    Private Sub VegyesToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles VegyesToolStripMenuItem2.Click
        feladat_tipusa = "vegyes_alakzat"
        txt_feladatcim.Text = "Gyakorló: Térbeli/Síkbeli alakzatok"
        szoveg_alap_gyakorlo()
        txt_feladat.Visible = False
        pic_feladat.Visible = True
        feladatok()
    End Sub
    ''' <summary>
    ''' The test entry for mixed shapes repeats the same show-then-swap sequence as the other shape
    ''' test handlers.
    ''' </summary>
    Private Sub VegyesToolStripMenuItem3_Click(sender As Object, e As EventArgs) Handles VegyesToolStripMenuItem3.Click
        txt_feladat.Visible = True
        pic_feladat.Visible = False
        feladat_tipusa = "vegyes_alakzat"
        txt_feladatcim.Text = "Teszt: Térbeli/Síkbeli alakzatok"
        szoveg_alap_teszt()
        txt_feladat.Visible = False
        pic_feladat.Visible = True
        feladatok()
    End Sub

    ''' <summary>
    ''' components is checked for Nothing because the form may hold no designer components. The
    ''' Finally block makes MyBase.Dispose run even if disposing the container throws, so the base
    ''' form is still cleaned up.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then components.Dispose()
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
