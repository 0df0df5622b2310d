' Shows and edits a time-slot interchange table of three ports (X, Y, Z) by 28 VTs. Each slot
' holds its target encoded as 32*port+VT, which DisplayVT splits with masks &H60 and &H1F. Init
' finds the datapoint indices by name, and RefreshFromArray loads device values into VtVal and a
' working copy VtNow before redrawing 84 labels. Context-menu handlers and SetValue change only
' VtNow, set m_IsEdited and raise OnValueChange; incoming refreshes are ignored while that flag is
' set. The host then calls ConfigureCount and Configure to get the changed slots, which also
' pushes their old values as an undo entry, and answers through ConfigureDone, Undo or Cancel.
Imports VALREVEX.Service
Imports VALREVEX.Service.Extensions

#Region " valrevexTsiOC3 "
''' <summary>
''' Keeps two parallel copies of the table: VtVal mirrors what was last read from the device and
''' VtNow holds what the user sees and edits. Every pending change is found by comparing the two in
''' their low seven bits.
''' </summary>
Public Class valrevexTsiOC3
    Inherits System.Windows.Forms.UserControl
    Implements DatapointCustomControl
    ''' <summary>
    ''' Set through valrevexDpName and looked up by name in Init to find port X's datapoint.
    ''' </summary>
    Public dpname As String
    ''' <summary>
    ''' Counts from one; Init reads Groups item grpindex - 1.
    ''' </summary>
    Public grpindex As Int16 = 0
    ''' <summary>
    ''' One more than the index DatapointIndexByName returns, so dpindex - 1 in Init and
    ''' RefreshFromArray lands back on the raw index.
    ''' </summary>
    Public dpindex As Int16
    Public dparrayindex As Int16 = 0

    Private ClearTableIndex As Short                                              ' Datapoint Index For Clear port table
    Private FirstCbwLabelIndex As Integer                                         ' the array index of while conifguring Cbw's
    Private PortYindex As Short                                                   ' Datapoint index for Y port table. (top right port)
    Private PortZindex As Short                                                   ' Datapoint index for Z port table. (bottem right port)
    ''' <summary>
    ''' Raw datapoint indices of ports X, Y and Z, filled by Init. Configure and undo arrays use
    ''' them as they are, while SetValue and DatapointAndArrayIndices shift them by one.
    ''' </summary>
    Private dpIndices(2) As Int16                                                 ' the array index of the current label
    ''' <summary>
    ''' GroupData entry whose elements 0 and 1 feed SpeVal(1) and SpeVal(2).
    ''' </summary>
    Private SpePortIndex As Short                                                 ' the datapoint index of the 8 bit Cbw's
    ''' <summary>
    ''' Working table: first index is the port 0..2, second the VT 1..28. Element 0 is loaded and
    ''' checked by checkForPortConfig but never configured. A slot holding its own 32*port+VT, as
    ''' ResetVt and ClearTable write, points at itself.
    ''' </summary>
    Private VtNow(2, 28) As Integer
    ''' <summary>
    ''' Values from the last RefreshFromArray; Cancel copies them back into VtNow, and Configure
    ''' writes them into the undo entry.
    ''' </summary>
    Private VtVal(2, 28) As Integer
    Private BulkConfig(2) As Integer
    Private BulkUndo(2) As Integer
    Private DisableVt(2) As Boolean
    Private DisableTable As Boolean
    Private SpePort As Object
    ''' <summary>
    ''' Elements 1 and 2 belong to ports Y and Z. A value whose bits above bit 0 equal 80 (so 80 or
    ''' 81) puts that column into bulk SPE mode.
    ''' </summary>
    Private SpeNow(2) As Int32
    Private SpeVal(2) As Int32
    Private SpePortLast(12) As String
    Private BulkShown(2) As Boolean
    Private bulkcolor As Color                ' store temp color for mouse_enter and leave events.
    ''' <summary>
    ''' VB Collections are one-based, so item i+1 is the label made in constructor pass i.
    ''' TsiLabelsVtNum holds the matching row-number labels in the same order.
    ''' </summary>
    Private TsiLabels As New Microsoft.VisualBasic.Collection
    Private TsiLabelsVtNum As New Microsoft.VisualBasic.Collection
    ''' <summary>
    ''' Used as stacks with the newest entry at Count. Configure adds to both, and
    ''' ConfigureDone(Rejected) and Undo remove from the end of both.
    ''' </summary>
    Private UndoIndicesCollection As New Microsoft.VisualBasic.Collection
    Private UndoValuesCollection As New Microsoft.VisualBasic.Collection
    ''' <summary>
    ''' Set by any edit. It blocks RefreshFromArray and gates Configure, GetConfigureCount,
    ''' GetUndoCount and ConfigureDone.
    ''' </summary>
    Private m_IsEdited As Boolean
    Private Event OnValueChange As ValueChangeHandler Implements DatapointCustomControl.OnValueChanged
    Public Event OnHelpDescriptionChange(ByVal message As String) Implements valrevexCustomControl.OnHelpDescriptionChange


#Region " Windows Forms Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        Dim myitem As MenuItem

        ' Handlers go on vc1's items before vc1 is cloned below. vt_Click tells the STS-1 submenus
        ' apart by their parent's Index, not by handler.
        For Each myitem In EditTsi.MenuItems(0).MenuItems
            AddHandler myitem.Click, AddressOf Me.vt_Click
        Next

        Dim clonenum As Integer

        For This_copy As Integer = 2 To 3   ' copy vc1 to vc2 and vc3

            ' Add returns the new submenu's position, and vt_Click reads that position as the
            ' target port.
            clonenum = EditTsi.MenuItems.Add(vc1.CloneMenu)
            EditTsi.MenuItems(clonenum).Text = "STS-1 #" + CStr(This_copy)

        Next

        ' add all the labels. 
        Dim i As Integer
        Dim myLabel As Label, newlabel As Label
        ' Lays out 84 VT labels and 84 row-number labels in three columns of 28. Rows are 11
        ' pixels apart (height 12 minus 1, so borders overlap), columns are 142 apart ((88-17)*2),
        ' and each VT label sits 25 to the right of its number. For i = 30: row 2, Top 22, column
        ' 1, number at Left 142 showing "3", VT label at Left 167.
        For i = 0 To 83
            myLabel = New Label
            newlabel = New Label
            Me.Controls.Add(myLabel)
            Me.Controls.Add(newlabel)
            TsiLabels.Add(myLabel)
            TsiLabelsVtNum.Add(newlabel)
            myLabel.Height = 12
            newlabel.Height = 12
            myLabel.Width = 88
            newlabel.Width = 25
            newlabel.Top = (i Mod 28) * (myLabel.Height - 1)
            myLabel.Top = (i Mod 28) * (myLabel.Height - 1)
            newlabel.Left = (i \ 28) * ((myLabel.Width - 17) * 2)
            myLabel.Left = (i \ 28) * ((myLabel.Width - 17) * 2) + (newlabel.Width)
            newlabel.Text = CStr(i Mod 28 + 1)
            ' VtEnter, the popup and both click handlers recover the slot from this value: port =
            ' (TabIndex-100)\28 and VT = (TabIndex-100) Mod 28 + 1.
            myLabel.TabIndex = 100 + i
            myLabel.BorderStyle = BorderStyle.FixedSingle
            myLabel.BackColor = Color.Gainsboro
            myLabel.TextAlign = ContentAlignment.MiddleCenter
            newlabel.TextAlign = ContentAlignment.MiddleRight
            AddHandler myLabel.MouseEnter, AddressOf Me.VtEnter
            AddHandler myLabel.MouseLeave, AddressOf Me.VtLeave
            myLabel.ContextMenu = cmTSI
            ' BulkY and BulkZ line up with the first label of columns Y and Z and stay hidden
            ' until Redraw finds a bulk setting.
            If i = 28 Then BulkY.Left = myLabel.Left
            If i = 56 Then BulkZ.Left = myLabel.Left
        Next i
        BulkY.Top = 0
        BulkY.Visible = False
        BulkZ.Top = 0
        BulkZ.Visible = False
    End Sub

#End Region

    <System.ComponentModel.Description("The datapoint name from units.xml this control binds to") _
     , System.ComponentModel.Category("_VistaNET")> _
     Public Property valrevexDpName() As String
        Get
            Return dpname
        End Get
        Set(ByVal Value As String)
            dpname = Value
        End Set
    End Property

    <System.ComponentModel.Description("The subscription group index for this datapoint") _
     , System.ComponentModel.DefaultValue(0) _
     , System.ComponentModel.Category("_VistaNET")> _
     Public Property valrevexGrpIndex() As Integer
        Get
            Return grpindex
        End Get
        Set(ByVal Value As Integer)
            grpindex = Value
        End Set
    End Property
    Public Sub GetValueArray(ByRef Values As System.Array)
        Values = Nothing
    End Sub

    Public Sub GetIndicesArray(ByRef ArrayIndices As System.Array)
        ArrayIndices = Nothing
    End Sub

    Private ReadOnly Property ControlType() As DatapointCustomControlTypes Implements valrevexCustomControl.ControlType
        Get
            Return 1 'no idea what this number means could not find an enumerated type for this
        End Get
    End Property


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

    Private Function ConfigureCount(ByVal BothSides As Boolean) As Short Implements DatapointCustomControl.ConfigureCount
        Return GetConfigureCount()
    End Function

    Private ReadOnly Property UndoCount() As Short Implements DatapointCustomControl.UndoCount
        Get
            ' Gives the size of the newest undo entry only, not the number of entries.
            If (Me.UndoValuesCollection.Count = 0) Then
                Return 0
            Else
                Return UndoValuesCollection(Me.UndoValuesCollection.Count).Length
            End If
        End Get
    End Property
    Private ReadOnly Property DatapointAndArrayIndices() As System.Array Implements DatapointCustomControl.DatapointAndArrayIndices
        Get
            Try
                Dim DpAndArrayIndices As Array, i As Int32, j As Int32
                ' Lists 87 rows, 29 per port, pairing each port's datapoint index plus one with
                ' array indices 0 to 28. For example, row 30 is port Y, array index 1. The +1
                ' matches the DatapointIndex - 1 that SetValue subtracts.
                DpAndArrayIndices = Array.CreateInstance(System.Type.GetType("System.Int16"), (3 * 29), 2)

                For i = 0 To 2 Step 1
                    For j = 0 To 28 Step 1
                        DpAndArrayIndices(i * 29 + j, 0) = dpIndices(i) + 1
                        DpAndArrayIndices(i * 29 + j, 1) = j
                    Next
                Next

                Return DpAndArrayIndices
            Catch ex As Exception
                RaiseEvent PassError(ex, Me.Name & ".DpAndArrayIndices")
                Return Nothing
            End Try
        End Get
    End Property
    Public Function ValueTag(ByVal Val As Object) As Byte
        Return 0
    End Function
    Private ReadOnly Property Access() As DatapointAccess Implements DatapointCustomControl.Access
        Get
            Return DatapointAccess.Write
        End Get
    End Property
    Private Sub Init(ByVal Obj As Object, ByVal Data As System.Array) Implements valrevexCustomControl.Init
        Try
            ' Any failure here, such as a missing group, disables the control, and a disabled
            ' control also makes RefreshFromArray do nothing.
            Dim grp As Service.Data.IGroup = CType(Obj.Groups.Item(CInt(grpindex - 1)), Service.Data.IGroup)
            Me.dpindex = grp.DatapointIndexByName(Me.dpname) + 1

            Dim local As Boolean = CType(Obj, Service.Data.IUnit).IsLocal()

            ClearTableIndex = grp.DatapointIndexByName("ClrTsiCfg")
            PortYindex = grp.DatapointIndexByName("TsiY")
            PortZindex = grp.DatapointIndexByName("TsiZ")
            SpePortIndex = grp.DatapointIndexByName("SpeCfg")
            dpIndices(0) = dpindex - 1
            dpIndices(1) = PortYindex
            dpIndices(2) = PortZindex
            Array.Clear(DisableVt, 0, DisableVt.Length)
            DisableTable = False
            ' Must be cleared before the first load, since RefreshFromArray skips while an edit is
            ' pending.
            m_IsEdited = False
            If Data IsNot Nothing Then
                RefreshFromArray(Data)
            End If
        Catch ex As Exception
            Enabled = False
            RaiseEvent PassError(ex, Me.Name & ".Init")
        End Try

    End Sub

    Private Sub Cancel() Implements DatapointCustomControl.Cancel
        ' Discards pending edits by copying the loaded values back and redrawing. It does nothing
        ' when nothing was edited and leaves the undo stacks as they are.
        If m_IsEdited Then
            m_IsEdited = False
            Array.Clear(Me.DisableVt, 0, Me.DisableVt.Length)
            DisableTable = False
            Dim i As Integer, j As Integer
            For i = 0 To 2
                For j = 0 To 28
                    Me.VtNow(i, j) = Me.VtVal(i, j)
                Next j
            Next i
            For j = 0 To 1
                Me.SpeNow(j) = Me.SpeVal(j)
            Next
            Redraw()
        End If
    End Sub
    Private Sub Configure(ByVal BothSides As Boolean, ByRef ConfigValues As System.Array, ByRef ConfigIndices As System.Array) Implements DatapointCustomControl.Configure
        ConfigValues = Nothing
        ConfigIndices = Nothing
        If Not m_IsEdited Then Exit Sub


        ' Both counts come from the same comparisons as the loops below, so the arrays fit
        ' exactly. With DisableTable set, the configure list has one item while the undo list
        ' still holds every slot that differs.
        Dim NumItems As Short = GetConfigureCount()
        Dim CfgCnt As Integer
        Dim undocount As Int16 = GetUndoCount()

        ConfigIndices = Array.CreateInstance(System.Type.GetType("System.Int16"), NumItems, 2)
        ConfigValues = Array.CreateInstance(System.Type.GetType("System.Object"), NumItems)
        Dim UndoArrayIndices As Array = Array.CreateInstance(System.Type.GetType("System.Int16"), undocount, 2)
        Dim UndoConfigValues As Object = Array.CreateInstance(System.Type.GetType("System.Object"), undocount)
        CfgCnt = 0
        Dim port As Integer, vt As Integer
        ' this part configure every port in the unit

        If Me.DisableTable Then
            ' A cleared table goes out as one write of True to ClrTsiCfg at array index 0 instead
            ' of per-slot writes.
            ConfigIndices(CfgCnt, 0) = ClearTableIndex
            ConfigIndices(CfgCnt, 1) = 0
            ConfigValues(CfgCnt) = True
            CfgCnt += 1


        Else

            For port = 0 To 2
                For vt = 1 To 28
                    ' don't configure if the value is the same.
                    If (Me.VtNow(port, vt) And 127) <> (Me.VtVal(port, vt) And 127) Then
                        ' Each row is (raw datapoint index, VT) with the new value. For example,
                        ' VtNow(1,5)=3 against VtVal(1,5)=37 sends (PortYindex, 5) = 3. A
                        ' difference only above bit 6 sends nothing.
                        ConfigIndices(CfgCnt, 0) = dpIndices(port)
                        ConfigIndices(CfgCnt, 1) = vt
                        ConfigValues(CfgCnt) = Me.VtNow(port, vt)
                        CfgCnt += 1
                    End If
                Next
            Next
        End If

        ' Store for the undo command.
        CfgCnt = 0

        For port = 0 To 2
            For vt = 1 To 28
                ' don't configure if the value is the same.
                If (Me.VtVal(port, vt) And 127) <> (Me.VtNow(port, vt) And 127) Then
                    ' Same slots as above, but holding the loaded value, so replaying this entry
                    ' puts the table back as it was before the edit.
                    UndoArrayIndices(CfgCnt, 0) = Me.dpIndices(port)
                    UndoArrayIndices(CfgCnt, 1) = vt
                    UndoConfigValues(CfgCnt) = Me.VtVal(port, vt)
                    CfgCnt += 1
                End If
            Next
        Next


        ' end of store for undo.

        Me.UndoValuesCollection.Add(UndoConfigValues)
        ' The two collections grow and shrink together, so entry n of one pairs with entry n of
        ' the other.
        Me.UndoIndicesCollection.Add(UndoArrayIndices)
    End Sub
    Private Function GetConfigureCount() As Int16
        If Not m_IsEdited Then Return 0
        ' A cleared table counts as one item no matter how many slots differ.
        If Me.DisableTable Then Return 1
        Dim CfgCnt As Int16 = 0
        Dim port As Integer, vt As Integer

        Try
            For port = 0 To 2
                For vt = 1 To 28
                    If (Me.VtNow(port, vt) And 127) <> (Me.VtVal(port, vt) And 127) Then
                        CfgCnt = CfgCnt + 1
                    End If
                Next
            Next

            Return CfgCnt
        Catch
            Return 0
        End Try
    End Function
    Private Function GetUndoCount() As Int16
        ' Unlike GetConfigureCount this ignores DisableTable, so after a clear it still counts
        ' every differing slot.
        If Not m_IsEdited Then Return 0

        Dim undoCnt As Int16 = 0
        Dim port As Integer, vt As Integer
        Try
            For port = 0 To 2
                For vt = 1 To 28
                    If (Me.VtVal(port, vt) And 127) <> (Me.VtNow(port, vt) And 127) Then
                        undoCnt = undoCnt + 1
                    End If
                Next
            Next
        Catch
        End Try
        Return undoCnt

    End Function


    Private Sub ConfigureDone(ByVal Result As ConfigureResult) Implements DatapointCustomControl.ConfigureDone

        If Not m_IsEdited Then Exit Sub

        Select Case Result

            Case ConfigureResult.Accepted
                ' change at 1.3.1
                m_IsEdited = False

                Array.Clear(Me.DisableVt, 0, Me.DisableVt.Length)
                Me.DisableTable = False
            Case ConfigureResult.Rejected
                ' Drops the undo entry pushed by the Configure that failed. m_IsEdited stays set,
                ' so the edits stay pending.
                If UndoValuesCollection.Count > 0 Then UndoValuesCollection.Remove(UndoValuesCollection.Count)
                If UndoIndicesCollection.Count > 0 Then UndoIndicesCollection.Remove(UndoIndicesCollection.Count)
        End Select
    End Sub

    Private Sub Undo(ByRef Values As System.Array, ByRef ArrayIndices As System.Array) Implements DatapointCustomControl.Undo
        Values = Nothing
        ArrayIndices = Nothing
        ' Pops the newest entry pair and hands it to the host. VtNow and VtVal are not touched
        ' here; the display follows only when data comes back through RefreshFromArray or
        ' SetValue.
        If Me.UndoValuesCollection.Count > 0 Then

            Values = UndoValuesCollection(Me.UndoValuesCollection.Count)
            Me.UndoValuesCollection.Remove(Me.UndoValuesCollection.Count)

            ArrayIndices = UndoIndicesCollection(Me.UndoIndicesCollection.Count)
            Me.UndoIndicesCollection.Remove(Me.UndoIndicesCollection.Count)
            m_IsEdited = False
        End If

    End Sub
    Private Sub RefreshFromArray(ByVal GroupData As System.Array) Implements DatapointCustomControl.RefreshFromArray
        If Not Me.Enabled Then Exit Sub

        ' Skipping while edited keeps device updates from overwriting changes that have not been
        ' sent.
        If Me.m_IsEdited Then Exit Sub

        If GroupData Is Nothing Then Exit Sub
        Dim i As Integer, objport As Object, objspe As Object, objtsi As Object, objCbw As Object

        Try
            ' Each of the three port entries is read at indices 0 to 28. Loading sets VtNow equal
            ' to VtVal, so no slot counts as changed afterward.
            objport = GroupData(Me.dpindex - 1)
            objtsi = GroupData(Me.PortYindex)
            objspe = GroupData(Me.PortZindex)


            For i = 0 To 28
                Me.VtVal(0, i) = objport(i)
                Me.VtNow(0, i) = Me.VtVal(0, i)
                Me.VtVal(1, i) = objtsi(i)
                Me.VtNow(1, i) = Me.VtVal(1, i)
                Me.VtVal(2, i) = objspe(i)
                Me.VtNow(2, i) = Me.VtVal(2, i)
            Next i

            ' SpeCfg elements 0 and 1 go to SpeVal(1) and SpeVal(2), for ports Y and Z.
            objCbw = GroupData(Me.SpePortIndex)
            For i = 1 To 2
                Me.SpeVal(i) = objCbw(i - 1)
                Me.SpeNow(i) = Me.SpeVal(i)
            Next

        Catch ex As Exception
            RaiseEvent PassError(ex, "STM1.UpdateDataArrays")
        End Try

        ' Runs even when the load failed part-way.
        Redraw()
    End Sub

    Public Sub SetValue(ByVal DatapointIndex As Short, ByVal ArrayIndex As Short, ByVal Value As Object)

        Dim iPort As Integer = -1
        Try
            ' DatapointIndex arrives one above the raw index held in dpIndices. A datapoint that
            ' is not one of the three ports leaves iPort at -1 and is ignored.
            Select Case DatapointIndex - 1
                Case dpIndices(0)
                    iPort = 0
                Case dpIndices(1)
                    iPort = 1
                Case dpIndices(2)
                    iPort = 2

            End Select

            If iPort < 0 Then Exit Sub

            ' Only a real change marks the control edited and raises OnValueChange. An ArrayIndex
            ' outside 0..28 raises and is reported through PassError.
            If Me.VtNow(iPort, ArrayIndex) <> Value Then
                m_IsEdited = True

                Me.VtNow(iPort, ArrayIndex) = CType(Value, Integer)
                Redraw()
                RaiseEvent OnValueChange()
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".SetValue")
        End Try

    End Sub
    Public Sub Reset()
        ' Zeroes both copies and sets both SPE values to 7, which fails the bulk test (7 And &HFE
        ' = 6), so both columns show VTs. It neither redraws nor clears m_IsEdited.
        Dim Port As Integer
        Dim VtorSpe As Integer


        For VtorSpe = 0 To 28
            For Port = 0 To 2
                Me.VtVal(Port, VtorSpe) = 0
                Me.VtNow(Port, VtorSpe) = 0
            Next
        Next
        For Port = 1 To 2
            Me.SpeVal(Port) = 7
            Me.SpeNow(Port) = 7
        Next

    End Sub
    Public Sub ResetData()
        ' Clears only the loaded copies, so while edited every nonzero VtNow slot then counts as a
        ' change in Configure.
        Dim Port As Integer
        Dim VtorSpe As Integer


        For VtorSpe = 0 To 28
            For Port = 0 To 2
                Me.VtVal(Port, VtorSpe) = 0
            Next
        Next

        For Port = 1 To 2

            Me.SpeVal(Port) = 7
        Next

    End Sub
    Private Sub Redraw()
        ' Redraws the entire screen
        Dim PortNum As Integer, numOfRows As Integer
        Try
            numOfRows = 28
            ' Column X always shows VTs.
            UpdatePortsColumn(1, 28, numOfRows)

            For PortNum = 1 To 2
                Dim showspe As Boolean
                ' In bulk mode the bulk label is shown and this column's VT labels are not
                ' refreshed.
                showspe = (Me.SpeNow(PortNum) And &HFE) = 80
                DisplaySPE(PortNum, showspe, numOfRows)

                If Not showspe Then
                    Select Case PortNum
                        Case 1
                            UpdatePortsColumn(29, 56, numOfRows)
                        Case 2
                            UpdatePortsColumn(57, 84, numOfRows)
                    End Select
                End If
            Next

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".Redraw")
        End Try
    End Sub

    Private Sub DisplayVT(ByVal myLabel As Label, ByVal TsiData As Integer, ByVal spe As Integer, ByVal vt As Integer)
        '
        ' spe is base 0, VT is base 1.

        Dim incorrect_type As Boolean = False
        Dim connected2Spe As Boolean = False
        Dim mystring As String = ""
        Dim VtNum As Integer
        Dim SpeNum As Integer
        Dim ThisConnect As Integer
        Try


            ' Example: TsiData 69 (&H45) gives VtNum 5 and SpeNum 2, shown as "3,5". The "/"
            ' yields a Double, which is exact here because the masked value is a multiple of 32.
            VtNum = TsiData And &H1F
            SpeNum = (TsiData And &H60) / 32


            ' set backcolor of label
            ' 0x1f represents the VT#
            ' 0x60 represents the spe#
            If VtNow(spe, vt) <> VtVal(spe, vt) Then
                ' An unsent change takes precedence over the per-STS shading.
                myLabel.BackColor = Color.Wheat
            Else
                Select Case SpeNum
                    Case 1
                        myLabel.BackColor = Color.Silver
                    Case 2
                        myLabel.BackColor = Color.DarkGray
                    Case Else
                        myLabel.BackColor = Color.Gainsboro
                End Select
            End If

            mystring = (SpeNum + 1) & ","
            ' The five-bit field can reach 31; values past 28 show as "?".
            If VtNum < 29 Then
                mystring = mystring & VtNum
            Else
                mystring = mystring & "?"
            End If


            If spe > 2 Then spe = 2
            ' ThisConnect is the value the far-end slot must hold to point back here. For example,
            ' label Y,4 (spe 1, vt 4) needs 36. If the named slot does not hold it in its low
            ' seven bits, the pair is one-sided and gets " ?".
            ThisConnect = spe * 32 + vt   ' what does this connection look like
            If (Me.VtNow(SpeNum, VtNum) And &H7F) <> (ThisConnect And &H7F) Then
                incorrect_type = True
            End If

            If (Me.SpeNow(SpeNum) And &HFE) = 80 Then
                connected2Spe = True
            End If

            ' A target in a bulk column takes precedence over the one-sided mark.
            If connected2Spe Then
                mystring = mystring & " *"
            ElseIf incorrect_type Then
                mystring = mystring & " ?"
            End If

            myLabel.Text = mystring
        Catch ex As Exception
            RaiseEvent PassError(ex, "STM1.displayVt")
        End Try
    End Sub
    Private Sub UpdatePortsColumn(ByVal startRange As Integer, ByVal endRange As Integer, ByVal numOfRows As Integer)
        ' numOfRows = 28 if row is an SPE label
        ' numOfRows = 32 if row is a PORT label
        Dim MyLabel As Label, i As Integer
        Dim SpeNum As Integer, VtNum As Integer

        ' Positions are one-based collection items, so i = 29 maps to SpeNum 1, VtNum 1. DoEvents
        ' for each label lets other UI events run in the middle of a redraw.
        For i = startRange To endRange
            System.Windows.Forms.Application.DoEvents()
            MyLabel = CType(Me.TsiLabels.Item(i), Label)
            SpeNum = (i - 1) \ numOfRows
            VtNum = (i - 1) Mod (numOfRows) + 1
            DisplayVT(MyLabel, Me.VtNow(SpeNum, VtNum), SpeNum, VtNum)
        Next
    End Sub
    Private Sub DisplaySPE(ByVal lupe As Integer, ByVal showSpe As Boolean, ByVal numOfRows As Integer)
        ' lupe 1 or 2 picks BulkY or BulkZ, and the bulk label's Tag keeps the SPE value. The row
        ' numbers of that column, items 28*lupe+1 to 28*lupe+28 (29..56 for Y), are hidden while
        ' bulk is shown.
        Dim labels() As Label = New Label(1) {Me.BulkY, Me.BulkZ}

        labels(lupe - 1).Visible = showSpe
        labels(lupe - 1).Tag = Me.SpeNow(lupe)
        Dim myLabel As Label
        For i As Integer = (numOfRows * lupe) + 1 To (numOfRows * lupe) + (numOfRows)
            myLabel = CType(Me.TsiLabelsVtNum.Item(i), Label)
            myLabel.Visible = Not showSpe
        Next
    End Sub

    Private Sub VtEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim retString As String = ""
        Dim port As Integer
        Dim vt As Integer
        Dim stsConnection(1) As String
        Try
            ' The label's color is saved before highlighting so VtLeave can restore it. This
            ' relies on Enter and Leave arriving in pairs for the same label.
            Me.bulkcolor = sender.backcolor

            sender.BackColor = Color.Yellow

            Dim myExisting As String = sender.text
            Dim tabi As Integer = (sender.TabIndex - 100)
            port = tabi \ 28
            vt = tabi Mod 28 + 1
            If port = 0 Then
                retString = "Port X, VT#"
            Else
                ' Chr(port + 88) gives "Y" for port 1 and "Z" for port 2.
                retString = "SPEport-" + Chr(port + 88) + ", VT#"
            End If
            retString = retString & vt
            If myExisting.EndsWith("?") Then
                ' Parses the text DisplayVT wrote: from "s,v ?" the far end is named Chr(s + 87),
                ' so STS-1 #1 reads "X", followed by the first two characters of the VT part.
                stsConnection = Split(myExisting, ",", 2)
                retString = retString & "  ERROR: The far-end connection " & Chr(CInt(stsConnection(0)) + 87) & ",VT#" & Mid(stsConnection(1), 1, 2) & " is incorrect." & _
                Chr(13) & Chr(10) & "Please redo this Time Slot Interchange"
            ElseIf myExisting.EndsWith("*") Then
                stsConnection = Split(myExisting, ",", 2)
                retString = retString & "  ERROR: The connection " & retString & " is connected to a STS-1 that is not " & _
                    "in VT mode." & Chr(13) & Chr(10) & "Please reset this connection or " & "change the STS-1 to a VT mode."
            Else
                ' A text of two characters or fewer, such as the empty text of a label never
                ' drawn, gives " : ?".
                If Not myExisting.Length <= 2 Then
                    stsConnection = Split(myExisting, ",", 2)
                    retString = retString & " is connected to STS-1#"
                    retString = retString & stsConnection(0) & ", VT#" & stsConnection(1)
                Else
                    retString = retString + " : ?"

                End If

            End If
            retString = retString + Chr(13) + Chr(10) + Chr(13) + Chr(10) + "Use Right-Click to edit"
        Catch ex As Exception
            RaiseEvent PassError(ex, "STM1.VtEnter")
        End Try

        ' Raised even after an exception, with whatever text was built so far.
        RaiseEvent OnHelpDescriptionChange(retString)
    End Sub

    Private Sub VtLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        sender.backcolor = Me.bulkcolor
        RaiseEvent OnHelpDescriptionChange("")
    End Sub

    Private Sub BulkEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles BulkY.MouseEnter, BulkZ.MouseEnter     ' set help message when Mouse-enters Bulk Spe labels
        Dim mymsg As String = ""
        Dim myPort As Integer

        Try
            myPort = sender.TabIndex
            ' Chr(TabIndex + 89) gives "Y" for TabIndex 0 and "Z" for 1.
            mymsg = "SPEport-" + Chr(myPort + 89) + " is set to carry bulk SPE traffic (all 28 VT1.5s for this STS-1 are allocated)"

        Catch ex As Exception
            RaiseEvent PassError(ex, "STM1.BulkEnter")
        End Try
        RaiseEvent OnHelpDescriptionChange(mymsg)
    End Sub

    Private Sub BulkLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles BulkY.MouseLeave, BulkZ.MouseLeave     ' clear help when mouse leaves bulk spe labels.

        RaiseEvent OnHelpDescriptionChange("")
    End Sub

    Private Sub cmTsi_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmTSI.Popup
        Try
            Dim mypopup As ContextMenu = CType(sender, ContextMenu)
            Dim tabi As Integer
            Dim port As Integer
            Dim VT As Integer
            Dim porttext As String
            Dim menutext As String

            Dim pIndex As Integer
            ' The right-clicked label is identified by its TabIndex, as laid out in the
            ' constructor.
            tabi = mypopup.SourceControl.TabIndex - 100
            port = tabi \ 28
            VT = tabi Mod 28 + 1
            porttext = Chr(Asc("X") + port)
            menutext = ""
            If port = 0 Then
                menutext = "Port" & "-"
            Else
                menutext = "SPEport-"
            End If

            ' resetVt 
            pIndex = (mypopup.MenuItems.IndexOf(Me.ResetVt))
            mypopup.MenuItems.Item(pIndex).Text = "Reset " & porttext & "," & VT
            ' EditTsi
            pIndex = (mypopup.MenuItems.IndexOf(Me.EditTsi))
            ' Items 1 and 2 of this submenu (STS-1 #2 and #3) are disabled below while that port
            ' carries bulk SPE.
            mypopup.MenuItems.Item(pIndex).Text = "Swap with " & porttext & "," & VT

            ' Disable STS-1 menu entries
            mypopup.MenuItems.Item(pIndex).MenuItems.Item(1).Enabled = Not ((Me.SpeNow(1) And &HFE) = 80)
            mypopup.MenuItems.Item(pIndex).MenuItems.Item(2).Enabled = Not ((Me.SpeNow(2) And &HFE) = 80)
            Dim myI As Integer
            ' After ClearTable the first four entries stay disabled until Accepted, Cancel or Init
            ' clears DisableTable.
            For myI = 0 To 3
                mypopup.MenuItems.Item(myI).Enabled = Not DisableTable
            Next
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".cmPortPopup")
        End Try
    End Sub

    Private Sub vt_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' sender.Parent.Index = STSn
        Try

            Dim myMenu As MenuItem = CType(sender, MenuItem)
            Dim ts As MenuItem = CType(myMenu.Parent, MenuItem)
            Dim CurrentContextMenu As ContextMenu = ts.GetContextMenu
            Dim tabi As Integer = (CurrentContextMenu.SourceControl.TabIndex - 100)

            Dim port As Integer = tabi \ 28
            Dim VT As Integer = tabi Mod 28 + 1
            ' The parent's Index is the target port and the item's Index plus one is the target
            ' VT. For example, on label X,3, choosing item 4 under STS-1 #2 gives SPEn = 32 + 5 =
            ' 37 (port Y, VT 5).
            Dim SPEn As Integer = (ts.Index * 32) + myMenu.Index + 1
            Me.VtNow(port, VT) = SPEn       ' shows on display immediatly.
            ' newconnect (3 in the example) is the value that points back at the clicked slot. Any
            ' other slot already holding it returns to its own 32*i+j, and then the chosen target
            ' Y,5 gets 3 so both ends match.
            Dim newconnect As Integer = port * 32 + VT
            Dim i As Integer
            Dim j As Integer

            For i = 0 To 2
                For j = 1 To 28   ' 1 - 28
                    If Me.VtNow(i, j) = newconnect AndAlso (Not port = i Or Not VT = j) Then
                        'redraw that section
                        Me.VtNow(i, j) = 32 * i + j
                    End If
                Next
            Next

            Me.VtNow(ts.Index, myMenu.Index + 1) = newconnect
            Redraw()


            ' Only the clicked port's column is compared, but a flag that is already set stays
            ' set.
            m_IsEdited = checkForPortConfig(port)
            If m_IsEdited Then RaiseEvent OnValueChange()

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".Vt_Click")
        End Try

    End Sub

    Private Sub ResetVt_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ResetVt.Click
        Try

            Dim myMenu As MenuItem = CType(sender, MenuItem)
            Dim CurrentContextMenu As ContextMenu = myMenu.GetContextMenu
            Dim tabi As Integer = (CurrentContextMenu.SourceControl.TabIndex - 100)

            Dim port As Integer = tabi \ 28
            Dim VT As Integer = tabi Mod 28 + 1
            ' A slot holding its own 32*port+VT is disconnected; for example, Y,4 becomes 36. Any
            ' other slot pointing at it is reset the same way.
            Dim SPEn As Integer = (32 * port) + VT
            Me.VtNow(port, VT) = SPEn       ' shows on display immediatly.
            Dim i As Integer
            Dim j As Integer

            For i = 0 To 2
                For j = 1 To 28   ' 1 - 28
                    If Me.VtNow(i, j) = SPEn AndAlso (Not port = i Or Not VT = j) Then
                        'redraw that section
                        Me.VtNow(i, j) = 32 * i + j
                    End If
                Next
            Next

            Redraw()


            m_IsEdited = checkForPortConfig(port)
            If m_IsEdited Then RaiseEvent OnValueChange()

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".Vt_Clear")
        End Try

    End Sub

    Private Sub ClearTable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearTable.Click
        Dim port As Integer, vt As Integer
        ' Resets every slot to its own value for the display, but DisableTable makes Configure
        ' send only the single ClrTsiCfg write.
        For port = 0 To 2
            For vt = 1 To 28
                Me.VtNow(port, vt) = 32 * port + vt
            Next
        Next
        Redraw()
        DisableTable = True
        m_IsEdited = True
        If m_IsEdited Then RaiseEvent OnValueChange()
    End Sub

    Private Function checkForPortConfig(ByVal Port As Integer) As Boolean
        Dim vt As Integer
        ' Checks the port's 29 entries, element 0 included, in their low seven bits. It also
        ' returns True when an edit was already pending, so the flag never drops here.
        For vt = 0 To 28
            If (Me.VtNow(Port, vt) And &H7F) <> (Me.VtVal(Port, vt) And &H7F) Then Return True
        Next
        If m_IsEdited Then Return True
        Return False
    End Function
    ''' <summary>
    ''' Reports exceptions caught inside the control together with the name of the member that
    ''' caught them.
    ''' </summary>
    Private Event PassError(ByVal e As System.Exception, ByVal ControlMember As String) Implements valrevexCustomControl.OnError

End Class
#End Region
