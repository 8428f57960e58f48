Imports System.Drawing.Color
Imports System
Imports System.Math

Partial Class Form1
    Inherits System.Windows.Forms.Form
End Class ' class form1
