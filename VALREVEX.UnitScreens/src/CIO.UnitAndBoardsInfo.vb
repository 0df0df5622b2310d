' Drives the Contact IO unit screen, where each of four IO boards (index 0 to 3) is marked "Input"
' or "Output" in m_IoBoardType and owns a block of four circuit rows on the input tab (index 1) or
' the output tab (index 2). Assigning Unit clears those board types, stores the unit in the base
' class, then refreshes the open tab through the tab-change handler. OnIoBoardTypeChangeAlert
' records a board's new type and redraws only that board when its tab is open. The two update
' methods read m_IoBoardType to show or blank each block, and ConfigureValidate asks before a
' Rack, Shelf or Slot change is applied.
Imports ValrevexWebControls
Imports TorveMex.ValrevexErrHandler

Partial Public Class CIO
    Inherits UnitBaseControl

#Region "Properties"

    ''' <summary>
    ''' Overrides the base Unit so that assigning a unit also resets this screen; the getter only
    ''' returns the base value.
    ''' </summary>
    <CLSCompliant(False)> _
    Protected Overrides Property Unit() As Service.Data.IUnit
        Get
            Return MyBase.Unit
        End Get
        Set(ByVal value As Service.Data.IUnit)
            Try
                ' The tabs are hidden while the unit is swapped, and the Finally block decides
                ' whether they reappear, so this runs on every assignment, including Nothing.
                MainTabControl.Visible = False

                ' Placeholder text for the load; it is replaced below only when a non-Nothing unit
                ' is assigned.
                lblUnitName.Text = "Contact IO Unit loading..."

                ' Array.Clear sets every board type to Nothing, so the previous unit's
                ' Input/Output choices cannot carry over. A Nothing entry equals neither "Input"
                ' nor "Output", so the next refresh blanks every board block until alerts supply
                ' new types. The Is Nothing guard skips this while the array has not been created.
                If Not m_IoBoardType Is Nothing Then Array.Clear(m_IoBoardType, 0, m_IoBoardType.Length)

                ' The base value is set before the Nothing check, so clearing the unit also clears
                ' the base class's unit; the tab handler called below reads Unit and needs the new
                ' value already in place.
                MyBase.Unit = value

                ' With Nothing the label keeps the loading text; Exit Property still runs the
                ' Finally block, which leaves the tabs hidden.
                If value Is Nothing Then
                    Exit Property
                End If

                lblUnitName.Text = "Contact IO (86463-01)"
                ' Calls the tab handler directly with Nothing arguments to redraw whichever tab is
                ' already open; the handler reads neither argument.
                MainTabControl_SelectedIndexChanged(Nothing, Nothing)

            Catch ex As Exception
                ' Errors are passed to TransferError tagged "Unit set"; the Finally block below
                ' still sets tab visibility afterwards.
                TransferError(ex, "Unit set")
            Finally
                ' Tabs are shown exactly when a unit was assigned, whether or not the code above
                ' threw, so a non-Nothing unit always leaves the tabs visible even after
                ' TransferError was reached.
                MainTabControl.Visible = Not value Is Nothing
            End Try
        End Set
    End Property

#End Region

#Region "Pages"

    ''' <summary>
    ''' Runs on each tab change and also on every Unit assignment. It hides the selected page and
    ''' shows a wait cursor while board blocks are recomputed, then restores both. Only tabs 1 and 2
    ''' refresh all four boards; tab 0 and any other tab just record the index. Any exception ends
    ''' the handler without a report.
    ''' </summary>
    Private Sub MainTabControl_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainTabControl.SelectedIndexChanged
        Try

            ' With no unit there are no board types to apply, so the page is left untouched.
            If Unit Is Nothing Then Exit Sub

            Dim oPage As TabPage
            Dim iLast As Integer

            iLast = MainTabControl.SelectedIndex
            ' The selected index is used to look up the page; with no tab selected the index is
            ' -1, this lookup throws and the empty Catch ends the handler before anything is
            ' changed.
            oPage = MainTabControl.TabPages(iLast)
            oPage.Visible = False
            Cursor = Cursors.WaitCursor


            ' The tab index is recorded in SelectedCollectionIndex before any board work, so it is
            ' updated even for tabs that refresh nothing.
            SelectedCollectionIndex = iLast

            ' Select Tab case not colleciton case
            Select Case iLast

                ' Input tab: all boards 0 to 3 are redrawn, so boards typed "Output" or not yet
                ' typed have their input rows hidden.
                Case 1
                    For i As Integer = 0 To 3
                        UpdateInputBoardsInfo(i)
                    Next
                ' Output tab: the same four-board loop applied to the output rows.
                Case 2
                    For i As Integer = 0 To 3
                        UpdateOutputBoardsInfo(i)
                    Next
            End Select


            ' Cursor and page visibility are restored only on this path; an exception above skips
            ' these two lines.
            Cursor = Cursors.Default
            oPage.Visible = True

        Catch
        End Try

    End Sub

#End Region

#Region "Input Output Edit Validation"

    ''' <summary>
    ''' Alert callback for a board-type change: Index picks the board (0 to 3) and Value is its new
    ''' type, turned into text with Convert.ToString, which gives an empty string for Nothing. The
    ''' entry is rewritten, and the board redrawn, only when the text differs, so repeated alerts
    ''' with the same value do nothing. Only the board named by Index is refreshed, and only while
    ''' its tab is open; on tab 0 the stored type is applied later when tab 1 or 2 is opened.
    ''' </summary>
    Public Sub OnIoBoardTypeChangeAlert(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            ' Alerts are ignored while no unit is loaded, so types for a cleared unit are never
            ' stored.
            If Unit Is Nothing Then Exit Sub

            Dim sValue As String = Convert.ToString(Value)

            ' VB string comparison treats Nothing and the empty string as equal, so after the Unit
            ' setter clears the array an empty Value counts as no change, while "Input" against
            ' Nothing does. An Index outside the array throws here and is passed to TransferError.
            If m_IoBoardType(Index) <> sValue Then
                m_IoBoardType(Index) = sValue
                ' Redraws only the open tab; the other tab catches up through the tab-change
                ' handler when it is selected.
                Select Case MainTabControl.SelectedIndex
                    Case 1
                        UpdateInputBoardsInfo(Index)
                    Case 2
                        UpdateOutputBoardsInfo(Index)
                End Select
            End If

        Catch ex As Exception
            TransferError(ex, Me.Name + ".OnIoBoardTypeChangeAlert")
        End Try
    End Sub

    ''' <summary>
    ''' Shows or blanks the input rows of one board. Board index n owns controls 4n+1 to 4n+4 in
    ''' every group, e.g. index 2 maps to ExtInput9 through ExtInput12, CctForce9 through CctForce12
    ''' and so on. An index other than 0 to 3 matches no case and changes nothing, and any exception
    ''' is discarded.
    ''' </summary>
    Private Sub UpdateInputBoardsInfo(ByVal index As Integer)

        Try
            ' True only for the exact text "Input"; "Output", empty or Nothing all give False,
            ' which hides the whole block.
            Dim bInput As Boolean = m_IoBoardType(index) = "Input"

            Select Case index
                Case 0

                    ' Each control gets two settings: Visible follows bInput and
                    ' valrevexDisableText takes the opposite, so a hidden control is also flagged
                    ' to disable its text.
                    ExtInput1.Visible = bInput
                    ExtInput1.valrevexDisableText = Not bInput
                    ExtInput2.Visible = bInput
                    ExtInput2.valrevexDisableText = Not bInput
                    ExtInput3.Visible = bInput
                    ExtInput3.valrevexDisableText = Not bInput
                    ExtInput4.Visible = bInput
                    ExtInput4.valrevexDisableText = Not bInput

                    CctForce1.Visible = bInput
                    CctForce1.valrevexDisableText = Not bInput
                    CctForce2.Visible = bInput
                    CctForce2.valrevexDisableText = Not bInput
                    CctForce3.Visible = bInput
                    CctForce3.valrevexDisableText = Not bInput
                    CctForce4.Visible = bInput
                    CctForce4.valrevexDisableText = Not bInput

                    CctMode1.Visible = bInput
                    CctMode1.valrevexDisableText = Not bInput
                    CctMode2.Visible = bInput
                    CctMode2.valrevexDisableText = Not bInput
                    CctMode3.Visible = bInput
                    CctMode3.valrevexDisableText = Not bInput
                    CctMode4.Visible = bInput
                    CctMode4.valrevexDisableText = Not bInput

                    InputStatus1.Visible = bInput
                    InputStatus1.valrevexDisableText = Not bInput
                    InputStatus2.Visible = bInput
                    InputStatus2.valrevexDisableText = Not bInput
                    InputStatus3.Visible = bInput
                    InputStatus3.valrevexDisableText = Not bInput
                    InputStatus4.Visible = bInput
                    InputStatus4.valrevexDisableText = Not bInput

                    CctDelay1.Visible = bInput
                    CctDelay1.valrevexDisableText = Not bInput
                    CctDelay2.Visible = bInput
                    CctDelay2.valrevexDisableText = Not bInput
                    CctDelay3.Visible = bInput
                    CctDelay3.valrevexDisableText = Not bInput
                    CctDelay4.Visible = bInput
                    CctDelay4.valrevexDisableText = Not bInput

                    XmtStatus1.Visible = bInput
                    XmtStatus1.valrevexDisableText = Not bInput
                    XmtStatus2.Visible = bInput
                    XmtStatus2.valrevexDisableText = Not bInput
                    XmtStatus3.Visible = bInput
                    XmtStatus3.valrevexDisableText = Not bInput
                    XmtStatus4.Visible = bInput
                    XmtStatus4.valrevexDisableText = Not bInput

                    AlertEnable1.Visible = bInput
                    AlertEnable1.valrevexDisableText = Not bInput
                    AlertEnable2.Visible = bInput
                    AlertEnable2.valrevexDisableText = Not bInput
                    AlertEnable3.Visible = bInput
                    AlertEnable3.valrevexDisableText = Not bInput
                    AlertEnable4.Visible = bInput
                    AlertEnable4.valrevexDisableText = Not bInput

                    ' Row labels are never hidden, only enabled or greyed out, so the four row
                    ' names of a non-input board stay on screen.
                    lblInput1.Enabled = bInput
                    lblInput2.Enabled = bInput
                    lblInput3.Enabled = bInput
                    lblInput4.Enabled = bInput

                ' Board 1: controls 5 to 8, same pattern as board 0.
                Case 1

                    ExtInput5.Visible = bInput
                    ExtInput5.valrevexDisableText = Not bInput
                    ExtInput6.Visible = bInput
                    ExtInput6.valrevexDisableText = Not bInput
                    ExtInput7.Visible = bInput
                    ExtInput7.valrevexDisableText = Not bInput
                    ExtInput8.Visible = bInput
                    ExtInput8.valrevexDisableText = Not bInput

                    CctForce5.Visible = bInput
                    CctForce5.valrevexDisableText = Not bInput
                    CctForce6.Visible = bInput
                    CctForce6.valrevexDisableText = Not bInput
                    CctForce7.Visible = bInput
                    CctForce7.valrevexDisableText = Not bInput
                    CctForce8.Visible = bInput
                    CctForce8.valrevexDisableText = Not bInput

                    CctMode5.Visible = bInput
                    CctMode5.valrevexDisableText = Not bInput
                    CctMode6.Visible = bInput
                    CctMode6.valrevexDisableText = Not bInput
                    CctMode7.Visible = bInput
                    CctMode7.valrevexDisableText = Not bInput
                    CctMode8.Visible = bInput
                    CctMode8.valrevexDisableText = Not bInput

                    InputStatus5.Visible = bInput
                    InputStatus5.valrevexDisableText = Not bInput
                    InputStatus6.Visible = bInput
                    InputStatus6.valrevexDisableText = Not bInput
                    InputStatus7.Visible = bInput
                    InputStatus7.valrevexDisableText = Not bInput
                    InputStatus8.Visible = bInput
                    InputStatus8.valrevexDisableText = Not bInput

                    CctDelay5.Visible = bInput
                    CctDelay5.valrevexDisableText = Not bInput
                    CctDelay6.Visible = bInput
                    CctDelay6.valrevexDisableText = Not bInput
                    CctDelay7.Visible = bInput
                    CctDelay7.valrevexDisableText = Not bInput
                    CctDelay8.Visible = bInput
                    CctDelay8.valrevexDisableText = Not bInput

                    XmtStatus5.Visible = bInput
                    XmtStatus5.valrevexDisableText = Not bInput
                    XmtStatus6.Visible = bInput
                    XmtStatus6.valrevexDisableText = Not bInput
                    XmtStatus7.Visible = bInput
                    XmtStatus7.valrevexDisableText = Not bInput
                    XmtStatus8.Visible = bInput
                    XmtStatus8.valrevexDisableText = Not bInput

                    AlertEnable5.Visible = bInput
                    AlertEnable5.valrevexDisableText = Not bInput
                    AlertEnable6.Visible = bInput
                    AlertEnable6.valrevexDisableText = Not bInput
                    AlertEnable7.Visible = bInput
                    AlertEnable7.valrevexDisableText = Not bInput
                    AlertEnable8.Visible = bInput
                    AlertEnable8.valrevexDisableText = Not bInput

                    lblInput5.Enabled = bInput
                    lblInput6.Enabled = bInput
                    lblInput7.Enabled = bInput
                    lblInput8.Enabled = bInput

                ' Board 2: controls 9 to 12.
                Case 2

                    ExtInput9.Visible = bInput
                    ExtInput9.valrevexDisableText = Not bInput
                    ExtInput10.Visible = bInput
                    ExtInput10.valrevexDisableText = Not bInput
                    ExtInput11.Visible = bInput
                    ExtInput11.valrevexDisableText = Not bInput
                    ExtInput12.Visible = bInput
                    ExtInput12.valrevexDisableText = Not bInput

                    CctForce9.Visible = bInput
                    CctForce9.valrevexDisableText = Not bInput
                    CctForce10.Visible = bInput
                    CctForce10.valrevexDisableText = Not bInput
                    CctForce11.Visible = bInput
                    CctForce11.valrevexDisableText = Not bInput
                    CctForce12.Visible = bInput
                    CctForce12.valrevexDisableText = Not bInput

                    CctMode9.Visible = bInput
                    CctMode9.valrevexDisableText = Not bInput
                    CctMode10.Visible = bInput
                    CctMode10.valrevexDisableText = Not bInput
                    CctMode11.Visible = bInput
                    CctMode11.valrevexDisableText = Not bInput
                    CctMode12.Visible = bInput
                    CctMode12.valrevexDisableText = Not bInput

                    InputStatus9.Visible = bInput
                    InputStatus9.valrevexDisableText = Not bInput
                    InputStatus10.Visible = bInput
                    InputStatus10.valrevexDisableText = Not bInput
                    InputStatus11.Visible = bInput
                    InputStatus11.valrevexDisableText = Not bInput
                    InputStatus12.Visible = bInput
                    InputStatus12.valrevexDisableText = Not bInput

                    CctDelay9.Visible = bInput
                    CctDelay9.valrevexDisableText = Not bInput
                    CctDelay10.Visible = bInput
                    CctDelay10.valrevexDisableText = Not bInput
                    CctDelay11.Visible = bInput
                    CctDelay11.valrevexDisableText = Not bInput
                    CctDelay12.Visible = bInput
                    CctDelay12.valrevexDisableText = Not bInput

                    XmtStatus9.Visible = bInput
                    XmtStatus9.valrevexDisableText = Not bInput
                    XmtStatus10.Visible = bInput
                    XmtStatus10.valrevexDisableText = Not bInput
                    XmtStatus11.Visible = bInput
                    XmtStatus11.valrevexDisableText = Not bInput
                    XmtStatus12.Visible = bInput
                    XmtStatus12.valrevexDisableText = Not bInput

                    AlertEnable9.Visible = bInput
                    AlertEnable9.valrevexDisableText = Not bInput
                    AlertEnable10.Visible = bInput
                    AlertEnable10.valrevexDisableText = Not bInput
                    AlertEnable11.Visible = bInput
                    AlertEnable11.valrevexDisableText = Not bInput
                    AlertEnable12.Visible = bInput
                    AlertEnable12.valrevexDisableText = Not bInput

                    lblInput9.Enabled = bInput
                    lblInput10.Enabled = bInput
                    lblInput11.Enabled = bInput
                    lblInput12.Enabled = bInput

                ' Board 3: controls 13 to 16.
                Case 3

                    ExtInput13.Visible = bInput
                    ExtInput13.valrevexDisableText = Not bInput
                    ExtInput14.Visible = bInput
                    ExtInput14.valrevexDisableText = Not bInput
                    ExtInput15.Visible = bInput
                    ExtInput15.valrevexDisableText = Not bInput
                    ExtInput16.Visible = bInput
                    ExtInput16.valrevexDisableText = Not bInput

                    CctForce13.Visible = bInput
                    CctForce13.valrevexDisableText = Not bInput
                    CctForce14.Visible = bInput
                    CctForce14.valrevexDisableText = Not bInput
                    CctForce15.Visible = bInput
                    CctForce15.valrevexDisableText = Not bInput
                    CctForce16.Visible = bInput
                    CctForce16.valrevexDisableText = Not bInput

                    CctMode13.Visible = bInput
                    CctMode13.valrevexDisableText = Not bInput
                    CctMode14.Visible = bInput
                    CctMode14.valrevexDisableText = Not bInput
                    CctMode15.Visible = bInput
                    CctMode15.valrevexDisableText = Not bInput
                    CctMode16.Visible = bInput
                    CctMode16.valrevexDisableText = Not bInput

                    InputStatus13.Visible = bInput
                    InputStatus13.valrevexDisableText = Not bInput
                    InputStatus14.Visible = bInput
                    InputStatus14.valrevexDisableText = Not bInput
                    InputStatus15.Visible = bInput
                    InputStatus15.valrevexDisableText = Not bInput
                    InputStatus16.Visible = bInput
                    InputStatus16.valrevexDisableText = Not bInput

                    CctDelay13.Visible = bInput
                    CctDelay13.valrevexDisableText = Not bInput
                    CctDelay14.Visible = bInput
                    CctDelay14.valrevexDisableText = Not bInput
                    CctDelay15.Visible = bInput
                    CctDelay15.valrevexDisableText = Not bInput
                    CctDelay16.Visible = bInput
                    CctDelay16.valrevexDisableText = Not bInput

                    XmtStatus13.Visible = bInput
                    XmtStatus13.valrevexDisableText = Not bInput
                    XmtStatus14.Visible = bInput
                    XmtStatus14.valrevexDisableText = Not bInput
                    XmtStatus15.Visible = bInput
                    XmtStatus15.valrevexDisableText = Not bInput
                    XmtStatus16.Visible = bInput
                    XmtStatus16.valrevexDisableText = Not bInput

                    AlertEnable13.Visible = bInput
                    AlertEnable13.valrevexDisableText = Not bInput
                    AlertEnable14.Visible = bInput
                    AlertEnable14.valrevexDisableText = Not bInput
                    AlertEnable15.Visible = bInput
                    AlertEnable15.valrevexDisableText = Not bInput
                    AlertEnable16.Visible = bInput
                    AlertEnable16.valrevexDisableText = Not bInput

                    lblInput13.Enabled = bInput
                    lblInput14.Enabled = bInput
                    lblInput15.Enabled = bInput
                    lblInput16.Enabled = bInput

            End Select

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Output counterpart of UpdateInputBoardsInfo with the same 4n+1 to 4n+4 mapping, driven by an
    ''' exact "Output" type. Its five control groups follow bOutput, while each board also has one
    ''' FarEndState control that takes the opposite value. There are no row labels here; an
    ''' out-of-range index matches no case and exceptions are discarded the same way.
    ''' </summary>
    Private Sub UpdateOutputBoardsInfo(ByVal index As Integer)

        Try
            ' True only for the exact text "Output"; an "Input" board and an untyped board both
            ' hide the output block.
            Dim bOutput As Boolean = m_IoBoardType(index) = "Output"

            Select Case index
                Case 0

                    CctFailMode1.Visible = bOutput
                    CctFailMode1.valrevexDisableText = Not bOutput
                    CctFailMode2.Visible = bOutput
                    CctFailMode2.valrevexDisableText = Not bOutput
                    CctFailMode3.Visible = bOutput
                    CctFailMode3.valrevexDisableText = Not bOutput
                    CctFailMode4.Visible = bOutput
                    CctFailMode4.valrevexDisableText = Not bOutput

                    CctForceOut1.Visible = bOutput
                    CctForceOut1.valrevexDisableText = Not bOutput
                    CctForceOut2.Visible = bOutput
                    CctForceOut2.valrevexDisableText = Not bOutput
                    CctForceOut3.Visible = bOutput
                    CctForceOut3.valrevexDisableText = Not bOutput
                    CctForceOut4.Visible = bOutput
                    CctForceOut4.valrevexDisableText = Not bOutput

                    CctModeOut1.Visible = bOutput
                    CctModeOut1.valrevexDisableText = Not bOutput
                    CctModeOut2.Visible = bOutput
                    CctModeOut2.valrevexDisableText = Not bOutput
                    CctModeOut3.Visible = bOutput
                    CctModeOut3.valrevexDisableText = Not bOutput
                    CctModeOut4.Visible = bOutput
                    CctModeOut4.valrevexDisableText = Not bOutput

                    CctDelayOut1.Visible = bOutput
                    CctDelayOut1.valrevexDisableText = Not bOutput
                    CctDelayOut2.Visible = bOutput
                    CctDelayOut2.valrevexDisableText = Not bOutput
                    CctDelayOut3.Visible = bOutput
                    CctDelayOut3.valrevexDisableText = Not bOutput
                    CctDelayOut4.Visible = bOutput
                    CctDelayOut4.valrevexDisableText = Not bOutput

                    RcvStatus1.Visible = bOutput
                    RcvStatus1.valrevexDisableText = Not bOutput
                    RcvStatus2.Visible = bOutput
                    RcvStatus2.valrevexDisableText = Not bOutput
                    RcvStatus3.Visible = bOutput
                    RcvStatus3.valrevexDisableText = Not bOutput
                    RcvStatus4.Visible = bOutput
                    RcvStatus4.valrevexDisableText = Not bOutput

                    ' Opposite sense: FarEndState1 is shown when board 0 is not an output board,
                    ' e.g. an "Input" or untyped board shows it and an "Output" board hides it.
                    ' Only Visible is set on it.
                    FarEndState1.Visible = Not bOutput
                ' Board 1: output controls 5 to 8 and FarEndState2.
                Case 1

                    CctFailMode5.Visible = bOutput
                    CctFailMode5.valrevexDisableText = Not bOutput
                    CctFailMode6.Visible = bOutput
                    CctFailMode6.valrevexDisableText = Not bOutput
                    CctFailMode7.Visible = bOutput
                    CctFailMode7.valrevexDisableText = Not bOutput
                    CctFailMode8.Visible = bOutput
                    CctFailMode8.valrevexDisableText = Not bOutput

                    CctForceOut5.Visible = bOutput
                    CctForceOut5.valrevexDisableText = Not bOutput
                    CctForceOut6.Visible = bOutput
                    CctForceOut6.valrevexDisableText = Not bOutput
                    CctForceOut7.Visible = bOutput
                    CctForceOut7.valrevexDisableText = Not bOutput
                    CctForceOut8.Visible = bOutput
                    CctForceOut8.valrevexDisableText = Not bOutput

                    CctModeOut5.Visible = bOutput
                    CctModeOut5.valrevexDisableText = Not bOutput
                    CctModeOut6.Visible = bOutput
                    CctModeOut6.valrevexDisableText = Not bOutput
                    CctModeOut7.Visible = bOutput
                    CctModeOut7.valrevexDisableText = Not bOutput
                    CctModeOut8.Visible = bOutput
                    CctModeOut8.valrevexDisableText = Not bOutput

                    CctDelayOut5.Visible = bOutput
                    CctDelayOut5.valrevexDisableText = Not bOutput
                    CctDelayOut6.Visible = bOutput
                    CctDelayOut6.valrevexDisableText = Not bOutput
                    CctDelayOut7.Visible = bOutput
                    CctDelayOut7.valrevexDisableText = Not bOutput
                    CctDelayOut8.Visible = bOutput
                    CctDelayOut8.valrevexDisableText = Not bOutput

                    RcvStatus5.Visible = bOutput
                    RcvStatus5.valrevexDisableText = Not bOutput
                    RcvStatus6.Visible = bOutput
                    RcvStatus6.valrevexDisableText = Not bOutput
                    RcvStatus7.Visible = bOutput
                    RcvStatus7.valrevexDisableText = Not bOutput
                    RcvStatus8.Visible = bOutput
                    RcvStatus8.valrevexDisableText = Not bOutput

                    FarEndState2.Visible = Not bOutput
                ' Board 2: output controls 9 to 12 and FarEndState3.
                Case 2

                    CctFailMode9.Visible = bOutput
                    CctFailMode9.valrevexDisableText = Not bOutput
                    CctFailMode10.Visible = bOutput
                    CctFailMode10.valrevexDisableText = Not bOutput
                    CctFailMode11.Visible = bOutput
                    CctFailMode11.valrevexDisableText = Not bOutput
                    CctFailMode12.Visible = bOutput
                    CctFailMode12.valrevexDisableText = Not bOutput

                    CctForceOut9.Visible = bOutput
                    CctForceOut9.valrevexDisableText = Not bOutput
                    CctForceOut10.Visible = bOutput
                    CctForceOut10.valrevexDisableText = Not bOutput
                    CctForceOut11.Visible = bOutput
                    CctForceOut11.valrevexDisableText = Not bOutput
                    CctForceOut12.Visible = bOutput
                    CctForceOut12.valrevexDisableText = Not bOutput

                    CctModeOut9.Visible = bOutput
                    CctModeOut9.valrevexDisableText = Not bOutput
                    CctModeOut10.Visible = bOutput
                    CctModeOut10.valrevexDisableText = Not bOutput
                    CctModeOut11.Visible = bOutput
                    CctModeOut11.valrevexDisableText = Not bOutput
                    CctModeOut12.Visible = bOutput
                    CctModeOut12.valrevexDisableText = Not bOutput

                    CctDelayOut9.Visible = bOutput
                    CctDelayOut9.valrevexDisableText = Not bOutput
                    CctDelayOut10.Visible = bOutput
                    CctDelayOut10.valrevexDisableText = Not bOutput
                    CctDelayOut11.Visible = bOutput
                    CctDelayOut11.valrevexDisableText = Not bOutput
                    CctDelayOut12.Visible = bOutput
                    CctDelayOut12.valrevexDisableText = Not bOutput

                    RcvStatus9.Visible = bOutput
                    RcvStatus9.valrevexDisableText = Not bOutput
                    RcvStatus10.Visible = bOutput
                    RcvStatus10.valrevexDisableText = Not bOutput
                    RcvStatus11.Visible = bOutput
                    RcvStatus11.valrevexDisableText = Not bOutput
                    RcvStatus12.Visible = bOutput
                    RcvStatus12.valrevexDisableText = Not bOutput

                    FarEndState3.Visible = Not bOutput
                ' Board 3: output controls 13 to 16 and FarEndState4.
                Case 3

                    CctFailMode13.Visible = bOutput
                    CctFailMode13.valrevexDisableText = Not bOutput
                    CctFailMode14.Visible = bOutput
                    CctFailMode14.valrevexDisableText = Not bOutput
                    CctFailMode15.Visible = bOutput
                    CctFailMode15.valrevexDisableText = Not bOutput
                    CctFailMode16.Visible = bOutput
                    CctFailMode16.valrevexDisableText = Not bOutput

                    CctForceOut13.Visible = bOutput
                    CctForceOut13.valrevexDisableText = Not bOutput
                    CctForceOut14.Visible = bOutput
                    CctForceOut14.valrevexDisableText = Not bOutput
                    CctForceOut15.Visible = bOutput
                    CctForceOut15.valrevexDisableText = Not bOutput
                    CctForceOut16.Visible = bOutput
                    CctForceOut16.valrevexDisableText = Not bOutput

                    CctModeOut13.Visible = bOutput
                    CctModeOut13.valrevexDisableText = Not bOutput
                    CctModeOut14.Visible = bOutput
                    CctModeOut14.valrevexDisableText = Not bOutput
                    CctModeOut15.Visible = bOutput
                    CctModeOut15.valrevexDisableText = Not bOutput
                    CctModeOut16.Visible = bOutput
                    CctModeOut16.valrevexDisableText = Not bOutput

                    CctDelayOut13.Visible = bOutput
                    CctDelayOut13.valrevexDisableText = Not bOutput
                    CctDelayOut14.Visible = bOutput
                    CctDelayOut14.valrevexDisableText = Not bOutput
                    CctDelayOut15.Visible = bOutput
                    CctDelayOut15.valrevexDisableText = Not bOutput
                    CctDelayOut16.Visible = bOutput
                    CctDelayOut16.valrevexDisableText = Not bOutput

                    RcvStatus13.Visible = bOutput
                    RcvStatus13.valrevexDisableText = Not bOutput
                    RcvStatus14.Visible = bOutput
                    RcvStatus14.valrevexDisableText = Not bOutput
                    RcvStatus15.Visible = bOutput
                    RcvStatus15.valrevexDisableText = Not bOutput
                    RcvStatus16.Visible = bOutput
                    RcvStatus16.valrevexDisableText = Not bOutput

                    FarEndState4.Visible = Not bOutput
            End Select

        Catch
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' Attaches CctForce_TextChanged to all sixteen input force controls and
    ''' CctForceOut_TextChanged to all sixteen output force controls. AddHandler adds a new
    ''' subscription each time, so running this twice makes each handler fire twice per text change.
    ''' An exception stops the wiring at the failing control and is discarded, leaving the handlers
    ''' attached before it in place.
    ''' </summary>
    Private Sub AddCctForceHandlers()
        Try
            AddHandler CctForce1.TextChanged, AddressOf CctForce_TextChanged
            AddHandler CctForce2.TextChanged, AddressOf CctForce_TextChanged
            AddHandler CctForce3.TextChanged, AddressOf CctForce_TextChanged
            AddHandler CctForce4.TextChanged, AddressOf CctForce_TextChanged

            AddHandler CctForce5.TextChanged, AddressOf CctForce_TextChanged
            AddHandler CctForce6.TextChanged, AddressOf CctForce_TextChanged
            AddHandler CctForce7.TextChanged, AddressOf CctForce_TextChanged
            AddHandler CctForce8.TextChanged, AddressOf CctForce_TextChanged

            AddHandler CctForce9.TextChanged, AddressOf CctForce_TextChanged
            AddHandler CctForce10.TextChanged, AddressOf CctForce_TextChanged
            AddHandler CctForce11.TextChanged, AddressOf CctForce_TextChanged
            AddHandler CctForce12.TextChanged, AddressOf CctForce_TextChanged

            AddHandler CctForce13.TextChanged, AddressOf CctForce_TextChanged
            AddHandler CctForce14.TextChanged, AddressOf CctForce_TextChanged
            AddHandler CctForce15.TextChanged, AddressOf CctForce_TextChanged
            AddHandler CctForce16.TextChanged, AddressOf CctForce_TextChanged

            ' Output force controls share a separate handler from the input force controls above.
            AddHandler CctForceOut1.TextChanged, AddressOf CctForceOut_TextChanged
            AddHandler CctForceOut2.TextChanged, AddressOf CctForceOut_TextChanged
            AddHandler CctForceOut3.TextChanged, AddressOf CctForceOut_TextChanged
            AddHandler CctForceOut4.TextChanged, AddressOf CctForceOut_TextChanged

            AddHandler CctForceOut5.TextChanged, AddressOf CctForceOut_TextChanged
            AddHandler CctForceOut6.TextChanged, AddressOf CctForceOut_TextChanged
            AddHandler CctForceOut7.TextChanged, AddressOf CctForceOut_TextChanged
            AddHandler CctForceOut8.TextChanged, AddressOf CctForceOut_TextChanged

            AddHandler CctForceOut9.TextChanged, AddressOf CctForceOut_TextChanged
            AddHandler CctForceOut10.TextChanged, AddressOf CctForceOut_TextChanged
            AddHandler CctForceOut11.TextChanged, AddressOf CctForceOut_TextChanged
            AddHandler CctForceOut12.TextChanged, AddressOf CctForceOut_TextChanged

            AddHandler CctForceOut13.TextChanged, AddressOf CctForceOut_TextChanged
            AddHandler CctForceOut14.TextChanged, AddressOf CctForceOut_TextChanged
            AddHandler CctForceOut15.TextChanged, AddressOf CctForceOut_TextChanged
            AddHandler CctForceOut16.TextChanged, AddressOf CctForceOut_TextChanged

        Catch ex As Exception
        End Try
    End Sub

#Region "Configure unit validation"
    ''' <summary>
    ''' Runs before a configuration is applied and reports back through the two ByRef flags: Cancel
    ''' stops the configuration and UpdatePhysLocation requests a physical-location update. When the
    ''' condition below is false neither flag is written, so the caller's values stand.
    ''' </summary>
    Protected Overrides Sub ConfigureValidate(ByRef Cancel As Boolean, ByRef UpdatePhysLocation As Boolean)
        Dim msg As String

        Try
            ' And binds tighter than OrElse, so this reads (Not UnitIsLocal And Rack.IsEdited)
            ' OrElse Shelf.IsEdited OrElse Slot.IsEdited: a Rack edit prompts only for a non-local
            ' unit, while a Shelf or Slot edit prompts either way. And does not short-circuit, so
            ' Rack.IsEdited is read even for a local unit.
            If Not UnitIsLocal And Rack.IsEdited OrElse Shelf.IsEdited OrElse Slot.IsEdited Then
                msg = "You are attempting to change Rack, Shelf, and/or Slot configuration. "
                msg &= "This will cause the unit view to reload at the end of configuration and Undo function will not be available for all previous configurations for this unit in this session. "
                msg &= "You will not be able to Undo last changes. Proceed?"
                ' MsgBox is modal and waits for the user's answer; the style flags are merged with
                ' Or into one value.
                If MsgBox(msg, MsgBoxStyle.OkCancel Or MsgBoxStyle.Critical Or MsgBoxStyle.Question, _
                          "Configure Rack, Shelf, Slot") = MsgBoxResult.Ok Then
                    ' On OK, Cancel keeps whatever the caller passed in and the caller is asked to
                    ' update the physical location.
                    UpdatePhysLocation = True
                Else
                    ' On Cancel the configuration is stopped and UpdatePhysLocation is cleared
                    ' explicitly.
                    Cancel = True
                    UpdatePhysLocation = False
                End If
            End If
        Catch ex As Exception
            ' On any exception the configuration goes ahead (Cancel is False) but without a
            ' location update.
            Cancel = False
            UpdatePhysLocation = False
        End Try
    End Sub
#End Region

End Class
