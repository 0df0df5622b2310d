Partial Public Class StsContainer
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components can be Nothing, so it is checked before Dispose is called. Only the explicit
        ' Dispose path, where disposing is True, releases it.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' This runs whether or not components was disposed, so the base control always releases
        ' its own resources and its child controls.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents grpSTS1 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' These four combo boxes are one per group, not one per channel. They are in none of the
    ''' twelve-slot arrays.
    ''' </summary>
    Friend WithEvents Sts3Type4 As Controls.valrevexComboBox
    Friend WithEvents Sts3Type3 As Controls.valrevexComboBox
    Friend WithEvents Sts3Type2 As Controls.valrevexComboBox
    Friend WithEvents Sts3Type1 As Controls.valrevexComboBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents lblSts3_4 As System.Windows.Forms.Label
    Friend WithEvents lblSts3_3 As System.Windows.Forms.Label
    Friend WithEvents lblSts3_2 As System.Windows.Forms.Label
    Friend WithEvents lblSts3_1 As System.Windows.Forms.Label
    Friend WithEvents lblSts3_4_Sts1_3 As System.Windows.Forms.Label
    Friend WithEvents lblSts3_4_Sts1_2 As System.Windows.Forms.Label
    Friend WithEvents lblSts3_4_Sts1_1 As System.Windows.Forms.Label
    Friend WithEvents lblSts3_3_Sts1_3 As System.Windows.Forms.Label
    Friend WithEvents lblSts3_3_Sts1_2 As System.Windows.Forms.Label
    Friend WithEvents lblSts3_3_Sts1_1 As System.Windows.Forms.Label
    Friend WithEvents lblSts3_2_Sts1_3 As System.Windows.Forms.Label
    Friend WithEvents lblSts3_2_Sts1_2 As System.Windows.Forms.Label
    Friend WithEvents lblSts3_2_Sts1_1 As System.Windows.Forms.Label
    Friend WithEvents lblSts3_1_Sts1_3 As System.Windows.Forms.Label
    Friend WithEvents lblSts3_1_Sts1_2 As System.Windows.Forms.Label
    Friend WithEvents lblSts3_1_Sts1_1 As System.Windows.Forms.Label
    ''' <summary>
    ''' In these names, the digit after Sts3_ is the group (1 to 4) and the last digit is the
    ''' channel within that group (1 to 3). The constructor places each field at the slot that
    ''' follows from those two digits.
    ''' </summary>
    Friend WithEvents Sts3_4_Sts_1Type3 As Controls.valrevexComboBox
    Friend WithEvents Sts3_4_Sts_1Type2 As Controls.valrevexComboBox
    Friend WithEvents Sts3_4_Sts_1Type1 As Controls.valrevexComboBox

    Private m_StsTabIndex As Integer = 0
    Private m_SpeTypeIsBulk As Boolean = False
    ''' <summary>
    ''' Each array is declared with upper bound 11, so it holds twelve slots, indices 0 to 11, one
    ''' per channel. All six arrays use the same index for the same channel: slot = (group - 1) * 3
    ''' + (channel - 1). For example, group 3 channel 2 is at slot 7. A loop over one array can use
    ''' its index in the others.
    ''' </summary>
    Private m_StsStatusArray(11) As Controls.valrevexLabel
    Private m_SPETypeCbArray(11) As Controls.valrevexComboBox
    Private m_SPETypeLblArray(11) As Controls.valrevexLabel
    Private m_LoopbackArray(11) As Controls.valrevexComboBox
    Private m_ForceAISArray(11) As Controls.valrevexComboBox
    Private m_Sts1LblArray(11) As System.Windows.Forms.Label


    ''' <summary>
    ''' The designer fields stay Nothing until InitializeComponent has run. The arrays must
    ''' therefore be filled after that call, or every slot would hold Nothing.
    ''' </summary>
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        m_StsStatusArray(0) = Sts3_1_Status_1
        m_StsStatusArray(1) = Sts3_1_Status_2
        m_StsStatusArray(2) = Sts3_1_Status_3
        m_StsStatusArray(3) = Sts3_2_Status_1
        m_StsStatusArray(4) = Sts3_2_Status_2
        m_StsStatusArray(5) = Sts3_2_Status_3
        m_StsStatusArray(6) = Sts3_3_Status_1
        m_StsStatusArray(7) = Sts3_3_Status_2
        m_StsStatusArray(8) = Sts3_3_Status_3
        m_StsStatusArray(9) = Sts3_4_Status_1
        m_StsStatusArray(10) = Sts3_4_Status_2
        m_StsStatusArray(11) = Sts3_4_Status_3

        ' This uses the same slot order as the status array. If the order changes in one array, it
        ' must change in all six, or the slots no longer match.
        m_SPETypeCbArray(0) = Sts3_1_Sts_1Type1
        m_SPETypeCbArray(1) = Sts3_1_Sts_1Type2
        m_SPETypeCbArray(2) = Sts3_1_Sts_1Type3
        m_SPETypeCbArray(3) = Sts3_2_Sts_1Type1
        m_SPETypeCbArray(4) = Sts3_2_Sts_1Type2
        m_SPETypeCbArray(5) = Sts3_2_Sts_1Type3
        m_SPETypeCbArray(6) = Sts3_3_Sts_1Type1
        m_SPETypeCbArray(7) = Sts3_3_Sts_1Type2
        m_SPETypeCbArray(8) = Sts3_3_Sts_1Type3
        m_SPETypeCbArray(9) = Sts3_4_Sts_1Type1
        m_SPETypeCbArray(10) = Sts3_4_Sts_1Type2
        m_SPETypeCbArray(11) = Sts3_4_Sts_1Type3

        m_SPETypeLblArray(0) = Sts3_1_Sts_1Type1lbl
        m_SPETypeLblArray(1) = Sts3_1_Sts_1Type2lbl
        m_SPETypeLblArray(2) = Sts3_1_Sts_1Type3lbl
        m_SPETypeLblArray(3) = Sts3_2_Sts_1Type1lbl
        m_SPETypeLblArray(4) = Sts3_2_Sts_1Type2lbl
        m_SPETypeLblArray(5) = Sts3_2_Sts_1Type3lbl
        m_SPETypeLblArray(6) = Sts3_3_Sts_1Type1lbl
        m_SPETypeLblArray(7) = Sts3_3_Sts_1Type2lbl
        m_SPETypeLblArray(8) = Sts3_3_Sts_1Type3lbl
        m_SPETypeLblArray(9) = Sts3_4_Sts_1Type1lbl
        m_SPETypeLblArray(10) = Sts3_4_Sts_1Type2lbl
        m_SPETypeLblArray(11) = Sts3_4_Sts_1Type3lbl

        m_LoopbackArray(0) = Sts3_1_Loopback1
        m_LoopbackArray(1) = Sts3_1_Loopback2
        m_LoopbackArray(2) = Sts3_1_Loopback3
        m_LoopbackArray(3) = Sts3_2_Loopback1
        m_LoopbackArray(4) = Sts3_2_Loopback2
        m_LoopbackArray(5) = Sts3_2_Loopback3
        m_LoopbackArray(6) = Sts3_3_Loopback1
        m_LoopbackArray(7) = Sts3_3_Loopback2
        m_LoopbackArray(8) = Sts3_3_Loopback3
        m_LoopbackArray(9) = Sts3_4_Loopback1
        m_LoopbackArray(10) = Sts3_4_Loopback2
        m_LoopbackArray(11) = Sts3_4_Loopback3

        m_ForceAISArray(0) = Sts3_1_ForceAis1
        m_ForceAISArray(1) = Sts3_1_ForceAis2
        m_ForceAISArray(2) = Sts3_1_ForceAis3
        m_ForceAISArray(3) = Sts3_2_ForceAis1
        m_ForceAISArray(4) = Sts3_2_ForceAis2
        m_ForceAISArray(5) = Sts3_2_ForceAis3
        m_ForceAISArray(6) = Sts3_3_ForceAis1
        m_ForceAISArray(7) = Sts3_3_ForceAis2
        m_ForceAISArray(8) = Sts3_3_ForceAis3
        m_ForceAISArray(9) = Sts3_4_ForceAis1
        m_ForceAISArray(10) = Sts3_4_ForceAis2
        m_ForceAISArray(11) = Sts3_4_ForceAis3

        ' This array holds standard Labels rather than valrevexLabel. Its slot order still matches
        ' the other five arrays.
        m_Sts1LblArray(0) = lblSts3_1_Sts1_1
        m_Sts1LblArray(1) = lblSts3_1_Sts1_2
        m_Sts1LblArray(2) = lblSts3_1_Sts1_3
        m_Sts1LblArray(3) = lblSts3_2_Sts1_1
        m_Sts1LblArray(4) = lblSts3_2_Sts1_2
        m_Sts1LblArray(5) = lblSts3_2_Sts1_3
        m_Sts1LblArray(6) = lblSts3_3_Sts1_1
        m_Sts1LblArray(7) = lblSts3_3_Sts1_2
        m_Sts1LblArray(8) = lblSts3_3_Sts1_3
        m_Sts1LblArray(9) = lblSts3_4_Sts1_1
        m_Sts1LblArray(10) = lblSts3_4_Sts1_2
        m_Sts1LblArray(11) = lblSts3_4_Sts1_3
    End Sub

End Class
