' Displays intruder information for eight ports as eight labels and lets the user request a
' per-port intruder clear through a context menu. Init resolves datapoint indices by name for the
' group and must run before RefreshFromArray, which reads incoming group data into the per-port
' arrays and calls Redraw to set each label's text, colour and help tag. A menu click sets a
' port's pending clear value, and Configure turns every port whose pending value differs from its
' baseline into write rows plus a matching undo entry. ConfigureDone and Undo then pop that undo
' stack, and the edited flag gates refreshes so pending changes are not overwritten.
Imports VALREVEX.Media
Imports VALREVEX.Service.Data
Imports VALREVEX.Service.Extensions

Public Class valrevexGbeIntruder
    Inherits UserControl
    Implements DatapointCustomControl
    Const nameIntruder1 As String = "IntruderMac1"
    Const nameIntruder2 As String = "IntruderMac2"
    Const nameIntruder3 As String = "IntruderMac3"
    Const nameIntruder4 As String = "IntruderMac4"
    Const nameIntruder5 As String = "IntruderMac5"
    Const nameIntruder6 As String = "IntruderMac6"
    Const nameIntruder7 As String = "IntruderMac7"
    Const nameIntruder8 As String = "IntruderMac8"

    Const nameAssigned As String = "PortAssigned"
    Const nameAlarmEnabled As String = "AlarmEnabled"

    Const nameSecurityStatus1 As String = "SecurityStatus1"
    Const nameSecurityStatus2 As String = "SecurityStatus2"
    Const nameSecurityStatus3 As String = "SecurityStatus3"
    Const nameSecurityStatus4 As String = "SecurityStatus4"
    Const nameSecurityStatus5 As String = "SecurityStatus5"
    Const nameSecurityStatus6 As String = "SecurityStatus6"
    Const nameSecurityStatus7 As String = "SecurityStatus7"
    Const nameSecurityStatus8 As String = "SecurityStatus8"

    Const nameClrIntruder As String = "ClearIntruder"


    ''' <summary>
    ''' Stored as Short but exposed as Integer through valrevexGrpIndex; Init uses grpindex - 1 as
    ''' the group argument when looking up datapoints.
    ''' </summary>
    Public grpindex As Short = 0    'Group Index
    Private dpIntruder1 As IDatapoint = Nothing
    Private dpIntruder2 As IDatapoint = Nothing
    Private dpIntruder3 As IDatapoint = Nothing
    Private dpIntruder4 As IDatapoint = Nothing
    Private dpIntruder5 As IDatapoint = Nothing
    Private dpIntruder6 As IDatapoint = Nothing
    Private dpIntruder7 As IDatapoint = Nothing
    Private dpIntruder8 As IDatapoint = Nothing
    Private dpAssigned As IDatapoint = Nothing
    ''' <summary>
    ''' Index fields are filled by Init and serve both as datapoint indices for un.Datapoint and as
    ''' positions in the GroupData array passed to RefreshFromArray.
    ''' </summary>
    Private Intruder1Index As Short
    Private Intruder2Index As Short
    Private Intruder3Index As Short
    Private Intruder4Index As Short
    Private Intruder5Index As Short
    Private Intruder6Index As Short
    Private Intruder7Index As Short
    Private Intruder8Index As Short
    Private AssignedIndex As Short
    Private AlarmEnabledIndex As Short
    Private SecurityStatus1Index As Short
    Private SecurityStatus2Index As Short
    Private SecurityStatus3Index As Short
    Private SecurityStatus4Index As Short
    Private SecurityStatus5Index As Short
    Private SecurityStatus6Index As Short
    Private SecurityStatus7Index As Short
    Private SecurityStatus8Index As Short
    Private ClrIntruderIndex As Short

    'Now Variables
    Private IntruderVal(8) As String
    ''' <summary>
    ''' These arrays have upper bound 8, so nine elements, but only elements 0 to 7 are read or
    ''' written, one per port.
    ''' </summary>
    Private AssignedVal(8) As Boolean
    Private AlarmEnabledVal(8) As Boolean
    Private SecurityStatusVal(8) As String
    ''' <summary>
    ''' ClrIntruderNow holds the pending clear value per port and ClrIntruderVal the last value
    ''' received from the device; any port where the two differ counts as an edit to send.
    ''' </summary>
    Private ClrIntruderNow(8) As String
    Private ClrIntruderVal(8) As String

    'Undo
    Private UndoIndicesCollection As New Collection
    Private UndoValuesCollection As New Collection


    Private m_IsEdited As Boolean

    ''' <summary>
    ''' Elements start False, so each port shows "Intruder Detection Disabled" until
    ''' valrevexIntrusionEnabled is set for it.
    ''' </summary>
    Private m_IntruderEnabled(8) As Boolean

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' The Select always matches because the loop range equals the case range; each label's
        ' TabIndex equals its zero-based port number, which Redraw and AckMac_Click use to find
        ' the port.
        For i As Integer = 0 To 7
            Select Case i
                Case 0 To 7
                    Dim lbl1 As New Label
                    Me.Controls.Add(lbl1)
                    lbl1.Name = "IntruderMac" & (i + 1)
                    lbl1.Height = 21
                    lbl1.Width = 114
                    ' Stacks labels vertically: for i = 3, Top = 2 + 3 * 21 = 65; i Mod 9 equals i
                    ' here because i never exceeds 7.
                    lbl1.Top = 2 + ((i Mod 9) * lbl1.Height)
                    lbl1.Left = 0
                    lbl1.TabIndex = i
                    lbl1.BorderStyle = BorderStyle.Fixed3D
                    lbl1.Font = New Font("Tahoma", 8.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                    lbl1.TextAlign = ContentAlignment.MiddleCenter
                    AddHandler lbl1.MouseEnter, AddressOf LblEnter
                    AddHandler lbl1.MouseLeave, AddressOf CellLeave
                    lbl1.ContextMenuStrip = cmClrMenu
            End Select
        Next
        ' Only the first menu item is wired; clicking it on any label runs AckMac_Click for that
        ' label's port.
        Dim cme As ToolStripItem = cmClrMenu.Items(0)  'AckMAC
        AddHandler cme.Click, AddressOf AckMac_Click
    End Sub

    <System.ComponentModel.Description("The subscription group index for this datapoint")> _
    <System.ComponentModel.DefaultValue(0)> _
    <System.ComponentModel.Category("_VistaNET")> _
    Public Property valrevexGrpIndex() As Integer
        Get
            valrevexGrpIndex = grpindex
        End Get
        Set(ByVal value As Integer)
            grpindex = CType(value, Short)
        End Set
    End Property

    <System.ComponentModel.Description("Indicates whether or not Intrusion detection is enabled for a particular port")> _
    <System.ComponentModel.Category("_VistaNET")> _
    <System.ComponentModel.DefaultValue(True)> _
    Public Property valrevexIntrusionEnabled(ByVal Index As Integer) As Boolean
        Get
            ' Index is not range-checked here; 0 to 7 are the ports Redraw reads, and values
            ' outside 0 to 8 raise an index exception.
            valrevexIntrusionEnabled = m_IntruderEnabled(Index)
        End Get
        Set(ByVal value As Boolean)
            m_IntruderEnabled(Index) = value
        End Set
    End Property


    Public Sub GetValueArray(ByRef Values As System.Array)
        Values = Nothing
    End Sub

    Public Sub GetIndicesArray(ByRef ArrayIndices As System.Array)
        ArrayIndices = Nothing
    End Sub

    Private Event OnValueChange As ValueChangeHandler Implements DatapointCustomControl.OnValueChanged
    Public Event OnHelpDescriptionChange As HelpChangeHandler Implements valrevexCustomControl.OnHelpDescriptionChange
    Private Event PassError As PassErrorHandler Implements valrevexCustomControl.OnError

    Private ReadOnly Property ControlType() As DatapointCustomControlTypes Implements valrevexCustomControl.ControlType
        Get
            ControlType = DatapointCustomControlTypes.ValrevexGbeIntruder
        End Get
    End Property

    Private ReadOnly Property GroupIndex1() As Integer Implements DatapointCustomControl.GroupIndex
        Get
            GroupIndex1 = grpindex
        End Get
    End Property

    Public ReadOnly Property IsEdited() As Boolean Implements DatapointCustomControl.IsEdited
        Get
            IsEdited = m_IsEdited
        End Get
    End Property

    Private Function ConfigureCount1(ByVal BothSides As Boolean) As Short Implements DatapointCustomControl.ConfigureCount
        ConfigureCount1 = GetConfigureCount()
    End Function

    Private ReadOnly Property UndoCount1() As Short Implements DatapointCustomControl.UndoCount
        Get
            If UndoValuesCollection.Count = 0 Then
                UndoCount1 = CType(0, Short)
            Else
                ' The Collection is one-based, so item Count is the most recently pushed undo
                ' array; its length is the number of ports changed by the last Configure.
                UndoCount1 = CType(UndoValuesCollection(UndoValuesCollection.Count).Length, Short)
            End If
        End Get
    End Property

    ''' <summary>
    ''' Reports eight rows of (ClrIntruderIndex + 1, port) for ports 0 to 7; the +1 form matches
    ''' SetValue, which subtracts 1 before comparing with ClrIntruderIndex.
    ''' </summary>
    Private ReadOnly Property DatapointAndArrayIndices1() As System.Array Implements DatapointCustomControl.DatapointAndArrayIndices
        Get
            Dim PortCount As Integer = 8
            Dim DpArrayIdxArray As System.Array
            Try
                ' A two-dimensional Int16 array of 8 rows by 2 columns; the Integer values
                ' assigned below are converted on assignment.
                DpArrayIdxArray = System.Array.CreateInstance(System.Type.GetType("System.Int16"), PortCount, 2)
                Dim ArrIdx As Integer = 0
                For i As Integer = 0 To 7
                    DpArrayIdxArray(ArrIdx, 0) = ClrIntruderIndex + 1
                    DpArrayIdxArray(ArrIdx, 1) = i
                    ArrIdx += 1
                Next
                DatapointAndArrayIndices1 = DpArrayIdxArray
            Catch ex As Exception
                RaiseEvent PassError(ex, Me.Name & ".DpAndArrayIndices")
                DatapointAndArrayIndices1 = Nothing
            End Try
        End Get
    End Property

    Public Function ValueTag(ByVal Val As Object) As Byte

    End Function

    Private ReadOnly Property Access1() As DatapointAccess Implements DatapointCustomControl.Access
        Get
            Access1 = DatapointAccess.DirectOut
        End Get
    End Property

    Private Sub Init(ByVal Obj As Object, ByVal Data As System.Array) Implements valrevexCustomControl.Init
        Try
            ' A Nothing argument exits quietly, while an object that is not an IUnit throws on
            ' this conversion and lands in the Catch, which disables the control.
            Dim un As IUnit = Obj
            If un Is Nothing Then Exit Sub
            Dim idx As Integer = (grpindex - 1)
            Intruder1Index = CType(un.DatapointIndexByName(idx, nameIntruder1), Short)
            Intruder2Index = CType(un.DatapointIndexByName(idx, nameIntruder2), Short)
            Intruder3Index = CType(un.DatapointIndexByName(idx, nameIntruder3), Short)
            Intruder4Index = CType(un.DatapointIndexByName(idx, nameIntruder4), Short)
            Intruder5Index = CType(un.DatapointIndexByName(idx, nameIntruder5), Short)
            Intruder6Index = CType(un.DatapointIndexByName(idx, nameIntruder6), Short)
            Intruder7Index = CType(un.DatapointIndexByName(idx, nameIntruder7), Short)
            Intruder8Index = CType(un.DatapointIndexByName(idx, nameIntruder8), Short)
            AssignedIndex = CType(un.DatapointIndexByName(idx, nameAssigned), Short)
            AlarmEnabledIndex = CType(un.DatapointIndexByName(idx, nameAlarmEnabled), Short)
            SecurityStatus1Index = CType(un.DatapointIndexByName(idx, nameSecurityStatus1), Short)
            SecurityStatus2Index = CType(un.DatapointIndexByName(idx, nameSecurityStatus2), Short)
            SecurityStatus3Index = CType(un.DatapointIndexByName(idx, nameSecurityStatus3), Short)
            SecurityStatus4Index = CType(un.DatapointIndexByName(idx, nameSecurityStatus4), Short)
            SecurityStatus5Index = CType(un.DatapointIndexByName(idx, nameSecurityStatus5), Short)
            SecurityStatus6Index = CType(un.DatapointIndexByName(idx, nameSecurityStatus6), Short)
            SecurityStatus7Index = CType(un.DatapointIndexByName(idx, nameSecurityStatus7), Short)
            SecurityStatus8Index = CType(un.DatapointIndexByName(idx, nameSecurityStatus8), Short)
            ClrIntruderIndex = CType(un.DatapointIndexByName(idx, nameClrIntruder), Short)


            ' Only the intruder MAC and assigned datapoint objects are kept; Redraw reads the
            ' intruder ones' Description for label help text.
            dpIntruder1 = un.Datapoint(idx, Intruder1Index)
            dpIntruder2 = un.Datapoint(idx, Intruder2Index)
            dpIntruder3 = un.Datapoint(idx, Intruder3Index)
            dpIntruder4 = un.Datapoint(idx, Intruder4Index)
            dpIntruder5 = un.Datapoint(idx, Intruder5Index)
            dpIntruder6 = un.Datapoint(idx, Intruder6Index)
            dpIntruder7 = un.Datapoint(idx, Intruder7Index)
            dpIntruder8 = un.Datapoint(idx, Intruder8Index)
            dpAssigned = un.Datapoint(idx, AssignedIndex)

            m_IsEdited = False

            ' Enabled must be set before RefreshFromArray, because that method does nothing while
            ' the control is disabled.
            Enabled = True
            If Data IsNot Nothing Then RefreshFromArray(Data)
        Catch ex As Exception
            Enabled = False
            RaiseEvent PassError(ex, Me.Name & ".Init")
        End Try
    End Sub

    Private Sub Cancel() Implements DatapointCustomControl.Cancel
        If m_IsEdited = True Then
            m_IsEdited = False
            For i As Integer = 0 To 7
                ClrIntruderNow(i) = ClrIntruderVal(i)
            Next
            Redraw()
        End If
    End Sub

    Private Sub Configure(ByVal BothSides As Boolean, ByRef ConfigValues As System.Array, ByRef ConfigIndices As System.Array) Implements DatapointCustomControl.Configure
        ' Both outputs stay Nothing when there is no edit or when an exception occurs before they
        ' are built.
        ConfigValues = Nothing
        ConfigIndices = Nothing
        Try
            If m_IsEdited = False Then Exit Sub
            Dim ConfigCount As Short = GetConfigureCount()
            Dim UndoCount As Short = GetUndoCount()
            ' Rows are sized by GetConfigureCount, which counts the same differing ports this loop
            ' writes, so j never passes the last row.
            ConfigIndices = System.Array.CreateInstance(System.Type.GetType("System.Int16"), CInt(ConfigCount), 2)
            ConfigValues = System.Array.CreateInstance(System.Type.GetType("System.Object"), CInt(ConfigCount))

            Dim UndoIndicesArray As System.Array = System.Array.CreateInstance(System.Type.GetType("System.Int16"), CType(UndoCount, Integer), 2)
            Dim UndoValuesArray As System.Array = System.Array.CreateInstance(System.Type.GetType("System.Object"), CInt(UndoCount))
            Dim j As Integer = 0

            ' Write rows carry the new pending value per changed port, with the port number as
            ' array index.
            For i As Integer = 0 To 7
                If ClrIntruderNow(i) <> ClrIntruderVal(i) Then
                    ConfigIndices(j, 0) = ClrIntruderIndex
                    ConfigIndices(j, 1) = i
                    ConfigValues(j) = ClrIntruderNow(i)
                    j += 1
                End If
            Next

            j = 0

            ' Second pass over the same ports builds the undo rows with the baseline values, so
            ' undo row k restores the port written by config row k.
            For i As Integer = 0 To 7
                If ClrIntruderVal(i) <> ClrIntruderNow(i) Then
                    UndoIndicesArray(j, 0) = ClrIntruderIndex
                    UndoIndicesArray(j, 1) = i
                    UndoValuesArray(j) = ClrIntruderVal(i)
                    j += 1
                End If
            Next

            ' Each Configure call pushes exactly one entry onto each stack, even though the write
            ' itself has not yet been confirmed.
            UndoValuesCollection.Add(UndoValuesArray)
            UndoIndicesCollection.Add(UndoIndicesArray)

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".Configure")
        End Try
    End Sub

    ''' <summary>
    ''' Counts ports whose pending clear value differs from the baseline; with a pending "Reset" on
    ''' ports 2 and 5 only, the result is 2, and it is 0 whenever the control is not edited.
    ''' </summary>
    Private Function GetConfigureCount() As Short
        Try
            If m_IsEdited = False Then GetConfigureCount = 0 : Exit Function

            Dim TotalCount As Short = 0
            Dim CountUso As Short = 0
            For i As Integer = 0 To 7
                If ClrIntruderNow(i) <> ClrIntruderVal(i) Then
                    CountUso += 1
                End If
            Next
            TotalCount += CountUso
            Return TotalCount

        Catch
        End Try
        Return 0
    End Function

    ''' <summary>
    ''' Uses the same comparison as GetConfigureCount with operands swapped, so both counts agree
    ''' and the config and undo arrays have equal lengths.
    ''' </summary>
    Private Function GetUndoCount() As Short
        If m_IsEdited = False Then GetUndoCount = 0 : Exit Function
        Dim TotalCount As Short = 0
        Dim CountUso As Short = 0
        For i As Integer = 0 To 7
            If ClrIntruderVal(i) <> ClrIntruderNow(i) Then
                CountUso += 1
            End If
        Next
        TotalCount += CountUso
        Return TotalCount
    End Function

    Private Sub ConfigureDone(ByVal Result As ConfigureResult) Implements DatapointCustomControl.ConfigureDone
        Try
            If m_IsEdited = True Then
                Select Case Result
                    ' Done clears the edited flag but keeps the undo entry that Configure pushed,
                    ' so it stays available to Undo later.
                    Case ConfigureResult.Done
                        m_IsEdited = False
                    ' An Undo result discards the entry just pushed and leaves m_IsEdited
                    ' unchanged, so the pending values remain for another attempt.
                    Case ConfigureResult.Undo
                        ' Both collections are popped here, so values and indices stay paired.
                        If UndoValuesCollection.Count > 0 Then UndoValuesCollection.Remove(UndoValuesCollection.Count)
                        If UndoIndicesCollection.Count > 0 Then UndoIndicesCollection.Remove(UndoIndicesCollection.Count)
                End Select
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".ConfigureDone")
        End Try
    End Sub

    ''' <summary>
    ''' Returns Nothing for both outputs when the stack is empty; otherwise it hands back and
    ''' removes the newest paired entry and clears the edited flag.
    ''' </summary>
    Private Sub Undo(ByRef Values As System.Array, ByRef ArrayIndices As System.Array) Implements DatapointCustomControl.Undo
        Try
            Values = Nothing
            ArrayIndices = Nothing
            If UndoValuesCollection.Count > 0 Then
                Values = CType(UndoValuesCollection(UndoValuesCollection.Count), Array)
                UndoValuesCollection.Remove(UndoValuesCollection.Count)
                ArrayIndices = CType(UndoIndicesCollection(UndoIndicesCollection.Count), Array)
                UndoIndicesCollection.Remove(UndoIndicesCollection.Count)
                m_IsEdited = False
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".Undo")
        End Try
    End Sub

    Private Sub RefreshFromArray(ByVal GroupData As System.Array) Implements DatapointCustomControl.RefreshFromArray
        Try
            ' Incoming data is ignored while the user has pending edits, so a refresh cannot
            ' overwrite a clear request that has not been sent yet.
            If Me.Enabled = True And m_IsEdited = False Then
                If GroupData Is Nothing Then Exit Sub
                ' Each intruder MAC and security status is its own datapoint with the value in
                ' element 0, while the assigned, alarm enabled and clear datapoints are arrays
                ' indexed by port.
                Dim Inarr1 As System.Array = GroupData.GetValue(Intruder1Index)
                Dim Inarr2 As System.Array = GroupData.GetValue(Intruder2Index)
                Dim Inarr3 As System.Array = GroupData.GetValue(Intruder3Index)
                Dim Inarr4 As System.Array = GroupData.GetValue(Intruder4Index)
                Dim Inarr5 As System.Array = GroupData.GetValue(Intruder5Index)
                Dim Inarr6 As System.Array = GroupData.GetValue(Intruder6Index)
                Dim Inarr7 As System.Array = GroupData.GetValue(Intruder7Index)
                Dim Inarr8 As System.Array = GroupData.GetValue(Intruder8Index)

                Dim AsArray As System.Array = GroupData.GetValue(AssignedIndex)
                Dim AlArray As System.Array = GroupData.GetValue(AlarmEnabledIndex)
                Dim Sc1Array As System.Array = GroupData.GetValue(SecurityStatus1Index)
                Dim Sc2Array As System.Array = GroupData.GetValue(SecurityStatus2Index)
                Dim Sc3Array As System.Array = GroupData.GetValue(SecurityStatus3Index)
                Dim Sc4Array As System.Array = GroupData.GetValue(SecurityStatus4Index)
                Dim Sc5Array As System.Array = GroupData.GetValue(SecurityStatus5Index)
                Dim Sc6Array As System.Array = GroupData.GetValue(SecurityStatus6Index)
                Dim Sc7Array As System.Array = GroupData.GetValue(SecurityStatus7Index)
                Dim Sc8Array As System.Array = GroupData.GetValue(SecurityStatus8Index)
                Dim ClrIArray As System.Array = GroupData.GetValue(ClrIntruderIndex)

                IntruderVal(0) = CStr(Inarr1.GetValue(0))
                IntruderVal(1) = CStr(Inarr2.GetValue(0))
                IntruderVal(2) = CStr(Inarr3.GetValue(0))
                IntruderVal(3) = CStr(Inarr4.GetValue(0))
                IntruderVal(4) = CStr(Inarr5.GetValue(0))
                IntruderVal(5) = CStr(Inarr6.GetValue(0))
                IntruderVal(6) = CStr(Inarr7.GetValue(0))
                IntruderVal(7) = CStr(Inarr8.GetValue(0))
                SecurityStatusVal(0) = CStr(Sc1Array.GetValue(0))
                SecurityStatusVal(1) = CStr(Sc2Array.GetValue(0))
                SecurityStatusVal(2) = CStr(Sc3Array.GetValue(0))
                SecurityStatusVal(3) = CStr(Sc4Array.GetValue(0))
                SecurityStatusVal(4) = CStr(Sc5Array.GetValue(0))
                SecurityStatusVal(5) = CStr(Sc6Array.GetValue(0))
                SecurityStatusVal(6) = CStr(Sc7Array.GetValue(0))
                SecurityStatusVal(7) = CStr(Sc8Array.GetValue(0))

                For i As Integer = 0 To 7
                    AssignedVal(i) = CBool(AsArray.GetValue(i))
                    AlarmEnabledVal(i) = CBool(AlArray.GetValue(i))
                    ClrIntruderNow(i) = CStr(ClrIArray.GetValue(i))
                    ' The baseline is reset to the received value, so after a refresh no port
                    ' counts as changed.
                    ClrIntruderVal(i) = ClrIntruderNow(i)
                Next

                Redraw()
            End If
        Catch ex As Exception
            ' A missing element or a value that cannot be converted raises here; the error is
            ' reported under the name UpdateArrays.
            RaiseEvent PassError(ex, Me.Name & ".UpdateArrays")
        End Try
    End Sub

    ''' <summary>
    ''' Splits the low 48 bits into six bytes by integer division and masking and writes each byte
    ''' in decimal, not hex: &amp;H010203040506 gives "1:2:3:4:5:6".
    ''' </summary>
    Function LongToMac(ByVal val As Long) As String
        LongToMac = CStr((val \ &H10000000000) And &HFF)
        LongToMac += ":" & CStr((val \ &H100000000) And &HFF)
        LongToMac += ":" & CStr((val \ &H1000000) And &HFF)
        LongToMac += ":" & CStr((val \ &H10000) And &HFF)
        LongToMac += ":" & CStr((val \ &H100) And &HFF)
        LongToMac += ":" & CStr(val And &HFF)
    End Function
    Public Sub SetValue(ByVal DatapointIndex As Short, ByVal ArrayIndex As Short, ByVal Value As Object)
        Try
            ' DatapointIndex arrives one-based, as reported by DatapointAndArrayIndices; only the
            ' clear datapoint is accepted and all other indices are ignored.
            Dim idx As Integer = (DatapointIndex - 1)
            If idx = ClrIntruderIndex Then
                ' The comparison is late-bound on an Object Value; setting the value it already
                ' holds raises no change event and does not mark the control edited.
                If ClrIntruderNow(ArrayIndex) <> Value Then
                    ClrIntruderNow(ArrayIndex) = Value
                    Redraw()
                    m_IsEdited = True
                    RaiseEvent OnValueChange()
                End If
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".SetValue")
        End Try
    End Sub

    ''' <summary>
    ''' Moves the baseline to "-" without touching the pending values or redrawing, so any port
    ''' whose pending value is not "-" will then count as changed.
    ''' </summary>
    Public Sub Reset()
        Try
            For i As Integer = 0 To 7
                ClrIntruderVal(i) = "-"
            Next
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".Reset")
        End Try
    End Sub

    ''' <summary>
    ''' Same effect as Reset: baselines become "-" and pending values are kept.
    ''' </summary>
    Public Sub ResetData()
        Try
            For i As Integer = 0 To 7
                ClrIntruderVal(i) = "-"
            Next

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".ResetData")
        End Try
    End Sub

    Private Sub Redraw()
        Try
            Dim tabInd As Integer
            Dim Text1 As String
            ' Any child control with TabIndex below 8 is treated as a port label, and its TabIndex
            ' is used as the port number for every per-port array.
            For Each c As Control In Me.Controls
                tabInd = c.TabIndex
                If tabInd < 8 Then
                    Dim pnum As Integer = (tabInd + 1)
                    Text1 = ""
                    Dim lbl1 As Label = CType(c, Label)
                    ' The decision order is assigned, then detection enabled, then pending clear,
                    ' then a nonzero MAC, then alarm enabled, then security status; each earlier
                    ' test can end in a gray "-" label.
                    If AssignedVal(tabInd) = True Then
                        lbl1.Enabled = True
                        lbl1.Text = IntruderVal(tabInd)
                        ' Tag is first set to the datapoint description for help text; the
                        ' zero-MAC branch below overwrites it.
                        If m_IntruderEnabled(tabInd) = True Then
                            Select Case tabInd
                                Case 0 : lbl1.Tag = dpIntruder1.Description
                                Case 1 : lbl1.Tag = dpIntruder2.Description
                                Case 2 : lbl1.Tag = dpIntruder3.Description
                                Case 3 : lbl1.Tag = dpIntruder4.Description
                                Case 4 : lbl1.Tag = dpIntruder5.Description
                                Case 5 : lbl1.Tag = dpIntruder6.Description
                                Case 6 : lbl1.Tag = dpIntruder7.Description
                                Case 7 : lbl1.Tag = dpIntruder8.Description
                            End Select

                            ' A pending clear shows in wheat and takes priority over the alarm
                            ' colours.
                            If ClrIntruderNow(tabInd) <> ClrIntruderVal(tabInd) Then
                                lbl1.BackColor = Color.Wheat
                                lbl1.ForeColor = Color.Black
                            Else
                                If IntruderVal(tabInd) <> "00:00:00:00:00:00" Then
                                    If AlarmEnabledVal(tabInd) = True Then
                                        ' Trim lets padded status text such as "Intruder  " still
                                        ' match and show red with yellow text; any other status
                                        ' with the alarm enabled shows cornsilk with red text.
                                        If SecurityStatusVal(tabInd).Trim = "Intruder" Then : setFieldBackColor(lbl1, 1)
                                        Else : setFieldBackColor(lbl1, 5)   'Cornsilk and red text
                                        End If
                                    Else : setFieldBackColor(lbl1, 6)   'gray
                                    End If

                                Else
                                    ' An all-zero MAC means no intruder is recorded, so the raw
                                    ' address is replaced with "-".
                                    lbl1.Text = "-"
                                    lbl1.Tag = "No Intruder Detected"
                                    setFieldBackColor(lbl1, 6)   'gray
                                End If
                            End If
                        Else
                            lbl1.Text = "-"
                            lbl1.Tag = "Intruder Detection Disabled"
                            setFieldBackColor(lbl1, 6)   'gray
                        End If
                    Else
                        lbl1.Text = "-"
                        lbl1.Tag = "Port Disabled"
                        setFieldBackColor(lbl1, 6)   'gray
                        ' Disabling the label blocks clicks on unassigned ports while the label
                        ' still shows gray "-".
                        lbl1.Enabled = False
                    End If
                End If
            Next
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".Redraw")
        End Try
    End Sub
    ''' <summary>
    ''' Type codes 0 to 6 select fixed background and text pairs; Redraw uses codes 1, 5 and 6, and
    ''' any other number leaves the label's colours unchanged.
    ''' </summary>
    Private Sub setFieldBackColor(ByVal myLabel As Label, ByVal type As Integer)
        Select Case type
            Case 0  'lime
                myLabel.BackColor = Color.Lime
                myLabel.ForeColor = Color.Black
            Case 1  'Red
                myLabel.BackColor = Color.Red
                myLabel.ForeColor = Color.Yellow
            Case 2  'Orange
                myLabel.BackColor = Color.Orange
                myLabel.ForeColor = Color.Black
            Case 3  'yellow
                myLabel.BackColor = Color.Yellow
                myLabel.ForeColor = Color.Black
            Case 4  'Blue
                myLabel.BackColor = Color.LightSkyBlue
                myLabel.ForeColor = Color.Black
            Case 5  'cornsilk
                myLabel.BackColor = Color.Cornsilk
                myLabel.ForeColor = Color.Red
            Case 6  'gray
                myLabel.BackColor = SystemColors.Control
                myLabel.ForeColor = Color.Black
        End Select
    End Sub
    ''' <summary>
    ''' The menu item's parent strip records which label opened it, and that label's TabIndex gives
    ''' the port.
    ''' </summary>
    Private Sub AckMac_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Dim lbl1 As Label
            Dim cms As ToolStripItem = sender
            Dim cmm As ContextMenuStrip = cms.GetCurrentParent
            lbl1 = cmm.SourceControl
            Dim inp As Integer = lbl1.TabIndex

            ' A clear request is the string "Reset" written as the pending value; if the baseline
            ' already holds "Reset", nothing counts as changed.
            ClrIntruderNow(inp) = "Reset"
            If ClrIntruderNow(inp) <> ClrIntruderVal(inp) Then
                lbl1.BackColor = Color.Wheat
            Else
                lbl1.BackColor = SystemColors.Control
            End If

            ' Redraw repaints the label from the arrays, so the colour set just above is replaced
            ' by whatever Redraw chooses.
            Redraw()
            ' The edited flag is recomputed over all ports instead of simply set, and the change
            ' event fires only when at least one port actually differs.
            m_IsEdited = checkForConfig()
            If m_IsEdited = True Then
                RaiseEvent OnValueChange()
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".Count_Clear")
        End Try
    End Sub
    ''' <summary>
    ''' Returns True as soon as any port's pending clear value differs from its baseline.
    ''' </summary>
    Private Function checkForConfig() As Boolean
        Try
            For Cnt As Integer = 0 To 7
                If ClrIntruderNow(Cnt) <> ClrIntruderVal(Cnt) Then
                    Return True
                End If
            Next
            Return False
        Catch
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Sends the label's Tag, set by Redraw, to the host as help text; a Tag that cannot convert to
    ''' String is reported and an empty string is sent.
    ''' </summary>
    Private Sub LblEnter(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim NewText As String = ""
        Dim lbl1 As Label = CType(sender, Label)
        'Custom help at the datapoint level
        Try
            NewText = CType(lbl1.Tag, String)
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".LblEnter")
        End Try
        RaiseEvent OnHelpDescriptionChange(NewText)
    End Sub
    ''' <summary>
    ''' Clears the help text when the pointer leaves a label, pairing with LblEnter.
    ''' </summary>
    Private Sub CellLeave(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RaiseEvent OnHelpDescriptionChange("")
    End Sub


End Class
