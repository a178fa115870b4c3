' Designer-generated part of a Windows form that declares its controls with WithEvents, so
' handlers can bind to them, plus two public fields.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFeiertage
    Inherits System.Windows.Forms.Form

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Despite the lbl prefix, this control is a TextBox, not a Label.
    ''' </summary>
    Friend WithEvents lblF1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblMonat As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label

    Public RowIndex As Integer
    Public bolChangedF As Boolean
End Class
