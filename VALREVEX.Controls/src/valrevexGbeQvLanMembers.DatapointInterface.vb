' Keeps two sets of per-port arrays indexed 0 to 49 and reports their differences to the host
' through the DatapointCustomControl interface. One set holds the values last read from the unit
' (QVLanVal, EModeVal, ConflictVal). The other holds the working copies that edits change
' (QVLanNow, EModeNow). Init resolves the group's datapoint indices and read-only state, and
' RefreshFromArray copies polled data into both sets while nothing is edited. SetValue marks the
' control edited, Configure turns differences into index/value arrays and pushes matching undo
' arrays, and ConfigureDone or Undo later pop them. Most methods catch exceptions and raise
' PassError instead of throwing.
Imports VALREVEX.Service.Extensions
Imports VALREVEX.Service.Data
Imports VALREVEX.Objects

Partial Public Class valrevexGbeQvLanMembers
    Inherits System.Windows.Forms.UserControl
    Implements valrevexCustomControl, DatapointCustomControl

    '***************************
    '* Members Dedicated to this control
    '***************************
    '***************************
    '* Datapoints Indices of the available datapoints on the specified group of the Unit
    '***************************
    '* Datpaoint reference used for writing OPC
    '* Unit Reference


    '***************************
    '* Collection used to track changes made to datapoints
    '***************************

    '** Flags used to track if any changes have been made to this datapoint

    Private Event OnValueChange As ValueChangeHandler Implements DatapointCustomControl.OnValueChanged
    Public Event OnHelpDescriptionChange As HelpChangeHandler Implements valrevexCustomControl.OnHelpDescriptionChange
    Private Event PassError As PassErrorHandler Implements valrevexCustomControl.OnError

    ''' <summary>
    ''' Init reads myUnit.Groups(grpindex - 1), so this value is treated as 1-based and must be set
    ''' before Init runs; DatapointCustomControl_GroupIndex returns it unchanged.
    ''' </summary>
    <System.ComponentModel.DefaultValue(0), System.ComponentModel.Description("The subscription group index for this datapoint"), System.ComponentModel.Category("_VistaNET")> _
    Public Property valrevexGrpIndex() As Integer
        Get
            Return grpindex
        End Get
        Set(ByVal value As Integer)
            Try
                grpindex = value
            Catch
            End Try
        End Set
    End Property

    ''' <summary>Set by Eth1000 (on from firmware 32) and by its designer: whether the port's membership is tied to the default QVID editor.</summary>
    Public Property TieMode As Boolean

    ''' <summary>Set by Eth1000's designer, as on the sibling Gbe controls.</summary>
    Public Property valrevexDisableText As Boolean

    ''' <summary>
    ''' Only a real change does any work: the egress lists are rebuilt while the control is visible,
    ''' and the copy button's visibility is recomputed.
    ''' </summary>
    Public Property FirmwareVersion() As Integer
        Get
            Return m_FirmwareVersion
        End Get
        Set(ByVal value As Integer)
            If m_FirmwareVersion <> value Then
                m_FirmwareVersion = value
                If Me.Visible Then
                    Preset_Egress()
                End If
                ' The button is shown only under the same condition for which Preset_Egress gives
                ' every list the plain three items. For example, UnitOption 1 with firmware 40
                ' shows it, and firmware 64 hides it.
                cmdCopyOutputTags.Visible = m_UnitOption < 2 And m_FirmwareVersion < 64
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same pattern as FirmwareVersion: it reacts only to a changed value, and both properties feed
    ''' the same two checks.
    ''' </summary>
    Public Property UnitOption() As Integer
        Get
            Return m_UnitOption
        End Get
        Set(ByVal value As Integer)
            If m_UnitOption <> value Then
                m_UnitOption = value
                If Me.Visible Then
                    Preset_Egress()
                End If
                cmdCopyOutputTags.Visible = m_UnitOption < 2 And m_FirmwareVersion < 64
            End If
        End Set
    End Property

    ''' <summary>
    ''' Unlike FirmwareVersion and UnitOption, every assignment rebuilds the lists, even when the
    ''' same mode is assigned again; Preset_Egress compares it exactly against "Q-Access" and
    ''' "Q-Trunk".
    ''' </summary>
    Public Property PortMode() As String
        Get
            Return m_PortMode
        End Get
        Set(ByVal value As String)
            m_PortMode = value
            If Me.Visible Then
                Preset_Egress()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Only matters in "Q-Access" mode, where it decides which items the first egress list offers.
    ''' </summary>
    Public Property AllowTagged() As Boolean
        Get
            Return m_AllowTag
        End Get
        Set(ByVal value As Boolean)
            m_AllowTag = value
            If Me.Visible Then
                Preset_Egress()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Paired with AllowTagged; the two flags together choose one of four item sets for the first
    ''' list in "Q-Access" mode.
    ''' </summary>
    Public Property AllowUntagged() As Boolean
        Get
            Return m_AllowUntag
        End Get
        Set(ByVal value As Boolean)
            m_AllowUntag = value
            If Me.Visible Then
                Preset_Egress()
            End If
        End Set
    End Property

    '* Fill the egress mode lists according to the unit and port settings
    Private Sub Preset_Egress()
        ' Each Items.Clear discards the current choices, so the selected text of a rebuilt list
        ' can be lost; the setters therefore call this only while the control is visible.
        Try
            ' For units below option 2 with firmware below 64, port mode and tag permissions are
            ' ignored entirely.
            If m_UnitOption < 2 AndAlso m_FirmwareVersion < 64 Then
                For Each cbo As ComboBox In ComboboxesArray
                    cbo.Items.Clear()
                    cbo.Items.Add("-")
                    cbo.Items.Add("Tag")
                    cbo.Items.Add("Untag")
                Next
                Exit Sub
            End If
            ' Only ComboboxesArray(0) is rebuilt in this mode; the other lists keep whatever items
            ' they already had.
            If m_PortMode = "Q-Access" Then
                Dim cboFirst As ComboBox = ComboboxesArray(0)
                cboFirst.Items.Clear()
                ' Both flags give "-", "Tag" and "Untag"; tag only gives "-" and "Tag"; untag only
                ' gives "Untag" alone; neither leaves the first list empty after Clear.
                If m_AllowTag And m_AllowUntag Then
                    cboFirst.Items.Add("-")
                    cboFirst.Items.Add("Tag")
                    cboFirst.Items.Add("Untag")
                ElseIf m_AllowTag And Not m_AllowUntag Then
                    cboFirst.Items.Add("-")
                    cboFirst.Items.Add("Tag")
                ElseIf Not m_AllowTag And m_AllowUntag Then
                    cboFirst.Items.Add("Untag")
                End If
            ElseIf m_PortMode = "Q-Trunk" Then
                For Each cbo As ComboBox In ComboboxesArray
                    cbo.Items.Clear()
                    ' A list's position comes from its TabIndex, so the layout's tab order drives
                    ' this. TabIndex 51 gives 51 Mod 50 = 1 and all three items, while TabIndex 52
                    ' gives 2 and only "-" and "Tag".
                    Dim iPos As Integer = cbo.TabIndex Mod 50
                    If iPos = 1 Then
                        cbo.Items.Add("-")
                        cbo.Items.Add("Tag")
                        cbo.Items.Add("Untag")
                    Else
                        cbo.Items.Add("-")
                        cbo.Items.Add("Tag")
                    End If
                Next
            Else
                ' Any other mode, including Nothing or an empty string, offers all three items on
                ' every list.
                For Each cbo As ComboBox In ComboboxesArray
                    cbo.Items.Clear()
                    cbo.Items.Add("-")
                    cbo.Items.Add("Tag")
                    cbo.Items.Add("Untag")
                Next
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".Preset_Egress")
        End Try
    End Sub

    ''' <summary>
    ''' Blanks the display without touching the value arrays. Each handler is detached around its
    ''' assignment, so CellIndexChanged and SelectedItemChanged do not run for these programmatic
    ''' changes.
    ''' </summary>
    Public Sub ShowDisabled()
        Try
            For Each cbo As ComboBox In ComboboxesArray
                RemoveHandler cbo.SelectedIndexChanged, AddressOf CellIndexChanged
                cbo.Text = "-"
                ' The threshold here is firmware 32, not the 64 used by Preset_Egress. For
                ' example, option 1 with firmware 40 gets DropDown, and firmware 20 gets Simple.
                If m_UnitOption < 2 AndAlso m_FirmwareVersion < 32 Then
                    cbo.DropDownStyle = ComboBoxStyle.Simple
                Else
                    cbo.DropDownStyle = ComboBoxStyle.DropDown
                End If
                AddHandler cbo.SelectedIndexChanged, AddressOf CellIndexChanged
            Next
            For Each dud As DomainUpDown In DomainUpDownArray
                RemoveHandler dud.SelectedItemChanged, AddressOf SelectedItemChanged
                dud.Text = ""
                AddHandler dud.SelectedItemChanged, AddressOf SelectedItemChanged
            Next
            DefaultQvid.Text = ""
            ' RefreshFromArray sets this back to False on the next successful poll.
            blanked = True
            Me.Refresh()
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".ShowDisabled")
        End Try
    End Sub

    ''' <summary>
    ''' Scans the read-back values of entries 1 to 49, skipping entry 0, and ignores working copies.
    ''' With DfltQvid 5, QVLanVal(3) = 5 returns True but a match only in entry 0 returns False. A
    ''' DfltQvid of 0 never matches.
    ''' </summary>
    Public Function CheckDefault(ByVal DfltQvid As Integer) As Boolean
        Try
            For x As Integer = 1 To 49
                If DfltQvid <> 0 AndAlso QVLanVal(x) = DfltQvid Then
                    Return True
                End If
            Next
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".CheckDefault")
        End Try
        Return False
    End Function

    '* Return the values that have changed
    Public Sub GetValueArray(ByRef Values As System.Array)
        Try
            If m_IsEdited Then
                ' Holds at most 100 entries, one per QVID and one per egress mode.
                Dim tmpValues As System.Array = System.Array.CreateInstance(System.Type.GetType("System.Object"), 100)
                Dim i As Integer = 0
                For x As Integer = 0 To 49
                    If QVLanNow(x) <> QVLanVal(x) Then
                        tmpValues.SetValue(QVLanNow(x), i)
                        i += 1
                    End If
                Next
                For x As Integer = 0 To 49
                    If EModeNow(x) <> EModeVal(x) Then
                        tmpValues.SetValue(EModeNow(x), i)
                        i += 1
                    End If
                Next
                ' Trims the result to exactly the i entries found.
                Values = System.Array.CreateInstance(System.Type.GetType("System.Object"), i)
                For x As Integer = 0 To i - 1
                    Values.SetValue(tmpValues.GetValue(x), x)
                Next
                Exit Sub
            End If
            Values = Nothing
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".GetValueArray")
        End Try
    End Sub

    '* Return the DP/Array Indices of the values that have changed
    Public Sub GetIndicesArray(ByRef ArrayIndices As System.Array)
        Try
            If m_IsEdited Then
                ' Column 0 holds the datapoint index and column 1 the port index. A change at
                ' QVLanNow(3) and one at EModeNow(7) give rows (QVIndex, 3) then (EModeIndex, 7).
                Dim tmpIndices As System.Array = System.Array.CreateInstance(System.Type.GetType("System.Object"), 126, 2)
                Dim i As Integer = 0
                For x As Integer = 0 To 49
                    If QVLanNow(x) <> QVLanVal(x) Then
                        tmpIndices.SetValue(QVIndex, i, 0)
                        tmpIndices.SetValue(x, i, 1)
                        i += 1
                    End If
                Next
                For x As Integer = 0 To 49
                    If EModeNow(x) <> EModeVal(x) Then
                        tmpIndices.SetValue(EModeIndex, i, 0)
                        tmpIndices.SetValue(x, i, 1)
                        i += 1
                    End If
                Next
                ' Copies only the filled rows into a right-sized array.
                ArrayIndices = System.Array.CreateInstance(System.Type.GetType("System.Object"), i, 2)
                For x As Integer = 0 To i - 1
                    ArrayIndices.SetValue(tmpIndices.GetValue(x, 0), x, 0)
                    ArrayIndices.SetValue(tmpIndices.GetValue(x, 1), x, 1)
                Next
                Exit Sub
            End If
            ArrayIndices = Nothing
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".GetIndicesArray")
        End Try
    End Sub

    Public Function ValueTag(ByVal Val As Object) As Byte
        Return 0
    End Function

#Region "valrevexCustomControl Interface"

    Private ReadOnly Property ControlType() As DatapointCustomControlTypes Implements valrevexCustomControl.ControlType
        Get
            Return DatapointCustomControlTypes.QvLanInterfaces
        End Get
    End Property

    Private ReadOnly Property DatapointCustomControl_GroupIndex() As Integer Implements DatapointCustomControl.GroupIndex
        Get
            Return grpindex
        End Get
    End Property

    Public ReadOnly Property IsEdited() As Boolean Implements DatapointCustomControl.IsEdited
        Get
            Return m_IsEdited
        End Get
    End Property

    Private Function DatapointCustomControl_ConfigureCount(ByVal BothSides As Boolean) As Short Implements DatapointCustomControl.ConfigureCount
        Return GetConfigureCount()
    End Function

    ''' <summary>
    ''' A Collection is 1-based, so Item(Count) is the undo values array pushed by the most recent
    ''' Configure; its length is the number of changes that Configure wrote.
    ''' </summary>
    Private ReadOnly Property DatapointCustomControl_UndoCount() As Short Implements DatapointCustomControl.UndoCount
        Get
            If UndoValuesCollection.Count = 0 Then Return 0
            Return CType(UndoValuesCollection.Item(UndoValuesCollection.Count), System.Array).Length
        End Get
    End Property

    Private ReadOnly Property DatapointCustomControl_DatapointAndArrayIndices() As System.Array Implements DatapointCustomControl.DatapointAndArrayIndices
        Get
            '* Returns the DP/Array Indices for all of the DPs used by this Interface
            Try
                ' Always lists all 100 pairs whether or not anything changed: 50 QVID rows, then
                ' 50 egress-mode rows.
                Dim iSize As Integer = 100
                Dim z As Integer
                ' size the changes array
                Dim AllArray As System.Array = System.Array.CreateInstance(System.Type.GetType("System.Int32"), iSize, 2)
                Dim i As Integer = 0
                For z = 0 To 49
                    ' Column 0 holds QVIndex + 1 here, one higher than the indices Configure
                    ' emits. SetValue subtracts 1 to match, so with QVIndex 4 the rows read (5, 0)
                    ' through (5, 49).
                    AllArray.SetValue(QVIndex + 1, i, 0)
                    AllArray.SetValue(z, i, 1)
                    i += 1
                Next
                For z = 0 To 49
                    AllArray.SetValue(EModeIndex + 1, i, 0)
                    AllArray.SetValue(z, i, 1)
                    i += 1
                Next
                Return AllArray
            Catch ex As Exception
                RaiseEvent PassError(ex, Name & ".DpAndArrayIndices")
                Return Nothing
            End Try
        End Get
    End Property

    Private ReadOnly Property DatapointCustomControl_Access() As DatapointAccess Implements DatapointCustomControl.Access
        Get
            ' Only the QVID datapoint's access is reported; dpEMode's access is not consulted.
            Return dpQVLan.Access
        End Get
    End Property

    '** Initialize the interface to the datapoints
    Private Sub DatapointCustomControl_Init(ByVal Obj As Object, ByVal Data As System.Array) Implements valrevexCustomControl.Init
        ' Obj must be an IUnit, and valrevexGrpIndex must already be set; any failure in the
        ' lookups disables the control and raises PassError.
        Try
            Dim oGroup As Service.Data.IGroup
            myUnit = CType(Obj, Service.Data.IUnit)
            oGroup = myUnit.Groups(grpindex - 1)
            QVIndex = oGroup.DatapointIndexByName(QVLanName)
            EModeIndex = oGroup.DatapointIndexByName(EModeName)
            ConflictIndex = oGroup.DatapointIndexByName(ConflictName)
            dpQVLan = oGroup.Datapoints.Item(QVIndex)
            dpEMode = oGroup.Datapoints.Item(EModeIndex)

            Dim bCanWrite As Boolean = DirectCast(myUnit, Service.Data.IUnit).IsLocal()
            Dim nAccess As Short = dpQVLan.Access
            ' Read-only when access is 1 or less, or when the unit is not local and bit 4 of
            ' access is set. Access 6 on a remote unit gives 6 And 4 = 4, which is read-only; the
            ' same value on a local unit is writable.
            IsReadOnly = (nAccess <= 1) Or ((Not bCanWrite) And ((nAccess And 4) <> 0))

            ' Must be cleared before the refresh below, which exits early while the control is
            ' edited or disabled.
            m_IsEdited = False

            Enabled = True
            If Not Data Is Nothing Then
                DatapointCustomControl_RefreshFromArray(Data)
            End If

        Catch ex As Exception
            Enabled = False
            RaiseEvent PassError(ex, Me.Name & ".Init")
        End Try
    End Sub

    ''' <summary>
    ''' Working copies return to the last read-back values and every DomainUpDown selection is
    ''' cleared, with handlers detached. The undo stack is not touched, and DoneOne is cleared even
    ''' when nothing was edited or an error occurred.
    ''' </summary>
    Private Sub DatapointCustomControl_Cancel() Implements DatapointCustomControl.Cancel
        Try
            If m_IsEdited Then
                Dim i As Integer
                m_IsEdited = False
                For i = 0 To 49
                    QVLanNow(i) = QVLanVal(i)
                    EModeNow(i) = EModeVal(i)
                    RemoveHandler DomainUpDownArray(i).SelectedItemChanged, AddressOf SelectedItemChanged
                    DomainUpDownArray(i).SelectedIndex = -1
                    AddHandler DomainUpDownArray(i).SelectedItemChanged, AddressOf SelectedItemChanged
                Next
                lblQvStatic18.Tag = 55
                Redraw()
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".Cancel")
        End Try
        DoneOne = False
    End Sub

    '** Return arrays (values and indices) to configure the datapoint on the Unit
    Private Sub DatapointCustomControl_Configure(ByVal BothSides As Boolean, ByRef ConfigValues As System.Array, ByRef ConfigIndices As System.Array) Implements DatapointCustomControl.Configure
        ' Both outputs start as Nothing, so an unedited control gives the caller nothing to write.
        ConfigValues = Nothing
        ConfigIndices = Nothing
        If Not m_IsEdited Then Exit Sub

        Try
            ' Besides counting, this call sets DoneOne; it returns 0 when CheckSkipConfigure
            ' returns True.
            Dim ConfigCount As Integer = GetConfigureCount()
            Dim i As Integer
            Dim UndoCount As Integer = GetUndoCount()

            '* Size the change arrays
            ConfigIndices = System.Array.CreateInstance(System.Type.GetType("System.Int32"), ConfigCount, 2)
            ConfigValues = System.Array.CreateInstance(System.Type.GetType("System.Object"), ConfigCount)

            '** Re-Dimension the Undo Arrays 
            Dim UndoIndices As System.Array = System.Array.CreateInstance(System.Type.GetType("System.Int32"), UndoCount, 2)
            Dim UndoValues As System.Array = System.Array.CreateInstance(System.Type.GetType("System.Object"), UndoCount)

            '** Fill the arrays with the values that have changed
            i = 0
            ' Config rows carry the new working values. For example, QVLanVal(2) = 10 and
            ' QVLanNow(2) = 20 give config row (QVIndex, 2) with value 20.
            For x As Integer = 0 To 49
                If QVLanNow(x) <> QVLanVal(x) Then
                    ConfigIndices.SetValue(QVIndex, i, 0)
                    ConfigIndices.SetValue(x, i, 1)
                    ConfigValues.SetValue(QVLanNow(x), i)
                    i += 1
                End If
            Next

            For x As Integer = 0 To 49
                If Not EModeNow(x) = EModeVal(x) Then
                    ConfigIndices.SetValue(EModeIndex, i, 0)
                    ConfigIndices.SetValue(x, i, 1)
                    ConfigValues.SetValue(EModeNow(x), i)
                    i += 1
                End If
            Next
            ' Undo rows restart at 0 and follow the same order, so the same example gives undo row
            ' (QVIndex, 2) with the old value 10.
            i = 0
            For x As Integer = 0 To 49
                If QVLanVal(x) <> QVLanNow(x) Then
                    UndoIndices.SetValue(QVIndex, i, 0)
                    UndoIndices.SetValue(x, i, 1)
                    UndoValues.SetValue(QVLanVal(x), i)
                    i += 1
                End If
            Next

            For x As Integer = 0 To 49
                If Not EModeVal(x) = EModeNow(x) Then
                    UndoIndices.SetValue(EModeIndex, i, 0)
                    UndoIndices.SetValue(x, i, 1)
                    UndoValues.SetValue(EModeVal(x), i)
                    i += 1
                End If
            Next

            '* Add 'Undo' Arrays to the Collections
            UndoValuesCollection.Add(UndoValues)
            UndoIndicesCollection.Add(UndoIndices)

        Catch ex As Exception
            RaiseEvent PassError(ex, Name & ".Configure")
        End Try
    End Sub

    '* Return the number of indices with unwritten changes
    Private Function GetConfigureCount() As Integer
        Try
            Dim x As Integer
            If Not m_IsEdited Then Return 0
            If CheckSkipConfigure() Then Return 0

            Dim iCount As Integer = 0
            For x = 0 To 49
                If Not QVLanNow(x) = QVLanVal(x) Then
                    iCount += 1
                End If
                If Not EModeNow(x) = EModeVal(x) Then
                    iCount += 1
                End If
            Next
            ' Marks that a count was taken; Cancel and ConfigureDone clear it.
            DoneOne = True
            Return iCount
        Catch
        End Try
        Return 0
    End Function

    '* Return the number of indices required to undo any unwritten changes
    Private Function GetUndoCount() As Integer
        ' Counts the same differences as GetConfigureCount but without the CheckSkipConfigure
        ' test, so it can be nonzero while the configure count is 0.
        Try
            If Not m_IsEdited Then Return 0
            Dim iCount As Integer = 0
            For x As Integer = 0 To 49
                If Not QVLanVal(x) = QVLanNow(x) Then
                    iCount += 1
                End If
                If Not EModeVal(x) = EModeNow(x) Then
                    iCount += 1
                End If
            Next
            Return iCount
        Catch ex As Exception
            Return 0
        End Try
    End Function

    '* Configuration has completed (possibly with errors)
    '* If complete, reset the 'edited' flag - otherwise get ready for another config attempt
    Private Sub DatapointCustomControl_ConfigureDone(ByVal Result As ConfigureResult) Implements DatapointCustomControl.ConfigureDone
        Try
            If m_IsEdited Then
                Select Case Result
                    Case ConfigureResult.Completed
                        '* Reset the 'Edited' flag if all indices were configured
                        m_IsEdited = False
                    Case ConfigureResult.CompletedWithErrors
                        '* The configure either 
                        '1) has some errors, but is making no progress (every attempt had at least 1 error and no indices were changed successfully)
                        '2) exceeded the retry limit (compared to max tries)
                        '* In this case, pop off the most recent undo information since it's likely not valid
                        If UndoValuesCollection.Count > 0 Then
                            UndoValuesCollection.Remove(UndoValuesCollection.Count)
                        End If
                        If UndoIndicesCollection.Count > 0 Then
                            UndoIndicesCollection.Remove(UndoIndicesCollection.Count)
                        End If
                End Select
            End If
        Catch
        End Try
        DoneOne = False
    End Sub

    '* Return arrays (indices and values) required to undo any unwritten changes
    Private Sub DatapointCustomControl_Undo(ByRef Values As System.Array, ByRef ArrayIndices As System.Array) Implements DatapointCustomControl.Undo
        Try
            Values = Nothing
            ArrayIndices = Nothing
            If UndoValuesCollection.Count > 0 Then
                '* Return the values and indices required to Undo the last Configure call
                Values = CType(UndoValuesCollection.Item(UndoValuesCollection.Count), System.Array)
                UndoValuesCollection.Remove(UndoValuesCollection.Count)
                ArrayIndices = CType(UndoIndicesCollection.Item(UndoIndicesCollection.Count), System.Array)
                UndoIndicesCollection.Remove(UndoIndicesCollection.Count)
                m_IsEdited = False
            End If
        Catch
        End Try
    End Sub

    '** Refresh the data in the object from the array of data for the group
    '* The Unit refreshes the array of data each poll, then notifies each member of the group to update
    Private Sub DatapointCustomControl_RefreshFromArray(ByVal GroupData As System.Array) Implements DatapointCustomControl.RefreshFromArray
        Try
            ' Skipping while edited keeps a poll from overwriting unsaved changes; skipping while
            ' disabled ignores polls after a failed Init.
            If Not Enabled Or m_IsEdited Then Exit Sub
            If GroupData Is Nothing Then Exit Sub

            '* Pull the values for this control's datapoints out of the array
            Dim tmpQvid As System.Array = CType(GroupData.GetValue(QVIndex), System.Array)
            Dim tmpEModes As System.Array = CType(GroupData.GetValue(EModeIndex), System.Array)
            Dim tmpCflct As System.Array = CType(GroupData.GetValue(ConflictIndex), System.Array)

            ' Set when any value or working copy changed, so Redraw runs only when the display is
            ' out of date.
            Dim OK As Boolean = False
            For x As Integer = 0 To 49
                '* Pull updated values for this datapoint into local parameters

                If Not QVLanVal(x) = CInt(tmpQvid.GetValue(x)) Then
                    QVLanVal(x) = CInt(tmpQvid.GetValue(x))
                    OK = True
                End If
                If Not EModeVal(x) = CType(tmpEModes.GetValue(x), String) Then
                    EModeVal(x) = CType(tmpEModes.GetValue(x), String)
                    OK = True
                End If

                '* Update the 'working copy' of those values
                If QVLanNow(x) <> QVLanVal(x) Then
                    QVLanNow(x) = QVLanVal(x)
                    OK = True
                End If
                If Not EModeNow(x) = EModeVal(x) Then
                    EModeNow(x) = EModeVal(x)
                    OK = True
                End If
                If Not ConflictVal(x) = CType(tmpCflct.GetValue(x), String) Then
                    ConflictVal(x) = CType(tmpCflct.GetValue(x), String)
                    OK = True
                End If
            Next
            blanked = False
            m_DefaultId = 65538
            If OK Then Redraw()
        Catch ex As Exception
            RaiseEvent PassError(ex, Name & ".RefreshFromArray")
        End Try
    End Sub

    ''' <summary>
    ''' DatapointIndex is expected one higher than QVIndex or EModeIndex, matching the pairs
    ''' DatapointAndArrayIndices reports. DatapointIndex = QVIndex + 1 with ArrayIndex 3 and value
    ''' "12" stores 12 in QVLanNow(3), redraws, marks the control edited and raises OnValueChange.
    ''' An equal value does nothing.
    ''' </summary>
    Private Sub DatapointCustomControl_SetValue(ByVal DatapointIndex As Short, ByVal ArrayIndex As Short, ByVal Value As Object)
        Try
            Select Case DatapointIndex - 1
                Case Is = QVIndex
                    If Not QVLanNow(ArrayIndex) = CInt(Value) Then
                        QVLanNow(ArrayIndex) = CInt(Value)
                        Redraw()
                        m_IsEdited = True
                        RaiseEvent OnValueChange()
                    End If
                Case Is = EModeIndex
                    Dim NewMode As String = CStr(Value)
                    If Not EModeNow(CInt(ArrayIndex)) = NewMode Then
                        EModeNow(ArrayIndex) = NewMode
                        Redraw()
                        m_IsEdited = True
                        RaiseEvent OnValueChange()
                    End If
            End Select

        Catch ex As Exception
            RaiseEvent PassError(ex, Name & ".SetValue")
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' Clears both read-back values and working copies, so no differences remain; the edited flag
    ''' and undo stack are left as they are.
    ''' </summary>
    Public Sub Reset()
        For x As Integer = 0 To 49
            QVLanVal(x) = 0
            QVLanNow(x) = 0
            EModeVal(x) = ""
            EModeNow(x) = ""
            ConflictVal(x) = ""
        Next
    End Sub

    ''' <summary>
    ''' Keeps the read-back values, so every nonzero QVLanVal now differs from its zeroed working
    ''' copy. For example, QVLanVal(4) = 7 leaves QVLanNow(4) = 0, which GetConfigureCount counts
    ''' once the control is marked edited.
    ''' </summary>
    Private Sub ResetData()
        For x As Integer = 0 To 49
            QVLanNow(x) = 0
            EModeNow(x) = ""
            ConflictVal(x) = ""
        Next
    End Sub
End Class
