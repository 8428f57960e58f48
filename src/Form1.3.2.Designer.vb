Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents KisSzámokkal1100ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents KisSzámokkal1100ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents TizedesSzámEredményToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents TizedesSzámEredményToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents OsztásKétháromjegyűekkelToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents OsztásKéjegyűSzámmalToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents OsztásTizedesSzámmalToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents OsztásTizedesSzámmalToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents SzázasSzámkörToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents NagySzámokkalToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SzázasSzámkörToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents NagySzámokkalToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents SzázasSzámkörToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents NagySzámokkalToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents TizedesSzámokkalToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents SzázasSzámkörToolStripMenuItem3 As ToolStripMenuItem
    Friend WithEvents NagySzámokkalToolStripMenuItem3 As ToolStripMenuItem
    Friend WithEvents TizedesSzámokkalToolStripMenuItem3 As ToolStripMenuItem
    Friend WithEvents PozitívNegatívSzámokToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PozitívNegatívSzámokToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents PozitívNegatívSzámokToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents PozitívNegatívSzámokToolStripMenuItem3 As ToolStripMenuItem
    Friend WithEvents PozitívNegatívSzámokToolStripMenuItem4 As ToolStripMenuItem
    Friend WithEvents PozitívNegatívSzámokToolStripMenuItem5 As ToolStripMenuItem
    Friend WithEvents PozitívNegatívSzámokToolStripMenuItem6 As ToolStripMenuItem
    Friend WithEvents PozitívNegatívSzámokToolStripMenuItem7 As ToolStripMenuItem
    Friend WithEvents TizedesSzámokkalToolStripMenuItem4 As ToolStripMenuItem
    Friend WithEvents TizedesSzámokkalToolStripMenuItem5 As ToolStripMenuItem
End Class
