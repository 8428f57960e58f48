Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Kicsi110ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Nagy1020ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Vegyes120ToolStripMenuItem As ToolStripMenuItem
End Class
