''' <summary>
''' Drives a panel of twelve rows, arranged as four groups of three. Each row has a status label and
''' shows either a combo box or a label for its type, and the code enables, disables and swaps these
''' rows according to the four Sts3Type selectors. The constructor gathers the designer controls
''' into three parallel twelve-slot arrays, so that row r of group g sits at index g*3+r in all
''' three arrays. Properties pass datapoint names and the tab index down to child controls, and the
''' bulk flag chooses whether each row shows its label or its combo box. A text change on Sts3Type1
''' resets all rows and applies its value to the first group, or to all twelve rows when the value
''' is 3. Otherwise it then reruns the handlers of Sts3Type2 to Sts3Type4, each of which touches
''' only its own group of three rows and does nothing while its selector's text is disabled.
''' </summary>
Public Class StsBckpContainer

    ''' <summary>
    ''' Sub-tab index, starting at 0. The property setter ignores writes of the current value, so
    ''' assigning 0 before any other value leaves the designer's group captions as they are.
    ''' </summary>
    Private m_StsTabIndex As Integer = 0
    ''' <summary>
    ''' When True each row shows its type label and hides its combo box, and when False the reverse.
    ''' Every handler reads it to decide which of the two controls of a row to enable or disable.
    ''' </summary>
    Private m_SpeTypeIsBulk As Boolean = False
    ''' <summary>
    ''' Type combo boxes for the twelve rows, indexed group*3+row: index 7, for example, is group 3
    ''' row 2 (Sts3_3_Sts_1Type2). An upper bound of 11 gives twelve slots.
    ''' </summary>
    Private m_SPETypeCbArray(11) As valrevexComboBox
    ''' <summary>
    ''' Type labels in the same order as the combo boxes, so one index addresses both type controls
    ''' of a row.
    ''' </summary>
    Private m_SPETypeLblArray(11) As valrevexLabel
    ''' <summary>
    ''' Status labels in the same order as the two type arrays. The handlers only ever change their
    ''' Enabled state.
    ''' </summary>
    Private m_Sts1LblArray(11) As Label

    Public Sub New()

        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()

        ' Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.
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

        ' The handlers rely on indices 0-2, 3-5, 6-8 and 9-11 belonging to groups 1 to 4 in all
        ' three arrays.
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

#Region " Control Definition "

    ''' <summary>
    ''' Chooses which four group numbers the captions show and passes the index on to Sts3Type1 as
    ''' its datapoint array index.
    ''' </summary>
    <System.ComponentModel.Category("_VistaNET")> _
    <System.ComponentModel.DefaultValue(0)> _
    <System.ComponentModel.Description("The index for the corresponding sts sub-tab ")> _
    Public Property valrevexStsTabIndex() As Integer
        Get
            Return m_StsTabIndex
        End Get
        Set(ByVal Value As Integer)
            ' Acts only on a real change, so assigning the same index again neither updates
            ' Sts3Type1 nor rewrites the captions.
            If m_StsTabIndex <> Value Then
                m_StsTabIndex = Value
                ' Set before the captions, so Sts3Type1 follows the index even when the Select
                ' Case below matches no case.
                Sts3Type1.valrevexDpArrayIndex = Value
                ' Tab n labels the groups #(4n+1) to #(4n+4); for tab 2 that is #9, #10, #11 and
                ' #12. An index outside 0 to 3 leaves the captions unchanged.
                Select Case m_StsTabIndex
                    Case 0
                        lblSts3_1.Text = "#1"
                        lblSts3_2.Text = "#2"
                        lblSts3_3.Text = "#3"
                        lblSts3_4.Text = "#4"
                    Case 1
                        lblSts3_1.Text = "#5"
                        lblSts3_2.Text = "#6"
                        lblSts3_3.Text = "#7"
                        lblSts3_4.Text = "#8"
                    Case 2
                        lblSts3_1.Text = "#9"
                        lblSts3_2.Text = "#10"
                        lblSts3_3.Text = "#11"
                        lblSts3_4.Text = "#12"
                    Case 3
                        lblSts3_1.Text = "#13"
                        lblSts3_2.Text = "#14"
                        lblSts3_3.Text = "#15"
                        lblSts3_4.Text = "#16"
                End Select
            End If
        End Set
    End Property

    ''' <summary>
    ''' One name serves three selectors: the setter writes it to Sts3Type2, Sts3Type3 and Sts3Type4,
    ''' while the getter reads back only Sts3Type2.
    ''' </summary>
    <System.ComponentModel.Category("_VistaNET")> _
    <System.ComponentModel.Description("The datapoint name for Sts3Type 2 to 4 datapoint")> _
    <System.ComponentModel.DefaultValue(0)> _
    Public Property valrevexSts3Type2To4DpName() As String
        Get
            Return Sts3Type2.valrevexDpName
        End Get
        Set(ByVal Value As String)
            Sts3Type2.valrevexDpName = Value
            Sts3Type3.valrevexDpName = Value
            Sts3Type4.valrevexDpName = Value
        End Set
    End Property

    <System.ComponentModel.Category("_VistaNET")> _
    <System.ComponentModel.Description("The groupbox title")> _
    <System.ComponentModel.DefaultValue(0)> _
    Public Property valrevexGroupboxTitle() As String
        Get
            Return grpSTS1.Text
        End Get
        Set(ByVal Value As String)
            grpSTS1.Text = Value
        End Set
    End Property

    ''' <summary>
    ''' The setter writes the same name to all twelve type labels. The getter reports only the first
    ''' one, which matches the rest as long as they were all set through this property.
    ''' </summary>
    <System.ComponentModel.Description("The datapoint name for SPE Type datapoint")> _
<System.ComponentModel.DefaultValue(0)> _
<System.ComponentModel.Category("_VistaNET")> _
    Public Property valrevexSpeTypeBulkDpName() As String
        Get
            Return m_SPETypeLblArray(0).valrevexDpName
        End Get
        Set(ByVal Value As String)
            For index As Int16 = 0 To m_SPETypeLblArray.GetUpperBound(0)
                m_SPETypeLblArray(index).valrevexDpName = Value
            Next
        End Set
    End Property

    <System.ComponentModel.Category("_VistaNET")> _
    <System.ComponentModel.Description("The datapoint name for CbwModes datapoint")> _
    <System.ComponentModel.DefaultValue(0)> _
    Public Property valrevexSpeTypeIsBulk() As Boolean
        Get
            Return m_SpeTypeIsBulk
        End Get
        Set(ByVal Value As Boolean)
            ' Only a change of the flag runs the loop, so setting the current value does nothing.
            If m_SpeTypeIsBulk <> Value Then
                m_SpeTypeIsBulk = Value
                ' In bulk mode the combo boxes are hidden and their text disabled. Leaving bulk
                ' mode shows them and sets DisableText False on all twelve, including rows a
                ' selector handler had disabled, until that handler runs again. Label text is not
                ' touched here.
                For index As Int16 = 0 To 11
                    m_SPETypeLblArray(index).Visible = m_SpeTypeIsBulk
                    m_SPETypeCbArray(index).Visible = Not m_SpeTypeIsBulk
                    m_SPETypeCbArray(index).valrevexDisableText = m_SpeTypeIsBulk
                Next
            End If
        End Set
    End Property
#End Region

    ''' <summary>
    ''' Runs on every text change of Sts3Type1, including changes made from code. The whole body is
    ''' wrapped so that any exception is swallowed, leaving the rows in whatever state had been
    ''' reached.
    ''' </summary>
    Private Sub Sts3Type_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sts3Type1.TextChanged
        Try
            ' Empty text means no selection, so no row is changed.
            If Sts3Type1 Is Nothing OrElse Sts3Type1.Text = "" Then
                Exit Sub
            End If
            ' ValueTag turns the displayed text into the integer the cases below branch on.
            Dim value As Integer = Sts3Type1.ValueTag(Sts3Type1.Text)

            ' Values above 2 disable Sts3Type2 to Sts3Type4. Their handlers test this flag first
            ' and return at once, so those selectors then have no effect on groups 2 to 4.
            Sts3Type2.valrevexDisableText = value > 2
            Sts3Type3.valrevexDisableText = Sts3Type2.valrevexDisableText
            Sts3Type4.valrevexDisableText = Sts3Type2.valrevexDisableText

            ' Baseline for all twelve rows before the per-value cases: visibility follows the bulk
            ' flag, and the control that flag hides has its text disabled.
            For sts1Index As Int16 = 0 To 11
                m_SPETypeCbArray(sts1Index).Visible = Not m_SpeTypeIsBulk
                m_SPETypeLblArray(sts1Index).Visible = m_SpeTypeIsBulk

                If m_SpeTypeIsBulk Then
                    m_SPETypeCbArray(sts1Index).valrevexDisableText = True
                Else
                    m_SPETypeLblArray(sts1Index).valrevexDisableText = True
                End If
            Next

            ' Worked case for value 2: Sts3Type2 to Sts3Type4 stay enabled (2 > 2 is False), group
            ' 1 (rows 0-2) is disabled, and each other selector then sets its own group.
            Select Case value
                ' Value 3 disables every row, status labels included. No other handler is rerun,
                ' and they would return at once anyway because their text is now disabled.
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

                    ' Row 0 then shows its type label with text enabled, whatever the bulk flag,
                    ' while its combo box stays hidden.
                    m_SPETypeCbArray(0).Visible = False
                    m_SPETypeLblArray(0).Visible = True
                    m_SPETypeLblArray(0).valrevexDisableText = False

                ' Value 2 disables only group 1 and gives row 0 the same label-only display as
                ' value 3.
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
                    Sts3Type3_SelectedIndexChanged(Nothing, Nothing)
                    Sts3Type4_SelectedIndexChanged(Nothing, Nothing)
                ' Any other value re-enables group 1. Its status labels are switched back on, row
                ' 0's visibility is handed back to the bulk flag, and the text of the visible type
                ' control is enabled for rows 0-2.
                Case Else
                    For sts1Index As Int16 = 0 To 2
                        If m_Sts1LblArray(sts1Index) IsNot Nothing Then
                            m_Sts1LblArray(sts1Index).Enabled = True
                        End If
                    Next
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
    ''' Applies Sts3Type2's value to group 2 (rows 3-5). Sts3Type1's handler also calls it directly
    ''' with Nothing arguments, which the body never reads.
    ''' </summary>
    Private Sub Sts3Type2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sts3Type2.TextChanged
        Try
            ' Returns while Sts3Type1's value is above 2, leaving group 2 as Sts3Type1's handler
            ' set it.
            If Sts3Type2.valrevexDisableText = True Then Exit Sub
            If Sts3Type2 Is Nothing OrElse Sts3Type2.Text = "" Then
                Exit Sub
            End If
            Dim value As Integer = Sts3Type2.ValueTag(Sts3Type2.Text)

            ' Value 2 disables rows 3-5 and shows row 3's type label, with text enabled, in place
            ' of its combo box; any other value restores the group.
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
                    m_SPETypeCbArray(3).Visible = False
                    m_SPETypeLblArray(3).Visible = True
                    m_SPETypeLblArray(3).valrevexDisableText = False
                Case Else
                    If m_Sts1LblArray IsNot Nothing Then
                        For sts1Index As Int16 = 3 To 5
                            If m_Sts1LblArray(sts1Index) IsNot Nothing Then
                                m_Sts1LblArray(sts1Index).Enabled = True
                            End If
                        Next
                    End If

                    ' Row 3 is the only row of the group whose visibility changes here. Rows 4 and
                    ' 5 keep what the bulk property or Sts3Type1's reset loop last gave them.
                    If m_SPETypeCbArray(3) IsNot Nothing Then m_SPETypeCbArray(3).Visible = Not m_SpeTypeIsBulk
                    If m_SPETypeLblArray(3) IsNot Nothing Then m_SPETypeLblArray(3).Visible = m_SpeTypeIsBulk

                    ' Only the text of the control the bulk flag makes visible is re-enabled; the
                    ' hidden one keeps its previous state.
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
    ''' Same logic as the Sts3Type2 handler, applied to group 3 (rows 6-8), with row 6 as the row
    ''' that swaps to its label.
    ''' </summary>
    Private Sub Sts3Type3_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sts3Type3.TextChanged
        Try
            ' Inert while Sts3Type1 has disabled this selector.
            If Sts3Type3.valrevexDisableText = True Then Exit Sub
            If Sts3Type3 Is Nothing OrElse Sts3Type3.Text = "" Then
                Exit Sub
            End If
            ' Only 2 is treated specially; every other value restores group 3.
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
    ''' Same logic for group 4 (rows 9-11), with row 9 swapping to its label on value 2.
    ''' </summary>
    Private Sub Sts3Type4_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sts3Type4.TextChanged
        Try
            ' Returns at once while Sts3Type1's value is above 2.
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
                    m_SPETypeCbArray(9).Visible = False
                    m_SPETypeLblArray(9).Visible = True
                    m_SPETypeLblArray(9).valrevexDisableText = False
                ' Re-enables rows 9-11, hands row 9's visibility back to the bulk flag and enables
                ' the text of each visible type control.
                Case Else
                    If m_Sts1LblArray IsNot Nothing Then
                        For sts1Index As Int16 = 9 To 11
                            If m_Sts1LblArray(sts1Index) IsNot Nothing Then
                                m_Sts1LblArray(sts1Index).Enabled = True
                            End If
                        Next
                    End If
                    If m_SPETypeCbArray(9) IsNot Nothing Then m_SPETypeCbArray(9).Visible = Not m_SpeTypeIsBulk
                    If m_SPETypeLblArray(9) IsNot Nothing Then m_SPETypeLblArray(9).Visible = m_SpeTypeIsBulk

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
