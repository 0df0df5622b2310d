' Shows the input and output settings of four I/O boards, each with four circuits, on two tabs of
' the CIO control. Each circuit's controls are shown or hidden according to its board's cached
' type string in m_IoBoardType: input rows show only when the entry equals "Input", and output
' rows only when it equals "Output". Setting Unit clears that cache and refreshes the selected
' tab. ConfigureDone and a tab change refresh all four boards on the tab in view, while the
' board-type alert refreshes only the board whose type changed. AddCctForceHandlers gathers the
' sixteen force combo boxes of each direction into arrays and wires their TextChanged handlers,
' which the refresh methods also call directly.
Imports VALREVEX.Common

Imports VALREVEX.Properties
Imports valrevexSiD = valrevexSiteData

Imports Defs.Namer

Imports valrevexObjs
Imports VALREVEX.COMM


Partial Public Class CIO
    Inherits UnitBaseControl

#Region "Dynamic valrevexObjects names"
#End Region

#Region "Implement Functions"


#Region "Unit loaded or unloaded"
    ''' <summary>
    ''' The setter hides the tabs and shows a loading caption while the unit is swapped. It clears
    ''' the cached board types so every board reads as neither Input nor Output until an alert
    ''' supplies a new type, which also lets OnIoBoardTypeChangeAlert see that type as a change.
    ''' </summary>
    <CLSCompliant(False)> _
    Protected Overrides Property Unit() As Global.VALREVEX.Service.Data.IUnit
        Get
            Return MyBase.Unit
        End Get
        Set(ByVal Value As Global.VALREVEX.Service.Data.IUnit)
            Try
                MainTabControl.Visible = False
                lblUnitName.Text = "Unit loading..."
                ' The cache may not be allocated yet; Array.Clear sets each string entry to
                ' Nothing, and the array keeps its length.
                If m_IoBoardType IsNot Nothing Then Array.Clear(m_IoBoardType, 0, m_IoBoardType.Length)
                MyBase.Unit = Value

                ' Returning here still runs the Finally block, which leaves the tabs hidden
                ' because no unit is loaded.
                If Value Is Nothing Then
                    Return
                End If

                ' Runs the tab handler directly to refresh the tab in view for the new unit; the
                ' handler reads only SelectedIndex, so a null sender and args are fine.
                MainTabControl_SelectedIndexChanged(Nothing, Nothing)

            Catch ex As Exception
                TransferError(ex, "Unit set")
            Finally
                ' Runs on every path, including an error in the refresh, so tab visibility always
                ' tracks whether a unit is set.
                MainTabControl.Visible = Value IsNot Nothing
            End Try
        End Set
    End Property

#End Region

#Region "Configure unit done"
    ''' <summary>
    ''' After the base class finishes, re-applies board visibility for the tab in view. Index 1 is
    ''' the input tab and 2 the output tab; any other tab index refreshes nothing.
    ''' </summary>
    <CLSCompliant(False)> _
    Protected Overrides Sub ConfigureDone(ByVal Result As Global.VALREVEX.ConfigureResult)
        Try
            MyBase.ConfigureDone(Result)
            Select Case MainTabControl.SelectedIndex
                Case 1        'Input IO
                    ' Board numbers 0 to 3 each cover four circuits, so board 0 drives circuits
                    ' 1-4 and board 3 drives circuits 13-16.
                    For board As Integer = 0 To 3
                        UpdateInputBoardsInfo(board)
                    Next
                Case 2        'Output IO
                    For board As Integer = 0 To 3
                        UpdateOutputBoardsInfo(board)
                    Next
            End Select
        Catch ex As Exception
            TransferError(ex, Name & ".Configure")
        End Try
    End Sub

#End Region

#Region "Configure Maintab index change"
    ''' <summary>
    ''' Hides the selected page and shows a wait cursor while many child controls change visibility,
    ''' then restores both. The index is also passed to SelectedCollectionIndex before the refresh.
    ''' </summary>
    Private Sub MainTabControl_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim index As Integer
        Dim tPage As TabPage
        Try
            ' With no unit loaded, the page and cursor are left untouched.
            If Unit Is Nothing Then Return
            index = MainTabControl.SelectedIndex
            ' If no tab is selected, SelectedIndex is -1 and TabPages(-1) throws, which ends the
            ' method through the Catch.
            tPage = MainTabControl.TabPages(index)
            tPage.Visible = False
            Cursor = Cursors.WaitCursor
            SelectedCollectionIndex = index
            Select Case index
                Case 1        'Input IO
                    For board As Integer = 0 To 3
                        UpdateInputBoardsInfo(board)
                    Next
                Case 2        'Output IO
                    For board As Integer = 0 To 3
                        UpdateOutputBoardsInfo(board)
                    Next
            End Select
            Cursor = Cursors.Default
            tPage.Visible = True
        Catch
        End Try
    End Sub
#End Region


#Region "Configure IO card alert"

    ''' <summary>
    ''' Index is the board number 0-3 in m_IoBoardType, and Value is the board's new type. Example:
    ''' board 2 goes from "Input" to "Output" while tab 2 is shown, so the new string is stored and
    ''' UpdateOutputBoardsInfo(2) shows the output controls for circuits 9-12 and hides
    ''' FarEndState3. A repeated identical value does nothing.
    ''' </summary>
    Public Sub OnIoBoardTypeChangeAlert(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Dim vTemp As String
        Try
            If Unit Is Nothing Then Return

            ' Convert.ToString turns a Nothing value into an empty string, so that case is stored
            ' as "" and hides both input and output rows.
            vTemp = Convert.ToString(Value)
            If m_IoBoardType(Index) <> vTemp Then           'update only when there is IO BOARD type change
                m_IoBoardType(Index) = vTemp
                ' The new type is cached even when another tab is selected; the next tab switch
                ' reads it from m_IoBoardType.
                Select Case MainTabControl.SelectedIndex
                    Case 1
                        UpdateInputBoardsInfo(Index)
                    Case 2
                        UpdateOutputBoardsInfo(Index)
                End Select
            End If

        Catch ex As Exception
            TransferError(ex, Name & ".OnIoBoardTypeChangeAlert")
        End Try
    End Sub
#End Region


#End Region

#Region "Display IO boards info"
    ''' <summary>
    ''' For board index n, sets the controls of circuits 4n+1 to 4n+4 on the input tab. A circuit's
    ''' label stays visible but is disabled, while its other controls are hidden whenever the board
    ''' is not Input. Indexes outside 0-3 match no case.
    ''' </summary>
    Private Sub UpdateInputBoardsInfo(ByVal index As Integer)
        Dim vTemp As Boolean

        Try
            ' Only the exact string "Input" enables the rows; an entry cleared to Nothing by the
            ' Unit setter compares unequal, so the board's rows hide.
            vTemp = (m_IoBoardType(index) = "Input")

            Select Case index
                Case 0
                    lblInput1.Enabled = vTemp
                    CctForce1.Visible = vTemp       '  7/2016
                    ' The force combo's disable-text flag is the inverse of its visibility, so a
                    ' hidden combo is marked disabled.
                    CctForce1.valrevexDisableText = Not vTemp
                    ExtInput1.Visible = vTemp
                    CctMode1.Visible = vTemp
                    InputStatus1.Visible = vTemp
                    CctDelay1.Visible = vTemp
                    XmtStatus1.Visible = vTemp
                    AlertEnable1.Visible = vTemp
                    ' Calls the TextChanged handler with the combo as sender and no event args, so
                    ' it runs again on this circuit after the visibility change without any text
                    ' being edited.
                    CctForce_TextChanged(CctForce1, Nothing)

                    lblInput2.Enabled = vTemp
                    CctForce2.Visible = vTemp       '  7/2016
                    CctForce2.valrevexDisableText = Not vTemp
                    ExtInput2.Visible = vTemp
                    CctMode2.Visible = vTemp
                    InputStatus2.Visible = vTemp
                    CctDelay2.Visible = vTemp
                    XmtStatus2.Visible = vTemp
                    AlertEnable2.Visible = vTemp
                    CctForce_TextChanged(CctForce2, Nothing)

                    lblInput3.Enabled = vTemp
                    CctForce3.Visible = vTemp       '  7/2016
                    CctForce3.valrevexDisableText = Not vTemp
                    ExtInput3.Visible = vTemp
                    CctMode3.Visible = vTemp
                    InputStatus3.Visible = vTemp
                    CctDelay3.Visible = vTemp
                    XmtStatus3.Visible = vTemp
                    AlertEnable3.Visible = vTemp
                    CctForce_TextChanged(CctForce3, Nothing)

                    lblInput4.Enabled = vTemp
                    CctForce4.Visible = vTemp       '  7/2016
                    CctForce4.valrevexDisableText = Not vTemp
                    ExtInput4.Visible = vTemp
                    CctMode4.Visible = vTemp
                    InputStatus4.Visible = vTemp
                    CctDelay4.Visible = vTemp
                    XmtStatus4.Visible = vTemp
                    AlertEnable4.Visible = vTemp
                    CctForce_TextChanged(CctForce4, Nothing)
                ' Board 1 maps to circuits 5-8, with the same per-circuit steps as board 0.
                Case 1
                    lblInput5.Enabled = vTemp
                    CctForce5.Visible = vTemp       '  7/2016
                    CctForce5.valrevexDisableText = Not vTemp
                    ExtInput5.Visible = vTemp
                    CctMode5.Visible = vTemp
                    InputStatus5.Visible = vTemp
                    CctDelay5.Visible = vTemp
                    XmtStatus5.Visible = vTemp
                    AlertEnable5.Visible = vTemp
                    CctForce_TextChanged(CctForce5, Nothing)

                    lblInput6.Enabled = vTemp
                    CctForce6.Visible = vTemp       '  7/2016
                    CctForce6.valrevexDisableText = Not vTemp
                    ExtInput6.Visible = vTemp
                    CctMode6.Visible = vTemp
                    InputStatus6.Visible = vTemp
                    CctDelay6.Visible = vTemp
                    XmtStatus6.Visible = vTemp
                    AlertEnable6.Visible = vTemp
                    CctForce_TextChanged(CctForce6, Nothing)

                    lblInput7.Enabled = vTemp
                    CctForce7.Visible = vTemp       '  7/2016
                    CctForce7.valrevexDisableText = Not vTemp
                    ExtInput7.Visible = vTemp
                    CctMode7.Visible = vTemp
                    InputStatus7.Visible = vTemp
                    CctDelay7.Visible = vTemp
                    XmtStatus7.Visible = vTemp
                    AlertEnable7.Visible = vTemp
                    CctForce_TextChanged(CctForce7, Nothing)

                    lblInput8.Enabled = vTemp
                    CctForce8.Visible = vTemp       '  7/2016
                    CctForce8.valrevexDisableText = Not vTemp
                    ExtInput8.Visible = vTemp
                    CctMode8.Visible = vTemp
                    InputStatus8.Visible = vTemp
                    CctDelay8.Visible = vTemp
                    XmtStatus8.Visible = vTemp
                    AlertEnable8.Visible = vTemp
                    CctForce_TextChanged(CctForce8, Nothing)
                ' Board 2 maps to circuits 9-12.
                Case 2
                    lblInput9.Enabled = vTemp
                    CctForce9.Visible = vTemp       '  7/2016
                    CctForce9.valrevexDisableText = Not vTemp
                    ExtInput9.Visible = vTemp
                    CctMode9.Visible = vTemp
                    InputStatus9.Visible = vTemp
                    CctDelay9.Visible = vTemp
                    XmtStatus9.Visible = vTemp
                    AlertEnable9.Visible = vTemp
                    CctForce_TextChanged(CctForce9, Nothing)

                    lblInput10.Enabled = vTemp
                    CctForce10.Visible = vTemp       '  7/2016
                    CctForce10.valrevexDisableText = Not vTemp
                    ExtInput10.Visible = vTemp
                    CctMode10.Visible = vTemp
                    InputStatus10.Visible = vTemp
                    CctDelay10.Visible = vTemp
                    XmtStatus10.Visible = vTemp
                    AlertEnable10.Visible = vTemp
                    CctForce_TextChanged(CctForce10, Nothing)

                    lblInput11.Enabled = vTemp
                    CctForce11.Visible = vTemp       '  7/2016
                    CctForce11.valrevexDisableText = Not vTemp
                    ExtInput11.Visible = vTemp
                    CctMode11.Visible = vTemp
                    InputStatus11.Visible = vTemp
                    CctDelay11.Visible = vTemp
                    XmtStatus11.Visible = vTemp
                    AlertEnable11.Visible = vTemp
                    CctForce_TextChanged(CctForce11, Nothing)

                    lblInput12.Enabled = vTemp
                    CctForce12.Visible = vTemp       '  7/2016
                    CctForce12.valrevexDisableText = Not vTemp
                    ExtInput12.Visible = vTemp
                    CctMode12.Visible = vTemp
                    InputStatus12.Visible = vTemp
                    CctDelay12.Visible = vTemp
                    XmtStatus12.Visible = vTemp
                    AlertEnable12.Visible = vTemp
                    CctForce_TextChanged(CctForce12, Nothing)
                ' Board 3 maps to circuits 13-16.
                Case 3
                    lblInput13.Enabled = vTemp
                    CctForce13.Visible = vTemp       '  7/2016
                    CctForce13.valrevexDisableText = Not vTemp
                    ExtInput13.Visible = vTemp
                    CctMode13.Visible = vTemp
                    InputStatus13.Visible = vTemp
                    CctDelay13.Visible = vTemp
                    XmtStatus13.Visible = vTemp
                    AlertEnable13.Visible = vTemp
                    CctForce_TextChanged(CctForce13, Nothing)

                    lblInput14.Enabled = vTemp
                    CctForce14.Visible = vTemp       '  7/2016
                    CctForce14.valrevexDisableText = Not vTemp
                    ExtInput14.Visible = vTemp
                    CctMode14.Visible = vTemp
                    InputStatus14.Visible = vTemp
                    CctDelay14.Visible = vTemp
                    XmtStatus14.Visible = vTemp
                    AlertEnable14.Visible = vTemp
                    CctForce_TextChanged(CctForce14, Nothing)

                    lblInput15.Enabled = vTemp
                    CctForce15.Visible = vTemp       '  7/2016
                    CctForce15.valrevexDisableText = Not vTemp
                    ExtInput15.Visible = vTemp
                    CctMode15.Visible = vTemp
                    InputStatus15.Visible = vTemp
                    CctDelay15.Visible = vTemp
                    XmtStatus15.Visible = vTemp
                    AlertEnable15.Visible = vTemp
                    CctForce_TextChanged(CctForce15, Nothing)

                    lblInput16.Enabled = vTemp
                    CctForce16.Visible = vTemp       '  7/2016
                    CctForce16.valrevexDisableText = Not vTemp
                    ExtInput16.Visible = vTemp
                    CctMode16.Visible = vTemp
                    InputStatus16.Visible = vTemp
                    CctDelay16.Visible = vTemp
                    XmtStatus16.Visible = vTemp
                    AlertEnable16.Visible = vTemp
                    CctForce_TextChanged(CctForce16, Nothing)

            End Select
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' For board index n, sets the output-tab controls of circuits 4n+1 to 4n+4, shown only when
    ''' the cached type is exactly "Output". Each board also has one FarEndState control, not one
    ''' per circuit, whose visibility is the reverse of the circuit controls.
    ''' </summary>
    Private Sub UpdateOutputBoardsInfo(ByVal index As Integer)
        Dim vTemp As Boolean

        Try
            vTemp = (m_IoBoardType(index) = "Output")

            Select Case index
                Case 0
                    ' Example: board 0 typed "Input" gives vTemp False, so FarEndState1 is shown
                    ' and the force, fail-mode, mode, delay and status controls of circuits 1-4
                    ' are hidden.
                    FarEndState1.Visible = Not vTemp
                    CctForceOut1.Visible = vTemp        '  7/2016
                    CctForceOut1.valrevexDisableText = Not vTemp
                    CctFailMode1.Visible = vTemp
                    CctModeOut1.Visible = vTemp
                    CctDelayOut1.Visible = vTemp
                    RcvStatus1.Visible = vTemp
                    ' Re-runs the output force handler for this circuit so it acts on the new
                    ' visibility, as on the input tab.
                    CctForceOut_TextChanged(CctForceOut1, Nothing)

                    CctForceOut2.Visible = vTemp        '  7/2016
                    CctForceOut2.valrevexDisableText = Not vTemp
                    CctFailMode2.Visible = vTemp
                    CctModeOut2.Visible = vTemp
                    CctDelayOut2.Visible = vTemp
                    RcvStatus2.Visible = vTemp
                    CctForceOut_TextChanged(CctForceOut2, Nothing)

                    CctForceOut3.Visible = vTemp        '  7/2016
                    CctForceOut3.valrevexDisableText = Not vTemp
                    CctFailMode3.Visible = vTemp
                    CctModeOut3.Visible = vTemp
                    CctDelayOut3.Visible = vTemp
                    RcvStatus3.Visible = vTemp
                    CctForceOut_TextChanged(CctForceOut3, Nothing)

                    CctForceOut4.Visible = vTemp        '  7/2016
                    CctForceOut4.valrevexDisableText = Not vTemp
                    CctFailMode4.Visible = vTemp
                    CctModeOut4.Visible = vTemp
                    CctDelayOut4.Visible = vTemp
                    RcvStatus4.Visible = vTemp
                    CctForceOut_TextChanged(CctForceOut4, Nothing)
                Case 1
                    ' Board 1 shows FarEndState2 and drives circuits 5-8.
                    FarEndState2.Visible = Not vTemp
                    CctForceOut5.Visible = vTemp        '  7/2016
                    CctForceOut5.valrevexDisableText = Not vTemp
                    CctFailMode5.Visible = vTemp
                    CctModeOut5.Visible = vTemp
                    CctDelayOut5.Visible = vTemp
                    RcvStatus5.Visible = vTemp
                    CctForceOut_TextChanged(CctForceOut5, Nothing)

                    CctForceOut6.Visible = vTemp        '  7/2016
                    CctForceOut6.valrevexDisableText = Not vTemp
                    CctFailMode6.Visible = vTemp
                    CctModeOut6.Visible = vTemp
                    CctDelayOut6.Visible = vTemp
                    RcvStatus6.Visible = vTemp
                    CctForceOut_TextChanged(CctForceOut6, Nothing)

                    CctForceOut7.Visible = vTemp        '  7/2016 
                    CctForceOut7.valrevexDisableText = Not vTemp
                    CctFailMode7.Visible = vTemp
                    CctModeOut7.Visible = vTemp
                    CctDelayOut7.Visible = vTemp
                    RcvStatus7.Visible = vTemp
                    CctForceOut_TextChanged(CctForceOut7, Nothing)

                    CctForceOut8.Visible = vTemp        '  7/2016 
                    CctForceOut8.valrevexDisableText = Not vTemp
                    CctFailMode8.Visible = vTemp
                    CctModeOut8.Visible = vTemp
                    CctDelayOut8.Visible = vTemp
                    RcvStatus8.Visible = vTemp
                    CctForceOut_TextChanged(CctForceOut8, Nothing)
                Case 2
                    ' Board 2 shows FarEndState3 and drives circuits 9-12.
                    FarEndState3.Visible = Not vTemp
                    CctForceOut9.Visible = vTemp        '  7/2016 
                    CctForceOut9.valrevexDisableText = Not vTemp
                    CctFailMode9.Visible = vTemp
                    CctModeOut9.Visible = vTemp
                    CctDelayOut9.Visible = vTemp
                    RcvStatus9.Visible = vTemp
                    CctForceOut_TextChanged(CctForceOut9, Nothing)

                    CctForceOut10.Visible = vTemp        '  7/2016
                    CctForceOut10.valrevexDisableText = Not vTemp
                    CctFailMode10.Visible = vTemp
                    CctModeOut10.Visible = vTemp
                    CctDelayOut10.Visible = vTemp
                    RcvStatus10.Visible = vTemp
                    CctForceOut_TextChanged(CctForceOut10, Nothing)

                    CctForceOut11.Visible = vTemp        '  7/2016
                    CctForceOut11.valrevexDisableText = Not vTemp
                    CctFailMode11.Visible = vTemp
                    CctModeOut11.Visible = vTemp
                    CctDelayOut11.Visible = vTemp
                    RcvStatus11.Visible = vTemp
                    CctForceOut_TextChanged(CctForceOut11, Nothing)

                    CctForceOut12.Visible = vTemp        '  7/2016
                    CctForceOut12.valrevexDisableText = Not vTemp
                    CctFailMode12.Visible = vTemp
                    CctModeOut12.Visible = vTemp
                    CctDelayOut12.Visible = vTemp
                    RcvStatus12.Visible = vTemp
                    CctForceOut_TextChanged(CctForceOut12, Nothing)
                Case 3
                    ' Board 3 shows FarEndState4 and drives circuits 13-16.
                    FarEndState4.Visible = Not vTemp
                    CctForceOut13.Visible = vTemp        '  7/2016
                    CctForceOut13.valrevexDisableText = Not vTemp
                    CctFailMode13.Visible = vTemp
                    CctModeOut13.Visible = vTemp
                    CctDelayOut13.Visible = vTemp
                    RcvStatus13.Visible = vTemp
                    CctForceOut_TextChanged(CctForceOut13, Nothing)

                    CctForceOut14.Visible = vTemp        '  7/2016
                    CctForceOut14.valrevexDisableText = Not vTemp
                    CctFailMode14.Visible = vTemp
                    CctModeOut14.Visible = vTemp
                    CctDelayOut14.Visible = vTemp
                    RcvStatus14.Visible = vTemp
                    CctForceOut_TextChanged(CctForceOut14, Nothing)

                    CctForceOut15.Visible = vTemp        '  7/2016
                    CctForceOut15.valrevexDisableText = Not vTemp
                    CctFailMode15.Visible = vTemp
                    CctModeOut15.Visible = vTemp
                    CctDelayOut15.Visible = vTemp
                    RcvStatus15.Visible = vTemp
                    CctForceOut_TextChanged(CctForceOut15, Nothing)

                    CctForceOut16.Visible = vTemp        ' 7/2016
                    CctForceOut16.valrevexDisableText = Not vTemp
                    CctFailMode16.Visible = vTemp
                    CctModeOut16.Visible = vTemp
                    CctDelayOut16.Visible = vTemp
                    RcvStatus16.Visible = vTemp
                    CctForceOut_TextChanged(CctForceOut16, Nothing)
            End Select
        Catch
        End Try
    End Sub
#End Region


#Region "Cct Force Input and Output"
    ''' <summary>
    ''' Fills slot k of each array with the control for circuit k+1, so the arrays must hold at
    ''' least 16 entries. It then subscribes every array element to the shared handler for its
    ''' direction. Each call adds another subscription, so calling it twice makes every text change
    ''' run the handler twice.
    ''' </summary>
    Private Sub AddCctForceHandlers()
        Dim v0 As valrevexComboBox
        Dim v1 As valrevexComboBox
        Try
            m_CctForce(0) = CctForce1
            m_CctForce(1) = CctForce2
            m_CctForce(2) = CctForce3
            m_CctForce(3) = CctForce4
            m_CctForce(4) = CctForce5
            m_CctForce(5) = CctForce6
            m_CctForce(6) = CctForce7
            m_CctForce(7) = CctForce8
            m_CctForce(8) = CctForce9
            m_CctForce(9) = CctForce10
            m_CctForce(10) = CctForce11
            m_CctForce(11) = CctForce12
            m_CctForce(12) = CctForce13
            m_CctForce(13) = CctForce14
            m_CctForce(14) = CctForce15
            m_CctForce(15) = CctForce16
            ' The loop covers the whole array, so every slot must already hold a control before
            ' AddHandler runs.
            For Each v0 In m_CctForce
                AddHandler v0.TextChanged, AddressOf CctForce_TextChanged
            Next

            m_CctForceOut(0) = CctForceOut1
            m_CctForceOut(1) = CctForceOut2
            m_CctForceOut(2) = CctForceOut3
            m_CctForceOut(3) = CctForceOut4
            m_CctForceOut(4) = CctForceOut5
            m_CctForceOut(5) = CctForceOut6
            m_CctForceOut(6) = CctForceOut7
            m_CctForceOut(7) = CctForceOut8
            m_CctForceOut(8) = CctForceOut9
            m_CctForceOut(9) = CctForceOut10
            m_CctForceOut(10) = CctForceOut11
            m_CctForceOut(11) = CctForceOut12
            m_CctForceOut(12) = CctForceOut13
            m_CctForceOut(13) = CctForceOut14
            m_CctForceOut(14) = CctForceOut15
            m_CctForceOut(15) = CctForceOut16
            ' The output combos get their own handler, which UpdateOutputBoardsInfo also calls
            ' directly.
            For Each v1 In m_CctForceOut
                AddHandler v1.TextChanged, AddressOf CctForceOut_TextChanged
            Next
        Catch ex As Exception
            TransferError(ex, Name & ".AddCctForceHandlers")
        End Try
    End Sub

#End Region

#Region "Alert Enable"
    ''' <summary>
    ''' Sets a check box's disable-text flag from isDash, following its visibility, checked and
    ''' edited state. A hidden box just takes isDash. For a visible box with isDash True, a checked
    ''' box is unchecked first. With isDash False, an edited box left unchecked has its edit
    ''' cancelled before the flag is cleared.
    ''' </summary>
    Private Sub UpdateAlertEnableView(ByVal isDash As Boolean, ByRef alertEnable As valrevexCheckBox)
        Try
            ' A hidden box is not changed in value; only the flag is set.
            If Not alertEnable.Visible Then
                alertEnable.valrevexDisableText = isDash
            Else
                If isDash Then
                    If alertEnable.Checked Then
                        alertEnable.Checked = False
                        ' After the forced uncheck, the flag is set only if the box does not
                        ' report IsEdited, so an edited box keeps its text enabled.
                        alertEnable.valrevexDisableText = Not alertEnable.IsEdited
                    Else
                        alertEnable.valrevexDisableText = isDash
                    End If
                Else
                    ' And evaluates both operands. Example: IsEdited True and Checked False calls
                    ' Cancel, while IsEdited True and Checked True leaves the edit in place.
                    If alertEnable.IsEdited And Not alertEnable.Checked Then alertEnable.Cancel()
                    alertEnable.valrevexDisableText = isDash
                End If
            End If
        Catch ex As Exception
            TransferError(ex, Name & ".UpdateAlertEnableView")
        End Try
    End Sub
#End Region

End Class
