' A unit screen that lays out datapoint alerts and nested controls per main tab, resets and
' enables its backup controls when a unit is assigned, reorders configure and undo rows, and
' refreshes a tab from cached alert values when that tab is opened. The constructor fills one
' datapoint collection per main tab page by calling AddDpControl with the tab's index. The alert
' handlers keep the latest values in fields such as m_Vc4Type and the optic alarm flags. They
' repaint only when the matching tab is selected, and MainTabControl_SelectedIndexChanged replays
' the cached values when a tab is opened later. m_ActiveConfigPasted decides where SortConfig puts
' the ActiveConfig row; the Unit setter, Sleep, ConfigureDone and Cancel set it to False.
Imports VALREVEX
Imports VALREVEX.Service.Extensions
Imports VALREVEX.Service.Data
Imports VALREVEX.Com.Data

Partial Public Class Stm16
    Inherits UnitBaseControl

    ''' <summary>
    ''' InitializeComponent must run first because every control used below is created there.
    ''' SetCollectionsNumber is called before any AddDpControl, with one collection per main tab
    ''' page; the second argument of AddDpControl names the target tab.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' The field initializers of m_Tug3TypeMain and m_Tug3TypeBackup have already run after
        ' MyBase.New, so both TSI controls get live CParentInfo objects that this class also
        ' keeps.
        TsiMain.ParentInfo = m_Tug3TypeMain
        TsiBackup.ParentInfo = m_Tug3TypeBackup

        Dim i As Integer
        ' m_Vc4Type is declared with upper bound 15, so this loop zeroes 16 entries, one for each
        ' Vc4_Type index registered below.
        For i = 0 To m_Vc4Type.GetUpperBound(0)
            m_Vc4Type(i) = 0
        Next
        m_OpticLevelAlarm = False
        m_OpticLevelFailAlarm = False


        'Add Datapoints controls
        SetCollectionsNumber(MainTabControl.TabPages.Count)

        ' These six alerts go to tab 0, the tab whose refresh repaints the optic level and
        ' frequency displays.
        AddDpControl(New valrevexAlert(1, "OpticLevelAlarm", 0, New ValueAlert(AddressOf OnOpticLevelAlarmAlert)), 0)
        AddDpControl(New valrevexAlert(1, "OpticLevelFailAlarm", 0, New ValueAlert(AddressOf OnOpticLevelFailAlert)), 0)
        AddDpControl(New valrevexAlert(1, "LineFreqStatus", 0, New ValueAlert(AddressOf OnLineFreqChanged)), 0)
        AddDpControl(New valrevexAlert(1, "CompFreqStatus", 0, New ValueAlert(AddressOf OnCompFreqChanged)), 0)
        AddDpControl(New valrevexAlert(10, "BackupConfig", 0, New ValueAlert(AddressOf OnActiveConfigChanged)), 0)
        AddDpControl(New valrevexAlert(10, "AllowConfigTwo", 0, New ValueAlert(AddressOf OnAllowConfigTwoAlert)), 0)

        ' BackupConfig and AllowConfigTwo are registered once for every tab from 0 to 8, so their
        ' handlers are attached in each tab's collection, not only in tab 0's.
        AddDpControl(New valrevexAlert(10, "BackupConfig", 0, New ValueAlert(AddressOf OnActiveConfigChanged)), 1)
        AddDpControl(New valrevexAlert(10, "AllowConfigTwo", 0, New ValueAlert(AddressOf OnAllowConfigTwoAlert)), 1)
        AddDpControl(New valrevexAlert(10, "BackupConfig", 0, New ValueAlert(AddressOf OnActiveConfigChanged)), 2)
        AddDpControl(New valrevexAlert(10, "AllowConfigTwo", 0, New ValueAlert(AddressOf OnAllowConfigTwoAlert)), 2)
        AddDpControl(New valrevexAlert(10, "BackupConfig", 0, New ValueAlert(AddressOf OnActiveConfigChanged)), 3)
        AddDpControl(New valrevexAlert(10, "AllowConfigTwo", 0, New ValueAlert(AddressOf OnAllowConfigTwoAlert)), 3)
        AddDpControl(New valrevexAlert(10, "BackupConfig", 0, New ValueAlert(AddressOf OnActiveConfigChanged)), 4)
        AddDpControl(New valrevexAlert(10, "AllowConfigTwo", 0, New ValueAlert(AddressOf OnAllowConfigTwoAlert)), 4)
        AddDpControl(New valrevexAlert(10, "BackupConfig", 0, New ValueAlert(AddressOf OnActiveConfigChanged)), 5)
        AddDpControl(New valrevexAlert(10, "AllowConfigTwo", 0, New ValueAlert(AddressOf OnAllowConfigTwoAlert)), 5)
        AddDpControl(New valrevexAlert(10, "BackupConfig", 0, New ValueAlert(AddressOf OnActiveConfigChanged)), 6)
        AddDpControl(New valrevexAlert(10, "AllowConfigTwo", 0, New ValueAlert(AddressOf OnAllowConfigTwoAlert)), 6)

        AddDpControl(New valrevexAlert(10, "BackupConfig", 0, New ValueAlert(AddressOf OnActiveConfigChanged)), 8)
        AddDpControl(New valrevexAlert(10, "AllowConfigTwo", 0, New ValueAlert(AddressOf OnAllowConfigTwoAlert)), 8)
        AddDpControl(New valrevexAlert(10, "BackupConfig", 0, New ValueAlert(AddressOf OnActiveConfigChanged)), 7)
        AddDpControl(New valrevexAlert(10, "AllowConfigTwo", 0, New ValueAlert(AddressOf OnAllowConfigTwoAlert)), 7)

        ' Vc4_Type indices 0 to 15 match the slots of m_Vc4Type. Tabs 2 and 5 use
        ' OnVc4TypeChangedAlert, which updates TsiMain and the Tug3 headers. Tab 8 uses the backup
        ' handler.
        Dim j As Integer
        For j = 0 To 15
            AddDpControl(New valrevexAlert(2, "Vc4_Type", j, New ValueAlert(AddressOf OnVc4TypeChangedAlert)), 2)
            AddDpControl(New valrevexAlert(4, "Vc4_Type", j, New ValueAlert(AddressOf OnVc4TypeChangedAlert)), 5)
            AddDpControl(New valrevexAlert(8, "Vc4_Type", j, New ValueAlert(AddressOf OnVc4TypeBackupAlert)), 8)

        Next

        Dim k As Integer

        ' Tug3TypeIsTu3 is registered for indices 0 to 11 on the main TSI tab (2) and on the
        ' backup tab (8).
        For k = 0 To 11
            AddDpControl(New valrevexAlert(2, "Tug3TypeIsTu3", k, New ValueAlert(AddressOf OnTug3TypeMainAlert)), 2)
            AddDpControl(New valrevexAlert(8, "Tug3TypeIsTu3", k, New ValueAlert(AddressOf OnTug3TypeBackupAlert)), 8)
        Next

        ' i2 counts pages as they are enumerated, so it equals the tab index. The Select chooses
        ' how deep the nested controls of that tab are searched.
        Dim i2 As Integer = 0
        Dim oTab As TabPage
        For Each oTab In MainTabControl.TabPages
            Select Case i2
                ' Tab 1 walks the pages of VC4TabControl rather than oTab itself and adds three
                ' levels of controls below each page.
                Case 1
                    ' Stm1 tabs
                    ' Datapoints collection for certain tabpage (Stm1 or VC4)
                    For Each VC4Tab As TabPage In VC4TabControl.TabPages
                        For Each o As Control In VC4Tab.Controls
                            AddDpControl(o, i2)

                            For Each o2 As Control In o.Controls
                                AddDpControl(o2, i2)
                                For Each o3 As Control In o2.Controls
                                    AddDpControl(o3, i2)
                                Next
                            Next
                        Next
                    Next


                ' Tab 2 adds the status controls and NMSMain by name, then two levels of TsiMain's
                ' children. Last it adds a commit object kept in m_Commit.
                Case 2
                    ' Defaults
                    AddDpControl(CbwStatusA, i2)
                    AddDpControl(CbwStatusB, i2)
                    AddDpControl(CbwStatusC, i2)
                    AddDpControl(CbwStatusD, i2)
                    AddDpControl(CbwStatusE, i2)
                    AddDpControl(NMSMain, i2)

                    For Each c As Control In TsiMain.Controls
                        AddDpControl(c, i2)
                        For Each c2 As Control In c.Controls
                            AddDpControl(c2, i2)
                        Next
                    Next

                    m_Commit = New valrevexCommit(2, 0)
                    AddDpControl(m_Commit, i2)
                ' Backup page 1 holds TsiBackup and page 0 the VC4 backup pages. Every other
                ' backup page adds only the grandchildren of the page.
                Case 8
                    ' Backup Tabs
                    For a1 As Integer = 0 To BackupTabs.TabPages.Count - 1
                        Dim BTab As TabPage
                        BTab = BackupTabs.TabPages.Item(a1)
                        Select Case a1
                            Case 1
                                For Each o4 As Control In TsiBackup.Controls
                                    AddDpControl(o4, i2)
                                    For Each o5 As Control In o4.Controls
                                        AddDpControl(o5, i2)
                                    Next
                                Next
                            ' The direct children of each VC4 backup page are not added; only the
                            ' two levels below them are.
                            Case 0
                                For Each VC4Tab As TabPage In VC4BackupTabControl.TabPages
                                    For Each o As Control In VC4Tab.Controls
                                        For Each o2 As Control In o.Controls
                                            AddDpControl(o2, i2)

                                            For Each o3 As Control In o2.Controls
                                                AddDpControl(o3, i2)
                                            Next
                                        Next
                                    Next
                                Next
                            Case Else
                                For Each o6 As Control In BTab.Controls

                                    For Each c9 As Control In o6.Controls
                                        AddDpControl(c9, i2)
                                    Next
                                Next
                        End Select

                    Next

                ' The CRC alerts cover indices 0 to 2. The four version alerts use index 0. After
                ' them, two levels of controls below each child of the tab are added.
                Case 7
                    For a1 As Integer = 0 To 2
                        AddDpControl(New valrevexAlert(12, "Package1CRCfailed", a1, New ValueAlert(AddressOf OnPackage1CRCFailedAlert)), i2)
                        AddDpControl(New valrevexAlert(12, "Package2CRCfailed", a1, New ValueAlert(AddressOf OnPackage2CRCFailedAlert)), i2)
                    Next

                    AddDpControl(New valrevexAlert(11, "Package1_Version", 0, New ValueAlert(AddressOf OnPackage1VersionAlert)), i2)
                    AddDpControl(New valrevexAlert(11, "Package2_Version", 0, New ValueAlert(AddressOf OnPackage2VersionAlert)), i2)
                    AddDpControl(New valrevexAlert(11, "Package1_Subversion", 0, New ValueAlert(AddressOf OnPackage1SubVersionAlert)), i2)
                    AddDpControl(New valrevexAlert(11, "Package2_Subversion", 0, New ValueAlert(AddressOf OnPackage2SubVersionAlert)), i2)
                    For Each VC4Tab As Control In oTab.Controls
                        For Each o As Control In VC4Tab.Controls
                            AddDpControl(o, i2)
                            For Each o2 As Control In o.Controls
                                AddDpControl(o2, i2)
                            Next
                        Next
                    Next
                ' Every tab not named above adds only the grandchildren of the page, so a control
                ' placed directly on the page is not registered.
                Case Else

                    For Each o As Control In oTab.Controls
                        For Each o2 As Control In o.Controls
                            AddDpControl(o2, i2)
                        Next
                    Next
            End Select
            i2 += 1
        Next


        ' Handlers are attached only after every collection is filled. Dispose detaches the
        ' MainTabControl handler and the two TsiMain handlers.
        AddHandler MainTabControl.SelectedIndexChanged, AddressOf MainTabControl_SelectedIndexChanged

        AddHandler TsiMain.PassError, AddressOf TransferError
        AddHandler TsiBackup.PassError, AddressOf TransferError
        AddHandler TsiMain.CommittedChange, AddressOf OnTSIEdited
        AddHandler TsiBackup.CommittedChange, AddressOf OnTSIEdited

        'Add any initialization after the InitializeComponent() call.

    End Sub

#Region " Properties "
    ''' <summary>
    ''' The same instances are handed to TsiMain and TsiBackup through ParentInfo in the
    ''' constructor.
    ''' </summary>
    Private m_Tug3TypeMain As New CParentInfo
    Private m_Tug3TypeBackup As New CParentInfo
    ''' <summary>
    ''' Starts True and is set False in the Unit setter when backup is not allowed.
    ''' </summary>
    Private m_AllowConfigTwo As Boolean = True
    Private m_BackupAllowed As Boolean = False
    ''' <summary>
    ''' When True, SortConfig moves the ActiveConfig row to the first position; otherwise it moves
    ''' that row to the last row before the Commit rows.
    ''' </summary>
    Private m_ActiveConfigPasted As Boolean = False
    ''' <summary>
    ''' Created in the constructor as the commit object of tab 2.
    ''' </summary>
    Private m_Commit As valrevexCommit

    <CLSCompliant(False)> _
    Protected Overrides Property Unit() As IUnit
        Get
            Return MyBase.Unit
        End Get
        Set(ByVal Value As IUnit)
            ' The tab control stays hidden while the unit loads. Cached alarms, VC4 types, the
            ' pasted flag and both TSI controls are reset so that no value from the previous unit
            ' is shown.
            Try

                lblUnitName.Text = "Unit loading..."


                MainTabControl.Visible = False

                m_OpticLevelAlarm = False
                m_OpticLevelFailAlarm = False
                m_ActiveConfigPasted = False
                If m_Vc4Type IsNot Nothing Then Array.Clear(m_Vc4Type, 0, m_Vc4Type.Length)
                TsiMain.ResetInfo()
                TsiBackup.ResetInfo()

                ' When Value is Nothing, m_BackupAllowed keeps its previous value, so the branch
                ' below follows the last unit that was loaded.
                If Value IsNot Nothing Then m_BackupAllowed = H7System.BackupAllowed
                ' Without backup, ActiveConfigR is shown in place of ActiveConfig and blanked, and
                ' the backup tabs are disabled and the backup tab removed.
                If Not m_BackupAllowed Then
                    ActiveConfigR.Visible = True
                    ActiveConfig.Visible = False
                    m_AllowConfigTwo = False
                    ActiveConfigR.Text = ""
                    BackupTabs.Enabled = False
                    RemoveBackupTab()
                Else
                    BackupTabs.Enabled = True
                    ActiveConfig.Enabled = True
                    ActiveConfigR.Enabled = True
                    lblActiveConfig.Enabled = True
                    AllowConfigTwo.Enabled = True
                End If

                ' Call the parent
                MyBase.Unit = Value

                ' Exit Try still runs the Finally block, so clearing the unit leaves the tab
                ' control hidden.
                If Value Is Nothing Then Exit Try

                ' This second disabling pass runs after MyBase.Unit has been assigned and before
                ' the form is reset.
                If Not m_BackupAllowed Then
                    ActiveConfig.Enabled = False
                    ActiveConfigR.Enabled = False
                    ActiveConfigR.Text = ""
                    lblActiveConfig.Enabled = False
                    AllowConfigTwo.Enabled = False
                End If

                ' Reset the form
                MainTabControl_SelectedIndexChanged(Nothing, Nothing)

            Catch ex As Exception
                ' Errors are reported, not rethrown, and the Finally block still sets visibility.
                TransferError(ex, "Unit set")
            Finally
                ' The tab control becomes visible only when a unit is set, even after an
                ' exception.
                MainTabControl.Visible = Not Value Is Nothing
            End Try
        End Set
    End Property


    ''' <summary>
    ''' The base class handles the arrays first, then SortConfig reorders their rows in place. Any
    ''' failure is sent to TransferError instead of being thrown to the caller.
    ''' </summary>
    Protected Overrides Sub Configure(ByVal BothSides As Boolean, ByRef IndicesArray As System.Array, ByRef ValuesArray As System.Array)
        Try
            MyBase.Configure(BothSides, IndicesArray, ValuesArray)
            SortConfig(IndicesArray, ValuesArray)
        Catch ex As Exception
            TransferError(ex, Name & ".Configure")
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as Configure: the base undo runs first, then SortUndo reorders rows in the same
    ''' arrays.
    ''' </summary>
    Protected Overrides Sub Undo(ByRef IndicesArray As System.Array, ByRef ValuesArray As System.Array)
        Try
            MyBase.Undo(IndicesArray, ValuesArray)
            SortUndo(IndicesArray, ValuesArray)

        Catch ex As Exception
            TransferError(ex, Name & ".Undo")
        End Try
    End Sub

    ''' <summary>
    ''' Only when AllowConfigTwo is checked does this move the first row whose column 2 equals the
    ''' ActiveConfig index to the lower bound. i is decremented, but a For bound is fixed on entry,
    ''' so every row is scanned until a match.
    ''' </summary>
    Private Sub SortUndo(ByVal IndicesArray As System.Array, ByVal ValuesArray As System.Array)
        Try
            If IndicesArray Is Nothing OrElse ValuesArray Is Nothing Then Exit Sub

            ' Find ActiveConfig Datapoint Index
            Dim ActiveConfigDPIndex As Integer = Unit.DatapointIndexByName(0, "ActiveConfig")
            Dim i As Integer
            Dim j As Integer
            If AllowConfigTwo.Checked Then
                i = IndicesArray.GetUpperBound(0)
                For j = IndicesArray.GetLowerBound(0) To i
                    If CInt(IndicesArray.GetValue(j, 2)) = ActiveConfigDPIndex Then
                        ' Put the activeConfig DP first in line
                        SwapValues(j, IndicesArray.GetLowerBound(0), IndicesArray, ValuesArray)
                        Exit For
                    End If
                    i -= 1
                Next
            End If

        Catch ex As Exception
            TransferError(ex, Name & ".SortConfig")
        End Try

    End Sub
    Private Sub SortConfig(ByVal IndicesArray As System.Array, ByVal ValuesArray As System.Array)
        Try
            If IndicesArray Is Nothing OrElse ValuesArray Is Nothing Then Exit Sub
            ' Rows matching either Commit index, looked up with first arguments 1 and 8, are
            ' gathered at the end.
            Dim CommitDPIndexTab As Integer = Unit.DatapointIndexByName(1, "Commit")
            Dim CommitDPIndexVC4 As Integer = Unit.DatapointIndexByName(8, "Commit")
            Dim i As Integer
            Dim j As Integer
            ' Worked example with rows C,A,C,B at 0 to 3, where C is a Commit row. At j=0, C swaps
            ' with row 3, giving B,A,C,C and i=2. B and A advance j to 2. C at row 2 swaps with
            ' itself and i becomes 1, so the loop ends with LastConfigRow=1.
            i = IndicesArray.GetUpperBound(0)

            ' First put the Commit Datapoints last
            j = IndicesArray.GetLowerBound(0)
            Do While j <= i
                ' The row swapped in from i is tested again before j moves on, and i drops after
                ' each swap, so all Commit entries end behind every other row, the upper bound
                ' included.
                If CInt(IndicesArray.GetValue(j, 2)) = CommitDPIndexTab Or CInt(IndicesArray.GetValue(j, 2)) = CommitDPIndexVC4 Then
                    SwapValues(j, i, IndicesArray, ValuesArray)
                    i -= 1
                Else
                    j += 1
                End If
            Loop
            ' LastConfigRow is the last non-Commit row. If every row is a Commit row, it ends one
            ' below the lower bound.
            Dim LastConfigRow As Integer = i

            ' Find ActiveConfig Datapoint Index
            Dim ActiveConfigDPIndex As Integer = Unit.DatapointIndexByName(0, "ActiveConfig")
            ' Worked example with rows B,AC,X,C, upper bound 3 and LastConfigRow 2. The match is
            ' found at j=1. If not pasted, it swaps with row 2, giving B,X,AC,C. If pasted, it
            ' swaps with row 0, giving AC,B,X,C.
            If AllowConfigTwo.Checked Then
                i = IndicesArray.GetUpperBound(0)
                ' Here i drops by one for each row that doesn't match, so when ActiveConfig is
                ' found, i equals the upper bound minus the rows already passed. The non-pasted
                ' target is the last row before the Commit entries. The loop stops at
                ' the first match, and a row at the upper bound is never examined.
                For j = IndicesArray.GetLowerBound(0) To i - 1
                    If CInt(IndicesArray.GetValue(j, 2)) = ActiveConfigDPIndex Then
                        If m_ActiveConfigPasted = True Then
                            ' Put the activeConfig DP first in line
                            SwapValues(j, IndicesArray.GetLowerBound(0), IndicesArray, ValuesArray)
                        Else
                            ' Put the activeConfig DP as last in line
                            SwapValues(j, LastConfigRow, IndicesArray, ValuesArray)
                        End If
                        Exit For
                    End If
                    i -= 1
                Next
            End If

        Catch ex As Exception
            TransferError(ex, Name & ".SortConfig")
        End Try

    End Sub
    ''' <summary>
    ''' Swaps rows i and j in all four index columns and in the value array, so each row keeps its
    ''' value. When i equals j, nothing changes.
    ''' </summary>
    Private Sub SwapValues(ByVal i As Integer, ByVal j As Integer, ByRef IndicesArray As System.Array, ByRef ValuesArray As System.Array)
        Dim o As Object = IndicesArray.GetValue(j, 0)
        IndicesArray.SetValue(IndicesArray.GetValue(i, 0), j, 0)
        IndicesArray.SetValue(o, i, 0)

        o = IndicesArray.GetValue(j, 1)
        IndicesArray.SetValue(IndicesArray.GetValue(i, 1), j, 1)
        IndicesArray.SetValue(o, i, 1)

        o = IndicesArray.GetValue(j, 2)
        IndicesArray.SetValue(IndicesArray.GetValue(i, 2), j, 2)
        IndicesArray.SetValue(o, i, 2)

        o = IndicesArray.GetValue(j, 3)
        IndicesArray.SetValue(IndicesArray.GetValue(i, 3), j, 3)
        IndicesArray.SetValue(o, i, 3)

        o = ValuesArray.GetValue(j)
        ValuesArray.SetValue(ValuesArray.GetValue(i), j)
        ValuesArray.SetValue(o, i)
    End Sub
    ''' <summary>
    ''' Sleep clears the pasted flag only after the base call succeeds. Exceptions here are
    ''' discarded without TransferError.
    ''' </summary>
    Protected Overrides Sub Sleep()
        Try
            MyBase.Sleep()
            m_ActiveConfigPasted = False
        Catch e As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Clears the pasted flag before the base call, so the flag is reset even if the base call
    ''' throws. Errors are discarded.
    ''' </summary>
    <CLSCompliant(False)> Protected Overrides Sub ConfigureDone(ByVal Result As ConfigureResult)
        Try
            m_ActiveConfigPasted = False
            MyBase.ConfigureDone(Result)
        Catch e As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Like ConfigureDone, this clears the flag first and discards any exception.
    ''' </summary>
    Protected Overrides Sub Cancel()
        Try
            m_ActiveConfigPasted = False
            MyBase.Cancel()
        Catch e As Exception
        End Try
    End Sub
#End Region

#Region " Events "
    ''' <summary>
    ''' Event handler for main tabs
    ''' </summary>
    Private Sub MainTabControl_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' OpenTab is declared outside the Try so that the Catch can make the page visible again.
        Dim OpenTab As TabPage = Nothing
        Try
            If Unit Is Nothing Then Return
            ' If SelectedIndex is -1, the Item lookup throws, and the Catch restores the cursor
            ' and reports the error.
            Dim NewIndex As Integer = MainTabControl.SelectedIndex

            Me.Cursor = Cursors.WaitCursor
            OpenTab = MainTabControl.TabPages.Item(NewIndex)
            ' Invoke the form and set properties
            OpenTab.Visible = False
            ' Makes the datapoint collection built for this tab index in the constructor the
            ' selected one.
            SelectedCollectionIndex = NewIndex


            ' Set the object's properties that should
            ' be updated when opened
            Select Case NewIndex
                ' Alert handlers repaint tab 0 only while it is selected, so opening it replays
                ' the cached frequency and optic values.
                Case 0
                    ' Defaults
                    ' Update Tab Controls
                    ' Adjust according to Global Configuration
                    AllowConfigTwo_CheckedChanged(Nothing, Nothing)

                    UpdateTraceRcv()
                    UpdateSsmRcvLabels()
                    ' Stores values and set Forecolor
                    UpdateLineFreqBackColor(m_LineFreqStatus, LineOffset)
                    UpdateLineFreqBackColor(m_CompFreqStatus, CompOffset)
                    UpdateOpticLevelReceivedBackColor()

                ' Pushes all 16 cached VC4 types to TsiMain, because changes made while another
                ' tab was open only updated m_Vc4Type.
                Case 2
                    ' Tsi
                    For i As Integer = 0 To 15
                        TsiMain.SetVc4TypeIsTug3(i, m_Vc4Type(i))
                    Next

                ' Refreshes all 16 Tug3 headers from the current cache.
                Case 5
                    ' Stm1 tabs


                    ' Updates Tug3 TabControl headers
                    For i As Integer = 0 To 15
                        UpdateTug3StatusView(i)
                    Next
            End Select

            OpenTab.Visible = True
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            ' Restores visibility and the cursor so that a failed refresh does not leave the tab
            ' hidden.
            If OpenTab IsNot Nothing Then OpenTab.Visible = True
            Me.Cursor = Cursors.Default
            TransferError(ex, "MainTab Changed")
        End Try

    End Sub

    ' Handles changing VC4TypeTug3
    Private m_Vc4Type(15) As Integer

    ''' <summary>
    ''' Updates the cache only when the value differs, and updates the screen only if tab 5 or tab 2
    ''' is open. Otherwise the next tab change applies the value. Index is used directly as an
    ''' m_Vc4Type slot, 0 to 15.
    ''' </summary>
    Public Sub OnVc4TypeChangedAlert(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            ' Convert.ToInt16 throws for values outside the Int16 range, and the Catch reports
            ' that error.
            Dim ValueInteger As Integer = Convert.ToInt16(Value)
            If m_Vc4Type(Index) <> ValueInteger Then
                m_Vc4Type(Index) = ValueInteger

                Select Case MainTabControl.SelectedIndex
                    Case 5
                        UpdateTug3StatusView(Index)
                        ' A change at index 0, 4, 8 or 12 also refreshes the next three headers;
                        ' for example, index 4 refreshes headers 4, 5, 6 and 7.
                        Select Case Index
                            Case 0
                                UpdateTug3StatusView(1)
                                UpdateTug3StatusView(2)
                                UpdateTug3StatusView(3)
                            Case 4
                                UpdateTug3StatusView(5)
                                UpdateTug3StatusView(6)
                                UpdateTug3StatusView(7)
                            Case 8
                                UpdateTug3StatusView(9)
                                UpdateTug3StatusView(10)
                                UpdateTug3StatusView(11)
                            Case 12
                                UpdateTug3StatusView(13)
                                UpdateTug3StatusView(14)
                                UpdateTug3StatusView(15)
                        End Select

                    Case 2
                        ' Tsi
                        TsiMain.SetVc4TypeIsTug3(Index, ValueInteger)
                End Select

            End If
        Catch ex As Exception
            TransferError(ex, Name & ".OnVc4TypeChangedAlert")
        End Try
    End Sub

    ''' <summary>
    ''' These hold the latest alert values so that tab 0 can be repainted from them when it is
    ''' opened.
    ''' </summary>
    Private m_OpticLevelAlarm As Boolean = False
    Private m_OpticLevelFailAlarm As Boolean = False
    Private m_LineFreqStatus As String = ""
    Private m_CompFreqStatus As String = ""

    ''' <summary>
    ''' CBool throws for values it cannot convert, and the error goes to TransferError. A repaint
    ''' happens only on a real change while tab 0 is shown.
    ''' </summary>
    Public Sub OnOpticLevelAlarmAlert(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            Dim NewValue As Boolean = CBool(Value)
            If m_OpticLevelAlarm <> NewValue Then
                m_OpticLevelAlarm = NewValue
                If MainTabControl.SelectedIndex = 0 Then UpdateOpticLevelReceivedBackColor()
            End If
        Catch ex As Exception
            TransferError(ex, Name & ".OnOpticLevelAlarmAlert")
        End Try
    End Sub

    ''' <summary>
    ''' Same rule as the optic level alarm handler, for the fail alarm flag.
    ''' </summary>
    Public Sub OnOpticLevelFailAlert(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            Dim NewValue As Boolean = CBool(Value)
            If m_OpticLevelFailAlarm <> NewValue Then
                m_OpticLevelFailAlarm = NewValue
                If MainTabControl.SelectedIndex = 0 Then UpdateOpticLevelReceivedBackColor()
            End If
        Catch ex As Exception
            TransferError(ex, Name & ".OnOpticLevelFailAlert")
        End Try

    End Sub
    ''' <summary>
    ''' Package version fields start at zero; the version alerts for these packages are registered
    ''' on tab 7.
    ''' </summary>
    Private m_Package1Version As Integer = 0
    Private m_Package2Version As Integer = 0
    Private m_Package1SubVersion As Integer = 0
    Private m_Package2SubVersion As Integer = 0

#End Region

End Class
