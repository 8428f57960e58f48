Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents SzorzótáblaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents chk_feladatokidore As System.Windows.Forms.CheckBox
    Friend WithEvents SzorzásOsztásToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btn_stop As System.Windows.Forms.Button
    Friend WithEvents SzorzásOsztásToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
End Class
