' Presents a datapoint's twelve channel slots as combo boxes, each offering "-" or a channel
' number from 1 to 24, and turns the user's picks into write requests for a unit. Init binds the
' control by looking up the datapoint's index and a "ChannelRateUpdate" index. RefreshFromArray
' then loads incoming values into parallel current and previous arrays, while the combo-box events
' record edits against them. Configure packages every edited channel plus one rate entry into
' index/value arrays and pushes a matching record built from the previous values onto an undo
' stack. ConfigureDone, Cancel and Undo later settle or roll back that shared edit state.
Imports VALREVEX.Service.Data
Imports VALREVEX.Service.Extensions

Partial Public Class valrevexChNx64
    Inherits System.Windows.Forms.UserControl
    Implements DatapointCustomControl

    ''' <summary>
    ''' Name of the bound datapoint; Init passes it to the unit's name lookup to resolve m_dpindex.
    ''' </summary>
    Public m_dpname As String
    ''' <summary>
    ''' One-based subscription group number; Init subtracts one before every lookup on the unit.
    ''' </summary>
    Public m_grpindex As Integer = 0
    Public m_dpindex As Integer
    ''' <summary>
    ''' Index of the "ChannelRateUpdate" datapoint, resolved in Init and used as the target of the
    ''' extra rate entry written by Configure.
    ''' </summary>
    Public m_dpRateUpdateIndex As Integer

    ''' <summary>
    ''' How many leading combo boxes Redraw makes editable in local mode; boxes at or past this
    ''' index are greyed and forced to "-".
    ''' </summary>
    Private m_NumOfActiveChans As Integer = 0
    ''' <summary>
    ''' The four arrays of twelve below run in parallel, so element n of each always refers to combo
    ''' box Channel(n+1).
    ''' </summary>
    Private m_ChannelComboBoxArray(11) As ComboBox
    ''' <summary>
    ''' Value the user currently sees or picked for each channel, kept as text such as "-" or "7".
    ''' </summary>
    Private m_CurVal(11) As String
    ''' <summary>
    ''' Last value known to be committed for each channel; Cancel restores from it and the undo
    ''' record is built from it.
    ''' </summary>
    Private m_PrevVal(11) As String
    ''' <summary>
    ''' True for each channel whose current value was changed locally and not yet accepted;
    ''' RefreshFromArray leaves flagged channels untouched.
    ''' </summary>
    Private m_EditedChan(11) As Boolean
    ''' <summary>
    ''' False when the unit reports it is not local; Redraw then shows plain read-only-looking
    ''' boxes, and SetValue and the selection handler ignore changes.
    ''' </summary>
    Private m_LocalMode As Boolean = True

    ''' <summary>
    ''' Two parallel stacks of undo records, pushed together by Configure and popped together by
    ''' Undo and by a failed ConfigureDone; Collection indexing is one-based, so Count addresses the
    ''' newest record.
    ''' </summary>
    Private UndoIndicesCollection As New Collection
    Private UndoValuesCollection As New Collection

#Region "valrevexChNx64 Constructor"

    Public Sub New()

        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

        m_ChannelComboBoxArray(0) = Channel1
        m_ChannelComboBoxArray(1) = Channel2
        m_ChannelComboBoxArray(2) = Channel3
        m_ChannelComboBoxArray(3) = Channel4
        m_ChannelComboBoxArray(4) = Channel5
        m_ChannelComboBoxArray(5) = Channel6
        m_ChannelComboBoxArray(6) = Channel7
        m_ChannelComboBoxArray(7) = Channel8
        m_ChannelComboBoxArray(8) = Channel9
        m_ChannelComboBoxArray(9) = Channel10
        m_ChannelComboBoxArray(10) = Channel11
        m_ChannelComboBoxArray(11) = Channel12

        ' Each box gets 25 items: "-" at index 0 and then the numbers 1 to 24. Every box also
        ' shares the same handlers, which find their channel through the array position of the
        ' sender.
        For Each ChnCbo As ComboBox In m_ChannelComboBoxArray
            ChnCbo.Items.Clear()
            ChnCbo.Items.Add("-")
            For AddChnNum As Integer = 1 To 24
                ChnCbo.Items.Add(AddChnNum)
            Next
            ChnCbo.RightToLeft = Windows.Forms.RightToLeft.No
            ' Leave and MouseLeave go to one handler, so either one clears the text selection and
            ' the help text.
            AddHandler ChnCbo.Leave, AddressOf Channel_Leave
            AddHandler ChnCbo.MouseLeave, AddressOf Channel_Leave
            AddHandler ChnCbo.MouseEnter, AddressOf Channel_MouseEnter
            AddHandler ChnCbo.MouseMove, AddressOf Channel_MouseMove
            AddHandler ChnCbo.KeyDown, AddressOf Channel_KeyDown
            AddHandler ChnCbo.KeyPress, AddressOf Channel_KeyPress
            AddHandler ChnCbo.SelectedIndexChanged, AddressOf Channel_SelectedIndexChanged
        Next

    End Sub

#End Region

#Region "valrevexChNx64 PROPERTIES"

    <System.ComponentModel.Description("The datapoint name from units.xml this control binds to"), _
    System.ComponentModel.Category("_VistaNET")> _
    Public Property valrevexDpName() As String
        Get
            Return m_dpname
        End Get
        Set(ByVal Value As String)
            m_dpname = Value
        End Set
    End Property

    <System.ComponentModel.Description("The subscription group index for this datapoint"), _
   System.ComponentModel.DefaultValue(0), _
   System.ComponentModel.Category("_VistaNET")> _
    Public Property valrevexGrpIndex() As Integer
        Get
            Return m_grpindex
        End Get
        Set(ByVal Value As Integer)
            m_grpindex = Value
        End Set
    End Property

    ''' <summary>
    ''' Despite its name, this property stores the number of active channels; with a value of 4,
    ''' boxes 0 to 3 stay editable and 4 to 11 show "-".
    ''' </summary>
    <System.ComponentModel.Description("Disable the certain channel's text (as in valrevexDisableText)." & _
                                 "  Used to disable the control text output."), _
    System.ComponentModel.DefaultValue(0), _
    System.ComponentModel.Category("_VistaNET")> _
    Public Property valrevexDisableChannel() As Integer
        Get
            Return m_NumOfActiveChans
        End Get
        Set(ByVal Value As Integer)
            ' Assigning the same count again skips the redraw.
            If m_NumOfActiveChans = Value Then Exit Property
            m_NumOfActiveChans = Value
            Redraw()
        End Set
    End Property

    ' Required virtual function for DatapointCustomControl
    Public Sub GetValueArray(ByRef Values As System.Array)
        ' No value array is offered through this route; the control returns its data only through
        ' Configure and Undo.
        Values = Nothing
    End Sub

    ' Required virtual function for DatapointCustomControl
    Public Sub GetIndicesArray(ByRef ArrayIndices As System.Array)
        ArrayIndices = Nothing
    End Sub

    Private Event OnValueChange As ValueChangeHandler Implements DatapointCustomControl.OnValueChanged
    Public Event OnHelpDescriptionChange As HelpChangeHandler Implements valrevexCustomControl.OnHelpDescriptionChange
    Private Event PassError As PassErrorHandler Implements valrevexCustomControl.OnError

    Private ReadOnly Property ControlType() As DatapointCustomControlTypes Implements valrevexCustomControl.ControlType
        Get
            Return DatapointCustomControlTypes.valrevexChNx64
        End Get
    End Property

    Private ReadOnly Property GroupIndex() As Integer Implements DatapointCustomControl.GroupIndex
        Get
            Return m_grpindex
        End Get
    End Property

    Private ReadOnly Property Access() As DatapointAccess Implements DatapointCustomControl.Access
        Get
            Return DatapointAccess.valrevexReadWrite
        End Get
    End Property

    Public ReadOnly Property IsEdited() As Boolean Implements DatapointCustomControl.IsEdited
        Get
            ' GetConfigureCount(False) returns 1 at the first edited channel, so this test stops
            ' early instead of counting every channel.
            Return GetConfigureCount(False) > 0
        End Get
    End Property

    ''' <summary>
    ''' The BothSides flag does not affect the result, which is the exact number of entries
    ''' Configure will emit, including the rate entry.
    ''' </summary>
    Private Function configureCount(ByVal BothSides As Boolean) As Short Implements DatapointCustomControl.ConfigureCount
        Return CShort(GetConfigureCount(True))
    End Function

    Private ReadOnly Property undoCount() As Short Implements DatapointCustomControl.UndoCount
        Get
            If UndoValuesCollection.Count = 0 Then Return 0
            ' Reports the size of the newest undo record, which is the number of entries Undo
            ' would hand back next.
            Return CShort(CType(UndoValuesCollection(UndoValuesCollection.Count), System.Array).Length)
        End Get
    End Property

    Private ReadOnly Property DatapointAndArrayIndices() As System.Array Implements DatapointCustomControl.DatapointAndArrayIndices
        Get
            Dim ArrVals As System.Array = Nothing

            Try
                ' Builds a 12 by 2 table in which row n holds (m_dpindex + 1, n), so each row
                ' names one channel of this datapoint.
                ArrVals = Array.CreateInstance(Type.GetType("System.Int32"), 12, 2)

                For Indx As Integer = 0 To 11
                    ArrVals.SetValue(m_dpindex + 1, Indx, 0)
                    ArrVals.SetValue(Indx, Indx, 1)
                Next
            Catch ex As Exception
                RaiseEvent PassError(ex, Me.Name & ".DpAndArrayIndices")
                ArrVals = Nothing
            End Try

            Return ArrVals
        End Get
    End Property

    Public Function ValueTag(ByVal Val As Object) As Byte
        Return 0
    End Function

    Private Sub Init(ByVal Obj As Object, ByVal Data As System.Array) Implements valrevexCustomControl.Init
        Try

            Dim U As IUnit
            Dim ArrIndex As Integer

            ' A non-IUnit object makes CType throw, and the Catch reports it through PassError.
            U = CType(Obj, IUnit)
            If U Is Nothing Then Exit Sub

            m_LocalMode = U.IsLocal

            ' The group number is one-based, but the unit's lookup expects a zero-based group
            ' index.
            ArrIndex = m_grpindex - 1
            m_dpindex = U.DatapointIndexByName(ArrIndex, m_dpname)
            m_dpRateUpdateIndex = U.DatapointIndexByName(ArrIndex, "ChannelRateUpdate")

            ' Rebinding discards any pending edits, so the refresh below overwrites every channel.
            For Indx As Integer = 0 To 11
                m_EditedChan(Indx) = False
            Next

            If Data IsNot Nothing Then
                RefreshFromArray(Data)
            End If

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".Init")
        End Try
    End Sub

    Private Sub RefreshFromArray(ByVal GroupData As System.Array) Implements DatapointCustomControl.RefreshFromArray
        Try

            ' A disabled control ignores incoming data, so its displayed values can lag behind the
            ' unit until it is enabled and refreshed again.
            If Me.Enabled = False Then Exit Sub
            If GroupData Is Nothing Then Exit Sub


            Dim Values As System.Array

            ' The group data holds one element per datapoint; the element at m_dpindex must itself
            ' be an array of at least twelve values, or the loop throws and PassError fires.
            Values = CType(GroupData.GetValue(m_dpindex), System.Array)
            If Values Is Nothing Then Exit Sub


            For Indx As Integer = 0 To 11
                ' Pending local edits win over incoming data; only unedited channels take the new
                ' value as both committed and current.
                If m_EditedChan(Indx) = False Then
                    m_PrevVal(Indx) = Values.GetValue(Indx).ToString
                    m_CurVal(Indx) = m_PrevVal(Indx)
                End If
            Next

            Redraw()

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".RefreshFromArray")
        End Try
    End Sub

    Private Sub Cancel() Implements DatapointCustomControl.Cancel
        Try
            Dim RepaintAtEnd As Boolean = False

            ' Restores each edited channel to its committed value and clears the flag. The undo
            ' stack is left alone because Configure has not been called for these edits.
            For Indx As Integer = 0 To 11
                If m_EditedChan(Indx) = True Then
                    m_CurVal(Indx) = m_PrevVal(Indx)
                    m_EditedChan(Indx) = False
                    RepaintAtEnd = True
                End If
            Next

            If RepaintAtEnd = True Then Redraw()

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Output rows list the edited channels in ascending index order, followed by one rate entry.
    ''' For example, with channels 2 and 5 edited and three channels assigned in total, the rows are
    ''' (m_dpindex,2), (m_dpindex,5) and (m_dpRateUpdateIndex,0), and the last value is
    ''' GetConfigRate(3).
    ''' </summary>
    Private Sub Configure(ByVal BothSides As Boolean, ByRef Values As System.Array, ByRef ArrayIndices As System.Array) Implements DatapointCustomControl.Configure
        Try
            Values = Nothing
            ArrayIndices = Nothing

            ' Leaves both outputs as Nothing when nothing is edited, so callers get no arrays to
            ' send.
            If IsEdited() = False Then Exit Sub

            Try
                ' The two sizes can differ by one, because the rate entry is counted from assigned
                ' current values on the send side and from assigned previous values on the undo
                ' side.
                Dim CountOfChanToSend As Integer = GetConfigureCount(True)
                Dim CountOfChanForUndo As Integer = GetUndoCount()
                Dim ActualCountOfChanO As Integer
                Dim ActualCountOfChanU As Integer

                ArrayIndices = Array.CreateInstance(Type.GetType("System.Int32"), CountOfChanToSend, 2)
                Values = Array.CreateInstance(Type.GetType("System.Object"), CountOfChanToSend)

                Dim U_ArrayIndices As System.Array = Array.CreateInstance(Type.GetType("System.Int32"), CountOfChanForUndo, 2)
                Dim U_Values As System.Array = Array.CreateInstance(Type.GetType("System.Object"), CountOfChanForUndo)


                ActualCountOfChanO = 0
                For Indx As Integer = 0 To 11
                    If m_EditedChan(Indx) = True Then
                        ArrayIndices.SetValue(m_dpindex, ActualCountOfChanO, 0)
                        ArrayIndices.SetValue(Indx, ActualCountOfChanO, 1)
                        Values.SetValue(m_CurVal(Indx), ActualCountOfChanO)
                        ActualCountOfChanO = ActualCountOfChanO + 1
                    End If
                Next

                'Add the "change rate" datapoint.
                Dim TempTotal1 As Integer = GetNumOfAsgndChans(m_CurVal)
                ' The rate entry is appended only when at least one current channel holds a
                ' number; this matches the extra slot GetConfigureCount reserved.
                If TempTotal1 > 0 Then
                    ArrayIndices.SetValue(m_dpRateUpdateIndex, ActualCountOfChanO, 0)
                    ArrayIndices.SetValue(0, ActualCountOfChanO, 1)
                    Values.SetValue(GetConfigRate(TempTotal1), ActualCountOfChanO)
                End If

                ActualCountOfChanU = 0
                For Indx As Integer = 0 To 11
                    If m_EditedChan(Indx) = True Then
                        U_ArrayIndices.SetValue(m_dpindex, ActualCountOfChanU, 0)
                        U_ArrayIndices.SetValue(Indx, ActualCountOfChanU, 1)
                        U_Values.SetValue(m_PrevVal(Indx), ActualCountOfChanU)
                        ActualCountOfChanU = ActualCountOfChanU + 1
                    End If
                Next

                'Add the "change rate" datapoint.
                Dim TempTotal2 As Integer = GetNumOfAsgndChans(m_PrevVal)
                ' The undo rate is derived from the previous assignment count, so undoing restores
                ' the rate that matched the old channel set.
                If TempTotal2 > 0 Then
                    U_ArrayIndices.SetValue(m_dpRateUpdateIndex, ActualCountOfChanU, 0)
                    U_ArrayIndices.SetValue(0, ActualCountOfChanU, 1)
                    U_Values.SetValue(GetConfigRate(TempTotal2), ActualCountOfChanU)
                End If


                ' Both collections are pushed together, which keeps record n of each describing
                ' the same configure call.
                UndoValuesCollection.Add(U_Values)
                UndoIndicesCollection.Add(U_ArrayIndices)

            Catch ex As Exception
                RaiseEvent PassError(ex, Me.Name & ".Configure")
            End Try

        Catch
        End Try
    End Sub

    Private Sub ConfigureDone(ByVal Result As ConfigureResult) Implements DatapointCustomControl.ConfigureDone
        Try

            ' Does nothing once no edits remain, which also makes a repeated call harmless.
            If IsEdited() = False Then Exit Sub

            Select Case Result
                ' On acceptance the current values become the committed ones and all flags clear;
                ' the undo record stays on the stack for a later Undo.
                Case ConfigureResult.Accepted

                    For Indx As Integer = 0 To 11
                        m_PrevVal(Indx) = m_CurVal(Indx)
                        m_EditedChan(Indx) = False
                    Next

                    Redraw()

                ' On failure the edits stay pending and flagged, but the newest undo record is
                ' dropped, so the stack only holds records for accepted configures.
                Case ConfigureResult.Failed

                    ' Undo duty has been passed to the PLC. Remove the Undo record.
                    If UndoValuesCollection.Count > 0 Then
                        UndoValuesCollection.Remove(UndoValuesCollection.Count)
                    End If
                    If UndoIndicesCollection.Count > 0 Then
                        UndoIndicesCollection.Remove(UndoIndicesCollection.Count)
                    End If

                ' An in-progress result changes nothing; the control waits for a later Accepted or
                ' Failed call.
                Case ConfigureResult.InProgress
            End Select

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Pops the newest undo record and hands it back as the arrays to send. Any edits still pending
    ''' are then folded into the committed values, so the next refresh can replace them.
    ''' </summary>
    Private Sub Undo(ByRef Values As System.Array, ByRef arrayIndices As System.Array) Implements DatapointCustomControl.Undo
        Try
            Values = Nothing
            arrayIndices = Nothing

            If UndoValuesCollection.Count > 0 Then
                Values = CType(UndoValuesCollection(UndoValuesCollection.Count), System.Array)
                UndoValuesCollection.Remove(UndoValuesCollection.Count)
                arrayIndices = CType(UndoIndicesCollection(UndoIndicesCollection.Count), System.Array)
                UndoIndicesCollection.Remove(UndoIndicesCollection.Count)

                For Indx As Integer = 0 To 11
                    If m_EditedChan(Indx) = True Then
                        m_PrevVal(Indx) = m_CurVal(Indx)
                        m_EditedChan(Indx) = False
                    End If
                Next
            End If

        Catch
        End Try
    End Sub

    Public Sub SetValue(ByVal DatapointIndex As Short, ByVal ArrayIndex As Short, ByVal Value As Object)
        Try
            If m_LocalMode = False Then
                Exit Sub
            End If
            ' The incoming datapoint index is one-based, matching the m_dpindex + 1 used in
            ' DatapointAndArrayIndices.
            If (DatapointIndex - 1) <> m_dpindex Then
                Exit Sub
            End If

            ' A Nothing value, or an ArrayIndex outside 0 to 11, throws here or just below and is
            ' reported through PassError.
            Dim SValue As String = Value.ToString

            ' Only a real change flags the channel, redraws it and raises OnValueChange, so
            ' echoing the same value back is silent.
            If m_CurVal(ArrayIndex) <> SValue Then

                m_CurVal(ArrayIndex) = SValue
                m_EditedChan(ArrayIndex) = True

                Redraw()

                RaiseEvent OnValueChange()
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".SetValue")
        End Try
    End Sub

    ''' <summary>
    ''' Returns the control to local mode with no active channels and empty values. The selection is
    ''' cleared while the selection handler is still attached.
    ''' </summary>
    Public Sub Reset()
        Try
            m_LocalMode = True
            m_NumOfActiveChans = 0
            For Indx As Integer = 0 To 11
                m_CurVal(Indx) = ""
                m_PrevVal(Indx) = ""
                m_ChannelComboBoxArray(Indx).SelectedIndex = -1
                m_EditedChan(Indx) = False
            Next
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Clears only the committed values and the displayed selection; current values and edit flags
    ''' are kept. Detaching the handler stops the cleared selection from being recorded as a user
    ''' edit.
    ''' </summary>
    Public Sub ResetData()
        Try
            For Indx As Integer = 0 To 11
                m_PrevVal(Indx) = ""
                RemoveHandler m_ChannelComboBoxArray(Indx).SelectedIndexChanged, AddressOf Channel_SelectedIndexChanged
                m_ChannelComboBoxArray(Indx).SelectedIndex = -1
                AddHandler m_ChannelComboBoxArray(Indx).SelectedIndexChanged, AddressOf Channel_SelectedIndexChanged
            Next
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' With ExactValue False this acts as a yes-or-no test, returning 1 at the first edited
    ''' channel. With True it counts every edited channel and adds one for the rate entry when any
    ''' current channel is assigned; for example, two edits with three assigned channels give 3.
    ''' </summary>
    Private Function GetConfigureCount(ByVal ExactValue As Boolean) As Integer
        Dim iCount As Integer = 0
        Try
            ' An exception anywhere in the count makes the function fall through and return 0.
            If m_EditedChan IsNot Nothing Then
                For Indx As Integer = 0 To m_EditedChan.Length - 1
                    If m_EditedChan(Indx) Then
                        If ExactValue Then
                            iCount = iCount + 1
                        Else
                            Return 1
                        End If
                    End If
                Next
            End If

            '"Change Rate" datapoint - if any value is changed and at least one channel is assigned.
            If iCount > 0 Then
                If Me.GetNumOfAsgndChans(m_CurVal) > 0 Then
                    iCount = iCount + 1
                End If
            End If

            Return iCount
        Catch
        End Try

        Return 0
    End Function

    ''' <summary>
    ''' Mirrors the exact count of GetConfigureCount, but checks the previous values for the rate
    ''' entry so the undo arrays are sized to match what Configure writes into them.
    ''' </summary>
    Private Function GetUndoCount() As Integer
        Dim iCount As Integer = 0
        Try
            For Indx As Integer = 0 To 11
                If m_EditedChan(Indx) Then iCount = iCount + 1
            Next
            '"Change Rate" datapoint - if any value is changed and at least one channel is assigned.

            If iCount > 0 Then
                If Me.GetNumOfAsgndChans(m_PrevVal) > 0 Then
                    iCount = iCount + 1
                End If
            End If

            Return iCount
        Catch
        End Try

        Return 0
    End Function

    ''' <summary>
    ''' Counts entries that hold a channel number, meaning any that are neither empty nor "-"; for
    ''' example {"3","-","12", …rest "-"} gives 2.
    ''' </summary>
    Private Function GetNumOfAsgndChans(ByVal values() As String) As Integer

        Dim CountOfChannels As Integer = 0
        Try
            For Indx As Integer = 0 To values.GetUpperBound(0)
                If values(Indx) <> "" AndAlso values(Indx) <> "-" Then
                    CountOfChannels += 1
                End If
            Next
            Return CountOfChannels
        Catch
        End Try

        Return CountOfChannels
    End Function

    ''' <summary>
    ''' Maps the number of assigned channels, 1 to 12, to the fixed rate value sent with the
    ''' "ChannelRateUpdate" datapoint. Any other count, including 0, falls through and returns 0.
    ''' </summary>
    Private Function GetConfigRate(ByVal NumOfAssnChans As Integer) As Integer

        Try
            Select Case NumOfAssnChans
                Case 1
                    Return -1610464767
                Case 2
                    Return 1342480384
                Case 3
                    Return 889612800
                Case 4
                    Return 671633152
                Case 5
                    Return 520240640
                Case 6
                    Return 437007360
                Case 7
                    Return 369765376
                Case 8
                    Return 319301120
                Case 9
                    Return 286401024
                Case 10
                    Return 252452352
                Case 11
                    Return 218897152
                Case 12
                    Return 202905856
            End Select
        Catch
        End Try

        Return 0

    End Function

    Private Sub Redraw()
        Try
            Dim Indx As Integer

            ' In remote mode every box shows its current value with the Simple style and the
            ' Control background, whatever the active-channel count.
            If m_LocalMode = False Then

                For Indx = 0 To 11

                    m_ChannelComboBoxArray(Indx).DropDownStyle = ComboBoxStyle.Simple
                    m_ChannelComboBoxArray(Indx).BackColor = SystemColors.Control
                    m_ChannelComboBoxArray(Indx).Text = m_CurVal(Indx)

                Next

            Else

                For Indx = 0 To 11

                    ' The handler is detached while the text is set from m_CurVal, so Redraw's own
                    ' assignments are not read back as user edits; it is reattached at the end of
                    ' each pass.
                    RemoveHandler m_ChannelComboBoxArray(Indx).SelectedIndexChanged, AddressOf Channel_SelectedIndexChanged

                    If Indx < m_NumOfActiveChans Then

                        m_ChannelComboBoxArray(Indx).DropDownStyle = ComboBoxStyle.DropDown

                        If m_EditedChan(Indx) Then
                            ' Wheat marks a channel with a pending edit, and the normal window
                            ' color marks a committed one.
                            m_ChannelComboBoxArray(Indx).BackColor = Color.Wheat
                        Else
                            m_ChannelComboBoxArray(Indx).BackColor = SystemColors.Window
                        End If

                        ' Text is assigned only when it differs, which avoids resetting a box that
                        ' already shows the right value.
                        If m_CurVal(Indx) <> m_ChannelComboBoxArray(Indx).Text Then m_ChannelComboBoxArray(Indx).Text = m_CurVal(Indx)

                    Else

                        m_ChannelComboBoxArray(Indx).DropDownStyle = ComboBoxStyle.Simple
                        m_ChannelComboBoxArray(Indx).BackColor = SystemColors.Control
                        m_ChannelComboBoxArray(Indx).Text = "-"
                        ' Channels beyond the active count lose their edit flag, so they drop out
                        ' of IsEdited and Configure even though m_CurVal keeps the old value.
                        m_EditedChan(Indx) = False

                    End If

                    AddHandler m_ChannelComboBoxArray(Indx).SelectedIndexChanged, AddressOf Channel_SelectedIndexChanged

                Next

            End If

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".Redraw")
        End Try
    End Sub

    Private Sub Channel_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            If m_LocalMode = False Then
                Exit Sub
            End If

            Dim CurChnNx As ComboBox = CType(sender, ComboBox)
            ' The channel index is the sender's position in m_ChannelComboBoxArray, so Channel1
            ' maps to index 0.
            Dim ChanIndex As Integer = Array.IndexOf(m_ChannelComboBoxArray, CurChnNx)

            ' Text reads "-" or a number from the item list, and only a different value marks the
            ' channel edited and notifies listeners.
            If m_CurVal(ChanIndex) <> CurChnNx.Text Then

                m_CurVal(ChanIndex) = CurChnNx.Text
                m_EditedChan(ChanIndex) = True

                Redraw()

                RaiseEvent OnValueChange()
            End If

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".valrevexSelectedIndexChanged")
        End Try
    End Sub

    Private Sub Channel_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        Try
            ' Every key except Up and Down is marked handled before the event is forwarded to this
            ' control's own KeyDown.
            If e.KeyCode.Equals(Keys.Up) = False And e.KeyCode.Equals(Keys.Down) = False Then
                e.Handled = True
            End If
            MyBase.OnKeyDown(e)

        Catch
        End Try
    End Sub

    Private Sub Channel_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Try
            ' Every typed character except Escape (27) is marked handled, which stops typing into
            ' the editable part of the box.
            If e.KeyChar <> ChrW(27) Then e.Handled = True
            MyBase.OnKeyPress(e)

        Catch
        End Try
    End Sub

    Private Sub Channel_Leave(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Dim CboChn As ComboBox = CType(sender, ComboBox)
            ' The text selection is cleared only while the list is closed, so an open drop-down is
            ' left undisturbed.
            If CboChn.DroppedDown = False Then
                CboChn.Select(0, 0)
            End If
            ' An empty string clears the help text shown by listeners.
            RaiseEvent OnHelpDescriptionChange("")
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".Channel_Leave")
        End Try
    End Sub

    Private Sub Channel_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Dim CboChn As ComboBox = CType(sender, ComboBox)
            ' Clearing the selection on hover keeps the box text from being shown as highlighted.
            CboChn.Select(0, 0)
            Dim Temp As String = "CHANNEL ALLOCATION (1-24): Identifies the channel number. Ensure that the desired channel is not already allocated in another unit."
            RaiseEvent OnHelpDescriptionChange(Temp)
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".Channel_MouseEnter")
        End Try
    End Sub

    Private Sub Channel_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Try
            Dim CboChn As ComboBox = CType(sender, ComboBox)
            CboChn.Select(0, 0)
            ' Each mouse move replaces the help text with a single space.
            RaiseEvent OnHelpDescriptionChange(" ")
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".Channel_MouseMove")
        End Try
    End Sub


#End Region

End Class
