<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Dim at class level makes these fields Private. Integer fields start at 0 and String fields
    ''' at Nothing for each new Form1, so counts never carry over between instances. Integer
    ''' arithmetic overflows above 2,147,483,647 and throws OverflowException under default VB
    ''' checking.
    ''' </summary>
    Dim sorszam As Integer

    ''' <summary>
    ''' teszt_eredmeny, eredmeny below and the txt_eredmeny label are independent. Updating one
    ''' never updates the others.
    ''' </summary>
    Dim teszt_eredmeny As Integer

    Dim elso_szam As Integer
    Dim masodik_szam As Integer
    Dim maradek As Integer
    Dim eredmeny As Integer
    Dim kombinacio As Integer
    Dim harmadik_szam As Integer
    ''' <summary>
    ''' tizedes is Integer, so it holds only whole values. A Double stored here is rounded with
    ''' halves going to even (2.5 becomes 2, 3.5 becomes 4), or is rejected at compile time under
    ''' Option Strict On.
    ''' </summary>
    Dim tizedes As Integer

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TéglalapToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents HáromszögToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SzövegesFeladatokToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents KerületToolStripMenuItem3 As ToolStripMenuItem
    Friend WithEvents NégyzetToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents TéglalapToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents AlapmüveletekToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents AlapmüveletekToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem10 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem11 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem12 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem13 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem14 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem15 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem16 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem17 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem18 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem19 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem20 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem21 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem27 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem28 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem29 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem30 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem31 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem22 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem23 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem24 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem25 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem26 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem34 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem35 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem36 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem37 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem38 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem39 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem40 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem41 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem42 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem43 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem44 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem45 As ToolStripMenuItem
    Friend WithEvents Oszthatóság210ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AritmetikaiFeladatokToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents ÁtlagszámításToolStripMenuItem1 As ToolStripMenuItem
End Class
