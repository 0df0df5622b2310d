Partial Class IPSU2
    Inherits UnitBaseControl

    Friend WithEvents grbSoftware As System.Windows.Forms.GroupBox
    Friend WithEvents lblIpsuTimeW As valrevexHeader
    Friend WithEvents lblIpsuDateW As valrevexHeader
    Friend WithEvents lblCompanyName As valrevexHeader
    Friend WithEvents lblVistaNETVersion As valrevexHeader
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents NTPServer As valrevexTextBox
    Friend WithEvents txtCompanyName As valrevexTextBox
    Friend WithEvents VistaNETVersion As valrevexTextBox
    Friend WithEvents btnCopyCompanyName As System.Windows.Forms.Button
    Friend WithEvents btnUpgrade As System.Windows.Forms.Button
    Friend WithEvents btnCopyDateTime As System.Windows.Forms.Button
    Friend WithEvents IPSUDNSName As valrevexTextBox
    Friend WithEvents UTCDate As valrevexTextBox
    Friend WithEvents UTCTime2 As valrevexTextBox

End Class
