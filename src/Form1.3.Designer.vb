Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents CalendarDay29 As System.Windows.Forms.Label
    Friend WithEvents CalendarDay22 As System.Windows.Forms.Label
    Friend WithEvents CalendarDay8 As System.Windows.Forms.Label
    Friend WithEvents CalendarDay15 As System.Windows.Forms.Label
    Friend WithEvents CalendarDay1 As System.Windows.Forms.Label
    Friend WithEvents CalendarDay35 As System.Windows.Forms.Label
    Friend WithEvents CalendarDay28 As System.Windows.Forms.Label
    Friend WithEvents CalendarDay21 As System.Windows.Forms.Label
    Friend WithEvents CalendarDay7 As System.Windows.Forms.Label
    Friend WithEvents CalendarDay14 As System.Windows.Forms.Label
    Friend WithEvents CalendarDay0 As System.Windows.Forms.Label
    Friend WithEvents lblA1 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents CalendarDaysLabel As System.Windows.Forms.Label
    Friend WithEvents WorkdayCountLabel As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents LblDL6 As System.Windows.Forms.Label
    Friend WithEvents Bt100Jz As System.Windows.Forms.Button
    Friend WithEvents Bt100Jv As System.Windows.Forms.Button
    Friend WithEvents Bt10Jz As System.Windows.Forms.Button
    Friend WithEvents Bt10Jv As System.Windows.Forms.Button
    Friend WithEvents Bt10Jv1 As System.Windows.Forms.Button
    Friend WithEvents Bt10Jz1 As System.Windows.Forms.Button
    Friend WithEvents Bt100Jv1 As System.Windows.Forms.Button
    Friend WithEvents Bt100Jz1 As System.Windows.Forms.Button
    Friend WithEvents ShowDetailsCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents BtHelp As System.Windows.Forms.Button
End Class
