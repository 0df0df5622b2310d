' Presents the VIDs of 60 D-PVLAN trunks as a grid of spinners with number labels, and turns edits
' into datapoint writes for a host that drives it through the DatapointCustomControl interface.
' Init finds the VID and conflict datapoints in the subscribed group. RefreshFromArray then copies
' device values into both VidVal and VidNow, and the spinners edit only VidNow, so any difference
' between the two arrays is a pending change. Configure checks those differences and returns index
' and value arrays, while pushing the old values onto parallel undo stacks that ConfigureDone (on
' failure) and Undo pop. Redraw repaints every spinner from the arrays after each change.
Imports System.Windows.Forms
Imports VALREVEX.Service.Data

Public Class valrevexGbePTrunk
    Implements DatapointCustomControl

    ''' <summary>
    ''' One-based subscription group number; Init looks up group grpindex - 1 at the time it runs.
    ''' </summary>
    Public grpindex As Int16 = 0
    ''' <summary>
    ''' Names looked up in the group to find the VID datapoint and the datapoint holding the
    ''' per-trunk conflict states.
    ''' </summary>
    Private VidName As String = "Default Qvlan"
    Private ConflictName As String = "VidConflict"
    ''' <summary>
    ''' Set by Init; Redraw copies its Description into every spinner's Tag, so Redraw depends on
    ''' Init having run.
    ''' </summary>
    Private dpVid As IDatapoint = Nothing
    ''' <summary>
    ''' Zero-based position of the VID datapoint in the group, used to pick its array out of
    ''' RefreshFromArray's data and written as-is into Configure's index rows;
    ''' DatapointAndArrayIndices and SetValue work with it one-based.
    ''' </summary>
    Private VidIndex As Int16
    Private ConflictIndex As Int16
    ''' <summary>
    ''' VidNow holds what the spinners show and VidVal the last values read from the device, and a
    ''' trunk whose two entries differ is a pending edit. Each array has 61 slots, but only 0 to 59
    ''' are used.
    ''' </summary>
    Private VidNow(60) As Int32
    Private VidVal(60) As Int32
    ''' <summary>
    ''' Per-trunk status text; in Redraw only the exact string "Conflict" turns an unedited
    ''' spinner's text red.
    ''' </summary>
    Private ConflictVal(60) As String
    ''' <summary>
    ''' Parallel stacks with one entry per Configure that sent something: UndoValues holds the old
    ''' values and UndoIndices the matching (datapoint, trunk) rows. Collection is one-based, so
    ''' Item(Count) is the newest entry.
    ''' </summary>
    Private UndoIndicesCollection As New Collection
    Private UndoValuesCollection As New Collection
    ''' <summary>
    ''' True while an edit is pending; RefreshFromArray ignores device data while it is set, so user
    ''' edits are not overwritten.
    ''' </summary>
    Private m_IsEdited As Boolean
    ''' <summary>
    ''' Shared fonts for Redraw: bold for VIDs at or below 4000 and regular above.
    ''' </summary>
    Private BoldFont As New Font("Tahoma", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
    Private NormalFont As New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))

    Public Sub New()

        InitializeComponent()

        Dim idx As Int32
        Dim Vidctrl As NumericUpDown
        Dim lblVid As Label

        ' Builds 120 controls: indices 0 to 59 are the VID spinners, 60 to 119 are number labels.
        ' Spinners get TabIndex 1 to 60 and labels 101 to 160. Redraw and CellValueChanged map
        ' TabIndex - 1 back to a trunk index, so no other control here may take a TabIndex below
        ' 61.
        For idx = 0 To 119
            Select Case idx
                Case Is < 60
                    Vidctrl = New NumericUpDown
                    With Vidctrl
                        .Height = 21
                        .Width = 60
                        ' Fifteen spinners per column in four columns; for example, idx 17 is in
                        ' row 2 of column 1, at Top 22 + 2*21 = 64 and Left 92 + 128 = 220.
                        .Top = 22 + (idx Mod 15) * 21
                        .Left = 92 + (idx \ 15) * 128
                        .TabIndex = idx + 1
                        .Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                        .TextAlign = HorizontalAlignment.Left
                        .BorderStyle = BorderStyle.Fixed3D
                        .Name = "Vid" & idx + 1
                        .Minimum = 1
                        .Maximum = 4000 + 60
                        ' Each spinner starts at 4000 plus its trunk number (trunk 1 shows 4001),
                        ' which is the one value above 4000 that CheckVid accepts for that trunk.
                        .Value = 4000 + (idx + 1)
                        ' Redraw detaches and reattaches ValueChanged when it sets values itself,
                        ' so this handler sees only user edits.
                        AddHandler .ValueChanged, AddressOf CellValueChanged
                        AddHandler .MouseEnter, AddressOf VidEnter
                        AddHandler .MouseLeave, AddressOf CellLeave
                    End With
                    Controls.Add(Vidctrl)
                Case Else
                    lblVid = New System.Windows.Forms.Label
                    With lblVid
                        .AutoSize = False
                        .Height = 21
                        .Width = 24
                        .Top = 22 + ((idx - 60) Mod 15) * .Height
                        ' Each label sits 24 pixels left of its spinner, in the same row.
                        .Left = 68 + ((idx - 60) \ 15) * 128
                        ' LabelEnter depends on this 41 + idx offset to recover the trunk number.
                        .TabIndex = 41 + idx
                        .Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                        .TextAlign = ContentAlignment.MiddleLeft
                        .BorderStyle = BorderStyle.None
                        .Name = "lblVid" & (idx - 60) + 1
                        .Text = idx - 60 + 1
                        AddHandler .MouseEnter, AddressOf LabelEnter
                        AddHandler .MouseLeave, AddressOf CellLeave
                        Me.Controls.Add(lblVid)
                    End With
            End Select
        Next idx

    End Sub

    ' Custom control interface
    <System.ComponentModel.Category("_VistaNET"), _
     System.ComponentModel.DefaultValue(0), _
     System.ComponentModel.Description("The subscription group index for this datapoint")> _
    Public Property valrevexGrpIndex() As Int32
        Get
            ' Only Init reads grpindex, so a new value takes effect the next time Init runs.
            Return grpindex
        End Get
        Set(ByVal value As Int32)
            grpindex = value
        End Set
    End Property

    ''' <summary>
    ''' Returns the current VIDs of the trunks that differ from VidVal, in trunk order, in an array
    ''' of exactly that length. For example, if only trunks 3 and 10 changed, Values holds VidNow(2)
    ''' and VidNow(9). Returns Nothing when no edit is pending.
    ''' </summary>
    Public Sub GetValueArray(ByRef Values As System.Array)
        If m_IsEdited Then
            ' Scratch buffer larger than the 60 possible entries; only the first BinsetIndex slots
            ' are copied out, so a zero-length array results if the flag is set but no cell
            ' differs.
            Dim arr As Object = Array.CreateInstance(System.Type.GetType("System.Object"), 126)
            Dim BinsetIndex As Int32 = 0
            Dim Idx As Int32 = 0
            Do
                If VidNow(Idx) <> VidVal(Idx) Then
                    arr.SetValue(VidNow(Idx), BinsetIndex)
                    BinsetIndex = BinsetIndex + 1
                End If
                Idx = Idx + 1
            Loop Until Idx > 59
            Values = Array.CreateInstance(System.Type.GetType("System.Object"), BinsetIndex)
            For Idx = 0 To BinsetIndex - 1 Step 1
                Values.SetValue(arr.getValue(Idx), Idx)
            Next Idx
        Else
            Values = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Row-for-row companion of GetValueArray: each row holds the zero-based VidIndex and the trunk
    ''' index of one changed cell, in the same order as the values.
    ''' </summary>
    Public Sub GetIndicesArray(ByRef ArrayIndices As System.Array)
        If m_IsEdited Then
            Dim arr As Object = Array.CreateInstance(System.Type.GetType("System.Object"), 126, 2)
            Dim BinsetIndex As Int32 = 0
            Dim Idx As Int32 = 0
            Do
                If VidNow(Idx) <> VidVal(Idx) Then
                    arr.SetValue(VidIndex, BinsetIndex, 0)
                    arr.SetValue(Idx, BinsetIndex, 1)
                    BinsetIndex = BinsetIndex + 1
                End If
                Idx = Idx + 1
            Loop Until Idx > 59
            ArrayIndices = Array.CreateInstance(Type.GetType("System.Object"), BinsetIndex, 2)
            For Idx = 0 To BinsetIndex - 1 Step 1
                ArrayIndices.SetValue(arr.getValue(Idx, 0), Idx, 0)
                ArrayIndices.SetValue(arr.getValue(Idx, 1), Idx, 1)
            Next Idx
        Else
            ArrayIndices = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Declared Private but raised to the host through the interface events they implement.
    ''' </summary>
    Private Event OnValueChange As ValueChangeHandler Implements DatapointCustomControl.OnValueChanged

    Public Event OnHelpDescriptionChange As HelpChangeHandler Implements valrevexCustomControl.OnHelpDescriptionChange

    Private Event PassError As PassErrorHandler Implements valrevexCustomControl.OnError

    Private ReadOnly Property ControlType() As DatapointCustomControlTypes Implements valrevexCustomControl.ControlType
        Get
            Return DatapointCustomControlTypes.valrevexGbePTrunkLabels
        End Get
    End Property

    Private ReadOnly Property GroupIndex() As Int32 Implements DatapointCustomControl.GroupIndex
        Get
            Return grpindex
        End Get
    End Property

    ReadOnly Property IsEdited() As Boolean Implements DatapointCustomControl.IsEdited
        Get
            Return m_IsEdited
        End Get
    End Property

    ''' <summary>
    ''' BothSides is ignored; the count is the number of trunks whose VidNow differs from VidVal,
    ''' taken before Configure's checks drop any of them.
    ''' </summary>
    Private Function ConfigureCount(ByVal BothSides As Boolean) As Int16 Implements DatapointCustomControl.ConfigureCount
        Return GetConfigureCount()
    End Function

    ''' <summary>
    ''' Size of the newest undo entry, which is how many values the next Undo will hand back; 0 when
    ''' the stack is empty.
    ''' </summary>
    Private ReadOnly Property UndoCount() As Int16 Implements DatapointCustomControl.UndoCount
        Get
            If UndoValuesCollection.Count = 0 Then Return 0
            Return UndoValuesCollection.Item(UndoValuesCollection.Count).Length
        End Get
    End Property

    Private ReadOnly Property DatapointAndArrayIndices() As System.Array Implements DatapointCustomControl.DatapointAndArrayIndices
        Get
            ' Allocates one row per trunk, four columns of fifteen, and fills all 60.
            Dim members As Int32 = 4 * 15
            Try
                Dim ArrayIndices As System.Array = Array.CreateInstance(System.Type.GetType("System.Int16"), members, 2)
                Dim BinsetIndex As Int32 = 0
                Dim Idx As Int32 = 0
                Do
                    ' The datapoint column here is one-based, unlike the zero-based VidIndex in
                    ' GetIndicesArray's and Configure's rows.
                    ArrayIndices(BinsetIndex, 0) = VidIndex + 1
                    ArrayIndices(BinsetIndex, 1) = Idx
                    BinsetIndex += 1
                    Idx += 1
                Loop Until Idx > 59
                Return ArrayIndices
            Catch myex As Exception
                RaiseEvent PassError(myex, Name & ".DpAndArrayIndices")
                DatapointAndArrayIndices = Nothing
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Returns 0 for any input.
    ''' </summary>
    Public Function ValueTag(ByVal Val As Object) As Byte
        Return 0
    End Function

    Private ReadOnly Property Access() As DatapointAccess Implements DatapointCustomControl.Access
        Get
            ' Always reports read access.
            Return DatapointAccess.valrevexDpaRead
        End Get
    End Property

    Private Sub Init(ByVal Obj As Object, ByVal Data As System.Array) Implements valrevexCustomControl.Init
        Try
            Dim myunit As IUnit = Obj
            ' grpindex is one-based. If any lookup here throws, the control stays disabled until a later Init succeeds.
            Dim mygroup As IGroup = myunit.Groups(grpindex - 1)
            VidIndex = mygroup.DatapointIndexByName(VidName)
            ConflictIndex = mygroup.DatapointIndexByName(ConflictName)
            dpVid = mygroup.Datapoints(VidIndex)
            ' The flag is cleared and the control enabled before the data is applied, because
            ' RefreshFromArray accepts data only when the control is enabled and not edited.
            m_IsEdited = False
            Me.Enabled = True
            If Data IsNot Nothing Then
                RefreshFromArray(Data)
            End If
        Catch myex As Exception
            Me.Enabled = False
            RaiseEvent PassError(myex, Me.Name & ".Init")
        End Try
    End Sub

    ''' <summary>
    ''' Discards pending edits by copying VidVal back into VidNow and repainting; the undo stacks
    ''' are left unchanged.
    ''' </summary>
    Private Sub Cancel() Implements DatapointCustomControl.Cancel
        If m_IsEdited Then
            m_IsEdited = False
            Dim mytag As Int32 = 0
            Do
                VidNow(mytag) = VidVal(mytag)
                mytag = mytag + 1
            Loop Until mytag > 59
            Redraw()
        End If
    End Sub

    ''' <summary>
    ''' Builds the write request for the host. Each changed trunk is checked first for a duplicate
    ''' VID and then for a legal value, and only cells that pass both go into ConfigIndices
    ''' (datapoint, trunk) and ConfigValues. A failing cell shows a message box and is left out, but
    ''' its edit stays pending.
    ''' </summary>
    Private Sub Configure(ByVal BothSides As Boolean, ByRef ConfigValues As System.Array, ByRef ConfigIndices As System.Array) Implements DatapointCustomControl.Configure
        ConfigValues = Nothing
        ConfigIndices = Nothing
        Try
            If Not m_IsEdited Then Exit Sub

            ' Both counts equal the number of differing cells, so the arrays are sized for the
            ' case where every change passes.
            Dim members As Int16 = GetConfigureCount()
            Dim undomembers As Int16 = GetUndoCount()
            ConfigIndices = Array.CreateInstance(Type.GetType("System.Int16"), CType(members, Integer), 2)
            ConfigValues = Array.CreateInstance(System.Type.GetType("System.Object"), CType(members, Integer))

            Dim undoarray As System.Array = Array.CreateInstance(Type.GetType("System.Int16"), CType(undomembers, Integer), 2)
            Dim undovalues As System.Array = Array.CreateInstance(System.Type.GetType("System.Object"), CType(undomembers, Integer))


            Dim BinsetIndex As Integer = 0
            Dim idx As Int32 = 0
            Do
                If VidNow(idx) <> VidVal(idx) Then
                    ' CheckCollision compares against every trunk, changed or not, so a VID
                    ' already held by an unchanged trunk is refused too.
                    If CheckCollision(idx) = -1 Then
                        If CheckVid(idx) = -1 Then
                            ConfigIndices(BinsetIndex, 0) = VidIndex
                            ConfigIndices(BinsetIndex, 1) = idx
                            ConfigValues(BinsetIndex) = VidNow(idx)
                            BinsetIndex += 1
                        Else
                            Dim mytext As String = "Illegal VID assignment on D-PVLAN #" & (idx + 1)
                            MsgBox(mytext, MsgBoxStyle.Exclamation, "Illegal D-PVLAN Trunk VID")
                        End If
                    Else
                        Dim mytext As String = "Two or more D-PVLAN Trunks are assigned to the same VID"
                        MsgBox(mytext, MsgBoxStyle.Exclamation, "D-PVLAN Trunk VID Conflict")
                    End If
                End If
                idx += 1
            Loop Until idx > 59
            If BinsetIndex > 0 Then
                ' Rejected cells leave unused rows at the end. Array.Copy treats the 2-D arrays in
                ' row-major order, so BinsetIndex * 2 elements are exactly the filled rows; for
                ' example, 5 changed and 3 accepted gives a 3×2 index array and 3 values.
                If BinsetIndex < members Then
                    Dim sentIndices As System.Array = Array.CreateInstance(Type.GetType("System.Int16"), BinsetIndex, 2)
                    Dim sentValues As System.Array = Array.CreateInstance(System.Type.GetType("System.Object"), BinsetIndex)
                    Array.Copy(ConfigIndices, sentIndices, BinsetIndex * 2)
                    Array.Copy(ConfigValues, sentValues, BinsetIndex)
                    ConfigIndices = sentIndices
                    ConfigValues = sentValues
                End If
                ' The undo entry records VidVal for every differing cell, accepted or not, and is
                ' pushed only when something is sent.
                BinsetIndex = 0
                idx = 0
                Do
                    If VidVal(idx) <> VidNow(idx) Then
                        undoarray(BinsetIndex, 0) = VidIndex
                        undoarray(BinsetIndex, 1) = idx
                        undovalues(BinsetIndex) = VidVal(idx)
                        BinsetIndex += 1
                    End If
                    idx += 1
                Loop Until idx > 59
                UndoValuesCollection.Add(undovalues)
                UndoIndicesCollection.Add(undoarray)
            Else
                ' When every change was rejected, nothing is sent and Cancel reverts all edits to
                ' the device values.
                ConfigIndices = Nothing
                ConfigValues = Nothing
                Cancel()
            End If
        Catch myex As Exception
            RaiseEvent PassError(myex, Me.Name & ".Configure")
        End Try
    End Sub

    Private Function GetConfigureCount() As Int16
        Try
            ' Returning Nothing from an Int16 function yields 0.
            If Not m_IsEdited Then Return Nothing

            Dim members As Int16 = 0 ' Fixed number of members

            Dim smembercount As Int16 = 0
            Dim idx As Int32 = 0
            Do
                If VidNow(idx) <> VidVal(idx) Then smembercount += 1
                idx += 1
            Loop Until idx > 59
            members += smembercount
            Return members
        Catch
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Counts the same differing cells as GetConfigureCount, here to size the undo arrays.
    ''' </summary>
    Private Function GetUndoCount() As Int16
        If Not m_IsEdited Then Return Nothing

        Dim members As Int16 = 0 ' Fixed number of members

        Dim smembercount As Int16 = 0
        Dim idx As Int32 = 0
        Do
            If VidVal(idx) <> VidNow(idx) Then smembercount += 1
            idx += 1
        Loop Until idx > 59
        members += smembercount
        Return members
    End Function

    ''' <summary>
    ''' On success only the edit flag is cleared; VidVal keeps the old values until
    ''' RefreshFromArray, which now accepts data again, brings in the device's values. On failure
    ''' the undo entry that Configure pushed is dropped, and the edits stay pending for another
    ''' attempt.
    ''' </summary>
    Private Sub ConfigureDone(ByVal Result As ConfigureResult) Implements DatapointCustomControl.ConfigureDone
        Try
            If m_IsEdited Then
                Select Case Result
                    Case ConfigureResult.valrevexCrSuccess
                        m_IsEdited = False
                    Case ConfigureResult.valrevexCrFailed
                        If UndoValuesCollection.Count > 0 Then UndoValuesCollection.Remove(UndoValuesCollection.Count)
                        If UndoIndicesCollection.Count > 0 Then UndoIndicesCollection.Remove(UndoIndicesCollection.Count)
                End Select
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".ConfigureDone")
        End Try
    End Sub

    ''' <summary>
    ''' Pops the newest undo entry and gives its old values and (datapoint, trunk) rows to the host
    ''' to write back. VidNow is not changed here; clearing the flag lets the next RefreshFromArray
    ''' show the restored values. Both outputs stay Nothing when the stack is empty.
    ''' </summary>
    Private Sub Undo(ByRef Values As System.Array, ByRef ArrayIndices As System.Array) Implements DatapointCustomControl.Undo
        Try
            Values = Nothing
            ArrayIndices = Nothing
            If UndoValuesCollection.Count > 0 Then
                Values = UndoValuesCollection.Item(UndoValuesCollection.Count)
                UndoValuesCollection.Remove(UndoValuesCollection.Count)
                ArrayIndices = UndoIndicesCollection.Item(UndoIndicesCollection.Count)
                UndoIndicesCollection.Remove(UndoIndicesCollection.Count)
                m_IsEdited = False
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".Undo")
        End Try
    End Sub

    ''' <summary>
    ''' GroupData holds one array per datapoint, and entries VidIndex and ConflictIndex give the
    ''' first 60 VIDs and conflict states. Setting both VidVal and VidNow leaves no pending edit.
    ''' </summary>
    Private Sub RefreshFromArray(ByVal GroupData As System.Array) Implements DatapointCustomControl.RefreshFromArray

        Try
            If Enabled And Not m_IsEdited Then
                If GroupData Is Nothing Then Exit Sub
                Dim VidArr As Array
                Dim ConflictArr As Array
                VidArr = GroupData.GetValue(VidIndex)
                ConflictArr = GroupData.GetValue(ConflictIndex)
                Dim idx As Int32 = 0
                Do
                    VidVal(idx) = VidArr(idx)
                    VidNow(idx) = VidVal(idx)
                    ConflictVal(idx) = ConflictArr(idx)
                    idx += 1
                Loop Until idx > 59
                Redraw()
            End If
            Exit Sub
        Catch myex As Exception
            RaiseEvent PassError(myex, Me.Name & ".UpdateArrays")
        End Try
    End Sub

    Public Overloads Sub SetValue(ByVal DatapointIndex As Short, ByVal ArrayIndex As Short, ByVal Value As Object)
        ' DatapointIndex is one-based, so it is matched against VidIndex after subtracting 1;
        ' other datapoints and unchanged values are ignored.
        Dim dpindex As Int32 = DatapointIndex - 1
        Try
            If dpindex = VidIndex AndAlso VidNow(ArrayIndex) <> Value Then
                VidNow(ArrayIndex) = Value
                Redraw()
                ' Unlike CellValueChanged, this sets the flag without checking whether any cell
                ' still differs.
                m_IsEdited = True
                RaiseEvent OnValueChange()
            End If
        Catch myex As Exception
            RaiseEvent PassError(myex, Me.Name & ".SetValue")
        End Try
    End Sub

    ''' <summary>
    ''' Reset and ResetData do the same thing: they zero both VID arrays and clear the conflict
    ''' text, without redrawing or touching the edit flag.
    ''' </summary>
    Public Sub Reset()
        Try
            Dim idx As Int32
            For idx = 0 To 59
                VidVal(idx) = 0
                VidNow(idx) = 0
                ConflictVal(idx) = ""
            Next idx
        Catch myex As Exception
            RaiseEvent PassError(myex, Me.Name & ".Reset")
        End Try
    End Sub

    Public Sub ResetData()
        Try
            Dim idx As Int32
            For idx = 0 To 59
                VidVal(idx) = 0
                VidNow(idx) = 0
                ConflictVal(idx) = ""
            Next idx
        Catch myex As Exception
            RaiseEvent PassError(myex, Me.Name & ".ResetData")
        End Try
    End Sub

    Private Sub Redraw()
        Dim idx As Int32
        Dim Vidctrl As NumericUpDown
        Dim ctrl As Control
        Try
            ' Labels have a TabIndex - 1 of 100 or more, so they fall through the Select and only
            ' the 60 spinners are repainted.
            For Each ctrl In Controls
                idx = ctrl.TabIndex - 1
                Select Case idx
                    Case Is < 60
                        Vidctrl = CType(ctrl, NumericUpDown)
                        ' ValueChanged is detached while Value is set, so the repaint does not
                        ' re-enter CellValueChanged and recompute the edit flag. Finally
                        ' reattaches it even if Value rejects a number outside 1 to 4060.
                        RemoveHandler Vidctrl.ValueChanged, AddressOf CellValueChanged
                        Try
                            Vidctrl.Value = VidNow(idx)
                        Finally
                            AddHandler Vidctrl.ValueChanged, AddressOf CellValueChanged
                        End Try
                        Vidctrl.Tag = dpVid.Description
                        ' Values above 4000 (the range the spinners start in) draw regular, and
                        ' VIDs at or below 4000 draw bold.
                        If VidNow(idx) > 4000 Then
                            Vidctrl.Font = NormalFont
                        Else
                            Vidctrl.Font = BoldFont
                        End If
                        If VidNow(idx) <> VidVal(idx) Then
                            ' An edited cell only gets the Wheat background; its text colour stays
                            ' as it was at the last unedited draw.
                            Vidctrl.BackColor = Drawing.Color.Wheat
                        Else
                            If ConflictVal(idx) = "Conflict" Then
                                Vidctrl.ForeColor = Drawing.Color.Red
                            Else
                                Vidctrl.ForeColor = Drawing.Color.Black
                            End If
                            Vidctrl.BackColor = SystemColors.Window
                        End If
                End Select
            Next
        Catch myex As Exception
            RaiseEvent PassError(myex, Me.Name & ".Redraw")
        End Try
    End Sub

    ' END OF CUSTOM CONTROL INTERFACE
    Private Sub CellValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim idx As Int32
        Dim Vidctrl As NumericUpDown
        Try
            Vidctrl = CType(sender, NumericUpDown)
            ' The sender's TabIndex - 1 gives the trunk index; for example, the spinner with
            ' TabIndex 12 updates VidNow(11).
            idx = Vidctrl.TabIndex - 1
            VidNow(idx) = Vidctrl.Value
            If VidNow(idx) <> VidVal(idx) Then
                Vidctrl.BackColor = Drawing.Color.Wheat
            Else
                Vidctrl.BackColor = SystemColors.Window
            End If
            Redraw()
            ' Reverting every cell by hand clears the flag, as do Cancel, a successful
            ' ConfigureDone or Undo.
            m_IsEdited = checkForConfig()
            ' OnValueChange is raised only while some difference remains, so reverting the last
            ' edit by hand raises nothing.
            If m_IsEdited Then
                RaiseEvent OnValueChange()
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".Vid_ValueChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Returns the index of the first other trunk whose VidNow equals this trunk's, or -1 when the
    ''' VID is unique. For example, with trunks 0 and 7 both at 100, checking 7 returns 0.
    ''' </summary>
    Private Function CheckCollision(ByVal idx As Int32) As Int32
        Dim VidToTest As Int32 = VidNow(idx)
        Dim ctr As Int32 = 0
        Do
            If ctr <> idx Then
                Dim Vid As Int32 = VidNow(ctr)
                If Vid = VidToTest Then
                    Return ctr
                End If
            End If
            ctr = ctr + 1
        Loop Until ctr > 59
        Return -1
    End Function

    ''' <summary>
    ''' Returns -1 when the value is legal, meaning any VID up to 4000 or exactly this trunk's own
    ''' 4001 + idx. For example, trunk index 4 accepts 100 or 4005 but rejects 4007, returning 4.
    ''' </summary>
    Private Function CheckVid(ByVal idx As Int32) As Int32
        Dim Vid As Int32 = VidNow(idx)
        If Vid < 4001 Or Vid = 4001 + idx Then
            Return -1
        End If
        Return idx
    End Function

    Private Function checkForConfig() As Boolean
        Try
            Dim idx As Int32 = 0
            Do
                ' Stops at the first trunk whose VidNow differs from VidVal.
                If VidNow(idx) <> VidVal(idx) Then Return True
                idx += 1
            Loop Until idx > 59
            ' This is reached only when nothing differs, so nothing is pending.
            Return False
        Catch
            Return False
        End Try
    End Function

    Private Sub LabelEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim ctrl As Label = CType(sender, Label)
        ' Label TabIndex 101 to 160 maps to trunk numbers 1 to 60; the local VidIndex hides the
        ' field of the same name.
        Dim VidIndex As Int32 = (ctrl.TabIndex - 101) Mod 60 + 1
        Dim Tag As String = "VID for D-PVLAN #" & VidIndex
        RaiseEvent OnHelpDescriptionChange(Tag)
    End Sub

    Private Sub CellLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Shared MouseLeave handler for spinners and labels; it clears the help text.
        RaiseEvent OnHelpDescriptionChange("")
    End Sub

    Private Sub VidEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim ctrl As NumericUpDown = CType(sender, NumericUpDown)
        ' Spinner TabIndex 1 to 60 already equals the trunk number, and Mod 60 leaves it
        ' unchanged; the text shows the spinner's current, possibly unsent, value.
        Dim VidIndex As Int32 = (ctrl.TabIndex - 1) Mod 60 + 1
        Dim Vid As Int32 = ctrl.Value
        Dim Tag As String = "Current VID for D-PVLAN #" & VidIndex & " is " & Vid
        RaiseEvent OnHelpDescriptionChange(Tag)
    End Sub

End Class
