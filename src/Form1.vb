' Declares part of the Form1 window class: class-level integer fields and the designer's component
' container, which all of Form1's partial definitions share.
Imports System.Drawing.Color
Imports System
Imports System.Math

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    Dim sorszam As Integer

    Dim teszt_eredmeny As Integer

    ''' <summary>
    ''' Each of these Integer fields starts at zero until it is assigned.
    ''' </summary>
    Dim elso_szam As Integer
    Dim masodik_szam As Integer
    Dim maradek As Integer
    Dim eredmeny As Integer
    Dim kombinacio As Integer
    Dim harmadik_szam As Integer
    Dim tizedes As Integer

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

End Class
