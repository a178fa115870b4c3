' Designer-generated partial Windows Forms class declaring public Color, Integer, String and Date
' fields other code can read or set.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Public colS As Color
    ''' <summary>
    ''' Declared with Dim at class level, so both are private and start at zero.
    ''' </summary>
    Dim _anchorIndex, _anchorIndexSecond As Integer
    Public iMonat, iJahr, iMonat1, iJahr1 As Integer
    Public sMonat1, sMonat As String
    Public datStart, datZiel As Date

    Private components As System.ComponentModel.IContainer

End Class
