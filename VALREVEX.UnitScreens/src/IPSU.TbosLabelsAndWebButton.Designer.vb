Partial Class IPSU
    Inherits UnitBaseControl

    Friend WithEvents lblElementComboBox As System.Windows.Forms.Label
    Friend WithEvents lblTbosNodeR As valrevexHeader
    Friend WithEvents TbosLbl7 As System.Windows.Forms.Label
    Friend WithEvents WebButton As System.Windows.Forms.Button
End Class
