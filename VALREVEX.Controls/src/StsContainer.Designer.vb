Partial Class StsContainer
   Inherits System.Windows.Forms.UserControl

#Region "Windows Form Designer generated code"

   Friend WithEvents Sts3_3_Sts_1Type3 As valrevexComboBox
   Friend WithEvents Sts3_3_Sts_1Type2 As valrevexComboBox
   Friend WithEvents Sts3_3_Sts_1Type1 As valrevexComboBox
   Friend WithEvents Sts3_2_Sts_1Type3 As valrevexComboBox
   Friend WithEvents Sts3_2_Sts_1Type2 As valrevexComboBox
   Friend WithEvents Sts3_2_Sts_1Type1 As valrevexComboBox
   Friend WithEvents Sts3_1_Sts_1Type3 As valrevexComboBox
   Friend WithEvents Sts3_1_Sts_1Type2 As valrevexComboBox
   Friend WithEvents Sts3_1_Sts_1Type1 As valrevexComboBox
   Friend WithEvents Sts3_4_Status_3 As valrevexLabel
   Friend WithEvents Sts3_4_Status_2 As valrevexLabel
   Friend WithEvents Sts3_4_Status_1 As valrevexLabel
   Friend WithEvents Sts3_3_Status_3 As valrevexLabel
   Friend WithEvents Sts3_3_Status_2 As valrevexLabel
   Friend WithEvents Sts3_3_Status_1 As valrevexLabel
   Friend WithEvents Sts3_2_Status_3 As valrevexLabel
   Friend WithEvents Sts3_2_Status_2 As valrevexLabel
   Friend WithEvents Sts3_2_Status_1 As valrevexLabel
   Friend WithEvents Sts3_1_Status_3 As valrevexLabel
   Friend WithEvents Sts3_1_Status_2 As valrevexLabel
   Friend WithEvents Sts3_1_Status_1 As valrevexLabel
   Friend WithEvents Sts3_4_ForceAis3 As valrevexComboBox
   Friend WithEvents Sts3_4_Loopback3 As valrevexComboBox
   Friend WithEvents Sts3_4_ForceAis2 As valrevexComboBox
   Friend WithEvents Sts3_4_Loopback2 As valrevexComboBox
   Friend WithEvents Sts3_4_ForceAis1 As valrevexComboBox
   Friend WithEvents Sts3_4_Loopback1 As valrevexComboBox
   Friend WithEvents Sts3_3_ForceAis3 As valrevexComboBox
   Friend WithEvents Sts3_3_Loopback3 As valrevexComboBox
   Friend WithEvents Sts3_3_ForceAis2 As valrevexComboBox
   Friend WithEvents Sts3_3_Loopback2 As valrevexComboBox
   Friend WithEvents Sts3_3_ForceAis1 As valrevexComboBox
   Friend WithEvents Sts3_3_Loopback1 As valrevexComboBox
   Friend WithEvents Sts3_2_ForceAis3 As valrevexComboBox
   Friend WithEvents Sts3_2_Loopback3 As valrevexComboBox
   Friend WithEvents Sts3_2_ForceAis2 As valrevexComboBox
   Friend WithEvents Sts3_2_Loopback2 As valrevexComboBox
   Friend WithEvents Sts3_2_ForceAis1 As valrevexComboBox
   Friend WithEvents Sts3_2_Loopback1 As valrevexComboBox
   Friend WithEvents Sts3_1_ForceAis3 As valrevexComboBox
   Friend WithEvents Sts3_1_Loopback3 As valrevexComboBox
   Friend WithEvents Sts3_1_ForceAis2 As valrevexComboBox
   Friend WithEvents Sts3_1_Loopback2 As valrevexComboBox
   Friend WithEvents Sts3_1_ForceAis1 As valrevexComboBox
   Friend WithEvents Sts3_1_Loopback1 As valrevexComboBox
   Friend WithEvents Label43 As System.Windows.Forms.Label
   Friend WithEvents lblStsNum As System.Windows.Forms.Label
   Friend WithEvents lblSts3 As System.Windows.Forms.Label
   Friend WithEvents lblSts3Type As valrevexHeader
   Friend WithEvents lblStsType As valrevexHeader
   Friend WithEvents lblStsStatus As valrevexHeader
   Friend WithEvents lblForceAis As valrevexHeader
   Friend WithEvents lblLoopback As valrevexHeader
   Friend WithEvents Sts3_4_Sts_1Type3lbl As valrevexLabel
   Friend WithEvents Sts3_4_Sts_1Type2lbl As valrevexLabel
   Friend WithEvents Sts3_4_Sts_1Type1lbl As valrevexLabel
   Friend WithEvents Sts3_3_Sts_1Type3lbl As valrevexLabel
   Friend WithEvents Sts3_3_Sts_1Type2lbl As valrevexLabel
   Friend WithEvents Sts3_3_Sts_1Type1lbl As valrevexLabel
   Friend WithEvents Sts3_2_Sts_1Type3lbl As valrevexLabel
   Friend WithEvents Sts3_2_Sts_1Type2lbl As valrevexLabel
   Friend WithEvents Sts3_2_Sts_1Type1lbl As valrevexLabel
   Friend WithEvents Sts3_1_Sts_1Type3lbl As valrevexLabel
   Friend WithEvents Sts3_1_Sts_1Type2lbl As valrevexLabel
   Friend WithEvents Sts3_1_Sts_1Type1lbl As valrevexLabel

#End Region

End Class
