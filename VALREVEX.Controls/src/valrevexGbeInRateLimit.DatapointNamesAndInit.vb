' Binds a rate-limit user control to the datapoints of one group within a unit. Init resolves each
' datapoint name to an index and a datapoint object, fills three rate-limit combo boxes from their
' datapoints' allowed values, then loads values from an optional array. DatapointAndArrayIndices
' builds a table pairing each stored index, plus one, with element positions 0 to 7, so its
' contents reflect whatever indices Init last stored. Cancel copies the saved value arrays back
' into the current-value arrays and redraws, but only while an edit is pending. Init, FillCombo
' and the index table report exceptions through PassError instead of throwing them.
Imports VALREVEX.Service.Data

Partial Public Class valrevexGbeInRateLimit
    Inherits System.Windows.Forms.UserControl
    Implements DatapointCustomControl
    'Constants of names
    Private Const nameLimitUni1 As String = "LimitUnicast1"
    ''' <summary>
    ''' Init looks each of these names up in the group, so every name must match a datapoint name
    ''' defined in that group exactly.
    ''' </summary>
    Private Const nameLimitUni2 As String = "LimitUnicast2"
    Private Const nameLimitUni3 As String = "LimitUnicast3"
    Private Const nameLimitMulti1 As String = "LimitMulticast1"
    Private Const nameLimitMulti2 As String = "LimitMulticast2"
    Private Const nameLimitMulti3 As String = "LimitMulticast3"
    Private Const nameLimitBroad1 As String = "LimitBrdcast1"
    Private Const nameLimitBroad2 As String = "LimitBrdcast2"
    Private Const nameLimitBroad3 As String = "LimitBrdcast3"
    Private Const nameInRateLimit1 As String = "InRateLimit1"
    Private Const nameInRateLimit2 As String = "InRateLimit2"
    Private Const nameInRateLimit3 As String = "InRateLimit3"
    Private Const name1Queue0 As String = "Limit1Queue0"
    Private Const name1Queue1 As String = "Limit1Queue1"
    Private Const name1Queue2 As String = "Limit1Queue2"
    Private Const name1Queue3 As String = "Limit1Queue3"
    Private Const name2Queue0 As String = "Limit2Queue0"
    Private Const name2Queue1 As String = "Limit2Queue1"
    Private Const name2Queue2 As String = "Limit2Queue2"
    Private Const name2Queue3 As String = "Limit2Queue3"
    Private Const name3Queue0 As String = "Limit3Queue0"
    Private Const name3Queue1 As String = "Limit3Queue1"
    Private Const name3Queue2 As String = "Limit3Queue2"
    Private Const name3Queue3 As String = "Limit3Queue3"
    ''' <summary>
    ''' EtherType and ETypeOverride are resolved to indices in Init but have no rows in the index
    ''' table built below.
    ''' </summary>
    Private Const nameEtherType As String = "EtherType"
    Private Const nameEtherTypeOverride As String = "ETypeOverride"

    ' array that represent a set of datapoint and 
    ' their index in case of table of datapoint. 
    ' first column is datapoint index, second is array index
    Private ReadOnly Property DatapointAndArrayIndices() As Array _
        Implements DatapointCustomControl.DatapointAndArrayIndices
        Get
            ' The table has 240 rows, but the loops below fill 24 blocks of 8, which is 192 rows.
            ' Rows 192 to 239 keep the zero that Array.CreateInstance gives every Int16 element.
            Const IndexLimit As Integer = 240
            Dim MyIndex As Integer
            Dim index As Integer
            Dim MyArr As Array
            Try
                '
                ' Array containing non singles dp
                '
                MyArr = Array.CreateInstance(Type.GetType("System.Int16"), IndexLimit, 2)
                ' Index is the running row number, and each datapoint gets a block of 8
                ' consecutive rows. Block k with element j lands on row 8k+j; for example,
                ' LimitMulti2 is block 4, so its element 3 is on row 35.
                Index = 0
                For MyIndex = 0 To 7
                    ' Column 0 holds the index from Init plus one, so it is offset by one from the
                    ' value Init passes to myGroup.Datapoints.
                    MyArr(Index, 0) = LimitUni1Index + 1
                    ' Column 1 is the element position. It runs 0 to 7 in every block, so every
                    ' datapoint here is treated as an 8-element table.
                    MyArr(Index, 1) = MyIndex
                    Index += 1
                Next
                For MyIndex = 0 To 7
                    MyArr(Index, 0) = LimitUni2Index + 1
                    MyArr(Index, 1) = MyIndex
                    Index += 1
                Next
                For MyIndex = 0 To 7
                    MyArr(Index, 0) = LimitUni3Index + 1
                    MyArr(Index, 1) = MyIndex
                    Index += 1
                Next

                For MyIndex = 0 To 7
                    MyArr(Index, 0) = LimitMulti1Index + 1
                    MyArr(Index, 1) = MyIndex
                    Index += 1
                Next
                For MyIndex = 0 To 7
                    MyArr(Index, 0) = LimitMulti2Index + 1
                    MyArr(Index, 1) = MyIndex
                    Index += 1
                Next
                For MyIndex = 0 To 7
                    MyArr(Index, 0) = LimitMulti3Index + 1
                    MyArr(Index, 1) = MyIndex
                    Index += 1
                Next

                For MyIndex = 0 To 7
                    MyArr(Index, 0) = LimitBroad1Index + 1
                    MyArr(Index, 1) = MyIndex
                    Index += 1
                Next
                For MyIndex = 0 To 7
                    MyArr(Index, 0) = LimitBroad2Index + 1
                    MyArr(Index, 1) = MyIndex
                    Index += 1
                Next
                For MyIndex = 0 To 7
                    MyArr(Index, 0) = LimitBroad3Index + 1
                    MyArr(Index, 1) = MyIndex
                    Index += 1
                Next


                ' The three InRateLimit blocks are blocks 9 to 11 and occupy rows 72 to 95.
                For MyIndex = 0 To 7
                    MyArr(Index, 0) = InRateLimit1Index + 1
                    MyArr(Index, 1) = MyIndex
                    Index += 1
                Next
                For MyIndex = 0 To 7
                    MyArr(Index, 0) = InRateLimit2Index + 1
                    MyArr(Index, 1) = MyIndex
                    Index += 1
                Next
                For MyIndex = 0 To 7
                    MyArr(Index, 0) = InRateLimit3Index + 1
                    MyArr(Index, 1) = MyIndex
                    Index += 1
                Next

                '
                ' Array containing Queues
                '
                For MyIndex = 0 To 7
                    ' Queue blocks begin at row 96 and go limit set by limit set, queues 0 to 3
                    ' within each set. Limit10 fills rows 96 to 103 and Limit33 fills rows 184 to
                    ' 191.
                    MyArr(Index, 0) = Limit10Index + 1
                    MyArr(Index, 1) = MyIndex
                    Index += 1
                Next
                For MyIndex = 0 To 7
                    MyArr(Index, 0) = Limit11Index + 1
                    MyArr(Index, 1) = MyIndex
                    Index += 1
                Next
                For MyIndex = 0 To 7
                    MyArr(Index, 0) = Limit12Index + 1
                    MyArr(Index, 1) = MyIndex
                    Index += 1
                Next
                For MyIndex = 0 To 7
                    MyArr(Index, 0) = Limit13Index + 1
                    MyArr(Index, 1) = MyIndex
                    Index += 1
                Next
                For MyIndex = 0 To 7
                    MyArr(Index, 0) = Limit20Index + 1
                    MyArr(Index, 1) = MyIndex
                    Index += 1
                Next
                For MyIndex = 0 To 7
                    MyArr(Index, 0) = Limit21Index + 1
                    MyArr(Index, 1) = MyIndex
                    Index += 1
                Next
                For MyIndex = 0 To 7
                    MyArr(Index, 0) = Limit22Index + 1
                    MyArr(Index, 1) = MyIndex
                    Index += 1
                Next
                For MyIndex = 0 To 7
                    MyArr(Index, 0) = Limit23Index + 1
                    MyArr(Index, 1) = MyIndex
                    Index += 1
                Next
                For MyIndex = 0 To 7
                    MyArr(Index, 0) = Limit30Index + 1
                    MyArr(Index, 1) = MyIndex
                    Index += 1
                Next
                For MyIndex = 0 To 7
                    MyArr(Index, 0) = Limit31Index + 1
                    MyArr(Index, 1) = MyIndex
                    Index += 1
                Next
                For MyIndex = 0 To 7
                    MyArr(Index, 0) = Limit32Index + 1
                    MyArr(Index, 1) = MyIndex
                    Index += 1
                Next
                For MyIndex = 0 To 7
                    MyArr(Index, 0) = Limit33Index + 1
                    MyArr(Index, 1) = MyIndex
                    Index += 1
                Next
                ' Assigning to the property name sets the value the getter returns.
                DatapointAndArrayIndices = MyArr
            Catch ex As Exception
                RaiseEvent PassError(ex, Me.Name & ".DpAndArrayIndices")
                ' On any exception the getter returns Nothing instead of a partial table, so
                ' callers must handle Nothing.
                DatapointAndArrayIndices = Nothing
            End Try
        End Get
    End Property
    ' tag value 0 means that value must be shown
    ' tag value <> 0 means that value must be hidden
    Function ValueTag(ByVal Val As Object) As Byte
        ' Returns 0 whatever Val is, so by the rule above every value is shown.
        ValueTag = CType(0, Byte)
    End Function
    Private ReadOnly Property Access() As DatapointAccess Implements DatapointCustomControl.Access
        Get
            ' The control always reports write-only access for its datapoints.
            Return DatapointAccess.WriteOnly
        End Get
    End Property

    ''' <summary>
    ''' Obj must be castable to IUnit, and Data, when present, is handed to RefreshFromArray. Any
    ''' failure leaves the control disabled, including a missing group, a bad cast or an index that
    ''' does not fit in a Short.
    ''' </summary>
    Private Sub Init(ByVal Obj As Object, ByVal Data As System.Array) Implements valrevexCustomControl.Init
        Dim myUnit As Global.VALREVEX.Service.Data.IUnit
        Dim myGroup As Global.VALREVEX.Service.Data.IGroup
        Try
            myUnit = CType(Obj, Global.VALREVEX.Service.Data.IUnit)
            ' grpindex is treated as one-based, so 1 selects the first group.
            myGroup = myUnit.Groups(grpindex - 1)
            ' CType to Short throws an OverflowException for an index outside the Short range.
            ' That exception is caught below and disables the control.
            LimitUni1Index = CType( _
                myGroup.DatapointIndexByName(nameLimitUni1), _
                Short)
            LimitUni2Index = CType( _
                myGroup.DatapointIndexByName(nameLimitUni2), _
                Short)
            LimitUni3Index = CType( _
                myGroup.DatapointIndexByName(nameLimitUni3), _
                Short)
            LimitMulti1Index = CType( _
                myGroup.DatapointIndexByName(nameLimitMulti1), _
                Short)
            LimitMulti2Index = CType( _
                myGroup.DatapointIndexByName(nameLimitMulti2), _
                Short)
            LimitMulti3Index = CType( _
                myGroup.DatapointIndexByName(nameLimitMulti3), _
                Short)
            LimitBroad1Index = CType( _
                myGroup.DatapointIndexByName(nameLimitBroad1), _
                Short)
            LimitBroad2Index = CType( _
                myGroup.DatapointIndexByName(nameLimitBroad2), _
                Short)
            LimitBroad3Index = CType( _
                myGroup.DatapointIndexByName(nameLimitBroad3), _
                Short)
            InRateLimit1Index = CType( _
                myGroup.DatapointIndexByName(nameInRateLimit1), _
                Short)
            InRateLimit2Index = CType( _
                myGroup.DatapointIndexByName(nameInRateLimit2), _
                Short)
            InRateLimit3Index = CType( _
                myGroup.DatapointIndexByName(nameInRateLimit3), _
                Short)
            '
            ' Initialize index datapoint of queue 1
            '
            Limit10Index = CType( _
                myGroup.DatapointIndexByName(name1Queue0), _
                Short)
            Limit11Index = CType( _
                myGroup.DatapointIndexByName(name1Queue1), _
                Short)
            Limit12Index = CType( _
                myGroup.DatapointIndexByName(name1Queue2), _
                Short)
            Limit13Index = CType( _
                myGroup.DatapointIndexByName(name1Queue3), _
                Short)
            '
            ' Initialize index datapoint of queue 2
            '
            Limit20Index = CType( _
                myGroup.DatapointIndexByName(name2Queue0), _
                Short)
            Limit21Index = CType( _
                myGroup.DatapointIndexByName(name2Queue1), _
                Short)
            Limit22Index = CType( _
                myGroup.DatapointIndexByName(name2Queue2), _
                Short)
            Limit23Index = CType( _
                myGroup.DatapointIndexByName(name2Queue3), _
                Short)
            '
            ' Initialize index datapoint of queue 3
            '
            Limit30Index = CType( _
                myGroup.DatapointIndexByName(name3Queue0), _
                Short)
            Limit31Index = CType( _
                myGroup.DatapointIndexByName(name3Queue1), _
                Short)
            Limit32Index = CType( _
                myGroup.DatapointIndexByName(name3Queue2), _
                Short)
            Limit33Index = CType( _
                myGroup.DatapointIndexByName(name3Queue3), _
                Short)
            '
            ' Initialize index datapoint of ether type
            '
            EtherTypeIndex = CType( _
                myGroup.DatapointIndexByName(nameEtherType), _
                Short)
            ' Only the index is stored for ETypeOverride; this method fetches no datapoint object
            ' for it.
            EtherTypeOverrideIndex = CType( _
                myGroup.DatapointIndexByName(nameEtherTypeOverride), _
                Short)
            'assign datapoints
            dpLimitUni1 = myGroup.Datapoints(LimitUni1Index)
            ' Each datapoint object is fetched with the index resolved above, so these assignments
            ' must come after all the lookups.
            dpLimitUni2 = myGroup.Datapoints(LimitUni2Index)
            dpLimitUni3 = myGroup.Datapoints(LimitUni3Index)
            dpLimitMulti1 = myGroup.Datapoints(LimitMulti1Index)
            dpLimitMulti2 = myGroup.Datapoints(LimitMulti2Index)
            dpLimitMulti3 = myGroup.Datapoints(LimitMulti3Index)
            dpLimitBroad1 = myGroup.Datapoints(LimitBroad1Index)
            dpLimitBroad2 = myGroup.Datapoints(LimitBroad2Index)
            dpLimitBroad3 = myGroup.Datapoints(LimitBroad3Index)
            dpInRateLimit1 = myGroup.Datapoints(InRateLimit1Index)
            dpInRateLimit2 = myGroup.Datapoints(InRateLimit2Index)
            dpInRateLimit3 = myGroup.Datapoints(InRateLimit3Index)
            dpLimit10 = myGroup.Datapoints(Limit10Index)
            dpLimit11 = myGroup.Datapoints(Limit11Index)
            dpLimit12 = myGroup.Datapoints(Limit12Index)
            dpLimit13 = myGroup.Datapoints(Limit13Index)
            dpLimit20 = myGroup.Datapoints(Limit20Index)
            dpLimit21 = myGroup.Datapoints(Limit21Index)
            dpLimit22 = myGroup.Datapoints(Limit22Index)
            dpLimit23 = myGroup.Datapoints(Limit23Index)
            dpLimit30 = myGroup.Datapoints(Limit30Index)
            dpLimit31 = myGroup.Datapoints(Limit31Index)
            dpLimit32 = myGroup.Datapoints(Limit32Index)
            dpLimit33 = myGroup.Datapoints(Limit33Index)
            dpEtherType = myGroup.Datapoints(EtherTypeIndex)
            'fill rate limit combo boxes with selection text
            FillCombo(InRateLimit1, dpInRateLimit1)
            ' The combos are filled only after the dpInRateLimit fields are set, because FillCombo
            ' reads its allowed values from those fields.
            FillCombo(InRateLimit2, dpInRateLimit2)
            FillCombo(InRateLimit3, dpInRateLimit3)

            'for the initialization the datapoint is set to non edited
            m_IsEdited = False
            ' The control is enabled before the refresh, and the catch block turns it off again if
            ' anything fails.
            Me.Enabled = True
            ' With no Data, the refresh is skipped and only the indices, datapoints and combo
            ' lists are set up.
            If Not Data Is Nothing Then
                RefreshFromArray(Data)
            End If
        Catch ex As Exception
            Me.Enabled = False
            RaiseEvent PassError(ex, Me.Name & ".Init")
        End Try
    End Sub

    ''' <summary>
    ''' Clears the combo, then adds each allowed value of the matching rate-limit datapoint in the
    ''' order they are stored. The source is chosen by which of the three combos was passed, not by
    ''' the datapoint argument.
    ''' </summary>
    Private Sub FillCombo(ByVal myCombo As ComboBox, _
        ByVal myDp As IDatapoint)
        Dim myAllowedValues As Object
        Dim myCounter As Integer
        Dim CurrentValue As Object
        Try
            'clear the combo box
            myCombo.Items.Clear()
            'get the collection of the allowed values of the selected datapoint
            If myCombo Is InRateLimit1 Then
                ' Is compares references, so only the exact InRateLimit1 control instance matches
                ' this branch.
                myAllowedValues = dpInRateLimit1.AllowedValues
            ElseIf myCombo Is InRateLimit2 Then
                myAllowedValues = dpInRateLimit2.AllowedValues
            ElseIf myCombo Is InRateLimit3 Then
                myAllowedValues = dpInRateLimit3.AllowedValues
            Else
                ' A combo other than the three rate-limit combos is left empty, because it was
                ' cleared before this check.
                Exit Sub
            End If
            ' AllowedValues is held as Object, so Length and the indexing below are resolved at
            ' run time. A value without them raises an error that the catch block reports.
            For myCounter = 0 To (myAllowedValues.Length - 1)
                CurrentValue = myAllowedValues(myCounter)
                myCombo.Items.Add(CurrentValue)
            Next
        Catch ex As Exception
            ' Items added before the failure stay in the list; only the displayed text is cleared.
            myCombo.Text = ""
            RaiseEvent PassError(ex, Me.Name & ".FillCombo")
        End Try
    End Sub

    ''' <summary>
    ''' Discards pending edits by copying each saved value array (the Val arrays) into its
    ''' current-value array (the Now arrays).
    ''' </summary>
    Private Sub Cancel() Implements DatapointCustomControl.Cancel
        Dim MyIndex As Integer
        Dim MyIndex1 As Integer
        ' Clearing the flag first means a second Cancel with no new edits does nothing and does
        ' not redraw.
        If m_IsEdited Then
            m_IsEdited = False
            'restoring values
            For MyIndex = 0 To 7
                For MyIndex1 = 0 To 2
                    ' The first index is the limit set, 0 to 2, and the second is the element, 0
                    ' to 7, matching the 8-row blocks of the index table.
                    LimitUniNow(MyIndex1, MyIndex) = LimitUniVal(MyIndex1, MyIndex)
                    LimitMultiNow(MyIndex1, MyIndex) = LimitMultiVal(MyIndex1, MyIndex)
                    LimitBroadNow(MyIndex1, MyIndex) = LimitBroadVal(MyIndex1, MyIndex)
                    InRateLimitNow(MyIndex1, MyIndex) = InRateLimitVal(MyIndex1, MyIndex)
                    For MyIndex2 As Integer = 0 To 3
                        ' Queue arrays have an extra middle dimension for queues 0 to 3, so each
                        ' limit set restores 4 times 8 queue values.
                        LimitQueueNow(MyIndex1, MyIndex2, MyIndex) = LimitQueueVal(MyIndex1, MyIndex2, MyIndex)

                    Next
                Next
            Next

            ' Redraw runs only after every array is restored, so the controls show the saved
            ' values.
            Redraw()
        End If
    End Sub
End Class
