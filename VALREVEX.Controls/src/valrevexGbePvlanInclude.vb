Option Explicit On

Imports VALREVEX.Service.Data
Imports VALREVEX.Service.Extensions

''' <summary>
''' This control is used in the ProtocolVirtual Networks pages
''' to display Include/exclude settings per VID for each port
''' 
''' Each row contains a VID column followed by 60 Checkboxes.
''' 60 Checkboxes are exposed by index as Include(idx) as string
''' - "Include" => checked. 
''' - "" => unchecked
''' 
''' The control exposes an UpdateIncludes event with values index as integer and Include as String Values
''' - Values = "Include" => checked. 
''' - Values = "" => unchecked
''' </summary>
''' <remarks></remarks>
Public Class valrevexGbePvlanInclude
    Implements DatapointCustomControl

#Region "Implements DatapointCustomControl"
    ''' <summary>
    ''' Treated as 1-based: Init reads Unit.Groups(grpindex - 1), so the default 0 looks up group
    ''' -1.
    ''' </summary>
    Public grpindex As Short = 0
    Private dpName As String = "P0_Trunk_Pvlans"
    Private dpInclude As IDatapoint = Nothing

    ''' <summary>
    ''' Holds the 0-based index of the datapoint named dpName within its group, as set by Init.
    ''' </summary>
    Private IncludeIndex As Short
    ''' <summary>
    ''' Declared with upper bound 60, so each array has 61 slots, 0 to 60. Every loop here uses only
    ''' 0 to 59, and slot 60 is never written. IncludeVal holds the last values received from the
    ''' device; IncludeNow holds what the grid currently shows.
    ''' </summary>
    Private IncludeNow(60) As String
    Private IncludeVal(60) As String
    ''' <summary>
    ''' Used as stacks. Configure pushes one values array and one indices array together, and Undo
    ''' pops the newest of each. Collection is 1-based, so Item(Count) is the newest entry.
    ''' </summary>
    Private UndoIndicesCollection As New Collection()
    Private UndoValuesCollection As New Collection()
    Private m_IsEdited As Boolean
    ' Bold and Normal Fonts
    Private BoldFont As New Font("Tahoma", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
    Private NormalFont As New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
    ' DatapointCustomControl Receivers for handler specification
    Private Event OnValueChange As ValueChangeHandler Implements DatapointCustomControl.OnValueChanged
    Public Event OnHelpDescriptionChange(ByVal newDescription As String) Implements valrevexCustomControl.OnHelpDescriptionChange
    Private Event PassError As PassErrorHandler Implements valrevexCustomControl.OnError

#End Region

    ' Expose event UpdateIncludes
    Public Event UpdateIncludes(ByVal idx As Integer, ByVal include As String)

    ''' <summary>
    ''' Builds 120 controls. TabIndex 0 to 59 are VID labels and 60 to 119 are checkboxes. Redraw
    ''' and the mouse and checked handlers recover the VLAN index from TabIndex Mod 60, so these
    ''' TabIndex values must not be changed.
    ''' </summary>
    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()

        ' Build the VID labels and the include checkboxes
        Dim i As Integer = 0
        ' Lays the controls out in 4 columns of 15 rows, 128 px apart. For i = 17 the label goes
        ' in row 2, column 1: Top = 22 + 2*21 = 64, Left = 8 + 128 = 136. Its checkbox, i = 77,
        ' lands at Top 64, Left 32 + 128 = 160, on the same row.
        Do
            Dim lbl As Label
            Dim cb As CheckboxClr
            Select Case i
                Case Is < 60
                    lbl = New Label()
                    lbl.AutoSize = False
                    lbl.Height = 21
                    lbl.Width = 20
                    lbl.Top = 22 + (i Mod 15) * lbl.Height
                    lbl.Left = 8 + (i \ 15) * 128
                    lbl.TabIndex = i
                    lbl.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                    lbl.TextAlign = ContentAlignment.MiddleLeft
                    lbl.BorderStyle = System.Windows.Forms.BorderStyle.None
                    lbl.Name = "lblVid" & CStr(i + 1)
                    lbl.Text = CStr(i + 1)
                    AddHandler lbl.MouseEnter, AddressOf LabelEnter
                    AddHandler lbl.MouseLeave, AddressOf CellLeave
                    Me.Controls.Add(lbl)
                Case Else
                    cb = New CheckboxClr()
                    cb.Height = 21
                    cb.Width = 21
                    cb.Top = 22 + (i Mod 15) * cb.Height
                    ' i Mod 60 maps checkbox 60..119 back to column 0..3, the same column as its
                    ' label.
                    cb.Left = 32 + ((i Mod 60) \ 15) * 128
                    cb.TabIndex = i
                    cb.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                    cb.CheckAlign = ContentAlignment.MiddleLeft
                    cb.Name = "Include" & CStr(i Mod 60 + 1)
                    AddHandler cb.CheckedChanged, AddressOf IncludeChanged
                    AddHandler cb.MouseEnter, AddressOf IncludeEnter
                    AddHandler cb.MouseLeave, AddressOf CellLeave
                    Me.Controls.Add(cb)
            End Select
            i += 1
        Loop Until i > 119
    End Sub

    ''' <summary>
    ''' Values outside the Short range make the CShort in the setter throw OverflowException.
    ''' </summary>
    <System.ComponentModel.DefaultValue(0), _
     System.ComponentModel.Category("_VistaNET"), _
     System.ComponentModel.Description("The subscription group index for this datapoint")> _
    Public Property valrevexGrpIndex() As Integer
        Get
            Return grpindex
        End Get
        Set(ByVal value As Integer)
            grpindex = CShort(value)
        End Set
    End Property

    <System.ComponentModel.Category("_VistaNET"), _
     System.ComponentModel.Description("The datapoint name from units.xml this control binds to")> _
    Public Property valrevexDpName() As String
        Get
            Return dpName
        End Get
        Set(ByVal value As String)
            dpName = value
        End Set
    End Property

    ''' <summary>
    ''' Returns the current include setting for the given index
    ''' </summary>
    Default Public ReadOnly Property Include(ByVal idx As Integer) As String
        Get
            ' idx 0 to 59 are the VLANs. 60 is in range but never set. Anything else throws
            ' IndexOutOfRangeException.
            Return IncludeNow(idx)
        End Get
    End Property

#Region "Implements DatapointCustomControl:Properties and Func declarations"

    ''' <summary>
    ''' this control is NOT a configuring device.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private ReadOnly Property ControlType() As DatapointCustomControlTypes Implements valrevexCustomControl.ControlType
        Get
            Return DatapointCustomControlTypes.Panel
        End Get
    End Property

    ''' <summary>
    ''' Returns control's Groupindex Property
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private ReadOnly Property GroupIndex() As Integer Implements DatapointCustomControl.GroupIndex
        Get
            Return Me.grpindex
        End Get
    End Property

    ''' <summary>
    ''' Returns Control's IsEdited  Property
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ReadOnly Property IsEdited() As Boolean Implements DatapointCustomControl.IsEdited
        Get
            Return Me.m_IsEdited
        End Get
    End Property

    ''' <summary>
    ''' Implements DatapointCustomControl Function Specification for ConfigureCount
    ''' uses function GetConfigureCount()
    ''' </summary>
    ''' <returns>Integer for the number of values to configure</returns>
    ''' <remarks></remarks>
    Private Function ConfigureCount(ByVal BothSides As Boolean) As Short Implements DatapointCustomControl.ConfigureCount
        Return Me.GetConfigureCount()
    End Function

    ''' <summary>
    ''' Implements DatapointCustomControl Function Specification for UndoCount
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private ReadOnly Property UndoCount() As Short Implements DatapointCustomControl.UndoCount
        Get
            If UndoValuesCollection.Count = 0 Then
                Return 0
            Else
                ' Returns the length of the newest undo values array, not the number of undo steps
                ' stacked.
                Return UndoValuesCollection.Item(UndoValuesCollection.Count).Length
            End If
        End Get
    End Property

    ''' <summary>
    ''' Implements DatapointCustomControl Function Specification for DatapointAndArrayIndices
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private ReadOnly Property DatapointAndArrayIndices() As System.Array Implements DatapointCustomControl.DatapointAndArrayIndices
        Get
            Dim NumberOfVips As Integer = 60
            Dim Indices As System.Array
            Dim dpIndices As System.Array

            Try
                ' Always returns 60 rows, one per VLAN, whether or not anything was edited. Row k
                ' is (IncludeIndex + 1, k), so the datapoint index here is 1-based, the form
                ' SetValue expects.
                dpIndices = Array.CreateInstance(GetType(System.Int16), NumberOfVips, 2)
                Dim i As Integer
                Dim k As Integer

                i = 0
                k = 0
                Do
                    ' rig DP index
                    dpIndices(i, 0) = IncludeIndex + 1
                    ' rig VIP index
                    dpIndices(i, 1) = k
                    i += 1
                    k += 1
                Loop Until k > 59

                ' Eventually set process result
                Indices = dpIndices
            Catch ex As Exception
                RaiseEvent PassError(ex, Me.Name & ".DpAndArrayIndices")
                Indices = Nothing
            End Try

            Return Indices
        End Get
    End Property
   
    ''' <summary>
    ''' This control is NOT a button based control
    ''' It just reports false.
    ''' </summary>
    ''' <param name="Val">The Value to test for</param>
    ''' <returns>0</returns>
    ''' <remarks></remarks>
    Public Function ValueTag(ByVal Val As Object) As Byte
        Return 0
    End Function

    ''' <summary>
    ''' control's access mode is none
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private ReadOnly Property Access() As DatapointAccess Implements DatapointCustomControl.Access
        Get
            Return DatapointAccess.None
        End Get
    End Property

    ''' <summary>
    ''' Implements DatapointCustomControl Function Specification for Initializing
    ''' </summary>
    ''' <param name="Obj"></param>
    ''' <param name="Data"></param>
    ''' <remarks></remarks>
    Private Sub Init(ByVal Obj As Object, ByVal Data As Array) Implements valrevexCustomControl.Init
        Try
            Dim Unit As IUnit = Obj
            ' Any failure disables the control. RefreshFromArray requires Enabled, so a control
            ' that failed Init ignores device data until a later Init succeeds.
            Dim Group As IGroup = Unit.Groups(Me.grpindex - 1)
            Me.IncludeIndex = Group.DatapointIndexByName(Me.dpName)
            dpInclude = Group.Datapoints(Me.IncludeIndex)
            ' Make sure to indicate unedited control
            Me.m_IsEdited = False
            Me.Enabled = True
            If Not (Data Is Nothing) Then
                ' Chain the data to ourselves
                Call RefreshFromArray(Data)
            End If
        Catch ex As Exception
            Me.Enabled = False
            RaiseEvent PassError(ex, Me.Name & ".Init")
        End Try
    End Sub

    ''' <summary>
    ''' Implements DatapointCustomControl Sub Specification for Canceling
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Cancel() Implements DatapointCustomControl.Cancel
        ' Only pending edits are rolled back. The undo stacks are left untouched.
        If m_IsEdited Then
            m_IsEdited = False
            Dim i As Integer
            i = 0
            Do
                IncludeNow(i) = IncludeVal(i)
                i += 1
            Loop Until i > 59
            'render results
            Redraw()
        End If
    End Sub

    ''' <summary>
    ''' Implements DatapointCustomControl Sub Specification for Configure
    ''' </summary>
    ''' <param name="BothSides">not used, aka ignored</param>
    ''' <param name="ConfigValues">Array of values to configure</param>
    ''' <param name="ConfigIndices">Array of indices to configure</param>
    ''' <remarks></remarks>
    Private Sub Configure(ByVal BothSides As Boolean, _
                  ByRef ConfigValues As System.Array, _
                  ByRef ConfigIndices As System.Array) Implements DatapointCustomControl.Configure

        ' Callers get Nothing for both arrays when there are no edits or when an exception is
        ' raised.
        ConfigValues = Nothing
        ConfigIndices = Nothing
        Try
            If m_IsEdited = True Then
                ' Refresh configurecount
                Dim ConfigCount As Int16 = GetConfigureCount()
                Dim UndoCount As Int16 = GetUndoCount()
                ' The arrays are sized from the same comparison the loops below use, so z ends
                ' exactly at ConfigCount. The datapoint index written below is IncludeIndex as
                ' stored, 0-based.
                ConfigIndices = Array.CreateInstance(GetType(System.Int16), ConfigCount, 2)
                ConfigValues = Array.CreateInstance(GetType(System.Object), ConfigCount)
                Dim UndoIndices As System.Array = Array.CreateInstance(GetType(System.Int16), UndoCount, 2)
                Dim UndoValues As System.Array = Array.CreateInstance(GetType(System.Object), UndoCount)
                Dim z, i As Integer

                ' for the include boxes
                z = 0
                i = 0
                Do
                    If Not IncludeNow(i) = IncludeVal(i) Then
                        'Rig index for Datapoint
                        ConfigIndices(z, 0) = Me.IncludeIndex
                        'Rig index for Array
                        ConfigIndices(z, 1) = i
                        ConfigValues(z) = IncludeNow(i)
                        'Increment increment index
                        z += 1
                    End If
                    i += 1
                Loop Until i > 59
                ' for the undo boxes
                z = 0
                i = 0
                Do
                    ' Walks the same entries as the loop above, so row z of the undo arrays
                    ' reverses row z of the configure arrays.
                    If Not IncludeVal(i) = IncludeNow(i) Then
                        'Rig index for Datapoint
                        UndoIndices(z, 0) = Me.IncludeIndex
                        'Rig index for Array
                        UndoIndices(z, 1) = i
                        'Rig Value to undo this change into Values array
                        UndoValues(z) = IncludeVal(i)
                        'Increment increment index
                        z += 1
                    End If
                    i += 1
                Loop Until i > 59

                ' Add UndoArrays to collection
                UndoValuesCollection.Add(UndoValues)
                ' The two stacks must stay the same depth, because Undo pops one entry from each.
                UndoIndicesCollection.Add(UndoIndices)
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".Configure")
        End Try
    End Sub

    ''' <summary>
    ''' Implements DatapointCustomControl Function Specification for GetConfigureCount
    ''' </summary>
    ''' <returns>Integer for the number of values to configure</returns>
    ''' <remarks></remarks>
    Private Function GetConfigureCount() As Short
        Try

            ' Reports 0 whenever the edited flag is clear, even if IncludeNow and IncludeVal
            ' differ.
            If m_IsEdited = False Then
                Return 0
            End If
            Dim NumChanged As Short = 0
            Dim changedinstance As Short = 0
            Dim i As Integer
            ' loop through includes
            i = 0
            Do
                If Not IncludeNow(i) = IncludeVal(i) Then
                    changedinstance = changedinstance + 1
                End If
                i += 1
            Loop Until i > 59
            NumChanged += changedinstance
            Return NumChanged
        Catch
        End Try
        Return 0
   End Function

    ''' <summary>
    ''' Implements DatapointCustomControl Function Specification for GetUndoCount
    ''' </summary>
    ''' <returns>Integer for the number of values to undo</returns>
    ''' <remarks></remarks>
    Private Function GetUndoCount() As Short
        If m_IsEdited = False Then
            Return 0
        Else
            Dim NumChanged As Short = 0
            Dim changedinstance As Short = 0
            Dim i As Integer
            ' loop through includes
            i = 0
            Do
                If Not IncludeVal(i) = IncludeNow(i) Then
                    changedinstance = changedinstance + 1
                End If
                i += 1
            Loop Until i > 59
            NumChanged += changedinstance
            Return NumChanged
        End If
    End Function

    ''' <summary>
    ''' Implements DatapointCustomControl Sub Specification for ConfigureDone
    ''' </summary>
    ''' <param name="Result">Configure Result using ConfigureResult</param>
    ''' <remarks></remarks>
    Private Sub ConfigureDone(ByVal Result As ConfigureResult) Implements DatapointCustomControl.ConfigureDone
        Try
            If m_IsEdited Then
                Select Case Result
                    ' The undo entry pushed by Configure is kept, so a later Undo can still roll
                    ' this apply back.
                    Case ConfigureResult.Apply
                        ' Apply - done, pending data should flow back
                        ' set edited to false for this control
                        m_IsEdited = False
                        Exit Sub
                    ' Both undo stacks are popped here, and m_IsEdited stays set.
                    Case ConfigureResult.Discard
                        If UndoValuesCollection.Count > 0 Then
                            ' set rollbacks
                            UndoValuesCollection.Remove(UndoValuesCollection.Count)
                        End If
                        If UndoIndicesCollection.Count > 0 Then
                            UndoIndicesCollection.Remove(UndoIndicesCollection.Count)
                        End If
                        ' edited flag will be cleared from within undo
                End Select
            End If

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".ConfigureDone")
        End Try
    End Sub

    ''' <summary>
    ''' Implements DatapointCustomControl Sub Specification for Undo
    ''' </summary>
    ''' <param name="Values">Array of Values to configure</param>
    ''' <param name="ArrayIndices">Array of Ararys to configure</param>
    ''' <remarks></remarks>
    Private Sub Undo(ByRef Values As System.Array, ByRef ArrayIndices As System.Array) Implements DatapointCustomControl.Undo
        Try
            Values = Nothing
            ArrayIndices = Nothing
            If UndoValuesCollection.Count > 0 Then
                ' get the undo values and indices
                Values = UndoValuesCollection.Item(UndoValuesCollection.Count)
                ' Clears the edited flag, so the next RefreshFromArray is accepted again.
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
    ''' Implements DatapointCustomControl Sub Specification for RefreshFromArray
    ''' </summary>
    ''' <param name="GroupData">Only receive array if Edited is set</param>
    ''' <remarks>checks whether UpdateArrays ist ENabled AND edited is set. If edited is set, data is discarded.</remarks>
    Private Sub RefreshFromArray(ByVal GroupData As System.Array) Implements DatapointCustomControl.RefreshFromArray
        Try
            ' Device data is dropped while edits are pending, so incoming values never overwrite
            ' unsaved changes.
            If (Not Me.m_IsEdited) And Me.Enabled = True Then
                If Not (GroupData Is Nothing) Then
                    ' . ValueChanged ?
                    Dim DecodeIncludes As System.Array = GroupData.GetValue(IncludeIndex)
                    Dim i As Integer

                    i = 0
                    Do
                        ' A Nothing string compares equal to "", so on the first refresh only
                        ' non-empty values raise UpdateIncludes. The event fires before IncludeNow
                        ' is updated, so a handler reading Include(i) still sees the old value and
                        ' must use the parameter instead.
                        If DecodeIncludes(i) <> IncludeVal(i) Then
                            RaiseEvent UpdateIncludes(i, DecodeIncludes(i))
                        End If
                        IncludeVal(i) = DecodeIncludes(i)
                        IncludeNow(i) = IncludeVal(i)
                        i += 1
                    Loop Until i > 59
                    Redraw()
                End If
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".UpdateArrays")
        End Try
    End Sub

#End Region

#Region "Elements"
    ''' <summary>
    ''' DatapointIndex is 1-based, as built by DatapointAndArrayIndices, while ArrayIndex is
    ''' 0-based. The control is marked edited, and OnValueChange raised, only when the value really
    ''' changes.
    ''' </summary>
    Public Sub SetValue(ByVal DatapointIndex As Short, ByVal ArrayIndex As Short, ByVal Value As Object)

        Try
            Dim i As Integer = DatapointIndex - 1
            If i = IncludeIndex Then
                If (IncludeNow(ArrayIndex) <> Value) Then
                    IncludeNow(ArrayIndex) = Value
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
    ''' Clears both arrays without redrawing and without touching the edited flag or the undo
    ''' stacks. After this, the next refresh raises UpdateIncludes for every non-empty value.
    ''' ResetData does the same.
    ''' </summary>
    Public Sub Reset()
        Try
            Dim i As Integer
            i = 0
            Do
                IncludeVal(i) = ""
                IncludeNow(i) = ""
                i += 1
            Loop Until i > 59
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".Reset")
        End Try
    End Sub

    Public Sub ResetData()
        Try
            Dim i As Integer
            i = 0
            Do
                IncludeVal(i) = ""
                IncludeNow(i) = ""
                i += 1
            Loop Until i > 59
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".ResetData")
        End Try
     End Sub

    ''' <summary>
    ''' Emits changed values in ascending VLAN order, matching GetIndicesArray row for row. If only
    ''' VLANs 3 and 10 changed, Values has 2 entries. Values is Nothing when nothing is edited.
    ''' </summary>
    Public Sub GetValueArray(ByRef Values As System.Array)
        If m_IsEdited Then
            Dim cClass As Object = Array.CreateInstance(GetType(System.Object), 60)
            Dim Total As Integer
            Dim i As Integer
            Total = 0
            i = 0
            Do
                If Not IncludeNow(i) = IncludeVal(i) Then
                    cClass.SetValue(IncludeNow(i), Total)
                    Total += 1
                End If
                i += 1
            Loop Until i > 59

            Values = Array.CreateInstance(GetType(System.Object), Total)
            For i = 0 To Total - 1
                Values.SetValue(cClass.getValue(i), i)
            Next
        Else
            Values = Nothing
        End If
    End Sub
    Public Sub GetIndicesArray(ByRef ArrayIndices As System.Array)
        If m_IsEdited Then
            Dim cClass As Object = Array.CreateInstance(GetType(System.Object), 60, 2)
            Dim Total As Integer
            Dim i As Integer
            Total = 0
            i = 0
            Do
                If Not IncludeNow(i) = IncludeVal(i) Then
                    ' The datapoint index here is IncludeIndex as stored, 0-based, unlike
                    ' DatapointAndArrayIndices.
                    cClass.SetValue(IncludeIndex, Total, 0)
                    cClass.SetValue(i, Total, 1)
                    Total += 1
                End If
                i += 1
            Loop Until i > 59

            ArrayIndices = Array.CreateInstance(GetType(System.Object), Total, 2)
            For i = 0 To Total - 1
                ArrayIndices.SetValue(cClass.getValue(i, 0), i, 0)
                ArrayIndices.SetValue(cClass.getValue(i, 1), i, 1)
            Next
        Else
            ArrayIndices = Nothing
        End If
    End Sub

    Private Sub Redraw()
        Try
            Dim idx As Integer
            Dim c As Control
            Dim grp As CheckboxClr

            For Each c In Me.Controls
                idx = c.TabIndex
                ' Every control with TabIndex 60 to 119 must be a CheckboxClr, or the cast throws.
                ' The designer labels use 171 to 174 and the VID labels use 0 to 59, so they are
                ' skipped.
                If idx > 59 And idx < 120 Then
                    idx = idx Mod 60
                    grp = CType(c, CheckboxClr)
                    ' The handler is detached while Checked is set, so this update does not run
                    ' IncludeChanged and mark the control edited.
                    RemoveHandler grp.CheckedChanged, AddressOf IncludeChanged
                    grp.Checked = (Me.IncludeNow(idx) = "Include")
                    If Not dpInclude Is Nothing Then
                        grp.Tag = dpInclude.Description
                    End If
                    If Not IncludeNow(idx) = IncludeVal(idx) Then
                        grp.CheckBoxColor = Color.Wheat
                    Else
                        grp.CheckBoxColor = SystemColors.Window
                    End If
                    AddHandler grp.CheckedChanged, AddressOf IncludeChanged
                End If
            Next

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".Redraw")
        End Try
    End Sub

    Private Sub IncludeChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Dim grp As CheckboxClr
            Dim idx As Integer
            grp = sender
            idx = grp.TabIndex Mod 60
            If grp.Checked Then
                IncludeNow(idx) = "Include"
            Else
                ' An unchecked box stores "-", not "". A VLAN that came from the device as ""
                ' therefore shows as changed once it is checked and then unchecked again.
                IncludeNow(idx) = "-"
            End If
            If Not IncludeNow(idx) = IncludeVal(idx) Then
                grp.CheckBoxColor = Color.Wheat
            Else
                grp.CheckBoxColor = SystemColors.Window
            End If
            Redraw()
            ' checkForConfig clears the flag when nothing differs.
            m_IsEdited = checkForConfig()
            If m_IsEdited Then RaiseEvent OnValueChange()
            RaiseEvent UpdateIncludes(idx, IncludeNow(idx))
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".Include_CheckedChanged")
        End Try
    End Sub

    Private Function checkForConfig() As Boolean
        Try
            Dim i As Integer
            i = 0
            Do
                If Not IncludeNow(i) = IncludeVal(i) Then
                    Return True
                End If
                i += 1
            Loop Until i > 59
            Return False
        Catch ex As Exception
            Return False
        End Try
    End Function

    Private Sub LabelEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim lbl As Label
        Dim idx As Integer
        Dim Mesg As String

        lbl = sender
        ' Labels have TabIndex 0 to 59, so Mod 60 leaves idx unchanged.
        idx = lbl.TabIndex Mod 60

        Mesg = "VID for D-PVLAN #" & CStr(idx + 1)

        RaiseEvent OnHelpDescriptionChange(Mesg)
    End Sub

    Private Sub CellLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        RaiseEvent OnHelpDescriptionChange("")
    End Sub

    Private Sub IncludeEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim cb As CheckboxClr
        Dim idx As Integer
        Dim Mesg As String

        cb = sender
        idx = cb.TabIndex Mod 60
        Mesg = "D-PVLAN #" & CStr(idx + 1)
        ' The text reflects the box as currently shown, including unsaved edits.
        If cb.Checked Then
            Mesg = Mesg & " IS currently inlcuded in a P-Trunk"
        Else
            Mesg = Mesg & " is NOT currently included in a P-Trunk"
        End If

        RaiseEvent OnHelpDescriptionChange(Mesg)
    End Sub

#End Region

End Class
