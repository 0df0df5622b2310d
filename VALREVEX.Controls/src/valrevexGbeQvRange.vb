' Shows up to 25 VID ranges as pairs of spin boxes, with a low column and a high column of 13 rows
' each. They are bound to one array datapoint in which entry 2*slot holds a slot's low VID and
' entry 2*slot+1 its high VID. Init finds the datapoint in its group, and RefreshFromArray fills
' both the loaded copy (QVidVal) and the working copy (QVidNow). User edits and SetValue change
' only QVidNow, and any difference between the two copies marks the control as edited. The host
' then calls Configure to collect the changed entries plus undo data, ConfigureDone to keep or
' drop that undo entry, and Undo to pop it back out.
Imports ValrevexObjects
Imports ValrevexObjects.Log
Imports VALREVEX.Service.Extensions

Public Class valrevexGbeQvRange
    Implements DatapointCustomControl

    '*************************************************
    '* public properties 
    '***********************************************
    Public grpindex As Short = 0
    <System.ComponentModel.Category("_VistaNET"), _
    System.ComponentModel.Description("The subscription group index for this datapoint"), _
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
    ''' Name looked up in the group by Init; the default applies unless the designer sets
    ''' valrevexDpName.
    ''' </summary>
    Private dpName As String = "QVLan"
    <System.ComponentModel.Category("_VistaNET"), _
    System.ComponentModel.Description("The datapoint name from units.xml this control binds to")> _
    Public Property valrevexDpName() As String
        Get
            Return dpName
        End Get
        Set(ByVal Value As String)
            dpName = Value
        End Set
    End Property

    ''' <summary>
    ''' Set by Init; Redraw reads its Description for each included box, so a Redraw before a
    ''' successful Init ends in PassError.
    ''' </summary>
    Private dpQVid As Service.Data.IDatapoint = Nothing
    ''' <summary>
    ''' Position of the datapoint within its group as returned by DatapointIndexByName;
    ''' RefreshFromArray treats -1 as not bound.
    ''' </summary>
    Private QVidIndex As Short
    ''' <summary>
    ''' Working values shown in the boxes. Entries 0 to 49 are used, even entries are low VIDs and
    ''' odd entries high VIDs, so slot 3 uses entries 6 and 7.
    ''' </summary>
    Private QVidNow(50) As Integer
    ''' <summary>
    ''' Values as last loaded. Every edited check compares against this copy, and an invalid entry
    ''' is restored from it.
    ''' </summary>
    Private QVidVal(50) As Integer

    ''' <summary>
    ''' Paired undo stacks, one item per Configure; Collection indices start at 1, so Count
    ''' addresses the newest item, and both stacks are pushed and popped together.
    ''' </summary>
    Private UndoIndicesCollection As New Collection
    Private UndoValuesCollection As New Collection
    Private m_IsEdited As Boolean
    ''' <summary>
    ''' Slot number shown in row 0; a box's slot is m_Base plus its row.
    ''' </summary>
    Private m_Base As Integer = 0
    ''' <summary>
    ''' Per-slot flag; only the exact string "Include" makes a slot's two boxes editable, and any
    ''' other value, including Nothing, disables them.
    ''' </summary>
    Private IncludeVal(25) As String
    ''' <summary>
    ''' Each assignment redraws every box so that enable state and colours follow the new flag at
    ''' once.
    ''' </summary>
    Default Public Property [Include](ByVal Idx As Integer) As String
        Get
            Return IncludeVal(Idx)
        End Get
        Set(ByVal value As String)
            IncludeVal(Idx) = value
            Redraw()
        End Set
    End Property
    Public Property mBase() As Integer
        Get
            Return m_Base
        End Get
        Set(ByVal value As Integer)
            ' The label is shown only when the first slot is in row 0, and the redraw remaps every
            ' row to its new slot.
            m_Base = value
            lblTo13.Visible = (m_Base = 0)
            Redraw()
        End Set
    End Property

    ''' <summary>
    ''' Builds 26 spin boxes. TabIndex is the key every handler uses to find a box's slot: 0 to 12
    ''' are low boxes, 13 to 25 high boxes, with row = TabIndex mod 13, so changing the tab order
    ''' breaks the mapping.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        Dim indx As Integer
        For indx = 0 To 25
            Dim cnt As Integer
            Dim loCtl, hiCtl As DomainUpDown
            Select Case indx
                Case Is < 13
                    loCtl = New DomainUpDown
                    loCtl.Height = 20
                    loCtl.Width = 60
                    loCtl.Top = 25 + indx * loCtl.Height
                    loCtl.Left = 2
                    loCtl.TabIndex = indx
                    loCtl.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                    loCtl.TextAlign = HorizontalAlignment.Left
                    loCtl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
                    loCtl.Name = "LowVid" & CStr(indx + 1)
                    loCtl.Text = "1"
                    ' Items run from 4000 down to 1, so a value sits at item position 4000 -
                    ' value: 4000 is item 0 and 1 is item 3999.
                    For cnt = 4000 To 1 Step -1
                        loCtl.Items.Add(cnt.ToString)
                    Next cnt
                    AddHandler loCtl.TextChanged, AddressOf Me.LowVid_TextChanged
                    AddHandler loCtl.MouseEnter, AddressOf Me.LowEnter
                    AddHandler loCtl.MouseLeave, AddressOf Me.CellLeave
                    Me.Controls.Add(loCtl)
                Case Is < 26
                    hiCtl = New DomainUpDown
                    hiCtl.Height = 20
                    hiCtl.Width = 60
                    ' High boxes form the second column, and subtracting 13 puts them on the same
                    ' rows as their low partners.
                    hiCtl.Top = 25 + (indx - 13) * hiCtl.Height
                    hiCtl.Left = 102
                    hiCtl.TabIndex = indx
                    hiCtl.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                    hiCtl.TextAlign = HorizontalAlignment.Left
                    hiCtl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
                    hiCtl.Name = "HiVid" & CStr(indx - 13 + 1)
                    hiCtl.Text = "4000"
                    For cnt = 4000 To 1 Step -1
                        hiCtl.Items.Add(cnt.ToString)
                    Next cnt
                    AddHandler hiCtl.TextChanged, AddressOf Me.HighVid_TextChanged
                    ' Validating compares the high end against the low end; TextChanged only
                    ' checks the 1 to 4000 range.
                    AddHandler hiCtl.Validating, AddressOf Me.HighVid_Validating
                    AddHandler hiCtl.Validated, AddressOf Me.HighVid_Validated
                    AddHandler hiCtl.MouseEnter, AddressOf Me.HighEnter
                    AddHandler hiCtl.MouseLeave, AddressOf Me.CellLeave
                    Me.Controls.Add(hiCtl)
            End Select
        Next indx
    End Sub

    ''' <summary>
    ''' Collects, in ascending entry order, the working value of every entry that differs from its
    ''' loaded value; for example, if only entries 4 and 5 differ, Values holds QVidNow(4) and
    ''' QVidNow(5). The result is Nothing when the control is not edited.
    ''' </summary>
    Public Sub GetValueArray(ByRef Values As System.Array)
        If m_IsEdited Then
            Dim cnt As Integer
            Dim tmpValues As Object
            tmpValues = Array.CreateInstance(System.Type.GetType("System.Object"), 50)
            cnt = 0
            Dim indx As Integer
            For indx = 0 To 49
                If (QVidNow(indx) <> QVidVal(indx)) Then
                    tmpValues.SetValue(QVidNow(indx), cnt)
                    cnt = cnt + 1
                End If
            Next indx
            ' The values are copied into an array of exact size, so its length equals the number
            ' of changed entries and may be 0.
            Values = Array.CreateInstance(System.Type.GetType("System.Object"), cnt)
            For indx = 0 To cnt - 1
                Values.setValue(tmpValues.getValue(indx), indx)
            Next indx
        Else
            Values = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Rows line up with GetValueArray. Column 0 holds QVidIndex exactly as stored and column 1 the
    ''' changed entry number.
    ''' </summary>
    Public Sub GetIndicesArray(ByRef ArrayIndices As System.Array)
        If m_IsEdited Then
            Dim cnt As Integer
            Dim tmpIdx As Object
            tmpIdx = Array.CreateInstance(System.Type.GetType("System.Object"), 50, 2)
            cnt = 0
            Dim indx As Integer
            For indx = 0 To 49
                If (QVidNow(indx) <> QVidVal(indx)) Then
                    tmpIdx.SetValue(Me.QVidIndex, cnt, 0)
                    tmpIdx.SetValue(indx, cnt, 1)
                    cnt = cnt + 1
                End If
            Next indx

            ArrayIndices = Array.CreateInstance(System.Type.GetType("System.Object"), cnt, 2)
            For indx = 0 To cnt - 1
                ArrayIndices.setValue(tmpIdx.getValue(indx, 0), indx, 0)
                ArrayIndices.setValue(tmpIdx.getValue(indx, 1), indx, 1)
            Next indx
        Else
            ArrayIndices = Nothing
        End If

    End Sub

    '**********************************************************
    '*  datapointcustomcontrol 
    '**********************************************************

    '
    '  OnValueChange event occurs when the user 
    '  interactively changes the control 
    '
    Public Event OnValueChange As ValueChangeHandler Implements DatapointCustomControl.OnValueChanged
    ''' <summary>
    ''' Raised with a slot description on mouse enter and with an empty string on mouse leave.
    ''' </summary>
    Public Event OnHelpDescriptionChange As HelpChangeHandler Implements valrevexCustomControl.OnHelpDescriptionChange

    '
    '  OnError event occurs whenever an error happens.
    '
    Public Event PassError As PassErrorHandler Implements valrevexCustomControl.OnError

    Public ReadOnly Property ControlType() As DatapointCustomControlTypes Implements valrevexCustomControl.ControlType
        Get
            Return DatapointCustomControlTypes.QVIDLower
        End Get
    End Property

    Public ReadOnly Property GroupIndex() As Integer Implements DatapointCustomControl.GroupIndex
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
    ''' BothSides has no effect; the count is the number of changed entries.
    ''' </summary>
    Public Function ConfigureCount(ByVal BothSides As Boolean) As Short Implements DatapointCustomControl.ConfigureCount
        Return GetConfigureCount()
    End Function
    ''' <summary>
    ''' Reports the size of the newest undo snapshot, or 0 when no Configure is waiting.
    ''' </summary>
    Public ReadOnly Property UndoCount() As Short Implements DatapointCustomControl.UndoCount

        Get
            If (UndoValuesCollection.Count() = 0) Then
                UndoCount = 0
                Exit Property
            End If
            Return UndoValuesCollection.Item(UndoValuesCollection.Count).Length
        End Get
    End Property

    '
    '  This property returns the datapoint and array indice(s)
    '  associated with this control's value(s).
    '  The rows of the returned 2D array correspond to the number of
    '  values returned by GetValueArray method.
    '  The columns of the returned 2D array represent:
    '  row(0) = datapoint index
    '  row(1) = first array index (if any)
    '
    Public ReadOnly Property DatapointAndArrayIndices() As System.Array Implements DatapointCustomControl.DatapointAndArrayIndices
        Get
            ' Lists all 50 entries whatever the edit state. The datapoint index is given as
            ' QVidIndex + 1, the same 1-based form SetValue expects.
            Dim ArrayIndices As System.Array
            Dim IdxCnt As Integer = 50
            Try
                ArrayIndices = Array.CreateInstance(System.Type.GetType("System.Int16"), IdxCnt, 2)
                Dim rowCnt As Integer = 0
                Dim indx As Integer
                For indx = 0 To 49
                    ArrayIndices(rowCnt, 0) = Me.QVidIndex + 1
                    ArrayIndices(rowCnt, 1) = indx
                    rowCnt += 1
                Next
                Return ArrayIndices
            Catch ex As Exception
                RaiseEvent PassError(ex, Me.Name + ".DpAndArrayIndices")
                Return Nothing
            End Try
        End Get
    End Property
    Public Function ValueTag(ByVal Val) As Byte
        ' Always 0, whatever value is passed.
        Return 0
    End Function

    Public ReadOnly Property Access() As DatapointAccess Implements DatapointCustomControl.Access
        Get
            Return DatapointAccess.ReadWrite
        End Get
    End Property

    ''' <summary>
    ''' Obj must be a unit. Any failure while looking up the group or datapoint disables the control
    ''' and is passed on through PassError.
    ''' </summary>
    Public Sub Init(ByVal Obj As Object, ByVal Data As System.Array) Implements valrevexCustomControl.Init
        Try
            Dim u As Service.Data.IUnit = Obj
            Dim g As Service.Data.IGroup = u.Groups(grpindex - 1)
            Me.QVidIndex = g.DatapointIndexByName(Me.dpName)
            ' If the name is not found, nothing else changes and the control keeps its current
            ' enabled state.
            If (Me.QVidIndex > (-1)) Then

                Me.dpQVid = g.Datapoints(Me.QVidIndex)
                ' The flag is cleared first because RefreshFromArray ignores data while the
                ' control is edited.
                m_IsEdited = False

                Me.Enabled = True
                If Not (Data Is Nothing) Then
                    RefreshFromArray(Data)
                End If
            End If

        Catch ex As System.Exception
            Me.Enabled = False
            RaiseEvent PassError(ex, Me.Name + ".Init")
        End Try
    End Sub

    Public Sub Cancel() Implements DatapointCustomControl.Cancel
        If m_IsEdited Then
            m_IsEdited = False
            Dim indx As Integer
            For indx = 0 To 49
                QVidNow(indx) = QVidVal(indx)
            Next indx
            Redraw()
        End If
    End Sub

    ''' <summary>
    ''' Both outputs start as Nothing, so a control that is not edited hands the host nothing to
    ''' write.
    ''' </summary>
    Public Sub Configure(ByVal BothSides As Boolean, ByRef ConfigValues As System.Array, ByRef ConfigIndices As System.Array) Implements DatapointCustomControl.Configure
        ConfigValues = Nothing
        ConfigIndices = Nothing

        Try

            '
            '  this routine will be called when the API
            '  is about to perform a configure.  
            '  if its not already being edited we dont need anything
            '
            If Not m_IsEdited Then Exit Sub

            '
            '  it is edited.  lets get the configure information
            '  and undo information (if any)
            '
            Dim cnt As Short = GetConfigureCount()
            ' Counts the same differences as GetConfigureCount, so the undo arrays have the same
            ' length as the configure arrays.
            Dim Ucnt As Short = GetUndoCount()
            ConfigIndices = Array.CreateInstance(System.Type.GetType("System.Int16"), cnt, 2)
            ConfigValues = Array.CreateInstance(System.Type.GetType("System.Object"), cnt)
            Dim UndoIndices As Array
            Dim UndoValues As Array
            UndoIndices = Array.CreateInstance(System.Type.GetType("System.Int16"), Ucnt, 2)
            UndoValues = Array.CreateInstance(System.Type.GetType("System.Object"), Ucnt)

            cnt = 0
            Dim indx As Integer
            Dim indy As Integer
            For indx = 0 To 49
                If (QVidNow(indx) <> QVidVal(indx)) Then
                    ' Column 0 holds QVidIndex unadjusted, unlike the +1 used by
                    ' DatapointAndArrayIndices and SetValue.
                    ConfigIndices(cnt, 0) = Me.QVidIndex
                    ConfigIndices(cnt, 1) = indx
                    ConfigValues(cnt) = QVidNow(indx)
                    cnt = cnt + 1
                End If
            Next indx

            ' The second pass visits the same entries but records their loaded values, which are
            ' what Undo later hands back to restore.
            cnt = 0
            For indy = 0 To 49
                If (QVidVal(indy) <> QVidNow(indy)) Then
                    UndoIndices(cnt, 0) = Me.QVidIndex
                    UndoIndices(cnt, 1) = indy
                    UndoValues(cnt) = QVidVal(indy)
                    cnt = cnt + 1
                End If
            Next indy

            ' Pushed as a pair; ConfigureDone on failure or a later Undo removes the newest pair.
            Me.UndoValuesCollection.Add(UndoValues)
            Me.UndoIndicesCollection.Add(UndoIndices)

        Catch ex As System.Exception
            RaiseEvent PassError(ex, Me.Name + ".Configure")

        End Try

    End Sub

    ''' <summary>
    ''' Counts the entries where the two copies differ; for example, an edit to slot 2's low and
    ''' high VIDs gives 2. The result is at most 50, so it fits in a Short.
    ''' </summary>
    Private Function GetConfigureCount() As Short
        Try
            '
            '  how many do we have to do?
            '
            If Not m_IsEdited Then Return 0
            GetConfigureCount = 0
            Dim cnt As Integer
            Dim indx As Integer
            cnt = 0
            For indx = 0 To 49
                If QVidNow(indx) <> QVidVal(indx) Then cnt = cnt + 1
            Next indx
            GetConfigureCount = 0 + cnt
        Catch
            Return 0
        End Try

    End Function

    ''' <summary>
    ''' Same comparison as GetConfigureCount, kept separate for the undo arrays.
    ''' </summary>
    Private Function GetUndoCount() As Short

        '
        '  how many do we have to do?
        '
        If Not m_IsEdited Then Return 0
        GetUndoCount = 0
        Dim cnt As Integer
        Dim indx As Integer
        cnt = 0
        For indx = 0 To 49
            If QVidVal(indx) <> QVidNow(indx) Then cnt = cnt + 1
        Next indx
        GetUndoCount = 0 + cnt

    End Function


    ''' <summary>
    ''' Calls made while the control is not edited are ignored.
    ''' </summary>
    Public Sub ConfigureDone(ByVal Result As ConfigureResult) Implements DatapointCustomControl.ConfigureDone
        Try
            '
            '  if successfull then there is nothing more to do
            '
            If m_IsEdited Then

                Select Case Result
                    ' On success only the flag is cleared. The undo snapshot is kept for Undo and
                    ' QVidVal is not updated, so the next accepted refresh becomes the new
                    ' baseline.
                    Case ConfigureResult.Completed
                        m_IsEdited = False
                        Exit Sub
                    ' Failed falls out of the Select into the removal of the newest undo pair. Any
                    ' other result leaves both stacks and the flag unchanged.
                    Case ConfigureResult.Failed
                    Case Else
                        Exit Sub
                End Select

                '
                '  if we had a problem, then remove the undo 
                '  information we saved
                '
                If Me.UndoValuesCollection.Count() > 0 Then
                    Me.UndoValuesCollection.Remove(Me.UndoValuesCollection.Count())
                End If
                If Me.UndoIndicesCollection.Count() > 0 Then
                    Me.UndoIndicesCollection.Remove(Me.UndoIndicesCollection.Count())
                End If
            End If

        Catch ex As System.Exception
            RaiseEvent PassError(ex, Me.Name + ".ConfigureDone")

        End Try
    End Sub

    ''' <summary>
    ''' Pops the newest undo pair for the host to write and clears the flag. Neither value copy
    ''' changes here, so the display only changes on the next refresh.
    ''' </summary>
    Public Sub Undo(ByRef Values As System.Array, ByRef ArrayIndices As System.Array) Implements DatapointCustomControl.Undo
        Try
            Values = Nothing
            ArrayIndices = Nothing
            If Me.UndoValuesCollection.Count > 0 Then
                Values = Me.UndoValuesCollection.Item(Me.UndoValuesCollection.Count)
                Me.UndoValuesCollection.Remove(Me.UndoValuesCollection.Count())
                ArrayIndices = Me.UndoIndicesCollection.Item(Me.UndoIndicesCollection.Count)
                Me.UndoIndicesCollection.Remove(Me.UndoIndicesCollection.Count())
                Me.m_IsEdited = False
            End If

        Catch ex As System.Exception
            RaiseEvent PassError(ex, Me.Name + ".Undo")

        End Try
    End Sub

    Public Sub RefreshFromArray(ByVal GroupData As System.Array) Implements DatapointCustomControl.RefreshFromArray
        Dim indx As Integer
        Dim IndexArray As Array
        '
        '  if we are not initialized then do nothing
        '
        Try

            ' Skips refreshing until Init has found the datapoint.
            If Me.QVidIndex = -1 Then Exit Sub
            '
            '  if enabled and not edited then we can accept new 
            '  values for our display.
            '
            If Me.Enabled And (Not m_IsEdited) Then
                If Not (GroupData Is Nothing) Then
                    ' The group data must hold, at the datapoint's position, an array of at least
                    ' 50 values; a shorter array raises an exception, which is passed on through
                    ' PassError.
                    IndexArray = GroupData.GetValue(Me.QVidIndex)

                    For indx = 0 To 49
                        QVidVal(indx) = IndexArray(indx)
                        QVidNow(indx) = QVidVal(indx)
                    Next indx

                    Redraw()
                End If
            End If

        Catch ex As System.Exception
            RaiseEvent PassError(ex, Me.Name + ".UpdateArrays")
        End Try
    End Sub


    ''' <summary>
    ''' DatapointIndex is 1-based, so it matches when it is QVidIndex + 1. An equal value does
    ''' nothing and raises no event.
    ''' </summary>
    Public Sub SetValue(ByVal DatapointIndex As Short, ByVal ArrayIndex As Short, ByVal Value As Object)
        Try
            If DatapointIndex - 1 = QVidIndex Then
                If (QVidNow(ArrayIndex) <> Value) Then
                    QVidNow(ArrayIndex) = Value
                    Redraw()
                    m_IsEdited = True      ' we were changed now
                    RaiseEvent OnValueChange()
                End If
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".SetValue")
        End Try
    End Sub


    '
    '  sets all values to "unknown" state
    '
    Public Sub Reset()
        ' Sets both copies to 1 but does not redraw or clear the edited flag, so the boxes keep
        ' their old text until the next Redraw.
        Try
            Dim indx As Integer
            For indx = 0 To 49
                QVidVal(indx) = 1
                QVidNow(indx) = QVidVal(indx)
            Next indx

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".Reset")
        End Try
    End Sub

    '
    '  sets all values to "unknown" state
    '
    Public Sub ResetData()
        ' Does exactly what Reset does; only the error label differs.
        Try
            Dim indx As Integer
            For indx = 0 To 49
                QVidVal(indx) = 1
                QVidNow(indx) = QVidVal(indx)
            Next indx

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".ResetData")
        End Try
    End Sub

    '********************************************************
    '*   private routines
    '********************************************************
    '
    '  enable only those spin boxes for which QVids have been defined
    '
    Private Sub Redraw()
        ' For each child control, TabIndex \ 13 picks the column and TabIndex mod 13 the row, and
        ' the slot is m_Base plus the row. For example, TabIndex 15 with base 12 is the high box
        ' of slot 14, shown from QVidNow(29).
        Try
            For Each ctl As Control In Me.Controls
                Dim tabIndx As Integer = ctl.TabIndex
                Dim hilo As Integer = tabIndx \ 13
                Dim isrc As Integer = m_Base + (tabIndx Mod 13)
                Select Case hilo
                    Case 0    ' LOW VID
                        ' Slots past 24 do not exist, so with base 13 rows 0 to 11 show slots 13
                        ' to 24 and row 12 is hidden.
                        ctl.Visible = (isrc < 25)
                        If ctl.Visible Then
                            Dim loCtl As DomainUpDown = CType(ctl, DomainUpDown)
                            '
                            ' RESPONSIBLE for cell status i.e. ENABLE/DISABLE
                            '
                            loCtl.Enabled = True
                            ' Detached so that setting SelectedIndex below does not run
                            ' LowVid_TextChanged, which itself calls Redraw.
                            RemoveHandler loCtl.TextChanged, AddressOf Me.LowVid_TextChanged
                            If IncludeVal(isrc) = "Include" Then
                                ' A zero low end is shown as 1 and also written into QVidNow, so a
                                ' slot loaded as 0 then compares as differing from QVidVal.
                                If (QVidNow(2 * isrc) = 0) Then QVidNow(2 * isrc) = 1
                                loCtl.SelectedIndex = 4000 - QVidNow(2 * isrc)
                                loCtl.Tag = dpQVid.Description
                                If (QVidNow(2 * isrc) <> QVidVal(2 * isrc)) Then
                                    ' Wheat marks an entry whose working value differs from its
                                    ' loaded value.
                                    loCtl.BackColor = System.Drawing.Color.Wheat
                                Else
                                    loCtl.BackColor = SystemColors.Window
                                End If
                            Else
                                ' An excluded slot is blanked, greyed and disabled, and its
                                ' QVidNow entries are left as they were.
                                loCtl.Text = ""
                                loCtl.BackColor = SystemColors.Control
                                loCtl.Enabled = False
                            End If
                            AddHandler loCtl.TextChanged, AddressOf Me.LowVid_TextChanged
                        End If
                    Case 1    ' HI VID
                        ctl.Visible = (isrc < 25)
                        If ctl.Visible Then
                            Dim hiCtl As DomainUpDown = CType(ctl, DomainUpDown)
                            '
                            ' RESPONSIBLE for cell status i.e. ENABLE/DISABLE
                            '
                            hiCtl.Enabled = True
                            RemoveHandler hiCtl.TextChanged, AddressOf Me.HighVid_TextChanged
                            RemoveHandler hiCtl.Validating, AddressOf Me.HighVid_Validating
                            RemoveHandler hiCtl.Validated, AddressOf Me.HighVid_Validated
                            If IncludeVal(isrc) = "Include" Then
                                ' A zero high end is shown as 4000, the top of the range.
                                If (QVidNow(2 * isrc + 1) = 0) Then QVidNow(2 * isrc + 1) = 4000
                                hiCtl.SelectedIndex = 4000 - QVidNow(2 * isrc + 1)
                                hiCtl.Tag = dpQVid.Description
                                If (QVidNow(2 * isrc + 1) <> QVidVal(2 * isrc + 1)) Then
                                    hiCtl.BackColor = System.Drawing.Color.Wheat
                                Else
                                    hiCtl.BackColor = SystemColors.Window
                                End If
                            Else
                                hiCtl.Text = ""
                                hiCtl.BackColor = SystemColors.Control
                                hiCtl.Enabled = False
                            End If
                            AddHandler hiCtl.TextChanged, AddressOf Me.HighVid_TextChanged
                            AddHandler hiCtl.Validating, AddressOf Me.HighVid_Validating
                            AddHandler hiCtl.Validated, AddressOf Me.HighVid_Validated
                        End If
                End Select
            Next

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".Redraw")
        End Try
    End Sub

    ''' <summary>
    ''' Low boxes have TabIndex 0 to 12, so the row is TabIndex itself. Text that is not a number
    ''' makes CType throw, and the error goes to PassError rather than to a message box.
    ''' </summary>
    Private Sub LowVid_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            '
            ' RESPONSIBLE for validity checking of entry
            '
            Dim txt As DomainUpDown = CType(sender, DomainUpDown)
            Dim isrc As Integer = m_Base + txt.TabIndex
            Dim indx As Integer = 2 * isrc
            Dim outstr As String
            ' The item list holds only 1 to 4000, but the user can still type text outside that
            ' range.
            If (CType(txt.Text, Integer) >= 1) And (CType(txt.Text, Integer) <= 4000) Then
                QVidNow(indx) = CType(txt.Text, Integer)
                If (QVidNow(indx) <> QVidVal(indx)) Then
                    txt.BackColor = System.Drawing.Color.Wheat
                Else
                    txt.BackColor = SystemColors.Window
                End If

                ' Redraw detaches the handlers while it sets each box, so this call does not
                ' recurse.
                Redraw()
                ' Recomputed over all 50 entries, so typing the original value back clears the
                ' flag, and the event is raised only while some entry still differs.
                m_IsEdited = checkForConfig()

                If (m_IsEdited) Then
                    RaiseEvent OnValueChange()
                End If
            Else
                outstr = "Low end of selected VID range MUST NOT exceed 4000."
                MsgBox(outstr, MsgBoxStyle.Exclamation, "Invalid VID range")
                '
                ' restore the selected index to prior value that was acceptable
                '
                txt.SelectedIndex = 4000 - QVidVal(indx)
                txt.Select(0, txt.Text.Length)
                txt.BackColor = SystemColors.Window
            End If

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".LoVid_TextChanged")
        End Try
    End Sub

    Private Sub HighVid_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            '
            ' RESPONSIBLE for validity checking of entry
            '
            Dim txt As DomainUpDown = CType(sender, DomainUpDown)
            ' High boxes have TabIndex 13 to 25, so 13 is subtracted to get the row.
            Dim isrc As Integer = m_Base + (txt.TabIndex - 13)
            Dim indx As Integer = 2 * isrc + 1
            Dim outstr As String

            If (CType(txt.Text, Integer) >= 1) And (CType(txt.Text, Integer) <= 4000) Then
                QVidNow(indx) = CType(txt.Text, Integer)
                If (QVidNow(indx) <> QVidVal(indx)) Then
                    txt.BackColor = System.Drawing.Color.Wheat
                Else
                    txt.BackColor = SystemColors.Window
                End If

                Redraw()
                m_IsEdited = checkForConfig()

                If (m_IsEdited) Then
                    RaiseEvent OnValueChange()
                End If
            Else
                outstr = "High end of selected VID range MUST NOT exceed 4000."
                MsgBox(outstr, MsgBoxStyle.Exclamation, "Invalid VID range")
                '
                ' restore the selected index to prior value that was acceptable
                '
                txt.SelectedIndex = 4000 - QVidVal(indx)
                txt.Select(0, txt.Text.Length)
                txt.BackColor = SystemColors.Window
            End If

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".HiVid_TextChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Compares the typed high end with the current low end in the entry before it. For example, a
    ''' low of 100 and a high of 100 triggers the prompt. OK keeps the entry, and any other answer
    ''' puts back the loaded high value. e.Cancel is never set, so focus moves on either way.
    ''' </summary>
    Private Sub HighVid_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)

        '
        ' RESPONSIBLE for validity checking of entry
        '


        Try
            Dim txt As DomainUpDown = CType(sender, DomainUpDown)
            Dim isrc As Integer = m_Base + (txt.TabIndex - 13)
            Dim indx As Integer = 2 * isrc + 1
            Dim outstr As String
            If (CType(txt.Text, Integer) <= QVidNow(indx - 1)) Then
                outstr = "High end of selected VID range MUST exceed the low end of selected VID range."
                If (MsgBox(outstr, MsgBoxStyle.Critical + MsgBoxStyle.Question + MsgBoxStyle.OkCancel, "Invalid VID range") <> MsgBoxResult.Ok) Then
                    txt.Text = QVidVal(indx).ToString
                End If
                txt.Select(0, txt.Text.Length)
            End If

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".HighVid_Validating")
        End Try
    End Sub

    Private Sub HighVid_Validated(ByVal sender As Object, ByVal e As System.EventArgs)
        '
        ' RESPONSIBLE for validity checking of entry
        '

        Try
            Dim txt As DomainUpDown = CType(sender, DomainUpDown)
            Dim isrc As Integer = m_Base + (txt.TabIndex - 13)
            Dim indx As Integer = 2 * isrc + 1
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".HighVid_Validated")
        End Try
    End Sub

    ''' <summary>
    ''' Returns True at the first entry whose working value differs from its loaded value.
    ''' </summary>
    Private Function checkForConfig() As Boolean
        Try
            Dim cnt As Integer
            For cnt = 0 To 49
                If QVidNow(cnt) <> QVidVal(cnt) Then Return True
            Next
            ' With every value typed back to its loaded value nothing is pending, so the flag
            ' clears.
            Return False
        Catch
            ' Any failure here is treated as no pending change.
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Blank text, as in an excluded slot, leaves vid at 0 after TryParse, but an excluded slot
    ''' reports the not-enabled text instead.
    ''' </summary>
    Private Sub LowEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim OutStr As String
        Dim Txt As DomainUpDown = CType(sender, DomainUpDown)
        Dim isrc As Integer = m_Base + Txt.TabIndex
        Dim vid As Integer
        Integer.TryParse(Txt.Text, vid)
        If (IncludeVal(isrc) = "Include") Then
            OutStr = "Current low VID for QVLAN slot #" + (isrc + 1).ToString + " is " + vid.ToString
        Else
            OutStr = "Q in P Trunk slot #" + (isrc + 1).ToString + " is NOT enabled"
        End If
        RaiseEvent OnHelpDescriptionChange(OutStr)
    End Sub

    Private Sub HighEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim OutStr As String
        Dim Txt As DomainUpDown = CType(sender, DomainUpDown)
        ' Same slot mapping as HighVid_TextChanged.
        Dim isrc As Integer = m_Base + (Txt.TabIndex - 13)
        Dim vid As Integer
        Integer.TryParse(Txt.Text, vid)
        If (IncludeVal(isrc) = "Include") Then
            OutStr = "Current high VID for QVLAN slot #" + (isrc + 1).ToString + " is " + vid.ToString
        Else
            OutStr = "Q in P Trunk slot #" + (isrc + 1).ToString + " is NOT enabled"
        End If
        RaiseEvent OnHelpDescriptionChange(OutStr)
    End Sub

    ''' <summary>
    ''' Shared by both columns; clears the help text when the pointer leaves a box.
    ''' </summary>
    Private Sub CellLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        RaiseEvent OnHelpDescriptionChange(String.Empty)
    End Sub
End Class
