' Shows and edits, for four TDM pipes, which of 24 SPE slots each pipe carries and which of 63
' PVIDs it includes, as a Windows Forms user control hosted through the datapoint custom-control
' interface. Init resolves the group's datapoints by name and stores their indices.
' RefreshFromArray copies unit values into paired Val and Now tables and calls Redraw, which
' rebuilds every label from Now. Edits made through the STS and PVID context menus or through
' SetValue change only Now, so any cell whose Now differs from Val is pending and the control
' reports itself edited. Configure turns the pending cells into index and text-value arrays and
' pushes a matching undo entry, and the host then calls ConfigureDone; Undo pops that entry and
' Cancel copies Val back over Now. Refreshes are ignored while the control is edited or disabled,
' so grpindex must be set before Init, and Init must succeed before any data appears.
Imports System.ComponentModel
Imports VALREVEX.Service.Data

<CLSCompliant(False)> _
Partial Public Class valrevexGbeTdmIn
    Inherits System.Windows.Forms.UserControl
    Implements DatapointCustomControl

    ''' <summary>
    ''' Names Init passes to DatapointIndexByName. Each of the four STS datapoints is read as a
    ''' 24-entry array, one entry per SPE slot of one pipe, where the text "Assigned" means the slot
    ''' is carried.
    ''' </summary>
    Const nameTdm1Assign = "Tdm1AssignSts"
    Const nameTdm2Assign = "Tdm2AssignSts"
    Const nameTdm3Assign = "Tdm3AssignSts"
    Const nameTdm4Assign = "Tdm4AssignSts"
    ''' <summary>
    ''' The NumSlots datapoint is read at array indices 0 to 3, one value per pipe, and its entries
    ''' are kept as value tags rather than text.
    ''' </summary>
    Const nameNumSlots = "NumSlots"

    ''' <summary>
    ''' Each PVID datapoint is read as a 63-entry array for one pipe, where the text "Include" means
    ''' that PVID is carried by the pipe.
    ''' </summary>
    Const nameAssign1 = "Tdm1AssignPvlan"
    Const nameAssign2 = "Tdm2AssignPvlan"
    Const nameAssign3 = "Tdm3AssignPvlan"
    Const nameAssign4 = "Tdm4AssignPvlan"


    ''' <summary>
    ''' Only element 0 of the PortMode datapoint is read, and its value tag becomes PortModeVal.
    ''' </summary>
    Const namePortMode = "PortMode"

    ''' <summary>
    ''' One-based subscription group index. Init reads Groups()(grpindex - 1).
    ''' </summary>
    Public grpindex As Short = 0
    'Edit Tables 
    Dim dpTdm1Assign As IDatapoint = Nothing
    ''' <summary>
    ''' Datapoint objects fetched in Init. Redraw copies the Description of the four STS datapoints
    ''' into the STS labels' Tag, and skips any that are still Nothing.
    ''' </summary>
    Dim dpTdm2Assign As IDatapoint = Nothing
    Dim dpTdm3Assign As IDatapoint = Nothing
    Dim dpTdm4Assign As IDatapoint = Nothing
    ''' <summary>
    ''' Used to convert NumSlots text to value tags in RefreshFromArray and SetValue, so Init must
    ''' have set it before either of them runs with data.
    ''' </summary>
    Dim dpNumSlots As IDatapoint = Nothing

    ''' <summary>
    ''' SetSlot reads the Description of these two datapoints for every PVID label, so both must be
    ''' set before Redraw places any PVID.
    ''' </summary>
    Dim dpAssign1 As IDatapoint = Nothing
    Dim dpAssign2 As IDatapoint = Nothing


    ''' <summary>
    ''' Converts the PortMode text into the value tag stored in PortModeVal.
    ''' </summary>
    Dim dpPortMode As IDatapoint = Nothing

    ''' <summary>
    ''' Zero-based datapoint indices found by Init. They select entries in the GroupData array, act
    ''' as Select Case keys in SetValue, fill column 0 of the config, undo and index arrays, and are
    ''' reported plus one by DatapointAndArrayIndices.
    ''' </summary>
    Dim Tdm1AssignIndex As Int16
    Dim Tdm2AssignIndex As Int16
    Dim Tdm3AssignIndex As Int16
    Dim Tdm4AssignIndex As Int16
    Dim NumSlotsIndex As Int16

    ''' <summary>
    ''' Indices of the four PVID datapoints, used in the same ways as the STS indices above.
    ''' </summary>
    Dim TdmAssign1Index As Int16
    Dim TdmAssign2Index As Int16
    Dim TdmAssign3Index As Int16
    Dim TdmAssign4Index As Int16

    ''' <summary>
    ''' Read only by RefreshFromArray, to find the PortMode entry in GroupData.
    ''' </summary>
    Dim PortModeIndex As Int16

    'Local Change Table
    Private TdmAssignStsNow(4, 24) As Boolean
    ''' <summary>
    ''' Val holds what was last read from the unit and Now holds the state being edited. A cell
    ''' whose two values differ is pending: it is drawn Wheat and sent by Configure. Only rows 0 to
    ''' 3 and columns 0 to 23 (PVIDs 0 to 62) are used.
    ''' </summary>
    Private TdmAssignStsVal(4, 24) As Boolean

    ''' <summary>
    ''' Per-pipe NumSlots value tags at indices 0 to 3. The bound of 4 gives a fifth element that no
    ''' code here touches. Val holds what was read and Now the edited value. SlotsLeft sums Val,
    ''' while GetValueArray reports the pipes whose Now differs from Val.
    ''' </summary>
    Private NumSlotsNow(4) As Integer
    Private NumSlotsVal(4) As Integer

    ''' <summary>
    ''' PVID state, with the same Val and Now rule as the STS tables: rows 0 to 3 are pipes and
    ''' columns 0 to 62 are PVID indices, shown to the user one-based as 1 to 63.
    ''' </summary>
    Private TdmAssignPvidNow(4, 63) As Boolean
    Private TdmAssignPvidVal(4, 63) As Boolean

    ''' <summary>
    ''' Value tag of the port mode. It bounds which STS slot indices are editable and described, and
    ''' it is the budget SlotsLeft checks. It stays 0 until the first refresh, so no STS cell has a
    ''' menu before then.
    ''' </summary>
    Private PortModeVal As Integer

    'Collection to save the indices for which values were changed when the changes
    ' were configured.
    Private UndoIndicesCollection As New Microsoft.VisualBasic.Collection
    'Collection to save changed value when the changes were configured.
    Private UndoValuesCollection As New Microsoft.VisualBasic.Collection

    ''' <summary>
    ''' Set when an edit leaves something pending. Init, Cancel, Undo and a successful ConfigureDone
    ''' clear it. While it is set, RefreshFromArray ignores new data, so unit values cannot
    ''' overwrite pending edits.
    ''' </summary>
    Private m_IsEdited As Boolean

    Private m_NumChecked(4) As Integer
    ''' <summary>
    ''' Number of PVIDs that Redraw placed in each pipe's panel on its last pass. Positions from
    ''' this count up are blanked with ClrSlot.
    ''' </summary>
    Dim m_Total1 As Integer
    Dim m_Total2 As Integer
    Dim m_Total3 As Integer
    Dim m_Total4 As Integer
    ''' <summary>
    ''' Checked only by ClearPvid_Click.
    ''' </summary>
    Private m_PowerMode As Boolean = True

    ''' <summary>
    ''' For each pipe and label position, holds the PVID index shown there, or -1 for none.
    ''' </summary>
    Private PvidMap(4, 63) As Integer

    ''' <summary>
    ''' PVID labels get no context menu until a Shift + right-click on lblSlot24 turns this on.
    ''' </summary>
    Private m_PvidsConfigurable As Boolean = False

    Private nslots As Integer = 99
    ''' <summary>
    ''' Holds the TdmMode text that AnyLeft maps to a cap on assigned STS cells.
    ''' </summary>
    Private m_TdmMode As String

    'ValueChange Event 
    Private Event OnValueChange As ValueChangeHandler Implements DatapointCustomControl.OnValueChanged
    ' HelpDescriptionChange Event 
    Public Event OnHelpDescriptionChange As HelpChangeHandler Implements valrevexCustomControl.OnHelpDescriptionChange
    ' ErrorEvent
    Private Event PassError As PassErrorHandler Implements valrevexCustomControl.OnError

    ''' <summary>
    ''' Builds all cell labels at run time: 96 STS labels placed directly on the control and 252
    ''' PVID labels split over four scrolling panels. It then fills the Assign D-PVLAN submenu with
    ''' the remaining PVID items.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Create Controls for the TdmAssign labels
        For j As Integer = 0 To 3 Step 1
            For i As Integer = 0 To 24 - 1 Step 1
                Dim myLbl As New Label
                ' Adding the label to Me.Controls puts it in the collection that Redraw, ColorSts
                ' and AnyLeft walk to find STS cells by TabIndex.
                Me.Controls.Add(myLbl)
                ' Names run from AssignedSts1_1 to AssignedSts4_24, pipe first and then slot, both
                ' one-based. Code elsewhere finds cells by TabIndex, not by name.
                myLbl.Name = "AssignedSts" & CInt(j + 1) & "_" & CInt(i + 1)
                myLbl.Height = 12
                myLbl.Width = 45
                ' Rows are 12 pixels high from Top 42, so row 24 lands at 318, level with
                ' lblSlot24.
                myLbl.Top = 42 + (i * myLbl.Height)
                ' Columns are 132 pixels apart (60 + 65 + 7), so STS cells sit at Left 65, 197,
                ' 329 and 461, beside their STS headers.
                myLbl.Left = 65 + (j * (lblSts1.Width + lblPvid1.Width + 7))
                ' TabIndex is the key the rest of the class uses to find an STS cell: 0 to 95,
                ' pipe * 24 + slot. Redraw, ColorSts, AnyLeft, StsEnter and every STS menu handler
                ' decode it this way, so changing the numbering breaks them all.
                myLbl.TabIndex = j * 24 + i
                myLbl.Font = New Font("Tahoma", 8.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                myLbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
                myLbl.BorderStyle = BorderStyle.Fixed3D
                ' No context menu is set here. Redraw gives each STS cell either cmSts or no menu,
                ' depending on PortModeVal.
                AddHandler myLbl.MouseEnter, AddressOf StsEnter
                AddHandler myLbl.MouseLeave, AddressOf CellLeave
            Next i
        Next j

        'Create Controls for the pvid text areas and add to panel
        For j As Integer = 0 To 3 Step 1
            For i As Integer = 0 To 62 Step 1
                Dim myLbl As New Label
                ' With AutoSize off, every PVID label keeps the fixed 47 by 16 size, so the rows
                ' stack without gaps.
                myLbl.AutoSize = False
                myLbl.Height = 20 - 4
                myLbl.Width = 47
                ' 63 rows of 16 pixels need 1008 pixels, far more than the 288-pixel panel, which
                ' is why the panels scroll.
                myLbl.Top = i * myLbl.Height
                ' Left is relative to the owning panel, so all 63 labels of a pipe form one
                ' column.
                myLbl.Left = 0
                ' PVID cells use TabIndex 100 + 63 * pipe + position, giving 100-162, 163-225,
                ' 226-288 and 289-351. ClrSlot and SetSlot subtract 100, 163, 226 and 289 to get
                ' the position back. The gap from 96 to 99 keeps this range apart from the STS
                ' cells.
                myLbl.TabIndex = 100 + 63 * j + i
                myLbl.Font = New Font("Tahoma", 8.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                myLbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
                myLbl.BorderStyle = BorderStyle.Fixed3D
                ' PVID labels start with no context menu. Enable_PvidMenus attaches cmPvid when
                ' PVID editing is toggled on.
                AddHandler myLbl.MouseEnter, AddressOf PvidEnter
                AddHandler myLbl.MouseLeave, AddressOf CellLeave
                ' Pipe index j selects the panel: pipes 0 to 3 go to pnlTdm1 to pnlTdm4. Label
                ' names are one-based, from Tdm1_1 to Tdm4_63.
                Select Case j
                    Case 0
                        pnlTdm1.Controls.Add(myLbl)
                        myLbl.Name = "Tdm1_" & CStr(i + 1)
                    Case 1
                        pnlTdm2.Controls.Add(myLbl)
                        myLbl.Name = "Tdm2_" & CStr(i + 1)
                    Case 2
                        pnlTdm3.Controls.Add(myLbl)
                        myLbl.Name = "Tdm3_" & CStr(i + 1)
                    Case Else
                        pnlTdm4.Controls.Add(myLbl)
                        myLbl.Name = "Tdm4_" & CStr(i + 1)
                End Select

            Next i
        Next j
        ' Pvid1 is item 0 of the Assign D-PVLAN submenu, and the loop adds PVID #2 to #63. A
        ' submenu item's Index therefore equals the PVID index 0 to 62, which pvSlot_Click and
        ' ConfigPvidMenus both rely on.
        AddHandler Pvid1.Click, AddressOf pvSlot_Click
        ' Runs for i = 2 to 63 and adds 62 items. Together with Pvid1 the submenu holds 63 items,
        ' one for each PVID of a pipe.
        For i As Integer = 2 To 64 - 1
            Dim myMenu As New MenuItem
            myMenu.Text = "PVID #" & CStr(i)
            AddHandler myMenu.Click, AddressOf pvSlot_Click
            ' MenuItems(1) of cmPvid is ConnectPvid, the Assign D-PVLAN submenu.
            Dim mySubMenu As MenuItem = cmPvid.MenuItems(1)
            mySubMenu.MenuItems.Add(myMenu)
        Next


    End Sub

#Region "Custom Control Interface"

#Region "Properties"
    ''' <summary>
    ''' Designer-visible wrapper over grpindex. The Integer value is narrowed to Short on
    ''' assignment.
    ''' </summary>
    <[Category]("_VistaNET"), _
    Description("The subscription group index for this datapoint"), _
    System.ComponentModel.DefaultValue(0)> _
    Public Property valrevexGrpIndex() As Integer
        Get
            Return grpindex
        End Get

        Set(ByVal Value As Integer)
            grpindex = Value
        End Set
    End Property

    ''' <summary>
    ''' When this is False, Clear on a single PVID label does nothing, while clearing a whole pipe
    ''' or all pipes still removes PVIDs.
    ''' </summary>
    <[Category]("_VistaNET"), _
    Description("Indicates whether or not we are in power user mode"), _
    System.ComponentModel.DefaultValue(True)> _
    Public Property valrevexPowerMode() As Boolean
        Get
            Return m_PowerMode
        End Get

        Set(ByVal Value As Boolean)
            m_PowerMode = Value
        End Set
    End Property

    ''' <summary>
    ''' Holds text such as "CBW-6", which AnyLeft maps to a cap on assigned STS cells. Setting it
    ''' does not redraw and does not remove cells already above a new cap. The cap is only checked
    ''' the next time the STS menu opens.
    ''' </summary>
    Public Property TdmMode() As String
        Get
            Return m_TdmMode
        End Get

        Set(ByVal Value As String)
            m_TdmMode = Value
        End Set
    End Property

#End Region

    ''' <summary>
    ''' Returns only changed cells: Booleans for STS and PVID, value tags for NumSlots. The order is
    ''' STS pipes 1 to 4, PVID pipes 1 to 4, then NumSlots. Returns Nothing when nothing is edited.
    ''' The scratch array is sized for the worst case, 4 * 24 + 4 * 63 + 4 = 352.
    ''' </summary>
    Public Sub GetValueArray(ByRef Values As Array)
        If m_IsEdited Then
            Dim i As Int32
            Dim j As Int32
            Dim k As Int32
            Dim Total As Int32

            Total = 0
            ' Vals is declared Object, so SetValue and getValue on it are late-bound calls. It is
            ' a scratch buffer that is copied below into an array of exactly Total entries.
            Dim Vals As Object = Array.CreateInstance(Type.GetType("System.Object"), (4 * 24) + (4 * 63) + 4)

            For j = 0 To 3 Step 1
                For k = 0 To 23 Step 1
                    ' Only the edited value (Now) is returned; the value read from the unit is
                    ' not. Example: if slot 3 of pipe 1 was edited from unassigned to assigned,
                    ' True is written at the next free position.
                    If (TdmAssignStsNow(j, k) <> TdmAssignStsVal(j, k)) Then
                        Vals.SetValue(TdmAssignStsNow(j, k), Total)
                        Total = Total + 1
                    End If
                Next k
            Next j
            For j = 0 To 3 Step 1
                For k = 0 To 62 Step 1
                    If (TdmAssignPvidNow(j, k) <> TdmAssignPvidVal(j, k)) Then
                        Vals.SetValue(TdmAssignPvidNow(j, k), Total)
                        Total = Total + 1
                    End If
                Next k
            Next j
            ' NumSlots entries come after all the Boolean entries and hold integer value tags, so
            ' a reader can tell the two kinds apart only by position.
            For i = 0 To 3 Step 1
                If (NumSlotsNow(i) <> NumSlotsVal(i)) Then
                    Vals.SetValue(NumSlotsNow(i), Total)
                    Total = Total + 1
                End If
            Next i

            ' If m_IsEdited is set but no cell differs, Total is 0 and a zero-length array is
            ' returned instead of Nothing.
            Values = Array.CreateInstance(Type.GetType("System.Object"), Total)
            For i = 0 To Total - 1 Step 1
                Values.SetValue(Vals.getValue(i), i)
            Next i
        Else
            Values = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Each row is (zero-based datapoint index, array index) for a changed STS or PVID cell, in the
    ''' same order as the STS and PVID part of GetValueArray. Returns Nothing when nothing is
    ''' edited.
    ''' </summary>
    Public Sub GetIndicesArray(ByRef ArrayIndices As Array)
        If m_IsEdited Then
            Dim j As Int32
            Dim k As Int32
            Dim tindex As Int32
            Dim Total As Int32

            Const StsMax As Int32 = 24 - 1
            Const pvMax As Int32 = 63 - 1

            Total = 0
            ' The scratch rows cover the 348 STS and PVID cells. This method produces no NumSlots
            ' rows.
            Dim Vals As Object = Array.CreateInstance(Type.GetType("System.Object"), (4 * (StsMax + 1)) + (4 * (pvMax + 1)), 2)

            ' Pipe index j selects the STS datapoint index that goes in column 0.
            For j = 0 To 3 Step 1
                Select Case j
                    Case 0
                        tindex = Tdm1AssignIndex
                    Case 1
                        tindex = Tdm2AssignIndex
                    Case 2
                        tindex = Tdm3AssignIndex
                    Case Else
                        tindex = Tdm4AssignIndex
                End Select
                For k = 0 To StsMax Step 1
                    If (TdmAssignStsNow(j, k) <> TdmAssignStsVal(j, k)) Then
                        ' Example: if slot 5 of pipe 2 was edited, the row is (Tdm2AssignIndex,
                        ' 4), using the zero-based index exactly as Init stored it.
                        Vals.SetValue(tindex, Total, 0)
                        Vals.SetValue(k, Total, 1)
                        Total = Total + 1
                    End If
                Next k
            Next j
            For j = 0 To 3 Step 1
                Select Case j
                    Case 0
                        tindex = TdmAssign1Index
                    Case 1
                        tindex = TdmAssign2Index
                    Case 2
                        tindex = TdmAssign3Index
                    Case Else
                        tindex = TdmAssign4Index
                End Select
                For k = 0 To pvMax Step 1
                    If (TdmAssignPvidNow(j, k) <> TdmAssignPvidVal(j, k)) Then
                        Vals.SetValue(tindex, Total, 0)
                        Vals.SetValue(k, Total, 1)
                        Total = Total + 1
                    End If
                Next k
            Next j
            ' The rows are copied into an array of exactly Total rows. With no differences this is
            ' a zero-row array.
            ArrayIndices = Array.CreateInstance(Type.GetType("System.Object"), Total, 2)
            For j = 0 To Total - 1 Step 1
                ArrayIndices.SetValue(Vals.getValue(j, 0), j, 0)
                ArrayIndices.SetValue(Vals.getValue(j, 1), j, 1)
            Next j
        Else
            ArrayIndices = Nothing
        End If

    End Sub

    ''' <summary>
    ''' Tells the host which kind of custom control this is.
    ''' </summary>
    Private ReadOnly Property ControlType() As DatapointCustomControlTypes Implements valrevexCustomControl.ControlType
        Get
            Return DatapointCustomControlTypes.GbeTdmIn
        End Get
    End Property

    ''' <summary>
    ''' Returns grpindex as it was set, still one-based.
    ''' </summary>
    Private ReadOnly Property GroupIndex() As Integer Implements DatapointCustomControl.GroupIndex
        Get
            Return grpindex
        End Get
    End Property

    Public ReadOnly Property IsEdited() As Boolean Implements DatapointCustomControl.IsEdited
        Get
            Return m_IsEdited
        End Get
    End Property

    ''' <summary>
    ''' BothSides is not used. The count is the number of pending STS and PVID cells, which is the
    ''' number of rows Configure builds.
    ''' </summary>
    Private Function ConfigureCount(ByVal BothSides As Boolean) As Short Implements DatapointCustomControl.ConfigureCount
        Return GetConfigureCount()
    End Function

    ''' <summary>
    ''' Returns 0 when the stack is empty, so the host knows no undo is available.
    ''' </summary>
    Private ReadOnly Property UndoCount() As Short Implements DatapointCustomControl.UndoCount
        Get
            If UndoValuesCollection.Count = 0 Then
                Return 0
            End If
            ' The VB Collection is one-based, so this is the newest undo entry. Its length is the
            ' number of cells the next Undo will send.
            Return UndoValuesCollection(UndoValuesCollection.Count).Length
        End Get
    End Property

    Private ReadOnly Property DatapointAndArrayIndices() As Array Implements DatapointCustomControl.DatapointAndArrayIndices
        Get
            ' Rows give the datapoint index one-based (+ 1) with a zero-based array index. 352
            ' rows = 4 * 24 STS + 4 * 63 PVID + 4 NumSlots, in that order.
            Dim Count As Integer = 352
            Dim Indices As Array
            Dim i As Integer
            Dim Row As Integer
            Try
                ' Indices is an Int16 array filled through late-bound indexing. Example: with
                ' Tdm1AssignIndex 7, rows 0 to 23 are (8, 0) to (8, 23).
                Indices = Array.CreateInstance(Type.GetType("System.Int16"), Count, 2)
                Row = 0
                For i = 0 To 23
                    Indices(Row, 0) = Tdm1AssignIndex + 1
                    Indices(Row, 1) = i
                    Row += 1
                Next
                For i = 0 To 23
                    Indices(Row, 0) = Tdm2AssignIndex + 1
                    Indices(Row, 1) = i
                    Row += 1
                Next
                For i = 0 To 23
                    Indices(Row, 0) = Tdm3AssignIndex + 1
                    Indices(Row, 1) = i
                    Row += 1
                Next
                For i = 0 To 23
                    Indices(Row, 0) = Tdm4AssignIndex + 1
                    Indices(Row, 1) = i
                    Row += 1
                Next
                ' PVID rows start at row 96, after the 4 * 24 STS rows, with 63 rows per pipe.
                For i = 0 To 62
                    Indices(Row, 0) = TdmAssign1Index + 1
                    Indices(Row, 1) = i
                    Row += 1
                Next
                For i = 0 To 62
                    Indices(Row, 0) = TdmAssign2Index + 1
                    Indices(Row, 1) = i
                    Row += 1
                Next
                For i = 0 To 62
                    Indices(Row, 0) = TdmAssign3Index + 1
                    Indices(Row, 1) = i
                    Row += 1
                Next
                For i = 0 To 62
                    Indices(Row, 0) = TdmAssign4Index + 1
                    Indices(Row, 1) = i
                    Row += 1
                Next
                ' The last four rows, 348 to 351, name NumSlots with array indices 0 to 3.
                For i = 0 To 3
                    Indices(Row, 0) = NumSlotsIndex + 1
                    Indices(Row, 1) = i
                    Row += 1
                Next
                Return Indices
            Catch ex As Exception
                RaiseEvent PassError(ex, Me.Name & ".DpAndArrayIndices")
                Return Nothing
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Returns 0 for every input. The conversions this control needs go through the datapoints' own
    ''' ValueTag.
    ''' </summary>
    Public Function ValueTag(ByVal Val As Object) As Byte
        Return 0
    End Function

    ''' <summary>
    ''' Reports the control as read-write, so the host allows edits.
    ''' </summary>
    Private ReadOnly Property Access() As DatapointAccess Implements DatapointCustomControl.Access
        Get
            Return DatapointAccess.ReadWrite
        End Get
    End Property

    Private Sub Init(ByVal Obj As Object, ByVal Data As Array) Implements valrevexCustomControl.Init
        Try
            Dim myGroup As IGroup
            ' Obj must be an IUnit. Any other object makes the cast throw, and the catch then
            ' disables the control.
            Dim myUnit As IUnit = CType(Obj, IUnit)
            ' grpindex is one-based and must be 1 or more before Init runs.
            myGroup = myUnit.Groups()(grpindex - 1)

            ' These names must exist in the group. Any exception in the lookups below lands in the
            ' catch, which disables the control.
            Tdm1AssignIndex = myGroup.DatapointIndexByName(nameTdm1Assign)
            Tdm2AssignIndex = myGroup.DatapointIndexByName(nameTdm2Assign)
            Tdm3AssignIndex = myGroup.DatapointIndexByName(nameTdm3Assign)
            Tdm4AssignIndex = myGroup.DatapointIndexByName(nameTdm4Assign)
            NumSlotsIndex = myGroup.DatapointIndexByName(nameNumSlots)

            TdmAssign1Index = myGroup.DatapointIndexByName(nameAssign1)
            TdmAssign2Index = myGroup.DatapointIndexByName(nameAssign2)
            TdmAssign3Index = myGroup.DatapointIndexByName(nameAssign3)
            TdmAssign4Index = myGroup.DatapointIndexByName(nameAssign4)

            PortModeIndex = myGroup.DatapointIndexByName(namePortMode)

            ' Each datapoint object is fetched by the index just resolved for its name. Redraw,
            ' SetSlot and RefreshFromArray read descriptions and value tags from these objects.
            dpTdm1Assign = myGroup.Datapoints(Tdm1AssignIndex)
            dpTdm2Assign = myGroup.Datapoints(Tdm2AssignIndex)
            dpTdm3Assign = myGroup.Datapoints(Tdm3AssignIndex)
            dpTdm4Assign = myGroup.Datapoints(Tdm4AssignIndex)
            dpNumSlots = myGroup.Datapoints(NumSlotsIndex)

            dpAssign1 = myGroup.Datapoints(TdmAssign1Index)
            dpAssign2 = myGroup.Datapoints(TdmAssign2Index)

            dpPortMode = myGroup.Datapoints(PortModeIndex)

            ' Cleared before the refresh, because RefreshFromArray does nothing while m_IsEdited
            ' is set.
            m_IsEdited = False
            ' Enabled must be True before RefreshFromArray runs, because that method does nothing
            ' on a disabled control. A control left disabled by an earlier failed Init is enabled
            ' again here.
            Me.Enabled = True
            ' Data may be Nothing. In that case the tables keep their earlier contents and nothing
            ' is redrawn.
            If Not Data Is Nothing Then
                RefreshFromArray(Data)
            End If

            ' -1 in PvidMap marks a position with no PVID. ClrSlot and ClearPvid_Click write the
            ' same marker.
            For tdm As Integer = 0 To 3
                For slot As Integer = 0 To 63
                    PvidMap(tdm, slot) = -1
                Next
            Next
        Catch ex As Exception
            ' Once disabled, the control also ignores RefreshFromArray.
            Me.Enabled = False
            RaiseEvent PassError(ex, Me.Name & ".Init")
        End Try
    End Sub

    ''' <summary>
    ''' Discards pending edits by copying Val back to Now. The undo stack is left alone.
    ''' </summary>
    Private Sub Cancel() Implements DatapointCustomControl.Cancel
        ' Does nothing unless the control is edited. Clearing the flag also lets the next
        ' RefreshFromArray through.
        If m_IsEdited Then
            m_IsEdited = False
            ' Restores all three tables of each pipe, NumSlots included.
            For i As Integer = 0 To 3
                For j As Integer = 0 To 62
                    TdmAssignPvidNow(i, j) = TdmAssignPvidVal(i, j)
                Next
                For j As Integer = 0 To 23
                    TdmAssignStsNow(i, j) = TdmAssignStsVal(i, j)
                Next
                NumSlotsNow(i) = NumSlotsVal(i)
            Next
            ' Redraw repacks the PVID labels and resets every colour from the restored Now.
            Redraw()
        End If
    End Sub

    ''' <summary>
    ''' BothSides is not used. Fills the two ByRef arrays with the pending cells for the host to
    ''' send, and pushes the matching undo pair.
    ''' </summary>
    Private Sub Configure(ByVal BothSides As Boolean, ByRef ConfigValues As Array, ByRef ConfigIndices As Array) Implements DatapointCustomControl.Configure
        ' Cleared first, so an unedited control hands back Nothing for both arrays.
        ConfigValues = Nothing
        ConfigIndices = Nothing
        Dim i As Integer
        Dim ConfigCount As Short
        Dim Index As Integer
        Dim UndoTotal As Short
        Dim UndoIndices As Array
        Dim UndoValues As Array
        Try
            If Not m_IsEdited Then
                Exit Sub
            End If
            ' Configure reads Val and Now but changes neither, and it leaves m_IsEdited set.
            ' ConfigureDone decides what happens next.
            ConfigCount = GetConfigureCount()
            ' Both counts are Short. At most 4 * 24 + 4 * 63 = 348 cells can differ.
            UndoTotal = GetUndoCount()
            ' Config and undo rows use zero-based datapoint indices and carry text values
            ' ("Assigned", "Include" or "-"), unlike the Boolean values returned by GetValueArray.
            ConfigIndices = Array.CreateInstance(Type.GetType("System.Int16"), ConfigCount, 2)
            ConfigValues = Array.CreateInstance(Type.GetType("System.Object"), ConfigCount)
            UndoIndices = Array.CreateInstance(Type.GetType("System.Int16"), UndoTotal, 2)
            UndoValues = Array.CreateInstance(Type.GetType("System.Object"), UndoTotal)

            'Changed values
            Index = 0
            ' Changed cells are written STS first, pipes 1 to 4, then PVIDs, pipes 1 to 4.
            ' GetConfigureCount walks the same cells, so the arrays are filled exactly.
            For i = 0 To 23
                ' Example: if slot 3 of pipe 1 moved from unassigned to assigned, this writes the
                ' config row (Tdm1AssignIndex, 2) with "Assigned". The undo row built further down
                ' has the same indices with "-".
                If TdmAssignStsNow(0, i) <> TdmAssignStsVal(0, i) Then
                    ConfigIndices(Index, 0) = Tdm1AssignIndex
                    ConfigIndices(Index, 1) = i
                    If TdmAssignStsNow(0, i) Then
                        ConfigValues(Index) = "Assigned"
                    Else
                        ConfigValues(Index) = "-"
                    End If
                    Index += 1
                End If
            Next
            For i = 0 To 23
                If TdmAssignStsNow(1, i) <> TdmAssignStsVal(1, i) Then
                    ConfigIndices(Index, 0) = Tdm2AssignIndex
                    ConfigIndices(Index, 1) = i
                    If TdmAssignStsNow(1, i) Then
                        ConfigValues(Index) = "Assigned"
                    Else
                        ConfigValues(Index) = "-"
                    End If
                    Index += 1
                End If
            Next
            For i = 0 To 23
                If TdmAssignStsNow(2, i) <> TdmAssignStsVal(2, i) Then
                    ConfigIndices(Index, 0) = Tdm3AssignIndex
                    ConfigIndices(Index, 1) = i
                    If TdmAssignStsNow(2, i) Then
                        ConfigValues(Index) = "Assigned"
                    Else
                        ConfigValues(Index) = "-"
                    End If
                    Index += 1
                End If
            Next
            For i = 0 To 23
                If TdmAssignStsNow(3, i) <> TdmAssignStsVal(3, i) Then
                    ConfigIndices(Index, 0) = Tdm4AssignIndex
                    ConfigIndices(Index, 1) = i
                    If TdmAssignStsNow(3, i) Then
                        ConfigValues(Index) = "Assigned"
                    Else
                        ConfigValues(Index) = "-"
                    End If
                    Index += 1
                End If
            Next
            ' PVID cells use "Include" rather than "Assigned". Example: if PVID #10 was removed
            ' from pipe 2, this writes (TdmAssign2Index, 9) with "-", and the undo row gets
            ' "Include".
            For i = 0 To 62
                If TdmAssignPvidNow(0, i) <> TdmAssignPvidVal(0, i) Then
                    ConfigIndices(Index, 0) = TdmAssign1Index
                    ConfigIndices(Index, 1) = i
                    If TdmAssignPvidNow(0, i) Then
                        ConfigValues(Index) = "Include"
                    Else
                        ConfigValues(Index) = "-"
                    End If
                    Index += 1
                End If
            Next
            For i = 0 To 62
                If TdmAssignPvidNow(1, i) <> TdmAssignPvidVal(1, i) Then
                    ConfigIndices(Index, 0) = TdmAssign2Index
                    ConfigIndices(Index, 1) = i
                    If TdmAssignPvidNow(1, i) Then
                        ConfigValues(Index) = "Include"
                    Else
                        ConfigValues(Index) = "-"
                    End If
                    Index += 1
                End If
            Next
            For i = 0 To 62
                If TdmAssignPvidNow(2, i) <> TdmAssignPvidVal(2, i) Then
                    ConfigIndices(Index, 0) = TdmAssign3Index
                    ConfigIndices(Index, 1) = i
                    If TdmAssignPvidNow(2, i) Then
                        ConfigValues(Index) = "Include"
                    Else
                        ConfigValues(Index) = "-"
                    End If
                    Index += 1
                End If
            Next
            For i = 0 To 62
                If TdmAssignPvidNow(3, i) <> TdmAssignPvidVal(3, i) Then
                    ConfigIndices(Index, 0) = TdmAssign4Index
                    ConfigIndices(Index, 1) = i
                    If TdmAssignPvidNow(3, i) Then
                        ConfigValues(Index) = "Include"
                    Else
                        ConfigValues(Index) = "-"
                    End If
                    Index += 1
                End If
            Next

            'Undo values
            Index = 0
            ' Undo rows list the same cells in the same order but carry the value last read from
            ' the unit (Val), so sending them restores that state.
            For i = 0 To 23
                ' The comparison is written Val first, but it selects the same cells as the config
                ' loops, so each undo row lines up with the config row at the same position.
                If TdmAssignStsVal(0, i) <> TdmAssignStsNow(0, i) Then
                    UndoIndices(Index, 0) = Tdm1AssignIndex
                    UndoIndices(Index, 1) = i
                    If TdmAssignStsVal(0, i) Then
                        UndoValues(Index) = "Assigned"
                    Else
                        UndoValues(Index) = "-"
                    End If
                    Index += 1
                End If
            Next
            For i = 0 To 23
                If TdmAssignStsVal(1, i) <> TdmAssignStsNow(1, i) Then
                    UndoIndices(Index, 0) = Tdm2AssignIndex
                    UndoIndices(Index, 1) = i
                    If TdmAssignStsVal(1, i) Then
                        UndoValues(Index) = "Assigned"
                    Else
                        UndoValues(Index) = "-"
                    End If
                    Index += 1
                End If
            Next
            For i = 0 To 23
                If TdmAssignStsVal(2, i) <> TdmAssignStsNow(2, i) Then
                    UndoIndices(Index, 0) = Tdm3AssignIndex
                    UndoIndices(Index, 1) = i
                    If TdmAssignStsVal(2, i) Then
                        UndoValues(Index) = "Assigned"
                    Else
                        UndoValues(Index) = "-"
                    End If
                    Index += 1
                End If
            Next
            For i = 0 To 23
                If TdmAssignStsVal(3, i) <> TdmAssignStsNow(3, i) Then
                    UndoIndices(Index, 0) = Tdm4AssignIndex
                    UndoIndices(Index, 1) = i
                    If TdmAssignStsVal(3, i) Then
                        UndoValues(Index) = "Assigned"
                    Else
                        UndoValues(Index) = "-"
                    End If
                    Index += 1
                End If
            Next
            For i = 0 To 62
                If TdmAssignPvidVal(0, i) <> TdmAssignPvidNow(0, i) Then
                    UndoIndices(Index, 0) = TdmAssign1Index
                    UndoIndices(Index, 1) = i
                    If TdmAssignPvidVal(0, i) Then
                        UndoValues(Index) = "Include"
                    Else
                        UndoValues(Index) = "-"
                    End If
                    Index += 1
                End If
            Next
            For i = 0 To 62
                If TdmAssignPvidVal(1, i) <> TdmAssignPvidNow(1, i) Then
                    UndoIndices(Index, 0) = TdmAssign2Index
                    UndoIndices(Index, 1) = i
                    If TdmAssignPvidVal(1, i) Then
                        UndoValues(Index) = "Include"
                    Else
                        UndoValues(Index) = "-"
                    End If
                    Index += 1
                End If
            Next
            For i = 0 To 62
                If TdmAssignPvidVal(2, i) <> TdmAssignPvidNow(2, i) Then
                    UndoIndices(Index, 0) = TdmAssign3Index
                    UndoIndices(Index, 1) = i
                    If TdmAssignPvidVal(2, i) Then
                        UndoValues(Index) = "Include"
                    Else
                        UndoValues(Index) = "-"
                    End If
                    Index += 1
                End If
            Next
            For i = 0 To 62
                If TdmAssignPvidVal(3, i) <> TdmAssignPvidNow(3, i) Then
                    UndoIndices(Index, 0) = TdmAssign4Index
                    UndoIndices(Index, 1) = i
                    If TdmAssignPvidVal(3, i) Then
                        UndoValues(Index) = "Include"
                    Else
                        UndoValues(Index) = "-"
                    End If
                    Index += 1
                End If
            Next

            ' Values and indices are pushed as a pair. UndoCount, ConfigureDone and Undo all take
            ' the last item of each collection, so the two must stay in step.
            UndoValuesCollection.Add(UndoValues)
            UndoIndicesCollection.Add(UndoIndices)
        Catch ex As Exception
            ' An exception before the two Add calls leaves the undo stack unchanged. The error
            ' reaches the host through PassError.
            RaiseEvent PassError(ex, Me.Name & ".Configure")
        End Try
    End Sub

    ''' <summary>
    ''' Counts the pending STS and PVID cells block by block, in the same order Configure fills
    ''' them. NumSlots is not counted. Returns 0 when the control is not edited or on any exception.
    ''' </summary>
    Private Function GetConfigureCount() As Short
        Try
            If Not m_IsEdited Then
                Return 0
            End If
            Dim Total As Short = 0
            Dim i As Integer
            Dim Count As Short = 0
            For i = 0 To 23
                If TdmAssignStsNow(0, i) <> TdmAssignStsVal(0, i) Then
                    Count += 1
                End If
            Next
            Total += Count
            Count = 0
            For i = 0 To 23
                If TdmAssignStsNow(1, i) <> TdmAssignStsVal(1, i) Then
                    Count += 1
                End If
            Next
            Total += Count
            Count = 0
            For i = 0 To 23
                If TdmAssignStsNow(2, i) <> TdmAssignStsVal(2, i) Then
                    Count += 1
                End If
            Next
            Total += Count
            Count = 0
            For i = 0 To 23
                If TdmAssignStsNow(3, i) <> TdmAssignStsVal(3, i) Then
                    Count += 1
                End If
            Next
            Total += Count
            Count = 0
            For i = 0 To 62
                If TdmAssignPvidNow(0, i) <> TdmAssignPvidVal(0, i) Then
                    Count += 1
                End If
            Next
            Total += Count
            Count = 0
            For i = 0 To 62
                If TdmAssignPvidNow(1, i) <> TdmAssignPvidVal(1, i) Then
                    Count += 1
                End If
            Next
            Total += Count
            Count = 0
            For i = 0 To 62
                If TdmAssignPvidNow(2, i) <> TdmAssignPvidVal(2, i) Then
                    Count += 1
                End If
            Next
            Total += Count
            Count = 0
            For i = 0 To 62
                If TdmAssignPvidNow(3, i) <> TdmAssignPvidVal(3, i) Then
                    Count += 1
                End If
            Next
            Total += Count
            Return Total
        Catch
            Return 0
        End Try
    End Function

    ''' <summary>
    ''' Inequality is symmetric, so for the same state this gives the same count as
    ''' GetConfigureCount. Configure uses the two counts to size config and undo arrays that match
    ''' row for row.
    ''' </summary>
    Private Function GetUndoCount() As Short
        If Not m_IsEdited Then
            Return 0
        End If
        Dim Total As Short = 0
        Dim i As Integer
        Dim Count As Short = 0
        For i = 0 To 23
            If TdmAssignStsVal(0, i) <> TdmAssignStsNow(0, i) Then
                Count += 1
            End If
        Next
        Total += Count
        Count = 0
        For i = 0 To 23
            If TdmAssignStsVal(1, i) <> TdmAssignStsNow(1, i) Then
                Count += 1
            End If
        Next
        Total += Count
        Count = 0
        For i = 0 To 23
            If TdmAssignStsVal(2, i) <> TdmAssignStsNow(2, i) Then
                Count += 1
            End If
        Next
        Total += Count
        Count = 0
        For i = 0 To 23
            If TdmAssignStsVal(3, i) <> TdmAssignStsNow(3, i) Then
                Count += 1
            End If
        Next
        Total += Count
        Count = 0
        For i = 0 To 62
            If TdmAssignPvidVal(0, i) <> TdmAssignPvidNow(0, i) Then
                Count += 1
            End If
        Next
        Total += Count
        Count = 0
        For i = 0 To 62
            If TdmAssignPvidVal(1, i) <> TdmAssignPvidNow(1, i) Then
                Count += 1
            End If
        Next
        Total += Count
        Count = 0
        For i = 0 To 62
            If TdmAssignPvidVal(2, i) <> TdmAssignPvidNow(2, i) Then
                Count += 1
            End If
        Next
        Total += Count
        Count = 0
        For i = 0 To 62
            If TdmAssignPvidVal(3, i) <> TdmAssignPvidNow(3, i) Then
                Count += 1
            End If
        Next
        Total += Count
        Return Total
    End Function

    ''' <summary>
    ''' Called by the host after it has sent what Configure produced.
    ''' </summary>
    Private Sub ConfigureDone(ByVal Result As ConfigureResult) Implements DatapointCustomControl.ConfigureDone
        Try
            If m_IsEdited Then
                ' Success only clears the flag and does not update Val. The next RefreshFromArray,
                ' no longer blocked, brings Val and Now back in line. Failed drops the undo entry
                ' that Configure pushed.
                Select Case Result
                    ' Success clears the flag, so the next refresh can load the values the unit
                    ' now reports.
                    Case ConfigureResult.Success
                        m_IsEdited = False
                    ' On failure the flag stays set, so the edits remain pending and can be
                    ' configured again. Any other result leaves everything unchanged.
                    Case ConfigureResult.Failed
                        If UndoValuesCollection.Count > 0 Then
                            UndoValuesCollection.Remove(UndoValuesCollection.Count)
                        End If
                        If UndoIndicesCollection.Count > 0 Then
                            UndoIndicesCollection.Remove(UndoIndicesCollection.Count)
                        End If
                End Select
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".ConfigureDone")
        End Try
    End Sub

    ''' <summary>
    ''' Hands back the newest undo pair for the host to send and removes it from the stack. Now and
    ''' Val are not changed here.
    ''' </summary>
    Private Sub Undo(ByRef Values As Array, ByRef ArrayIndices As Array) Implements DatapointCustomControl.Undo
        Try
            Values = Nothing
            ArrayIndices = Nothing
            If UndoValuesCollection.Count > 0 Then
                ' Undo is last in, first out. The VB Collection is one-based, so Count is the
                ' index of the newest entry.
                Values = CType(UndoValuesCollection(UndoValuesCollection.Count), Array)
                UndoValuesCollection.Remove(UndoValuesCollection.Count)
                ArrayIndices = CType(UndoIndicesCollection(UndoIndicesCollection.Count), Array)
                UndoIndicesCollection.Remove(UndoIndicesCollection.Count)
                ' Clearing the flag lets the next refresh replace Now with what the unit reports
                ' once the undo has been sent.
                m_IsEdited = False
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".Undo")
        End Try
    End Sub

    ''' <summary>
    ''' Each GroupData entry is itself an array for one datapoint, found by the zero-based index
    ''' Init stored.
    ''' </summary>
    Private Sub RefreshFromArray(ByVal GroupData As Array) Implements DatapointCustomControl.RefreshFromArray
        'This sub can not overwite a value that was changed and not configured yet.

        Try
            'If this control is enabled and is not currently being edited then refresh from array
            If Me.Enabled And Not m_IsEdited Then
                If Not (GroupData Is Nothing) Then

                    ' An index outside GroupData, or a datapoint array shorter than the loops
                    ' below expect, throws. The error is reported through PassError, and any
                    ' tables already updated keep their new values.
                    Dim TdmAssign1Array As Array = GroupData.GetValue(Tdm1AssignIndex)
                    Dim TdmAssign2Array As Array = GroupData.GetValue(Tdm2AssignIndex)
                    Dim TdmAssign3Array As Array = GroupData.GetValue(Tdm3AssignIndex)
                    Dim TdmAssign4Array As Array = GroupData.GetValue(Tdm4AssignIndex)

                    Dim NumSlotsArray As Array = GroupData.GetValue(NumSlotsIndex)

                    Dim PvidAssign1Array As Array = GroupData.GetValue(TdmAssign1Index)
                    Dim PvidAssign2Array As Array = GroupData.GetValue(TdmAssign2Index)
                    Dim PvidAssign3Array As Array = GroupData.GetValue(TdmAssign3Index)
                    Dim PvidAssign4Array As Array = GroupData.GetValue(TdmAssign4Index)

                    Dim PortModeArray As Array = GroupData.GetValue(PortModeIndex)

                    Dim i As Int32
                    'Loop through the TdmAssignStsarray
                    For i = 0 To 23 Step 1
                        ' Any text other than "Assigned" reads as not assigned. Val and Now are
                        ' set equal here, so nothing is pending after a refresh.
                        TdmAssignStsVal(0, i) = TdmAssign1Array(i) = "Assigned"
                        TdmAssignStsVal(1, i) = TdmAssign2Array(i) = "Assigned"
                        TdmAssignStsVal(2, i) = TdmAssign3Array(i) = "Assigned"
                        TdmAssignStsVal(3, i) = TdmAssign4Array(i) = "Assigned"

                        TdmAssignStsNow(0, i) = TdmAssignStsVal(0, i)
                        TdmAssignStsNow(1, i) = TdmAssignStsVal(1, i)
                        TdmAssignStsNow(2, i) = TdmAssignStsVal(2, i)
                        TdmAssignStsNow(3, i) = TdmAssignStsVal(3, i)
                    Next

                    For i = 0 To 3 Step 1
                        ' NumSlots keeps the datapoint's value tag, not its text.
                        NumSlotsVal(i) = dpNumSlots.ValueTag(NumSlotsArray(i))
                        NumSlotsNow(i) = NumSlotsVal(i)
                    Next i

                    'Loop through the TdmAssignPvidarray
                    For i = 0 To 62 Step 1
                        TdmAssignPvidVal(0, i) = PvidAssign1Array(i) = "Include"
                        TdmAssignPvidVal(1, i) = PvidAssign2Array(i) = "Include"
                        TdmAssignPvidVal(2, i) = PvidAssign3Array(i) = "Include"
                        TdmAssignPvidVal(3, i) = PvidAssign4Array(i) = "Include"

                        TdmAssignPvidNow(0, i) = TdmAssignPvidVal(0, i)
                        TdmAssignPvidNow(1, i) = TdmAssignPvidVal(1, i)
                        TdmAssignPvidNow(2, i) = TdmAssignPvidVal(2, i)
                        TdmAssignPvidNow(3, i) = TdmAssignPvidVal(3, i)
                    Next
                    'Set the Port Mode Val
                    PortModeVal = dpPortMode.ValueTag(PortModeArray(0))


                    Redraw()

                End If
            End If
        Catch ex As System.Exception
            RaiseEvent PassError(ex, Me.Name & ".UpdateArrays")
        End Try
    End Sub

    ''' <summary>
    ''' Public entry point for the host to change one cell, given a datapoint index and an array
    ''' index. It edits Now only. When the value actually changes, it redraws, marks the control
    ''' edited and raises OnValueChange.
    ''' </summary>
    Public Sub SetValue(ByVal DatapointIndex As Short, ByVal ArrayIndex As Short, ByVal Value As Object)
        Dim tempVal As Integer
        Dim tempBool As Boolean
        Try

            ' The host passes one-based datapoint indices, as reported by
            ' DatapointAndArrayIndices, while the stored indices are zero-based, hence the - 1. If
            ' two names resolved to the same index, only the first matching case runs.
            Select Case DatapointIndex - 1
                Case Tdm1AssignIndex
                    ' Value is compared with the text "Assigned", so any other value unassigns the
                    ' cell.
                    tempBool = Value = "Assigned"
                    ' A value equal to the current one changes nothing and raises no event. An
                    ' ArrayIndex outside the pipe's range throws and is reported through
                    ' PassError.
                    If TdmAssignStsNow(0, ArrayIndex) <> tempBool Then
                        TdmAssignStsNow(0, ArrayIndex) = tempBool
                        Redraw()
                        m_IsEdited = True
                        RaiseEvent OnValueChange()
                        Exit Sub
                    End If
                Case Tdm2AssignIndex
                    tempBool = Value = "Assigned"
                    If TdmAssignStsNow(1, ArrayIndex) <> tempBool Then
                        TdmAssignStsNow(1, ArrayIndex) = tempBool
                        Redraw()
                        m_IsEdited = True
                        RaiseEvent OnValueChange()
                        Exit Sub
                    End If
                Case Tdm3AssignIndex
                    tempBool = Value = "Assigned"
                    If TdmAssignStsNow(2, ArrayIndex) <> tempBool Then
                        TdmAssignStsNow(2, ArrayIndex) = tempBool
                        Redraw()
                        m_IsEdited = True
                        RaiseEvent OnValueChange()
                        Exit Sub
                    End If
                Case Tdm4AssignIndex
                    tempBool = Value = "Assigned"
                    If TdmAssignStsNow(3, ArrayIndex) <> tempBool Then
                        TdmAssignStsNow(3, ArrayIndex) = tempBool
                        Redraw()
                        m_IsEdited = True
                        RaiseEvent OnValueChange()
                        Exit Sub
                    End If
                Case TdmAssign1Index
                    ' For PVID datapoints the matching text is "Include", and ArrayIndex is the
                    ' PVID index 0 to 62.
                    tempBool = Value = "Include"
                    If TdmAssignPvidNow(0, ArrayIndex) <> tempBool Then
                        TdmAssignPvidNow(0, ArrayIndex) = tempBool
                        Redraw()
                        m_IsEdited = True
                        RaiseEvent OnValueChange()
                        Exit Sub
                    End If
                Case TdmAssign2Index
                    tempBool = Value = "Include"
                    If TdmAssignPvidNow(1, ArrayIndex) <> tempBool Then
                        TdmAssignPvidNow(1, ArrayIndex) = tempBool
                        Redraw()
                        m_IsEdited = True
                        RaiseEvent OnValueChange()
                        Exit Sub
                    End If
                Case TdmAssign3Index
                    tempBool = Value = "Include"
                    If TdmAssignPvidNow(2, ArrayIndex) <> tempBool Then
                        TdmAssignPvidNow(2, ArrayIndex) = tempBool
                        Redraw()
                        m_IsEdited = True
                        RaiseEvent OnValueChange()
                        Exit Sub
                    End If
                Case TdmAssign4Index
                    tempBool = Value = "Include"
                    If TdmAssignPvidNow(3, ArrayIndex) <> tempBool Then
                        TdmAssignPvidNow(3, ArrayIndex) = tempBool
                        Redraw()
                        m_IsEdited = True
                        RaiseEvent OnValueChange()
                        Exit Sub
                    End If
                Case NumSlotsIndex
                    ' The value is converted with the NumSlots datapoint's ValueTag before the
                    ' comparison, so Now holds a tag, just as RefreshFromArray stores it. A
                    ' datapoint index that matches no case changes nothing.
                    tempVal = dpNumSlots.ValueTag(Value)
                    If NumSlotsNow(ArrayIndex) <> tempVal Then
                        NumSlotsNow(ArrayIndex) = tempVal
                        Redraw()
                        m_IsEdited = True
                        RaiseEvent OnValueChange()
                    End If
            End Select
        Catch ex As System.Exception
            RaiseEvent PassError(ex, Me.Name & ".SetValue")
        End Try
    End Sub

    ''' <summary>
    ''' Clears both Val and Now, so nothing reads as pending. m_IsEdited and the display are left as
    ''' they are.
    ''' </summary>
    Public Sub [Reset]()
        Try

            Dim i As Int32, j As Int32

            For i = 0 To 3 Step 1
                For j = 0 To 23 Step 1
                    TdmAssignStsVal(i, j) = False
                    TdmAssignStsNow(i, j) = False
                Next
                For j = 0 To 62 Step 1
                    TdmAssignPvidVal(i, j) = False
                    TdmAssignPvidNow(i, j) = False
                Next

                ' PortModeVal, nslots and the undo stack are not touched.
                NumSlotsVal(i) = 0
                NumSlotsNow(i) = 0
            Next
        Catch ex As System.Exception
            RaiseEvent PassError(ex, Me.Name & ".Reset")
        End Try
    End Sub

    ''' <summary>
    ''' Same clearing as Reset, callable without going through the interface.
    ''' </summary>
    Public Sub ResetData()
        Try
            Dim i As Int32, j As Int32

            For i = 0 To 3 Step 1
                For j = 0 To 23 Step 1
                    TdmAssignStsVal(i, j) = False
                    TdmAssignStsNow(i, j) = False
                Next
                For j = 0 To 62 Step 1
                    TdmAssignPvidVal(i, j) = False
                    TdmAssignPvidNow(i, j) = False
                Next

                NumSlotsVal(i) = 0
                NumSlotsNow(i) = 0
            Next
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".ResetData")
        End Try
    End Sub


    ''' <summary>
    ''' Rebuilds every cell from Now: first the STS texts, tags, colours and menus, then the packed
    ''' PVID columns and their colours. Edit handlers call it after changing Now so the display
    ''' follows.
    ''' </summary>
    Private Sub Redraw()
        Try
            Dim myControl As Control
            Dim myTag As String
            Dim mIndex As Integer
            Dim mSlot As Integer
            Dim mTdm As Integer
            Dim mLabel As Label
            For Each myControl In Me.Controls
                mIndex = myControl.TabIndex
                ' TabIndex 50 decodes to pipe index 2, slot index 2, which is pipe #3, SPE slot 3.
                ' Every designer control has TabIndex 400 or more, so only generated STS labels
                ' pass the test below, and the cast to Label holds for them.
                mTdm = mIndex \ 24
                If mIndex < (96) Then
                    mSlot = mIndex Mod (24)
                    myTag = ""
                    mLabel = CType(myControl, Label)
                    If TdmAssignStsNow(mTdm, mSlot) Then
                        ' The one-based slot number also serves as the assigned mark. cmSts_Popup
                        ' and AnyLeft read this text rather than the tables.
                        mLabel.Text = CStr(mSlot + 1)
                    Else
                        mLabel.Text = "-"
                    End If
                    Select Case mTdm
                        Case 0
                            If Not dpTdm1Assign Is Nothing Then
                                ' The Tag carries the datapoint description. It stays unset until
                                ' Init has fetched the datapoints.
                                mLabel.Tag = dpTdm1Assign.Description
                            End If
                        Case 1
                            If Not dpTdm2Assign Is Nothing Then
                                mLabel.Tag = dpTdm2Assign.Description
                            End If
                        Case 2
                            If Not dpTdm3Assign Is Nothing Then
                                mLabel.Tag = dpTdm3Assign.Description
                            End If
                        Case 3
                            If Not dpTdm4Assign Is Nothing Then
                                mLabel.Tag = dpTdm4Assign.Description
                            End If
                    End Select
                    ' Example: with Val False and Now True for slot 3 of pipe 1, that cell is
                    ' painted Wheat. It stays Wheat until Cancel, or until a successful Configure
                    ' is followed by a refresh that brings Val up to date.
                    If TdmAssignStsNow(mTdm, mSlot) <> TdmAssignStsVal(mTdm, mSlot) Then
                        mLabel.BackColor = Color.Wheat
                    Else
                        mLabel.BackColor = SystemColors.Control
                    End If
                    ' Only slot indices below PortModeVal get the STS menu. With PortModeVal 12,
                    ' slots 1 to 12 can be edited and 13 to 24 cannot. With PortModeVal 0, no STS
                    ' cell is editable.
                    If mSlot < PortModeVal Then
                        mLabel.ContextMenu = Me.cmSts
                    Else
                        mLabel.ContextMenu = Nothing
                    End If
                End If
            Next
            ' The PVID columns are refilled from scratch on every call, so a label's position can
            ' change whenever another PVID is added or removed.
            Dim myIndex As Integer
            m_Total1 = 0
            m_Total2 = 0
            m_Total3 = 0
            m_Total4 = 0
            For myIndex = 0 To 62
                If TdmAssignPvidNow(0, myIndex) Then
                    ' PVIDs are packed. The n-th PVID carried by a pipe fills the n-th label of
                    ' that pipe's panel. With PVIDs 3 and 10 on pipe 1, label 0 shows 3 and label
                    ' 1 shows 10. Code that needs the PVID behind a label must read the label's
                    ' text, not its position.
                    SetSlot(0, m_Total1, myIndex)
                    m_Total1 += 1
                End If
                If TdmAssignPvidNow(1, myIndex) Then
                    SetSlot(1, m_Total2, myIndex)
                    m_Total2 += 1
                End If
                If TdmAssignPvidNow(2, myIndex) Then
                    SetSlot(2, m_Total3, myIndex)
                    m_Total3 += 1
                End If
                If TdmAssignPvidNow(3, myIndex) Then
                    SetSlot(3, m_Total4, myIndex)
                    m_Total4 += 1
                End If
            Next
            ' Example: with two PVIDs on pipe 1, m_Total1 is 2 and positions 2 to 62 are set to
            ' "-".
            For myIndex = 0 To 62
                If myIndex >= m_Total1 Then ClrSlot(0, myIndex)
                If myIndex >= m_Total2 Then ClrSlot(1, myIndex)
                If myIndex >= m_Total3 Then ClrSlot(2, myIndex)
                If myIndex >= m_Total4 Then ClrSlot(3, myIndex)
            Next
            ' Each call finds the label that shows that PVID, so colours follow the PVID rather
            ' than the label position.
            For myIndex = 0 To 62
                ColorPvid(0, myIndex)
                ColorPvid(1, myIndex)
                ColorPvid(2, myIndex)
                ColorPvid(3, myIndex)
            Next


        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".Redraw")
        End Try
    End Sub

    ''' <summary>
    ''' A Tdm outside 0 to 3 matches no case, and nothing changes. The loop stops at the first label
    ''' found at that position.
    ''' </summary>
    Private Sub ClrSlot(ByVal Tdm As Integer, ByVal Slot As Integer)
        Dim myIndex As Integer
        Dim mylbl As Label
        Select Case Tdm
            Case 0
                For Each mylbl In Me.pnlTdm1.Controls
                    ' Slot here is the label position in the panel, not a PVID. The offsets 100,
                    ' 163, 226 and 289 undo the TabIndex numbering set in New.
                    myIndex = mylbl.TabIndex - (100)
                    If myIndex = Slot Then
                        mylbl.Text = "-"
                        mylbl.Tag = "unused"
                        PvidMap(Tdm, Slot) = -1
                        Exit For
                    End If
                Next
            Case 1
                For Each mylbl In Me.pnlTdm2.Controls
                    myIndex = mylbl.TabIndex - (163)
                    If myIndex = Slot Then
                        mylbl.Text = "-"
                        mylbl.Tag = "unused"
                        PvidMap(Tdm, Slot) = -1
                        Exit For
                    End If
                Next
            Case 2
                For Each mylbl In Me.pnlTdm3.Controls
                    myIndex = mylbl.TabIndex - (226)
                    If myIndex = Slot Then
                        mylbl.Text = "-"
                        mylbl.Tag = "unused"
                        PvidMap(Tdm, Slot) = -1
                        Exit For
                    End If
                Next
            Case 3
                For Each mylbl In Me.pnlTdm4.Controls
                    myIndex = mylbl.TabIndex - (289)
                    If myIndex = Slot Then
                        mylbl.Text = "-"
                        mylbl.Tag = "unused"
                        PvidMap(Tdm, Slot) = -1
                        Exit For
                    End If
                Next
        End Select

    End Sub

    ''' <summary>
    ''' Slot is the label position and pvid the PVID index shown there. The label displays pvid + 1.
    ''' </summary>
    Private Sub SetSlot(ByVal Tdm As Integer, ByVal Slot As Integer, ByVal pvid As Integer)
        Dim myIndex As Integer
        Dim mylbl As Label
        ' Walks the pipe's panel to find the label at position Slot and fills it. Example:
        ' SetSlot(0, 1, 9) puts "10" into the second label of pnlTdm1. A Tdm outside 0 to 3 does
        ' nothing.
        Select Case Tdm
            Case 0
                For Each mylbl In Me.pnlTdm1.Controls
                    myIndex = mylbl.TabIndex - (100)
                    If myIndex = Slot Then
                        mylbl.Text = CStr(pvid + 1)
                        ' Pipes 3 and 4 take their help tag from dpAssign1 and dpAssign2, the only
                        ' PVID datapoints Init keeps.
                        mylbl.Tag = dpAssign1.Description
                        PvidMap(Tdm, Slot) = pvid
                        Exit For
                    End If
                Next
            Case 1
                For Each mylbl In Me.pnlTdm2.Controls
                    myIndex = mylbl.TabIndex - (163)
                    If myIndex = Slot Then
                        mylbl.Text = CStr(pvid + 1)
                        mylbl.Tag = dpAssign2.Description
                        PvidMap(Tdm, Slot) = pvid
                        Exit For
                    End If
                Next
            Case 2
                For Each mylbl In Me.pnlTdm3.Controls
                    myIndex = mylbl.TabIndex - (226)
                    If myIndex = Slot Then
                        mylbl.Text = CStr(pvid + 1)
                        mylbl.Tag = dpAssign1.Description
                        PvidMap(Tdm, Slot) = pvid
                        Exit For
                    End If
                Next
            Case 3
                For Each mylbl In Me.pnlTdm4.Controls
                    myIndex = mylbl.TabIndex - (289)
                    If myIndex = Slot Then
                        mylbl.Text = CStr(pvid + 1)
                        mylbl.Tag = dpAssign2.Description
                        PvidMap(Tdm, Slot) = pvid
                        Exit For
                    End If
                Next
        End Select
    End Sub

    ''' <summary>
    ''' Recolours one STS cell after its Now value changes. It scans the control's own children
    ''' until it reaches that cell.
    ''' </summary>
    Private Sub ColorSts(ByVal Tdm As Integer, ByVal Slot As Integer)
        Dim myControl As Control
        Dim nSlot As Integer
        Dim nTdm As Integer
        Dim myLbl As Label
        For Each myControl In Me.Controls
            ' TabIndex below 100 selects the generated STS cells. Cells showing "-" get the plain
            ' colour before the match test.
            If myControl.TabIndex < 100 Then
                If TypeOf myControl Is Label Then
                    myLbl = CType(myControl, Label)
                    If myLbl.Text = "-" Then
                        myLbl.BackColor = SystemColors.Control
                        Continue For
                    End If
                    nSlot = myLbl.TabIndex Mod (24)
                    nTdm = myLbl.TabIndex \ 24
                    ' Example: Tdm 1 with Slot 4 matches the label with TabIndex 28, since 28 \ 24
                    ' is 1 and 28 Mod 24 is 4.
                    If (nSlot = Slot And nTdm = Tdm) Then
                        If TdmAssignStsNow(Tdm, Slot) <> TdmAssignStsVal(Tdm, Slot) Then
                            myLbl.BackColor = Color.Wheat
                        Else
                            myLbl.BackColor = SystemColors.Control
                        End If
                        Exit For
                    End If
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Recolours the label that shows PVID index Slot in pipe Tdm. If no label shows that PVID,
    ''' only the blank labels passed on the way are reset.
    ''' </summary>
    Private Sub ColorPvid(ByVal Tdm As Integer, ByVal Slot As Integer)
        Dim mylbl As Label
        Dim myIndex As Integer
        Select Case Tdm
            Case 0
                For Each mylbl In Me.pnlTdm1.Controls
                    If mylbl.Text = "" Then
                        mylbl.BackColor = SystemColors.Control
                        Continue For
                    End If
                    If mylbl.Text = "-" Then
                        mylbl.BackColor = SystemColors.Control
                        Continue For
                    End If
                    ' Because the display is packed, the label for a PVID is found by its text
                    ' rather than by its position. Labels showing "" or "-" are empty and are
                    ' reset before this line, so CInt only sees numbers.
                    myIndex = CInt(mylbl.Text) - 1
                    ' Example: Slot 9 matches the label whose text is "10".
                    If myIndex = Slot Then
                        If TdmAssignPvidNow(Tdm, Slot) <> TdmAssignPvidVal(Tdm, Slot) Then
                            mylbl.BackColor = Color.Wheat
                        Else
                            mylbl.BackColor = SystemColors.Control
                        End If
                        Exit For
                    End If
                Next
            Case 1
                For Each mylbl In Me.pnlTdm2.Controls
                    If mylbl.Text = "" Then
                        mylbl.BackColor = SystemColors.Control
                        Continue For
                    End If
                    If mylbl.Text = "-" Then
                        mylbl.BackColor = SystemColors.Control
                        Continue For
                    End If
                    myIndex = CInt(mylbl.Text) - 1
                    If myIndex = Slot Then
                        If TdmAssignPvidNow(Tdm, Slot) <> TdmAssignPvidVal(Tdm, Slot) Then
                            mylbl.BackColor = Color.Wheat
                        Else
                            mylbl.BackColor = SystemColors.Control
                        End If
                        Exit For
                    End If
                Next
            Case 2
                For Each mylbl In Me.pnlTdm3.Controls
                    If mylbl.Text = "" Then
                        mylbl.BackColor = SystemColors.Control
                        Continue For
                    End If
                    If mylbl.Text = "-" Then
                        mylbl.BackColor = SystemColors.Control
                        Continue For
                    End If
                    myIndex = CInt(mylbl.Text) - 1
                    If myIndex = Slot Then
                        If TdmAssignPvidNow(Tdm, Slot) <> TdmAssignPvidVal(Tdm, Slot) Then
                            mylbl.BackColor = Color.Wheat
                        Else
                            mylbl.BackColor = SystemColors.Control
                        End If
                        Exit For
                    End If
                Next
            Case 3
                For Each mylbl In Me.pnlTdm4.Controls
                    If mylbl.Text = "" Then
                        mylbl.BackColor = SystemColors.Control
                        Continue For
                    End If
                    If mylbl.Text = "-" Then
                        mylbl.BackColor = SystemColors.Control
                        Continue For
                    End If
                    myIndex = CInt(mylbl.Text) - 1
                    If myIndex = Slot Then
                        If TdmAssignPvidNow(Tdm, Slot) <> TdmAssignPvidVal(Tdm, Slot) Then
                            mylbl.BackColor = Color.Wheat
                        Else
                            mylbl.BackColor = SystemColors.Control
                        End If
                        Exit For
                    End If
                Next
        End Select
    End Sub

    ''' <summary>
    ''' Runs as cmSts opens and enables the menu items for the STS cell that was right-clicked.
    ''' cm.SourceControl is that cell.
    ''' </summary>
    Private Sub cmSts_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmSts.Popup
        Dim cm As ContextMenu = CType(sender, ContextMenu)
        Dim ctl As Control = cm.SourceControl
        Dim myTab As Integer = ctl.TabIndex
        Dim neTab As Integer
        Dim neTdm As Integer
        Try
            Select Case myTab
                ' TabIndex 0-23 is pipe 1, 24-47 pipe 2, 48-71 pipe 3 and 72-95 pipe 4. neTab is
                ' the slot index within the pipe.
                Case Is < (24)
                    neTdm = 0
                    neTab = myTab
                Case Is < (2 * (24))
                    neTdm = 1
                    neTab = myTab - (24)
                Case Is < (3 * (24))
                    neTdm = 2
                    neTab = myTab - (2 * (24))
                Case Else
                    neTdm = 3
                    neTab = myTab - (3 * (24))
            End Select

            ' A cell showing a number is assigned, so the only single-cell action offered is to
            ' unassign it.
            If ctl.Text <> "" And ctl.Text <> "-" Then
                ClearSts.Enabled = True
                ConnectSts.Enabled = False
            Else
                ClearSts.Enabled = False
                ' An empty cell can be assigned only when three things hold. No pipe may already
                ' hold this slot number. The summed NumSlots must still fit PortModeVal. The
                ' assigned-cell count must be below the TdmMode limit.
                ConnectSts.Enabled = (Not StsAssigned(neTab)) And SlotsLeft(neTdm) And AnyLeft(neTdm, neTab, nslots)
            End If

            ' Clearing the pipe is offered when any of its slots is assigned. Clearing all is
            ' offered when any slot of any pipe is assigned.
            ClearTdmSts.Enabled = AnyStsAssigned(neTdm)
            ClearAllSts.Enabled = AnyStsAssigned(0) Or AnyStsAssigned(1) Or AnyStsAssigned(2) Or AnyStsAssigned(3)
            ' The menu text shows the one-based slot number of the clicked cell.
            ConnectSts.Text = "Assign SPE slot #" & CStr(neTab + 1)
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".cmStsPopup")
        End Try
    End Sub

    Private Sub cmPvid_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmPvid.Popup
        Dim cm As ContextMenu = CType(sender, ContextMenu)
        Dim ctl As Control = cm.SourceControl
        ' Subtracting 100 gives 0 to 251 across the four panels. Example: TabIndex 170 gives 70,
        ' which is pipe index 1, position 7.
        Dim myTab As Integer = ctl.TabIndex - (100)
        Dim neTab As Integer
        Dim neTdm As Integer
        Try
            Select Case myTab
                Case Is < (63)
                    neTdm = 0
                    neTab = myTab
                Case Is < (2 * (63))
                    neTdm = 1
                    neTab = myTab - (63)
                Case Is < (3 * (63))
                    neTdm = 2
                    neTab = myTab - (2 * (63))
                Case Else
                    neTdm = 3
                    neTab = myTab - (3 * (63))
            End Select

            ' A filled label shows a PVID number, so Clear is the only single-label action offered
            ' for it.
            If ctl.Text <> "" And ctl.Text <> "-" Then
                neTab = CInt(ctl.Text)
                ClearPvid.Enabled = True
                ConnectPvid.Enabled = False
            Else
                ClearPvid.Enabled = False
                ' Assign is enabled for every empty label. ConfigPvidMenus below decides which
                ' PVIDs the submenu offers.
                ConnectPvid.Enabled = True
            End If

            ClearTdmPvid.Enabled = AnyPvidAssigned(neTdm)
            ClearAllPvid.Enabled = AnyPvidAssigned(0) Or AnyPvidAssigned(1) Or AnyPvidAssigned(2) Or AnyPvidAssigned(3)
            ' The submenu is rebuilt on every popup, so it reflects the current Now tables.
            ConfigPvidMenus(Me.ConnectPvid, neTdm)
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".cmPvidPopup")
        End Try
    End Sub

    ''' <summary>
    ''' Enables or disables the 63 PVID items of myMenu according to the current Now tables.
    ''' </summary>
    Private Sub ConfigPvidMenus(ByVal myMenu As MenuItem, ByVal Tdm As Integer)
        Try
            Dim myIndex As Integer
            Dim myTest As Boolean
            For myIndex = 0 To 63 - 1
                ' A PVID already carried by any pipe is disabled in the submenu, so through this
                ' menu each PVID goes to one pipe at most. The loop walks items 0 to 62, matching
                ' the 63 items built in New.
                myTest = PvidAssigned(0, myIndex) Or PvidAssigned(1, myIndex) Or PvidAssigned(2, myIndex) Or PvidAssigned(3, myIndex)
                myMenu.MenuItems(myIndex).Enabled = Not myTest
            Next
        Catch ex As System.Exception
            RaiseEvent PassError(ex, Me.Name & ".configPvidMenus")
        End Try
    End Sub

    ''' <summary>
    ''' Unassigns the right-clicked STS cell. GetContextMenu returns cmSts, and its SourceControl is
    ''' the clicked label.
    ''' </summary>
    Private Sub ClrSts_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClearSts.Click
        Try
            Dim myMenu As MenuItem = CType(sender, MenuItem)
            Dim cm As ContextMenu = myMenu.GetContextMenu()
            Dim ctl As Control = cm.SourceControl
            Dim myTab As Integer = ctl.TabIndex
            Dim neTab As Integer
            Dim neTdm As Integer
            Select Case myTab
                Case Is < (24)
                    neTdm = 0
                    neTab = myTab
                Case Is < (2 * (24))
                    neTdm = 1
                    neTab = myTab - (24)
                Case Is < (3 * (24))
                    neTdm = 2
                    neTab = myTab - (2 * (24))
                Case Else
                    neTdm = 3
                    neTab = myTab - (3 * (24))
            End Select

            ' Only Now changes, so the cell becomes pending if the unit had it assigned.
            TdmAssignStsNow(neTdm, neTab) = False
            If TdmAssignStsNow(neTdm, neTab) <> TdmAssignStsVal(neTdm, neTab) Then
                ctl.BackColor = Color.Wheat
            Else
                ctl.BackColor = SystemColors.Control
            End If
            ' Redraw rewrites the cell's text to "-" and recomputes every colour.
            Redraw()
            ' m_IsEdited follows checkForConfig, so the event is raised only while the flag is
            ' set.
            m_IsEdited = checkForConfig()
            If m_IsEdited Then
                RaiseEvent OnValueChange()
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".clrsts_Click")
        End Try
    End Sub

    ''' <summary>
    ''' Unassigns every slot of the pipe that owns the clicked STS cell.
    ''' </summary>
    Private Sub ClearTdmSts_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClearTdmSts.Click
        Try
            Dim myMenu As MenuItem = CType(sender, MenuItem)
            Dim cm As ContextMenu = myMenu.GetContextMenu()
            Dim ctl As Control = cm.SourceControl
            Dim myTab As Integer = ctl.TabIndex
            Dim neTab As Integer
            Dim neTdm As Integer
            Select Case myTab
                Case Is < (24)
                    neTdm = 0
                Case Is < (2 * (24))
                    neTdm = 1
                Case Is < (3 * (24))
                    neTdm = 2
                Case Else
                    neTdm = 3
            End Select
            ' Clears all 24 slots of the pipe owning the clicked cell, including slots at or above
            ' PortModeVal.
            For neTab = 0 To 24 - 1
                TdmAssignStsNow(neTdm, neTab) = False
                ' ColorSts resets each cell's colour, and the Redraw below then rewrites text and
                ' colours from Now.
                ColorSts(neTdm, neTab)
            Next
            Redraw()
            m_IsEdited = checkForConfig()
            If m_IsEdited Then
                RaiseEvent OnValueChange()
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".clrTdmSts_Click")
        End Try
    End Sub

    ''' <summary>
    ''' Unassigns all 96 STS cells across the four pipes. The clicked cell is used only to reach the
    ''' menu.
    ''' </summary>
    Private Sub ClrAllSts_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClearAllSts.Click
        Try
            Dim myMenu As MenuItem = CType(sender, MenuItem)
            Dim cm As ContextMenu = myMenu.GetContextMenu()
            Dim ctl As Control = cm.SourceControl
            Dim myTab As Integer = ctl.TabIndex
            Dim neTab As Integer
            Dim neTdm As Integer
            For neTdm = 0 To 4 - 1
                For neTab = 0 To 24 - 1
                    TdmAssignStsNow(neTdm, neTab) = False
                    ColorSts(neTdm, neTab)
                Next
            Next
            Redraw()
            m_IsEdited = checkForConfig()
            If m_IsEdited Then
                RaiseEvent OnValueChange()
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".clrAllSts_Click")
        End Try
    End Sub

    ''' <summary>
    ''' Assigns the clicked slot to its pipe. The conditions cmSts_Popup checked before enabling
    ''' this item are not checked again here.
    ''' </summary>
    Private Sub StsSlot_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ConnectSts.Click
        Try
            Dim myMenu As MenuItem = CType(sender, MenuItem)
            Dim cm As ContextMenu = myMenu.GetContextMenu()
            Dim ctl As Control = cm.SourceControl
            Dim myTab As Integer = ctl.TabIndex
            Dim neTab As Integer
            Dim neTdm As Integer
            Select Case myTab
                Case Is < (24)
                    neTdm = 0
                    neTab = myTab
                Case Is < (2 * (24))
                    neTdm = 1
                    neTab = myTab - (24)
                Case Is < (3 * (24))
                    neTdm = 2
                    neTab = myTab - (2 * (24))
                Case Else
                    neTdm = 3
                    neTab = myTab - (3 * (24))
            End Select

            ' Example: clicking slot 5 of pipe 3 (TabIndex 52) sets TdmAssignStsNow(2, 4).
            TdmAssignStsNow(neTdm, neTab) = True
            If TdmAssignStsNow(neTdm, neTab) <> TdmAssignStsVal(neTdm, neTab) Then
                ctl.BackColor = Color.Wheat
            Else
                ctl.BackColor = SystemColors.Control
            End If
            Redraw()
            m_IsEdited = checkForConfig()
            If m_IsEdited Then
                RaiseEvent OnValueChange()
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".StsSlot_Click")
        End Try
    End Sub

    ''' <summary>
    ''' Called by the host with a slot count. Slot indices from that count up are unassigned in
    ''' every pipe. Example: NumSlots 12 clears indices 12 to 23, shown as slots 13 to 24. Raising
    ''' the count later does not restore cells that were cleared.
    ''' </summary>
    Public Sub Clear_Extra_Slots(ByVal NumSlots As Integer)
        Try
            ' nslots starts at 99, so the first call with any count up to 24 takes this branch.
            ' Slots from NumSlots on are unassigned, which marks the control edited when they
            ' were assigned.
            If NumSlots < nslots Then
                Dim slot As Integer
                For tdm As Integer = 0 To 4 - 1
                    For slot = NumSlots To 24 - 1
                        TdmAssignStsNow(tdm, slot) = False
                        ColorSts(tdm, slot)
                    Next
                Next
                Redraw()
                m_IsEdited = checkForConfig()
                If m_IsEdited Then
                    RaiseEvent OnValueChange()
                End If
            End If
            ' The stored count is what the STS popup passes on to AnyLeft.
            nslots = NumSlots
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".Clear_Extra_Slots()")
        End Try
    End Sub

    ''' <summary>
    ''' Removes the PVID shown on the clicked label from its pipe.
    ''' </summary>
    Private Sub ClearPvid_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClearPvid.Click
        Try
            Dim myMenu As MenuItem = CType(sender, MenuItem)
            Dim cm As ContextMenu = myMenu.GetContextMenu()
            Dim ctl As Control = cm.SourceControl
            Dim myTab As Integer = ctl.TabIndex
            Dim neTab As Integer
            Dim neTdm As Integer
            ' Nothing happens unless power mode is on.
            If m_PowerMode Then
                Select Case myTab - (100)
                    Case Is < (63)
                        neTdm = 0
                    Case Is < (2 * (63))
                        neTdm = 1
                    Case Is < (3 * (63))
                        neTdm = 2
                    Case Else
                        neTdm = 3
                End Select
                ' The PVID comes from the label text, because the labels are packed. Only this
                ' label changes to "-"; the other labels keep their positions until the next
                ' Redraw.
                neTab = CInt(ctl.Text) - 1
                ' Example: a label showing "10" on pipe 2 clears TdmAssignPvidNow(1, 9).
                TdmAssignPvidNow(neTdm, neTab) = False
                PvidMap(neTdm, neTab) = -1
                ctl.Text = "-"
                If TdmAssignPvidNow(neTdm, neTab) <> TdmAssignPvidVal(neTdm, neTab) Then
                    ctl.BackColor = Color.Wheat
                Else
                    ctl.BackColor = SystemColors.Control
                End If
                m_IsEdited = checkForConfig()
                If m_IsEdited Then
                    RaiseEvent OnValueChange()
                End If
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".clrPvid_Click")
        End Try
    End Sub

    ''' <summary>
    ''' Removes every PVID from the pipe that owns the clicked label, one position and one PVID
    ''' index at a time.
    ''' </summary>
    Private Sub ClrTdmPvid_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClearTdmPvid.Click
        Try
            Dim myMenu As MenuItem = CType(sender, MenuItem)
            Dim cm As ContextMenu = myMenu.GetContextMenu()
            Dim ctl As Control = cm.SourceControl
            Dim myTab As Integer = ctl.TabIndex
            Dim neTab As Integer
            Dim neTdm As Integer
            Select Case myTab - (100)
                Case Is < (63)
                    neTdm = 0
                Case Is < (2 * (63))
                    neTdm = 1
                Case Is < (3 * (63))
                    neTdm = 2
                Case Else
                    neTdm = 3
            End Select
            For neTab = 0 To 63 - 1
                TdmAssignPvidNow(neTdm, neTab) = False
                ' ClrSlot sets each label to "-" first, so ColorPvid then resets its colour. No
                ' Redraw follows, so the labels stay blank until the next one.
                ClrSlot(neTdm, neTab)
                ColorPvid(neTdm, neTab)
            Next
            m_IsEdited = checkForConfig()
            If m_IsEdited Then
                RaiseEvent OnValueChange()
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".clrTdmPvid_Click")
        End Try
    End Sub

    ''' <summary>
    ''' Removes every PVID from all four pipes and blanks all 252 labels.
    ''' </summary>
    Private Sub ClrAllPvid_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClearAllPvid.Click
        Try
            Dim myMenu As MenuItem = CType(sender, MenuItem)
            Dim cm As ContextMenu = myMenu.GetContextMenu()
            Dim ctl As Control = cm.SourceControl
            Dim myTab As Integer = ctl.TabIndex
            Dim neTab As Integer
            Dim neTdm As Integer
            For neTdm = 0 To 4 - 1
                For neTab = 0 To 63 - 1
                    TdmAssignPvidNow(neTdm, neTab) = False
                    ClrSlot(neTdm, neTab)
                    ColorPvid(neTdm, neTab)
                Next
            Next
            m_IsEdited = checkForConfig()
            If m_IsEdited Then
                RaiseEvent OnValueChange()
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".clrAllPvid_Click")
        End Try
    End Sub

    ''' <summary>
    ''' Handles every item of the Assign D-PVLAN submenu, as wired in New. Adds the chosen PVID to
    ''' the pipe whose label was right-clicked.
    ''' </summary>
    Private Sub pvSlot_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Dim myMenu As MenuItem = CType(sender, MenuItem)
            Dim cm As ContextMenu = myMenu.GetContextMenu()
            Dim ctl As Control = cm.SourceControl
            Dim myTab As Integer = ctl.TabIndex
            Dim neTab As Integer
            Dim neTdm As Integer
            Select Case myTab - (100)
                Case Is < (63)
                    neTdm = 0
                Case Is < (2 * (63))
                    neTdm = 1
                Case Is < (3 * (63))
                    neTdm = 2
                Case Else
                    neTdm = 3
            End Select
            ' The submenu item's Index is the PVID index, 0 to 62.
            neTab = myMenu.Index
            TdmAssignPvidNow(neTdm, neTab) = True
            PvidMap(neTdm, neTab) = neTab
            ' The clicked label shows the new PVID at once. The packed order is only rebuilt on
            ' the next Redraw.
            ctl.Text = CStr(neTab + 1)
            If TdmAssignPvidNow(neTdm, neTab) <> TdmAssignPvidVal(neTdm, neTab) Then
                ctl.BackColor = Color.Wheat
            Else
                ctl.BackColor = SystemColors.Control
            End If
            m_IsEdited = checkForConfig()
            If m_IsEdited Then
                RaiseEvent OnValueChange()
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".pvslot_Click")
        End Try
    End Sub

    ''' <summary>
    ''' True when any pipe has this slot index assigned. cmSts_Popup uses it to keep each slot
    ''' number on one pipe at a time.
    ''' </summary>
    Private Function StsAssigned(ByVal slot As Integer) As Boolean
        Return (TdmAssignStsNow(0, slot) Or TdmAssignStsNow(1, slot) _
        Or TdmAssignStsNow(2, slot) Or TdmAssignStsNow(3, slot))
    End Function
    ''' <summary>
    ''' True when the pipe has at least one slot assigned in Now.
    ''' </summary>
    Private Function AnyStsAssigned(ByVal Tdm As Integer) As Boolean
        Dim myIndex As Integer
        For myIndex = 0 To 24 - 1
            If TdmAssignStsNow(Tdm, myIndex) Then
                Return True
            End If
        Next
        Return False
    End Function
    Private Function SlotsLeft(ByVal Tdm As Integer) As Boolean
        Dim myIndex As Integer
        Dim total As Integer = 0
        For myIndex = 0 To 3 Step 1
            total += NumSlotsVal(myIndex)
        Next
        ' Adds the NumSlots values read from the unit for all four pipes. With 4, 4, 4 and 0
        ' against a PortModeVal of 12, the sum of 12 still passes. Pending edits held in
        ' NumSlotsNow are not counted.
        Return total <= PortModeVal
    End Function

    Private Function AnyLeft(ByVal myTdm As Integer, ByVal mySts As Integer, ByVal nslots As Integer) As Boolean
        Try
            Dim nTotal As Integer = 0
            Dim myControl As Control
            Dim myTab As Integer
            Dim thisTdm As Integer
            Dim myLabel As Label
            Dim MaxSlots As Int32
            ' TdmMode sets the limit on assigned STS cells across all pipes. An unrecognised or
            ' unset mode allows all 24.
            Select Case m_TdmMode
                Case "CBW-4"
                    MaxSlots = 4
                Case "CBW-6"
                    MaxSlots = 6
                Case "CBW-12"
                    MaxSlots = 12
                Case "CBW-24"
                    MaxSlots = 24
                Case Else
                    MaxSlots = 24
            End Select

            For Each myControl In Me.Controls
                myTab = myControl.TabIndex
                thisTdm = myTab \ 24
                ' Only the generated STS cells, TabIndex below 96, are counted.
                If myTab < (96) Then
                    myTab = myTab Mod (24)
                    myLabel = CType(myControl, Label)
                    ' Counts every STS cell not showing "-" across all four pipes. With TdmMode
                    ' "CBW-6" and six cells assigned, no more can be added.
                    If myLabel.Text <> "-" Then
                        nTotal += 1
                    End If
                End If
            Next
            ' Example: with "CBW-4" and three cells assigned, 3 < 4, so one more cell may be
            ' added.
            Return nTotal < MaxSlots
        Catch ex As Exception
            ' After an exception the function falls through and returns False, which leaves Assign
            ' disabled.
            RaiseEvent PassError(ex, Me.Name & ".AnyLeft")
        End Try
    End Function

    ''' <summary>
    ''' True when the pipe carries at least one PVID in Now.
    ''' </summary>
    Private Function AnyPvidAssigned(ByVal Tdm As Integer) As Boolean
        Dim myIndex As Integer
        For myIndex = 0 To 63 - 1
            If PvidAssigned(Tdm, myIndex) Then
                Return True
            End If
        Next
        Return False
    End Function
    ''' <summary>
    ''' Reads Now, so pending additions and removals are counted.
    ''' </summary>
    Private Function PvidAssigned(ByVal Tdm As Integer, ByVal pvid As Integer) As Boolean
        Return TdmAssignPvidNow(Tdm, pvid)
    End Function

    ''' <summary>
    ''' Each toggle reapplies the menu state to every PVID label in all four panels.
    ''' </summary>
    Private Sub lblSlot24_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblSlot24.MouseDown
        'Toggles the tdm pvid for configuration
        If e.Button = MouseButtons.Right And (sender.ModifierKeys And Keys.Shift) = Keys.Shift Then
            m_PvidsConfigurable = Not m_PvidsConfigurable
            Enable_PvidMenus(m_PvidsConfigurable)
        End If
    End Sub

    ''' <summary>
    ''' Attaches cmPvid to, or removes it from, the generated PVID labels of all four panels.
    ''' </summary>
    Private Sub Enable_PvidMenus(ByVal state As Boolean)
        Dim pnl As Panel = Nothing
        Dim myLabel As Label
        For tdm As Integer = 0 To 3
            Select Case tdm
                Case 0
                    pnl = Me.pnlTdm1
                Case 1
                    pnl = Me.pnlTdm2
                Case 2
                    pnl = Me.pnlTdm3
                Case Else
                    pnl = Me.pnlTdm4
            End Select
            For bit As Integer = 0 To 62
                myLabel = Nothing
                For Each myLabel In pnl.Controls
                    ' Only generated PVID labels, TabIndex 100 and up, gain or lose the menu.
                    If myLabel.TabIndex > 99 Then
                        If state Then
                            myLabel.ContextMenu = cmPvid
                        Else
                            myLabel.ContextMenu = Nothing
                        End If
                    End If
                Next
                ' After the inner loop, myLabel is the last label in the panel. It gets cmPvid
                ' again when state is True.
                If Not myLabel Is Nothing AndAlso state Then
                    myLabel.ContextMenu = cmPvid
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' Compares Now with Val over every STS and PVID cell and stops at the first difference.
    ''' </summary>
    Private Function checkForConfig() As Boolean
        'Returns true of there is a configure needed
        Try
            For j As Integer = 0 To 3 Step 1
                For i As Integer = 0 To 24 - 1 Step 1
                    If TdmAssignStsNow(j, i) <> TdmAssignStsVal(j, i) Then
                        Return True
                    End If
                Next i
                For i As Integer = 0 To 63 - 1 Step 1
                    If TdmAssignPvidNow(j, i) <> TdmAssignPvidVal(j, i) Then
                        Return True
                    End If
                Next i
            Next j
            ' NumSlots is not compared above. Falling back to m_IsEdited means the flag stays set
            ' once set, even if every cell is put back. Only Init, Cancel, Undo or a successful
            ' ConfigureDone clears it.
            Return m_IsEdited
        Catch
            Return False
        End Try

    End Function

#Region "Help Text"

    ''' <summary>
    ''' Posts help text for the STS cell under the mouse, working out the pipe and slot from
    ''' TabIndex.
    ''' </summary>
    Private Sub StsEnter(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim myText As String = ""
        Try
            ' sender is an Object, so TabIndex is read by late binding.
            Dim myTab As Integer = sender.TabIndex
            Dim NewTdm As Integer
            Select Case myTab
                Case Is < (24)
                    NewTdm = 0
                Case Is < (2 * (24))
                    NewTdm = 1
                    myTab -= (1 * (24))
                Case Is < (3 * (24))
                    NewTdm = 2
                    myTab -= (2 * (24))
                Case Else
                    NewTdm = 3
                    myTab -= (3 * (24))
            End Select
            ' Slot indices at or above PortModeVal are reported as not applicable. Otherwise the text reports
            ' Val, the value read from the unit, not a pending edit.
            If myTab >= Me.PortModeVal Then
                myText = "Not applicable to the selected Line Port Mode"
            Else
                ' Example: TabIndex 30 gives pipe index 1 and slot index 6. With PortModeVal above
                ' 6 and the slot assigned on the unit, the text is "SPE Slot #7 IS carrying TDM
                ' pipe #2".
                myText = "SPE Slot #" & CStr(myTab + 1)
                If TdmAssignStsVal(NewTdm, myTab) Then
                    myText &= " IS"
                Else
                    myText &= " is NOT"
                End If
                myText &= " carrying TDM pipe #" & CStr(NewTdm + 1)
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".StsEnter")
        End Try
        ' Raised after the Try, so help text is always sent. If building it failed, an empty
        ' string is sent.
        RaiseEvent OnHelpDescriptionChange(myText)
    End Sub

    ''' <summary>
    ''' Posts help text for the PVID label under the mouse.
    ''' </summary>
    Private Sub PvidEnter(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim myText As String = ""
        Try
            Dim myLabel As Label = CType(sender, Label)
            ' Example: TabIndex 170 gives 70 here, and the Select below turns it into pipe index
            ' 1, position 7.
            Dim myTab As Integer = myLabel.TabIndex - 100
            Dim NewTdm As Integer
            Select Case myTab
                Case Is < (63)
                    NewTdm = 0
                Case Is < (2 * (63))
                    NewTdm = 1
                    myTab -= (1 * (63))
                Case Is < (3 * (63))
                    NewTdm = 2
                    myTab -= (2 * (63))
                Case Else
                    NewTdm = 3
                    myTab -= (3 * (63))
            End Select
            If myLabel.Text <> "-" And myLabel.Text <> "" Then
                ' For a filled label the number comes from its text. Values run from 1 to 63, so
                ' only the first case can match, and myTab is left as the PVID index.
                myTab = CInt(myLabel.Text) - 1
                Select Case myTab
                    Case Is < (63)
                    Case Is < (2 * (63))
                        myTab -= (1 * (63))
                    Case Is < (3 * (63))
                        myTab -= (2 * (63))
                    Case Else
                        myTab -= (3 * (63))
                End Select

                myText = "PVID #" & CStr(myTab + 1)
                If TdmAssignPvidVal(NewTdm, myTab) Then
                    myText &= " IS carried in TDM pipe #" & CStr(NewTdm + 1)
                Else
                    myText &= " is NOT carried in TDM pipe #" & CStr(NewTdm + 1)
                End If
            Else
                ' For an empty label, myTab is still the label position from TabIndex, so the text
                ' names that position.
                myText = "Slot #" & CStr(myTab + 1) & " is not used"
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".PvidEnter")
        End Try
        RaiseEvent OnHelpDescriptionChange(myText)
    End Sub

    ''' <summary>
    ''' Sending an empty string clears the host's help text.
    ''' </summary>
    Private Sub CellLeave(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RaiseEvent OnHelpDescriptionChange("")
    End Sub
    Private Sub SlotEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles lblSlot1.MouseEnter, lblSlot1.MouseEnter, lblSlot1.MouseEnter, lblSlot1.MouseEnter, lblSlot1.MouseEnter, _
    lblSlot2.MouseEnter, lblSlot3.MouseEnter, lblSlot4.MouseEnter, lblSlot5.MouseEnter, lblSlot6.MouseEnter, _
    lblSlot7.MouseEnter, lblSlot8.MouseEnter, lblSlot9.MouseEnter, lblSLot10.MouseEnter, lblSlot11.MouseEnter, _
    lblSlot12.MouseEnter, lblSlot13.MouseEnter, lblSlot14.MouseEnter, lblSlot15.MouseEnter, lblSlot16.MouseEnter, _
    lblSlot17.MouseEnter, lblSlot18.MouseEnter, lblSlot19.MouseEnter, lblSlot20.MouseEnter, lblSlot21.MouseEnter, _
    lblSlot22.MouseEnter, lblSlot23.MouseEnter, lblSlot24.MouseEnter
        ' sender is one of the lblSlot header labels, cast here so its TabIndex can be read.
        Dim myLabel As Label = CType(sender, Label)
        ' Slot header labels have TabIndex 410 to 433, so subtracting 409 gives the slot number 1
        ' to 24.
        RaiseEvent OnHelpDescriptionChange("Slot #" & CStr(myLabel.TabIndex - 409) & " assignments for TDM pipes")
    End Sub
    Private Sub SlotLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles lblSlot1.MouseLeave, lblSlot1.MouseLeave, lblSlot1.MouseLeave, lblSlot1.MouseLeave, lblSlot1.MouseLeave, _
    lblSlot2.MouseLeave, lblSlot3.MouseLeave, lblSlot4.MouseLeave, lblSlot5.MouseLeave, lblSlot6.MouseLeave, _
    lblSlot7.MouseLeave, lblSlot8.MouseLeave, lblSlot9.MouseLeave, lblSLot10.MouseLeave, lblSlot11.MouseLeave, _
    lblSlot12.MouseLeave, lblSlot13.MouseLeave, lblSlot14.MouseLeave, lblSlot15.MouseLeave, lblSlot16.MouseLeave, _
    lblSlot17.MouseLeave, lblSlot18.MouseLeave, lblSlot19.MouseLeave, lblSlot20.MouseLeave, lblSlot21.MouseLeave, _
    lblSlot22.MouseLeave, lblSlot23.MouseLeave, lblSlot24.MouseLeave
        RaiseEvent OnHelpDescriptionChange("")
    End Sub
    ''' <summary>
    ''' Posts help text for the column headers. Any sender not matched below is treated as lblPvid4.
    ''' </summary>
    Private Sub TdmEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles lblPvid1.MouseEnter, lblPvid2.MouseEnter, lblPvid3.MouseEnter, lblPvid4.MouseEnter, _
    lblSts1.MouseEnter, lblSts2.MouseEnter, lblSts3.MouseEnter, lblSts4.MouseEnter
        Dim mytext As String
        If sender Is Me.lblSts1 Then
            mytext = "STS-1 assignments for TDM pipe #1"
        ElseIf sender Is Me.lblSts2 Then
            mytext = "STS-1 assignments for TDM pipe #2"
        ElseIf sender Is Me.lblSts3 Then
            mytext = "STS-1 assignments for TDM pipe #3"
        ElseIf sender Is Me.lblSts4 Then
            mytext = "STS-1 assignments for TDM pipe #4"
        ElseIf sender Is Me.lblPvid1 Then
            mytext = "PVID assignments for TDM pipe #1"
        ElseIf sender Is Me.lblPvid2 Then
            mytext = "PVID assignments for TDM pipe #2"
        ElseIf sender Is Me.lblPvid3 Then
            mytext = "PVID assignments for TDM pipe #3"
        Else
            mytext = "PVID assignments for TDM pipe #4"
        End If
        RaiseEvent OnHelpDescriptionChange(mytext)
    End Sub

    Private Sub TdmLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles lblSts1.MouseLeave, lblSts2.MouseLeave, lblSts3.MouseLeave, lblSts4.MouseLeave, _
    lblPvid1.MouseLeave, lblPvid2.MouseLeave, lblPvid3.MouseLeave, lblPvid4.MouseLeave
        RaiseEvent OnHelpDescriptionChange("")
    End Sub

#End Region


#End Region


End Class
