Partial Class SERV2
    Inherits UnitBaseControl

    Friend WithEvents PackageName1 As valrevexTextBox
    Friend WithEvents lblPackageName1 As valrevexHeader
    Friend WithEvents ValrevexLabel1 As valrevexLabel
    Friend WithEvents ValrevexHeader1 As valrevexHeader
    Friend WithEvents ACOButton3 As valrevexCheckBox
    Friend WithEvents ACOButton1 As valrevexCheckBox
    Friend WithEvents ACOButton4 As valrevexCheckBox
    Friend WithEvents ACOButton2 As valrevexCheckBox
    Friend WithEvents ValrevexLabel2 As valrevexLabel
    Friend WithEvents FrontEtherPortDNSServerIPR As valrevexLabel
    Friend WithEvents FrontEtherPortGatewayIPR As valrevexLabel
    Friend WithEvents FrontEtherPortSubnetMaskR As valrevexLabel
    Friend WithEvents FrontEtherPortLocalIPR As valrevexLabel
    Friend WithEvents RearEtherPortDNSServerIPR As valrevexLabel
    Friend WithEvents RearEtherPortGatewayIPR As valrevexLabel
    Friend WithEvents RearEtherPortSubnetMaskR As valrevexLabel
    Friend WithEvents RearEtherPortLocalIPR As valrevexLabel
    Friend WithEvents btnUpgrade2 As System.Windows.Forms.Button
    Friend WithEvents PackageName2 As valrevexTextBox
    Friend WithEvents lblPackageName2 As valrevexHeader
    Friend WithEvents RearEtherPortStatus As valrevexLabel
    Friend WithEvents FrontEtherPortStatus As valrevexLabel
    Friend WithEvents ValrevexTextBox6 As valrevexTextBox
End Class
