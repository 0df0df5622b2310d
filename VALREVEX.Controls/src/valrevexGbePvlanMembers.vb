' Shows up to fifteen VID values from a unit's private-VLAN data as bordered labels, with a
' datapoint-backed edit and undo protocol around them. Init must run first: it finds the group
' named by valrevexGrpIndex and the positions of the VID and conflict datapoints by name.
' RefreshFromArray then copies 60 entries of each datapoint from the group data into VidVal,
' VidNow and ConflictVal, and Redraw paints the labels. Arraybase picks which 15 of the 60 entries
' are shown, and Include marks which slots are active. Configure, ConfigureDone and Undo share two
' parallel stacks of undo arrays.
Imports valrevexObjects

Partial Public Class valrevexGbePvlanMembers
    Implements DatapointCustomControl

    Public grpindex As Short = 0
    ''' <summary>
    ''' Datapoint names that Init passes to DatapointIndexByName; the resolved positions go into
    ''' VidIndex and ConflictIndex.
    ''' </summary>
    Private VidName As String = "Default Qvlan"
    Private ConflictName As String = "VidConflict"
    Private dpVid As Service.Data.IDatapoint = Nothing
    Private dpConflict As Service.Data.IDatapoint = Nothing
    Private VidIndex As Short
    Private ConflictIndex As Short

    ''' <summary>
    ''' These arrays are sized 61 (0 to 60), but every loop here touches only entries 0 to 59.
    ''' </summary>
    Private VidNow(60) As Integer
    Private VidVal(60) As Integer
    Private ConflictVal(60) As String

    ''' <summary>
    ''' Parallel undo stacks, one entry pushed per Configure; the newest entry sits at Item(Count)
    ''' because Collection is one-based.
    ''' </summary>
    Private UndoIndicesCollection As New Collection
    Private UndoValuesCollection As New Collection

    Private m_IsEdited As Boolean
    Private BoldFont As New Drawing.Font("Tahoma", 8.25!, Drawing.FontStyle.Bold, Drawing.GraphicsUnit.Point, CType(0, Byte))
    Private NormalFont As New Drawing.Font("Tahoma", 8.25!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(0, Byte))
    ''' <summary>
    ''' Per-slot state read by Redraw: only the exact string "Include" shows a value, and anything
    ''' else shows "-". It has 16 entries, but only 0 to 14 have labels.
    ''' </summary>
    Private m_Include(15) As String
    ''' <summary>
    ''' Offset of the first shown entry in the 60-entry arrays, e.g. 15 shows entries 15 to 29.
    ''' </summary>
    Private m_Base As Integer = 0
    ''' <summary>
    ''' Redraw only shows conflict highlighting when this is above 63.
    ''' </summary>
    Private m_Version As Integer = 0

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
        Dim i As Integer
        ' Builds 15 labels stacked 21 pixels apart below a 22-pixel header, e.g. i = 3 gives Top =
        ' 85. TabIndex holds the slot number that Redraw and VidEnter use to find each label's
        ' entry.
        For i = 0 To 14

            Dim AnnunciatorIcon As New Label

            AnnunciatorIcon.AutoSize = False
            AnnunciatorIcon.Height = 21
            AnnunciatorIcon.Width = 60
            AnnunciatorIcon.Top = 22 + i * AnnunciatorIcon.Height
            AnnunciatorIcon.Left = 4

            AnnunciatorIcon.TabIndex = i
            AnnunciatorIcon.Font = New Drawing.Font("Tahoma", 8.25!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(0, Byte))
            AnnunciatorIcon.TextAlign = ContentAlignment.MiddleCenter
            AnnunciatorIcon.BorderStyle = BorderStyle.Fixed3D
            AnnunciatorIcon.Name = "Vid" & CStr(i + 1)

            AddHandler AnnunciatorIcon.MouseEnter, AddressOf VidEnter
            AddHandler AnnunciatorIcon.MouseLeave, AddressOf CellLeave

            Me.Controls.Add(AnnunciatorIcon)
        Next
    End Sub


    ''' <summary>
    ''' Must be set before Init, because Init picks the group from it.
    ''' </summary>
    <System.ComponentModel.Category("_VistaNET"), System.ComponentModel.DefaultValue(0), System.ComponentModel.Description("The subscription group index for this datapoint")> _
        Public Property valrevexGrpIndex() As Integer

        Get
            valrevexGrpIndex = grpindex
        End Get

        Set(ByVal Value As Integer)
            grpindex = Value
        End Set

    End Property

    ''' <summary>
    ''' Setting a slot repaints at once, so the label matches the new include state.
    ''' </summary>
    Default Public Property Include(ByVal idx As Integer) As String
        Get
            Include = m_Include(idx)
        End Get
        Set(ByVal Value As String)
            m_Include(idx) = Value
            Redraw()
        End Set
    End Property
    ''' <summary>
    ''' Marks all 16 slots as excluded but does not repaint; the labels change on the next Redraw,
    ''' e.g. through Include or RefreshFromArray.
    ''' </summary>
    Public Sub PortChanged()
        Dim i As Integer
        For i = 0 To 15
            m_Include(i) = "-"
        Next i
    End Sub
    Public Property Version() As Integer
        Get
            Version = m_Version
        End Get
        Set(ByVal Value As Integer)
            m_Version = Value
        End Set
    End Property


    Public Sub GetValueArray(ByRef Values As System.Array)

        If m_IsEdited Then
            Dim AData = Array.CreateInstance(GetType(System.Object), 126)
            Dim ConfigureCount As Integer = 0
            Dim i As Integer

            Values = Array.CreateInstance(GetType(System.Object), ConfigureCount)
            For i = 0 To ConfigureCount - 1
                Values.SetValue(AData.getValue(i), i)
            Next
        Else
            Values = Nothing
        End If
    End Sub

    Public Property Arraybase() As Integer
        Get
            Arraybase = m_Base
        End Get
        Set(ByVal Value As Integer)
            m_Base = Value
        End Set
    End Property

    Public Sub GetIndicesArray(ByRef ArrayIndices As System.Array)
        If m_IsEdited Then
            Dim AData = Array.CreateInstance(GetType(System.Object), 126, 2)
            Dim ConfigureCount As Integer = 0
            Dim i As Integer
            ArrayIndices = Array.CreateInstance(GetType(System.Object), ConfigureCount, 2)
            For i = 0 To ConfigureCount - 1
                ArrayIndices.SetValue(AData.getValue(i, 0), i, 0)
                ArrayIndices.SetValue(AData.getValue(i, 1), i, 1)
            Next
        Else
            ArrayIndices = Nothing
        End If
    End Sub
    'Datapoint level changes
    Private Event OnValueChange As ValueChangeHandler Implements DatapointCustomControl.OnValueChanged

    Public Event OnHelpDescriptionChange As HelpChangeHandler Implements valrevexCustomControl.OnHelpDescriptionChange

    Private Event PassError As PassErrorHandler Implements valrevexCustomControl.OnError

    ReadOnly Property ControlType() As DatapointCustomControlTypes Implements valrevexCustomControl.ControlType
        Get
            ControlType = DatapointCustomControlTypes.VALREVEX_pCC_GbePvlan
        End Get
    End Property

    Private ReadOnly Property GroupIndex() As Integer Implements DatapointCustomControl.GroupIndex
        Get
            GroupIndex = grpindex
        End Get
    End Property

    ReadOnly Property IsEdited() As Boolean Implements DatapointCustomControl.IsEdited
        Get
            IsEdited = m_IsEdited
        End Get
    End Property

    Private Function ConfigureCount(ByVal BothSides As Boolean) As Short Implements DatapointCustomControl.ConfigureCount
        ConfigureCount = GetConfigureCount()
    End Function

    Private ReadOnly Property UndoCount() As Short Implements DatapointCustomControl.UndoCount
        Get
            ' The undo count is the length of the newest undo values array, or 0 when nothing has
            ' been configured.
            If UndoValuesCollection.Count = 0 Then
                UndoCount = 0
            Else
                UndoCount = UndoValuesCollection.Item(UndoValuesCollection.Count).Length
            End If
        End Get
    End Property

    Private ReadOnly Property DatapointAndArrayIndices() As System.Array Implements DatapointCustomControl.DatapointAndArrayIndices
        Get
            'how many maximum indices will we need
            Dim ucount As Integer = 121
            Try
                Dim DatapointArrayIndices As Array = Array.CreateInstance(GetType(System.Int16), ucount, 2)
                Dim DatapointArrayIndicesCount As Integer = 0

                Return DatapointArrayIndices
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
            Return DatapointAccess.valrevexReadWrite
        End Get
    End Property

    ''' <summary>
    ''' Errors in lookup leave the control disabled, and RefreshFromArray does nothing while
    ''' disabled, so it never reads with unresolved indices.
    ''' </summary>
    Public Sub Init(ByVal Obj As Object, ByVal Data As System.Array) Implements valrevexCustomControl.Init
        Try
            Dim grpService As Service.Data.IGroup
            Dim unitService As Service.Data.IUnit = CType(Obj, Service.Data.IUnit)

            ' The group index is one-based here: valrevexGrpIndex 1 reads Groups(0).
            grpService = unitService.Groups(grpindex - 1)

            VidIndex = grpService.DatapointIndexByName(VidName)
            ConflictIndex = grpService.DatapointIndexByName(ConflictName)
            dpVid = grpService.Datapoints(VidIndex)
            dpConflict = grpService.Datapoints(ConflictIndex)

            ' Starts in the unedited state, so the optional Data refresh below is not skipped.
            m_IsEdited = False

            Me.Enabled = True
            If Not Data Is Nothing Then
                RefreshFromArray(Data)
            End If

        Catch ex As System.Exception
            Me.Enabled = False
            RaiseEvent PassError(ex, Me.Name & ".Init")
        End Try
    End Sub

    Private Sub Cancel() Implements DatapointCustomControl.Cancel
        If m_IsEdited Then
            m_IsEdited = False
            Dim i As Integer

            For i = 0 To 59
            Next i

            Redraw()
        End If
    End Sub

    ''' <summary>
    ''' Each successful pass pushes one undo pair, so the two stacks grow together. ConfigureDone
    ''' and Undo rely on this pairing when they pop.
    ''' </summary>
    Private Sub Configure(ByVal BothSides As Boolean, ByRef ConfigValues As System.Array, ByRef ConfigIndices As System.Array) Implements DatapointCustomControl.Configure

        ' Outputs start as Nothing, so an unedited control or a failure reports that there is
        ' nothing to configure.
        ConfigValues = Nothing
        ConfigIndices = Nothing
        Try

            If Not m_IsEdited Then
                Exit Sub
            End If

            'to save the undo information, developers need to stuff that data into ConfigValues
            'and stash the array away for later access by the control.
            Dim ConfigureCount As Short = GetConfigureCount()
            Dim UndoCount As Short = GetUndoCount()
            Dim i As Integer


            'set values
            ConfigIndices = Array.CreateInstance(GetType(System.Int16), ConfigureCount, 2)
            ConfigValues = Array.CreateInstance(GetType(System.Object), ConfigureCount)

            'set undo 
            Dim UndoIndices As Array = Array.CreateInstance(GetType(System.Int16), UndoCount, 2)
            Dim UndoValues As Array = Array.CreateInstance(GetType(System.Object), UndoCount)


            i = 0

            i = 0


            UndoValuesCollection.Add(UndoValues)
            UndoIndicesCollection.Add(UndoIndices)
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".Configure")
        End Try
    End Sub

    Private Function GetConfigureCount() As Short

        Try
            If Not m_IsEdited Then Return 0

            Return 0

        Catch ex As Exception
        End Try

        Return 0

    End Function

    Private Function GetUndoCount() As Short

        If Not m_IsEdited Then Return 0
        Return 0
    End Function
    ''' <summary>
    ''' Success clears the edited flag and keeps the pushed undo pair. Failure drops that pair so
    ''' the stacks only hold applied configurations. Other results change nothing.
    ''' </summary>
    Private Sub ConfigureDone(ByVal Result As ConfigureResult) Implements DatapointCustomControl.ConfigureDone
        Try
            If m_IsEdited Then
                Select Case Result
                    Case ConfigureResult.valrevexPCC_ConfigureSuccess
                        m_IsEdited = False

                    Case ConfigureResult.valrevexPCC_ConfigureFailed
                        If UndoValuesCollection.Count > 0 Then
                            UndoValuesCollection.Remove(UndoValuesCollection.Count)
                        End If
                        If UndoIndicesCollection.Count > 0 Then
                            UndoIndicesCollection.Remove(UndoIndicesCollection.Count)
                        End If
                    Case Else
                End Select
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".ConfigureDone")
        End Try
    End Sub
    ''' <summary>
    ''' Pops the newest values and indices pair together so both stacks stay the same length. With
    ''' an empty stack both outputs stay Nothing.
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

    ''' <summary>
    ''' Skipped while edited, so incoming unit data does not overwrite pending edits.
    ''' </summary>
    Private Sub RefreshFromArray(ByVal GroupData As System.Array) Implements DatapointCustomControl.RefreshFromArray
        Try
            If Me.Enabled And Not m_IsEdited Then
                If GroupData Is Nothing Then Exit Sub

                Dim vid_val As Array
                vid_val = Nothing
                Dim conflict_val As Array
                ' GroupData holds one array per datapoint, found at the positions Init resolved.
                ' Each array needs at least 60 elements, or the indexing below throws and is
                ' reported through PassError.
                vid_val = CType(GroupData.GetValue(VidIndex), Array)
                conflict_val = CType(GroupData.GetValue(ConflictIndex), Array)


                Dim i As Integer
                For i = 0 To 59
                    VidVal(i) = vid_val(i)
                    ' The displayed value VidNow starts equal to the received value VidVal.
                    VidNow(i) = VidVal(i)
                    ConflictVal(i) = conflict_val(i)
                Next i
                Redraw()
            End If


        Catch ex As Exception
            ' The error is tagged ".UpdateArrays", not with this method's name.
            RaiseEvent PassError(ex, Me.Name & ".UpdateArrays")
        End Try

    End Sub

    Public Sub SetValue(ByVal DatapointIndex As Short, ByVal ArrayIndex As Short, ByVal Value As Object)
        'in case we need to update anything based on changes to another point, do it here.

        Try
            Dim delta As Integer = DatapointIndex - 1
            Select Case DatapointIndex
                Case Else

            End Select

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".SetValue")
        End Try
    End Sub

    ''' <summary>
    ''' Clears all cached values but does not repaint, so the labels keep their text until the next
    ''' Redraw.
    ''' </summary>
    Public Sub Reset()
        'when this is called, means new page loaded
        Try
            Dim i As Integer
            For i = 0 To 59
                VidVal(i) = 0
                VidNow(i) = 0
                ConflictVal(i) = ""
            Next
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".Reset")
        End Try
    End Sub
    ''' <summary>
    ''' Does the same as Reset: clears the cached values without repainting.
    ''' </summary>
    Public Sub ResetData()
        'when this is called, means simple redraw following unit change or refresh
        Try
            Dim i As Integer
            For i = 0 To 59
                VidVal(i) = 0
                VidNow(i) = 0
                ConflictVal(i) = ""
            Next
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".ResetData")
        End Try
    End Sub
    Private Sub Redraw()
        Try
            Dim ctl As Control
            Dim ctlIndex As Integer
            ' Only controls with TabIndex below 15 are treated as slot labels. Any other controls
            ' on the form keep their state, provided their TabIndex is 15 or more.
            For Each ctl In Me.Controls
                ctlIndex = ctl.TabIndex
                If ctlIndex < 15 Then
                    Dim o As Label = ctl
                    o.Enabled = True
                    If m_Include(ctlIndex) = "Include" Then
                        ' The slot maps to entry m_Base plus its index, e.g. base 15 and label 2
                        ' show VidNow(17).
                        o.Text = VidNow(m_Base + ctlIndex)
                        o.Tag = dpVid.Description
                        ' VIDs above 4000 are drawn normal and all others bold, e.g. 4001 is
                        ' normal and 4000 is bold.
                        If VidNow(m_Base + ctlIndex) > 4000 Then
                            o.Font = NormalFont
                        Else
                            o.Font = BoldFont
                        End If

                        ' Conflict marking overrides the weight chosen above with bold red, but
                        ' only when Version is above 63 and the entry's text is exactly
                        ' "Conflict".
                        If m_Version > 63 And ConflictVal(m_Base + ctlIndex) = "Conflict" Then
                            o.Font = BoldFont
                            o.ForeColor = Color.Red

                        Else
                            o.ForeColor = Color.Black
                        End If

                    Else
                        ' Excluded slots show "-" in plain black and are disabled.
                        o.Text = "-"
                        o.ForeColor = Color.Black
                        o.Font = NormalFont
                        o.Enabled = False

                    End If

                End If
            Next ctl
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".Redraw")
        End Try
    End Sub
    Private Function checkForConfig() As Boolean
        Try
            checkForConfig = m_IsEdited
        Catch
            checkForConfig = False
        End Try
    End Function


    Private Sub VidEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim msg As String
        Dim Pctl As Label
        Dim ctlIndex As Integer
        Pctl = sender
        ctlIndex = Pctl.TabIndex
        ' The reported number is one-based and includes the base offset, e.g. base 15 and label 2
        ' give "#18". The value comes from the label's current text.
        msg = "Current VID for D-PVLAN #" & CStr(m_Base + ctlIndex + 1) & " is " & Pctl.Text
        RaiseEvent OnHelpDescriptionChange(msg)
    End Sub

    Private Sub CellLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Leaving any label sends an empty string, which clears the help text.
        RaiseEvent OnHelpDescriptionChange("")
    End Sub


End Class
