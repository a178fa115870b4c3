Partial Class Form1
    Inherits System.Windows.Forms.Form

#Region " Vom Windows Form-Designer generierter Code "

    Friend WithEvents DayCell0 As System.Windows.Forms.Label
    Friend WithEvents DayCell14 As System.Windows.Forms.Label
    Friend WithEvents DayCell7 As System.Windows.Forms.Label
    Friend WithEvents DayCell21 As System.Windows.Forms.Label
    Friend WithEvents DayCell28 As System.Windows.Forms.Label
    Friend WithEvents DayCell35 As System.Windows.Forms.Label
    Friend WithEvents DayCell362 As System.Windows.Forms.Label
    Friend WithEvents DayCell29 As System.Windows.Forms.Label
    Friend WithEvents DayCell22 As System.Windows.Forms.Label
    Friend WithEvents DayCell8 As System.Windows.Forms.Label
    Friend WithEvents DayCell15 As System.Windows.Forms.Label
    Friend WithEvents DayCell1 As System.Windows.Forms.Label
    Friend WithEvents DayCell372 As System.Windows.Forms.Label
    Friend WithEvents DayCell302 As System.Windows.Forms.Label
    Friend WithEvents DayCell232 As System.Windows.Forms.Label
    Friend WithEvents DayCell92 As System.Windows.Forms.Label
    Friend WithEvents DayCell162 As System.Windows.Forms.Label
    Friend WithEvents DayCell210 As System.Windows.Forms.Label
    Friend WithEvents DayCell382 As System.Windows.Forms.Label
    Friend WithEvents DayCell312 As System.Windows.Forms.Label
    Friend WithEvents DayCell242 As System.Windows.Forms.Label
    Friend WithEvents DayCell102 As System.Windows.Forms.Label
    Friend WithEvents DayCell172 As System.Windows.Forms.Label
    Friend WithEvents DayCell310 As System.Windows.Forms.Label
    Friend WithEvents DayCell392 As System.Windows.Forms.Label
    Friend WithEvents DayCell322 As System.Windows.Forms.Label
    Friend WithEvents DayCell252 As System.Windows.Forms.Label
    Friend WithEvents DayCell112 As System.Windows.Forms.Label
    Friend WithEvents DayCell182 As System.Windows.Forms.Label
    Friend WithEvents DayCell42 As System.Windows.Forms.Label
    Friend WithEvents DayCell412 As System.Windows.Forms.Label
    Friend WithEvents DayCell342 As System.Windows.Forms.Label
    Friend WithEvents DayCell272 As System.Windows.Forms.Label
    Friend WithEvents DayCell132 As System.Windows.Forms.Label
    Friend WithEvents DayCell202 As System.Windows.Forms.Label
    Friend WithEvents DayCell62 As System.Windows.Forms.Label
    Friend WithEvents DayCell402 As System.Windows.Forms.Label
    Friend WithEvents DayCell332 As System.Windows.Forms.Label
    Friend WithEvents DayCell262 As System.Windows.Forms.Label
    Friend WithEvents DayCell122 As System.Windows.Forms.Label
    Friend WithEvents DayCell192 As System.Windows.Forms.Label
    Friend WithEvents DayCell52 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents WeekNumber6 As System.Windows.Forms.Label
    Friend WithEvents WeekNumber5 As System.Windows.Forms.Label
    Friend WithEvents WeekNumber4 As System.Windows.Forms.Label
    Friend WithEvents WeekNumber2 As System.Windows.Forms.Label
    Friend WithEvents WeekNumber3 As System.Windows.Forms.Label
    Friend WithEvents WeekNumber1 As System.Windows.Forms.Label
    Friend WithEvents LblMonat As System.Windows.Forms.Label
    Friend WithEvents LblJahr As System.Windows.Forms.Label
    Friend WithEvents NextMonthLabel As System.Windows.Forms.Label
    Friend WithEvents PreviousMonthLabel As System.Windows.Forms.Label

#End Region

End Class
