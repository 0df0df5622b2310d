Partial Class Evolution
    Inherits UnitBaseControl

    Friend WithEvents VtWanTestSetupR8 As valrevexComboBox
    Friend WithEvents ValrevexComboBox47 As valrevexComboBox
    Friend WithEvents VtWanTestSetupL22 As valrevexComboBox
    Friend WithEvents ValrevexComboBox19 As valrevexComboBox
    Friend WithEvents ValrevexComboBox102 As valrevexComboBox
    Friend WithEvents VtWanTestSetupR17 As valrevexComboBox
    Friend WithEvents ValrevexComboBox74 As valrevexComboBox
    Friend WithEvents VtWanTestSetupR3 As valrevexComboBox
    Friend WithEvents ValrevexComboBox46 As valrevexComboBox
    Friend WithEvents VtWanTestSetupL17 As valrevexComboBox
    Friend WithEvents ValrevexComboBox18 As valrevexComboBox
    Friend WithEvents ValrevexComboBox101 As valrevexComboBox
    Friend WithEvents VtWanTestSetupR21 As valrevexComboBox
    Friend WithEvents ValrevexComboBox73 As valrevexComboBox
    Friend WithEvents VtWanTestSetupR7 As valrevexComboBox
    Friend WithEvents ValrevexComboBox45 As valrevexComboBox
    Friend WithEvents VtWanTestSetupL21 As valrevexComboBox
    Friend WithEvents ValrevexComboBox17 As valrevexComboBox
    Friend WithEvents ValrevexComboBox100 As valrevexComboBox
    Friend WithEvents VtWanTestSetupR16 As valrevexComboBox
    Friend WithEvents ValrevexComboBox72 As valrevexComboBox
    Friend WithEvents VtWanTestSetupR2 As valrevexComboBox
    Friend WithEvents ValrevexComboBox44 As valrevexComboBox
    Friend WithEvents VtWanTestSetupL16 As valrevexComboBox
    Friend WithEvents ValrevexComboBox16 As valrevexComboBox
    Friend WithEvents ValrevexComboBox99 As valrevexComboBox
    Friend WithEvents VtWanTestSetupR15 As valrevexComboBox
    Friend WithEvents ValrevexComboBox71 As valrevexComboBox
End Class
