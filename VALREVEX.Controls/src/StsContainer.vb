' Splits twelve STS-1 rows into four STS-3 blocks of three, and keeps their SPE type controls in
' step with four STS-3 type selectors. The constructor gathers the row controls into six parallel
' twelve-slot arrays. A text change on the first selector resets all twelve slots and applies its
' value. For values other than 3, it then reruns the other three selectors' handlers so each block
' reapplies its own choice. Each of those handlers changes only its own three slots, and it
' returns at once while its selector's text is disabled.
Partial Public Class StsContainer
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The component container is released only on an explicit dispose (disposing True); on the
        ' finalizer path it is left alone, and the base Dispose runs afterwards in both cases.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents grpSTS1 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' These are the four STS-3 selectors, one per block; their TextChanged events reach the
    ''' handlers below through Handles clauses, which need the WithEvents declaration to stay.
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
    ''' <summary>
    ''' These STS-1 row labels are gathered into m_Sts1LblArray, where the handlers enable or
    ''' disable them one block at a time.
    ''' </summary>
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
    ''' These block 4 SPE type combo boxes land in slots 9 to 11 of m_SPETypeCbArray.
    ''' </summary>
    Friend WithEvents Sts3_4_Sts_1Type3 As Controls.valrevexComboBox
    Friend WithEvents Sts3_4_Sts_1Type2 As Controls.valrevexComboBox
    Friend WithEvents Sts3_4_Sts_1Type1 As Controls.valrevexComboBox

    Private m_StsTabIndex As Integer = 0
    ''' <summary>
    ''' When True, each row shows the label form of its SPE type (m_SPETypeLblArray) instead of the
    ''' combo box (m_SPETypeCbArray); the handlers read it on every change, so it must be set before
    ''' a selector change for that change to use it.
    ''' </summary>
    Private m_SpeTypeIsBulk As Boolean = False
    ''' <summary>
    ''' An upper bound of 11 gives 12 slots, and slot = (block - 1) * 3 + (row - 1), so block 3 row
    ''' 2 is slot 7. The handlers use one index across several arrays, so all six arrays must keep
    ''' this order.
    ''' </summary>
    Private m_StsStatusArray(11) As Controls.valrevexLabel
    Private m_SPETypeCbArray(11) As Controls.valrevexComboBox
    Private m_SPETypeLblArray(11) As Controls.valrevexLabel
    Private m_LoopbackArray(11) As Controls.valrevexComboBox
    Private m_ForceAISArray(11) As Controls.valrevexComboBox
    Private m_Sts1LblArray(11) As System.Windows.Forms.Label


    ''' <summary>
    ''' InitializeComponent must run before the array fills, because the fills copy references to
    ''' controls it creates; filled any earlier, every slot would hold Nothing.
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

        ' These combo boxes are the SPE type controls shown when m_SpeTypeIsBulk is False.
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

        ' These label counterparts are shown when m_SpeTypeIsBulk is True, and in place of a row's
        ' combo box when a handler locks the block holding that row.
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

    ' The STS-3 SPE type selectors update the STS-1 rows as in StsBckpContainer, whose handlers these are.

    Private Sub Sts3Type_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sts3Type1.TextChanged
        ' Runs on every text change of the first selector, programmatic ones included. An empty
        ' text returns before anything changes. Any exception is discarded by the Catch at the
        ' end, so a failure part-way leaves the earlier updates in place.
        Try
            If Sts3Type1 Is Nothing OrElse Sts3Type1.Text = "" Then
                Exit Sub
            End If
            ' ValueTag turns the shown text into the selector's number. Below, 3 locks all twelve
            ' rows, 2 locks only rows 0 to 2, and any other value frees rows 0 to 2.
            Dim value As Integer = Sts3Type1.ValueTag(Sts3Type1.Text)

            ' Only a value above 2 disables the other three selectors, and one flag is copied so
            ' all three share a state. This must happen before the Select, because the block
            ' handlers called from it return early while their flag is True.
            Sts3Type2.valrevexDisableText = value > 2
            Sts3Type3.valrevexDisableText = Sts3Type2.valrevexDisableText
            Sts3Type4.valrevexDisableText = Sts3Type2.valrevexDisableText

            ' Sets the baseline for all twelve slots first. m_SpeTypeIsBulk picks which form of
            ' each row is visible, and the hidden form gets its text disabled. The cases below
            ' only change what differs from this baseline.
            For sts1Index As Int16 = 0 To 11
                m_SPETypeCbArray(sts1Index).Visible = Not m_SpeTypeIsBulk
                m_SPETypeLblArray(sts1Index).Visible = m_SpeTypeIsBulk

                If m_SpeTypeIsBulk Then
                    m_SPETypeCbArray(sts1Index).valrevexDisableText = True
                Else
                    m_SPETypeLblArray(sts1Index).valrevexDisableText = True
                End If
            Next

            Select Case value
                ' For value 3, every STS-1 label is disabled and both forms of the SPE type
                ' control lose their text. A slot whose STS-1 label is Nothing is skipped
                ' entirely.
                Case 3
                    For sts1Index As Int16 = 0 To 11
                        If m_Sts1LblArray(sts1Index) IsNot Nothing Then
                            m_Sts1LblArray(sts1Index).Enabled = False
                            m_SPETypeCbArray(sts1Index).valrevexDisableText = True
                            If m_SpeTypeIsBulk Then
                                m_SPETypeLblArray(sts1Index).valrevexDisableText = True
                            Else
                                m_SPETypeCbArray(sts1Index).valrevexDisableText = True
                            End If
                        End If
                    Next

                    ' Slot 0 alone then shows its label with text enabled, whatever
                    ' m_SpeTypeIsBulk says. The other eleven rows stay disabled, since the block
                    ' handlers are not rerun for this value.
                    m_SPETypeCbArray(0).Visible = False
                    m_SPETypeLblArray(0).Visible = True
                    m_SPETypeLblArray(0).valrevexDisableText = False

                ' For value 2, the same lock as value 3 is applied, but only to slots 0 to 2 of
                ' the first block.
                Case 2
                    For sts1Index As Int16 = 0 To 2
                        If m_Sts1LblArray(sts1Index) IsNot Nothing Then
                            m_Sts1LblArray(sts1Index).Enabled = False
                            m_SPETypeCbArray(sts1Index).valrevexDisableText = True
                            If m_SpeTypeIsBulk Then
                                m_SPETypeLblArray(sts1Index).valrevexDisableText = True
                            Else
                                m_SPETypeCbArray(sts1Index).valrevexDisableText = True
                            End If
                        End If
                    Next
                    m_SPETypeCbArray(0).Visible = False
                    m_SPETypeLblArray(0).Visible = True
                    m_SPETypeLblArray(0).valrevexDisableText = False

                    'update of sts2,3,4
                    Sts3Type2_SelectedIndexChanged(Nothing, Nothing)
                    ' These calls pass Nothing for sender and e, which the handlers never read.
                    ' Their bodies run only because this method's first step cleared their
                    ' selectors' disable flag for values up to 2.
                    Sts3Type3_SelectedIndexChanged(Nothing, Nothing)
                    Sts3Type4_SelectedIndexChanged(Nothing, Nothing)
                ' For any value other than 2 or 3, slots 0 to 2 are unlocked: their STS-1 labels
                ' are enabled, and the form that m_SpeTypeIsBulk makes visible gets its text back.
                Case Else
                    For sts1Index As Int16 = 0 To 2
                        If m_Sts1LblArray(sts1Index) IsNot Nothing Then
                            m_Sts1LblArray(sts1Index).Enabled = True
                        End If
                    Next
                    ' This undoes the forced label that values 2 and 3 put on slot 0, returning it
                    ' to the form chosen by m_SpeTypeIsBulk.
                    m_SPETypeCbArray(0).Visible = Not m_SpeTypeIsBulk
                    m_SPETypeLblArray(0).Visible = m_SpeTypeIsBulk
                    For sts1Index As Int16 = 0 To 2
                        If m_SpeTypeIsBulk Then
                            m_SPETypeLblArray(sts1Index).valrevexDisableText = False
                        Else
                            m_SPETypeCbArray(sts1Index).valrevexDisableText = False
                        End If
                    Next

                    'update of sts2,3,4
                    Sts3Type2_SelectedIndexChanged(Nothing, Nothing)
                    Sts3Type3_SelectedIndexChanged(Nothing, Nothing)
                    Sts3Type4_SelectedIndexChanged(Nothing, Nothing)
            End Select

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Applies the second selector's value to block 2, slots 3 to 5, with slot 3 as the block's
    ''' first row.
    ''' </summary>
    Private Sub Sts3Type2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sts3Type2.TextChanged
        Try
            ' Returns early while the first selector's value is 3, so a change here cannot undo
            ' that all-rows lock.
            If Sts3Type2.valrevexDisableText = True Then Exit Sub
            If Sts3Type2 Is Nothing OrElse Sts3Type2.Text = "" Then
                Exit Sub
            End If
            Dim value As Integer = Sts3Type2.ValueTag(Sts3Type2.Text)

            ' Value 2 locks this block and keeps only slot 3's label showing; any other value
            ' unlocks all three rows.
            Select Case value
                Case 2
                    For sts1Index As Int16 = 3 To 5
                        If m_Sts1LblArray(sts1Index) IsNot Nothing Then
                            m_Sts1LblArray(sts1Index).Enabled = False
                            m_SPETypeCbArray(sts1Index).valrevexDisableText = True
                            If m_SpeTypeIsBulk Then
                                m_SPETypeLblArray(sts1Index).valrevexDisableText = True
                            Else
                                m_SPETypeCbArray(sts1Index).valrevexDisableText = True
                            End If
                        End If
                    Next
                    ' Only the block's first row switches to its label with text enabled; slots 4
                    ' and 5 stay with both forms disabled.
                    m_SPETypeCbArray(3).Visible = False
                    m_SPETypeLblArray(3).Visible = True
                    m_SPETypeLblArray(3).valrevexDisableText = False
                ' When unlocking, the Nothing checks skip unfilled slots instead of throwing into
                ' the Catch, which would stop the remaining updates.
                Case Else
                    If m_Sts1LblArray IsNot Nothing Then
                        For sts1Index As Int16 = 3 To 5
                            If m_Sts1LblArray(sts1Index) IsNot Nothing Then
                                m_Sts1LblArray(sts1Index).Enabled = True
                            End If
                        Next
                    End If

                    ' Only slot 3's visibility is restored here; slots 4 and 5 keep the visibility
                    ' set by the first handler's baseline loop.
                    If m_SPETypeCbArray(3) IsNot Nothing Then m_SPETypeCbArray(3).Visible = Not m_SpeTypeIsBulk
                    If m_SPETypeLblArray(3) IsNot Nothing Then m_SPETypeLblArray(3).Visible = m_SpeTypeIsBulk

                    For sts1Index As Int16 = 3 To 5
                        If m_SpeTypeIsBulk Then
                            If m_SPETypeLblArray(sts1Index) IsNot Nothing Then m_SPETypeLblArray(sts1Index).valrevexDisableText = False
                        Else
                            If m_SPETypeCbArray(sts1Index) IsNot Nothing Then m_SPETypeCbArray(sts1Index).valrevexDisableText = False
                        End If
                    Next
            End Select

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Applies the third selector's value to block 3, slots 6 to 8, in the same way block 2 is
    ''' handled, with slot 6 as the first row.
    ''' </summary>
    Private Sub Sts3Type3_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sts3Type3.TextChanged
        Try
            ' Returns early while the first selector's value is 3, which keeps block 3 locked with
            ' the rest.
            If Sts3Type3.valrevexDisableText = True Then Exit Sub
            If Sts3Type3 Is Nothing OrElse Sts3Type3.Text = "" Then
                Exit Sub
            End If
            Dim value As Integer = Sts3Type3.ValueTag(Sts3Type3.Text)

            Select Case value
                Case 2
                    For sts1Index As Int16 = 6 To 8
                        If m_Sts1LblArray(sts1Index) IsNot Nothing Then
                            m_Sts1LblArray(sts1Index).Enabled = False
                            m_SPETypeCbArray(sts1Index).valrevexDisableText = True
                            If m_SpeTypeIsBulk Then
                                m_SPETypeLblArray(sts1Index).valrevexDisableText = True
                            Else
                                m_SPETypeCbArray(sts1Index).valrevexDisableText = True
                            End If
                        End If
                    Next
                    ' When the block is locked, slot 6 shows its label with text enabled, while
                    ' slots 7 and 8 stay disabled.
                    m_SPETypeCbArray(6).Visible = False
                    m_SPETypeLblArray(6).Visible = True
                    m_SPETypeLblArray(6).valrevexDisableText = False
                Case Else
                    If m_Sts1LblArray IsNot Nothing Then
                        For sts1Index As Int16 = 6 To 8
                            If m_Sts1LblArray(sts1Index) IsNot Nothing Then
                                m_Sts1LblArray(sts1Index).Enabled = True
                            End If
                        Next
                    End If
                    ' Slot 6 alone is returned to the form chosen by m_SpeTypeIsBulk; slots 7 and
                    ' 8 keep their baseline visibility.
                    If m_SPETypeCbArray(6) IsNot Nothing Then m_SPETypeCbArray(6).Visible = Not m_SpeTypeIsBulk
                    If m_SPETypeLblArray(6) IsNot Nothing Then m_SPETypeLblArray(6).Visible = m_SpeTypeIsBulk

                    For sts1Index As Int16 = 6 To 8
                        If m_SpeTypeIsBulk Then
                            If m_SPETypeLblArray(sts1Index) IsNot Nothing Then m_SPETypeLblArray(sts1Index).valrevexDisableText = False
                        Else
                            If m_SPETypeCbArray(sts1Index) IsNot Nothing Then m_SPETypeCbArray(sts1Index).valrevexDisableText = False
                        End If
                    Next
            End Select

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Applies the fourth selector's value to block 4, slots 9 to 11, with slot 9 as the first row.
    ''' </summary>
    Private Sub Sts3Type4_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sts3Type4.TextChanged
        Try
            ' Returns early while the first selector's value is 3, so block 4 keeps the all-rows
            ' lock.
            If Sts3Type4.valrevexDisableText = True Then Exit Sub
            If Sts3Type4 Is Nothing OrElse Sts3Type4.Text = "" Then
                Exit Sub
            End If
            Dim value As Integer = Sts3Type4.ValueTag(Sts3Type4.Text)

            Select Case value
                Case 2
                    For sts1Index As Int16 = 9 To 11
                        If m_Sts1LblArray(sts1Index) IsNot Nothing Then
                            m_Sts1LblArray(sts1Index).Enabled = False
                            m_SPETypeCbArray(sts1Index).valrevexDisableText = True
                            If m_SpeTypeIsBulk Then
                                m_SPETypeLblArray(sts1Index).valrevexDisableText = True
                            Else
                                m_SPETypeCbArray(sts1Index).valrevexDisableText = True
                            End If
                        End If
                    Next
                    ' When the block is locked, slot 9 shows its label with text enabled, while
                    ' slots 10 and 11 stay disabled.
                    m_SPETypeCbArray(9).Visible = False
                    m_SPETypeLblArray(9).Visible = True
                    m_SPETypeLblArray(9).valrevexDisableText = False
                Case Else
                    If m_Sts1LblArray IsNot Nothing Then
                        For sts1Index As Int16 = 9 To 11
                            If m_Sts1LblArray(sts1Index) IsNot Nothing Then
                                m_Sts1LblArray(sts1Index).Enabled = True
                            End If
                        Next
                    End If
                    ' Slot 9 alone is returned to the form chosen by m_SpeTypeIsBulk; slots 10 and
                    ' 11 keep their baseline visibility.
                    If m_SPETypeCbArray(9) IsNot Nothing Then m_SPETypeCbArray(9).Visible = Not m_SpeTypeIsBulk
                    If m_SPETypeLblArray(9) IsNot Nothing Then m_SPETypeLblArray(9).Visible = m_SpeTypeIsBulk

                    ' For all three rows of block 4, only the visible form gets its text back; the
                    ' hidden form keeps the disabled text set by the first handler's baseline
                    ' loop.
                    For sts1Index As Int16 = 9 To 11
                        If m_SpeTypeIsBulk Then
                            If m_SPETypeLblArray(sts1Index) IsNot Nothing Then m_SPETypeLblArray(sts1Index).valrevexDisableText = False
                        Else
                            If m_SPETypeCbArray(sts1Index) IsNot Nothing Then m_SPETypeCbArray(sts1Index).valrevexDisableText = False
                        End If
                    Next
            End Select

        Catch ex As Exception
        End Try
    End Sub

End Class
