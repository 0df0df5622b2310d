Imports VALREVEX.VALREVEX
Imports System.Runtime.InteropServices
Imports System.Drawing
Imports System.Windows.Forms
Imports System.ComponentModel
Imports System.Drawing.Drawing2D
Imports VALREVEX.Service.Data
Imports VALREVEX.Service.Enums
Imports VALREVEX.Service.Extensions
Namespace Global.VALREVEX
''' <summary>
''' <para>This class contains the basic structure of a datapoint contol that holds a string value. This Base class is the one used to
''' instantiate the Boolean, String and Numerical datapoint controls.</para>
''' <para> This class shall not be instantiated directly since it will not match to any valid datapoint value type.</para>
''' </summary>
Public Class valrevexDatapointBase


    Public dpname As String
    Public dpunits As String
    Public isMouseOver As Boolean = False

    ' ///Datapoint Data Virtuals
    Private m_GroupIndex As Int32
    Private m_SpareGroupIndex As Int32
    Private m_UseSpareGroup As Boolean
    Private m_DpIndex As Int32
    Private m_ArrayIndex As Int32
    Private m_DpID As Int32
    <CLSCompliant(False)> Private m_Datapoint As Service.Data.IDatapoint
    Private m_ReadOnly As Boolean
    Private IsNotActive As Boolean
    Private m_Access As Byte
    Private IsUInt As Boolean = False
    Private ChangeColorOnEdit As Boolean

    ' ///Back and Fore Color vars
    Private NeedToChangeBackgrd As Boolean = True
    Private UsesStatusColors As Boolean
    Private DpType As Service.Enums.DatapointTypes = Nothing
    Private DefBackColor As System.Drawing.Color
    Private DisabledBackColor As System.Drawing.Color = System.Drawing.SystemColors.Control
    Private m_ParentControl As Control

    'Datapoint Value Changed
    Private ValueBeforeChange As Object
    Protected ChangedValue As Object
    Private m_IsEdited As Boolean = False
    Private UndoValuesCollection As New Collection

    ''' <summary>
    ''' Gets the selected Datapoint as a Datapoint Object 
    ''' </summary>
    ''' <value>Datapoint object</value>
    ''' <remarks></remarks>
    <CLSCompliant(False)> _
    Public ReadOnly Property Datapoint() As Service.Data.IDatapoint
        Get
            Return m_Datapoint
        End Get
    End Property

    ' ///ID of Datapoint
    ''' <summary> Gets or sets the Datapoint ID</summary>
    Public Property DatapointID() As Int32
        Get
            Return m_DpID
        End Get
        Set(ByVal value As Int32)
            ' A new ID makes the current link invalid, so the link and its undo history are
            ' cleared.
            If m_Datapoint IsNot Nothing Then
                Reset()
            End If
            m_DpID = value
        End Set
    End Property

    ' ///Datapoint group
    ''' <summary> Get or sets the Group Index where the Datapoint belongs to </summary>
    Public Property GroupIndex() As Int32
        Get
            ' While a spare group is in use, the spare index is reported instead.
            If m_UseSpareGroup Then
                Return m_SpareGroupIndex
            End If
            Return m_GroupIndex
        End Get
        Set(ByVal value As Int32)
            ' Changing the group also turns off the spare group. Init may set it again later.
            If m_Datapoint IsNot Nothing Then
                Reset()
            End If
            m_UseSpareGroup = False
            m_GroupIndex = value
        End Set
    End Property
    Public Property SpareGroupIndex() As Int32
        Get
            Return m_SpareGroupIndex
        End Get
        Set(ByVal value As Int32)
            ' Unlike GroupIndex, this does not reset the link. It only stops the spare group being
            ' used until the next Init.
            m_UseSpareGroup = False
            m_SpareGroupIndex = value
        End Set
    End Property

   ''' <summary> Gets or Sets the Datapoint row index </summary>
    Public Property DpArrayIndex() As Int32
        Get
            Return m_ArrayIndex
        End Get
        Set(ByVal value As Int32)
            m_ArrayIndex = value
        End Set
    End Property


   
    ' ///Datapoint value
    ''' <summary>Gets or Sets the Datapoint value</summary>
    ''' <value></value>
    ''' <returns>The Datapoint value</returns>
    ''' <remarks></remarks>
    Public Overloads Property Value() As Object
        Get
            If m_IsEdited Then
                Return ChangedValue
            Else
                Return ValueBeforeChange
            End If
        End Get
        Set(val As Object)
            ' An assignment is ignored until a value has been loaded, unless access is Write or
            ' Action. Such datapoints may have no value to start from.
            If ValueBeforeChange IsNot Nothing OrElse _
               m_Access = DatapointAccess.Write OrElse _
               m_Access = DatapointAccess.Action Then
                If val Is Nothing Then
                    m_IsEdited = (ValueBeforeChange IsNot Nothing)
                ElseIf VarType(val) = VarType(ValueBeforeChange) Then
                    m_IsEdited = Not val.Equals(ValueBeforeChange)
                Else
                    m_IsEdited = (CStr(val) <> CStr(ValueBeforeChange))
                End If
                ' ChangedValue holds a value only while it differs from the loaded one. Setting
                ' the original value back clears the edit.
                If m_IsEdited Then
                    ChangedValue = val
                Else
                    ChangedValue = Nothing
                End If
                If NeedToChangeBackgrd Then
                    SetBackAndForeColor()
                End If
            End If
        End Set
    End Property
    ' ///isEdited method
    ''' <summary>Returns True if yhe Datapoint value has been changed</summary>
    ''' <returns>value True if Datapoint value has been changed</returns>
    ''' <remarks></remarks>
    Public ReadOnly Property IsEdited() As Boolean
        Get
            Return m_IsEdited
        End Get
    End Property
    ' ///Configure method
    ''' <summary>
    ''' Used to count the number of changed Datapoints on the selected group
    ''' </summary>
    ''' <returns>Number of changed datapoints (Only 1 for the Latest Version) </returns>
    ''' <remarks></remarks>
    Public Function ConfigureCount() As Int16
        ' At most one pending edit exists per control, so the count is 0 or 1.
        If m_IsEdited Then
            Return 1
        Else
            Return 0
        End If
    End Function

    <CLSCompliant(False)> Public ReadOnly Property Access() As DatapointAccess
        Get
            Return CType(m_Access, DatapointAccess)
        End Get
    End Property
    ' ///ReadOnly Property implementation
    ''' <summary>  Gets or sets whether the Datapoint can be modified or not</summary>
    Public Property IsReadOnly() As Boolean
        Get
            Return m_ReadOnly
        End Get
        Set(Value As Boolean)
            m_ReadOnly = Value
        End Set
    End Property
    Public Property ChangeBackground() As Boolean
        Get
            Return NeedToChangeBackgrd
        End Get
        Set(Value As Boolean)
            NeedToChangeBackgrd = Value
        End Set
    End Property
    ' ///Active property implementation
    ''' <summary>Gets or sets whether the Datapoint control is active or not </summary>
    Public Property CtrlIsNotActive() As Boolean
        Get
            Return IsNotActive
        End Get
        Set(value As Boolean)
            IsNotActive = value
            ' Deactivating an editable control throws away its unsent edit.
            If Not IsReadOnly And m_IsEdited And IsNotActive Then
                Cancel()
            End If
        End Set
    End Property
    ' ///Has Status Colors property
    ''' <summary>Returns true if the Datapoint is a status type</summary>
    Public ReadOnly Property DpHasStatusColors() As Boolean
        Get
            If DpType = Service.Enums.DatapointTypes.dtStatus Then
                Return True
            Else
                Return False
            End If
        End Get
    End Property
    ' ///BackColorDefault property implementation
    ''' <summary>Gets/Sets the Controls default backcolor </summary>
    Public Property BackColorDefault() As System.Drawing.Color
        Get
            Return DefBackColor
        End Get
        Set(ByVal Value As System.Drawing.Color)
            DefBackColor = Value
        End Set
    End Property

    ' ///GetDisabledBackColor property implementation
    ''' <summary>Gets the Disabled BackColor</summary>
    Public ReadOnly Property GetDisabledBackColor() As System.Drawing.Color
        Get
            Return DisabledBackColor
        End Get
    End Property
    ' ///Type of Datapoint
    ''' <summary>
    ''' Returns the Datapoint type
    ''' </summary>
    ''' <value></value>
    ''' <returns>Datapoint type (valrevexDatapointTypes enumeration) </returns>
    <CLSCompliant(False)> Public ReadOnly Property valrevexDpType() As Service.Enums.DatapointTypes
        Get
            Return DpType
        End Get
    End Property

    Public ReadOnly Property UndoCount() As Int16
        Get
            ' Configure adds an entry and ConfigureDone, Undo and DoUndo remove the last one, so
            ' only 0 or 1 is reported.
            If UndoValuesCollection.Count > 0 Then
                Return 1
            Else
                Return 0
            End If
        End Get
    End Property
    ' The 2 functions below are used when Pasting In Insert Rows window, since...
    ' ... there is no link between the Window Controls and the the underlaying Datapoint Controls.
    Public ReadOnly Property DatapointAndArrayIndices() As Array
        Get
            Dim IndicesToUse As Array = Nothing
            Try
                IndicesToUse = Array.CreateInstance(System.Type.GetType("System.Int32"), 1, 2)
                ' This keeps the one-based m_DpIndex as stored. GetIndicesArray and Configure give
                ' the zero-based index instead.
                IndicesToUse.SetValue(m_DpIndex, 0, 0)
                IndicesToUse.SetValue(m_ArrayIndex, 0, 1)
            Catch
            End Try
            Return IndicesToUse
        End Get
    End Property
    Public Function ValueTag(ByVal Val As Object) As Byte
        Try
            ' 0 is returned when nothing is linked, when the value is Nothing, or when the lookup
            ' fails.
            If m_Datapoint Is Nothing OrElse Val Is Nothing Then Return 0
            Return m_Datapoint.ValueTag(Convert.ToString(Val))
        Catch
        End Try
        Return 0
    End Function

    Public Sub GetValueArray(ByRef Values As Array)
        ' Read-only controls never report values to write, even if they hold an edit.
        If m_IsEdited And Not IsReadOnly Then
            ' This uses the same one-value shape as Configure, but does not touch the undo history
            ' or the baseline.
            Values = Array.CreateInstance(System.Type.GetType("System.Object"), 1)
            Values.SetValue(ChangedValue, 0)
        Else
            Values = Nothing
        End If
    End Sub
    Public Sub GetIndicesArray(ByRef ArrayIndices As Array)
        If m_IsEdited And Not IsReadOnly Then
            ArrayIndices = Array.CreateInstance(System.Type.GetType("System.Int32"), 1, 2)
            ArrayIndices.SetValue(m_DpIndex - 1, 0, 0)
            ArrayIndices.SetValue(m_ArrayIndex, 0, 1)
        Else
            ArrayIndices = Nothing
        End If
    End Sub
    Public Sub New(ByVal Parent_Control As Control, ByVal ChangeColor_OnEdit As Boolean)
        Try
            m_Datapoint = Nothing
            m_ParentControl = Parent_Control
            ChangeColorOnEdit = ChangeColor_OnEdit
            If m_ParentControl Is Nothing Then
                DefBackColor = System.Drawing.SystemColors.Control
            Else
                ' The default colour is captured once from the parent here. Later colour changes
                ' by this class therefore do not alter it.
                DefBackColor = m_ParentControl.BackColor
            End If
        Catch
        End Try
    End Sub

    <CLSCompliant(False)> _
    Public Function Init(Unit As Service.Data.IUnit, _
                         Optional ByVal Data As Array = Nothing) As Boolean
        Dim grp As Service.Data.IGroup
        Dim Visible As Boolean = True
        grp = Nothing

        Try
            m_UseSpareGroup = False

            If Unit Is Nothing Then Return False

            ' GroupIndex is one-based, and the group collection is indexed from zero.
            grp = Unit.Groups().item(m_GroupIndex - 1)

            If Not Unit.IsLocal() Then
                Dim GrpDepOnPath As Int16 = grp.DependsOnPath
                ' A negative DependsOnPath means the group does not depend on the path. Otherwise
                ' a zero path element switches to the spare group, or hides the control when there
                ' is no spare group.
                If GrpDepOnPath >= 0 Then
                    Dim p As Array
                    Try
                        p = Unit.PathElements()
                    Catch
                        p = Nothing
                    End Try
                    If p IsNot Nothing AndAlso p.Length > GrpDepOnPath AndAlso CType(p.GetValue(GrpDepOnPath), Int32) = 0 Then
                        'the parent port is actually the relay port (for relay groups)
                        'Or the event ports for event groups
                        If m_SpareGroupIndex <> 0 Then
                            'relay or event groups
                            m_UseSpareGroup = True
                            grp = Unit.Groups.item(m_SpareGroupIndex - 1)
                        Else
                            Visible = False
                        End If
                    End If
                End If
            End If

            m_DpIndex = grp.DatapointIndexByName((Me.dpname))
            If m_DpIndex >= 0 Then
                m_Datapoint = grp.Datapoints.Item(m_DpIndex)
                If Not m_Datapoint Is Nothing Then
                    ' m_DpIndex is kept one-based from here on, and zero or less means not linked.
                    ' Anything handed out to the device subtracts 1 again.
                    m_DpIndex += 1
                    DpType = m_Datapoint.Type()
                    m_Access = m_Datapoint.Access
                    IsUInt = (m_Datapoint.Type = Service.Enums.DatapointTypes.dtUInt)
                    ' And binds tighter than Or. The control is read-only when access is at most
                    ' Read, or when the unit is remote and the datapoint needs a password.
                    IsReadOnly = (m_Access <= DatapointAccess.Read Or _
                                  Not Unit.IsLocal() And _
                                  (m_Access And DatapointAccess.NeedsPassword) <> 0)
                    dpunits = m_Datapoint.Units
                    If Not dpunits Is Nothing AndAlso dpunits <> "" Then
                        ' The leading space lets the units be appended directly after the value
                        ' text.
                        dpunits = " " + dpunits
                    End If
                    ' Values from a spare group are read straight from the datapoint, because the
                    ' passed Data array belongs to the main group.
                    If m_UseSpareGroup Then
                        ValueBeforeChange = m_Datapoint.Value(m_ArrayIndex)
                    Else
                        If Data IsNot Nothing Then
                            GetValueFromArray(Data)
                        End If
                    End If
                End If
            End If
            ' Every Init discards any pending edit, so a relink always starts unedited.
            m_IsEdited = False
            ChangedValue = Nothing
            isMouseOver = False
        Catch ex As Exception
            ' Any failure while linking hides the control instead of raising.
            Visible = False
        Finally
            grp = Nothing
        End Try
        Return Visible
    End Function

    ' New Configure Types
    Public Sub Configure(ByRef Values As Array, ByRef ArrayIndices As Array)
        Try
            Values = Nothing
            ArrayIndices = Nothing
            If m_IsEdited And Not IsReadOnly Then
                ' Configure pushes the old value for undo and makes the new value the baseline. It
                ' leaves m_IsEdited set so that ConfigureDone can still see the pending write.
                UndoValuesCollection.Add(ValueBeforeChange)
                ValueBeforeChange = ChangedValue
                ' The output arrays are one value, and one row of two ints: the zero-based
                ' datapoint index and then the array index.
                Values = Array.CreateInstance(System.Type.GetType("System.Object"), 1)
                ArrayIndices = Array.CreateInstance(System.Type.GetType("System.Int32"), 1, 2)
                Values.SetValue(ChangedValue, 0)
                ArrayIndices.SetValue(m_DpIndex - 1, 0, 0)
                ArrayIndices.SetValue(m_ArrayIndex, 0, 1)
                isMouseOver = False
            End If
        Catch

        End Try

    End Sub
    Public Sub Undo(ByRef Values As Array, ByRef ArrayIndices As Array)
        Dim OldValue As Object
        Try
            Values = Nothing
            ArrayIndices = Nothing
            If UndoValuesCollection.Count > 0 Then
                ' With the new Version the only existing value in Undoarray is the last one...
                ' ... so the Item(Count) is always the correct one
                OldValue = UndoValuesCollection.Item(UndoValuesCollection.Count)
                UndoValuesCollection.Remove(UndoValuesCollection.Count)
                ValueBeforeChange = OldValue
                Values = Array.CreateInstance(System.Type.GetType("System.Object"), 1)
                ArrayIndices = Array.CreateInstance(System.Type.GetType("System.Int32"), 1, 2)
                Values.SetValue(OldValue, 0)
                ArrayIndices.SetValue(m_DpIndex - 1, 0, 0)
                ArrayIndices.SetValue(m_ArrayIndex, 0, 1)
                ' Unlike Cancel, this leaves the caller to write the returned old value back to
                ' the device.
                m_IsEdited = False
                isMouseOver = False
            End If
        Catch
        End Try
    End Sub
    '''' Only undo the Undo Collection (for special use)
    Public Sub DoUndo()
        Dim OldValue As Object
        Try
            If UndoValuesCollection.Count > 0 Then
                ' With the new Version the only existing value in Undoarray is the last one...
                ' ... so the Item(Count) is always the correct one
                OldValue = UndoValuesCollection.Item(UndoValuesCollection.Count)
                UndoValuesCollection.Remove(UndoValuesCollection.Count)
                ValueBeforeChange = OldValue
                m_IsEdited = False
                isMouseOver = False
            End If
        Catch
        End Try
    End Sub
    Public Sub Cancel()
        Try
            If m_IsEdited Then
                ' The baseline can still be Nothing here. A placeholder of the same type as the
                ' edit is then stored so that the assignment below clears the edited state. Other
                ' types keep Nothing, which also clears the edit when the setter accepts it.
                If ValueBeforeChange Is Nothing Then
                    ' Cancel performed (by code) right after Value = NewValue
                    Select Case VarType(Value)
                        Case VariantType.Boolean
                            ValueBeforeChange = Not CBool(Value)
                        Case VariantType.String
                            ValueBeforeChange = ""
                        Case VariantType.Decimal
                            ValueBeforeChange = 0
                    End Select
                End If
                Value = ValueBeforeChange
                isMouseOver = False
            End If
        Catch
        End Try
    End Sub

    'Reads the Datapoint value to the ValueBeforeChange var, from the passed array
    Public Function GetValueFromArray(ByVal GroupData As Array) As Boolean
        Dim currVal As Object
        Dim RowData As Array
        Try
            If GroupData Is Nothing OrElse m_Datapoint Is Nothing Then Return False
            RowData = Nothing
            ' m_DpIndex is one-based and is checked against both array bounds before use. An
            ' out-of-range index leaves the baseline untouched and returns False.
            If m_DpIndex > 0 AndAlso m_DpIndex - 1 < GroupData.Length Then
                ' Get the DatapointArray
                RowData = CType(GroupData.GetValue(m_DpIndex - 1), Array)
            End If
            If RowData IsNot Nothing AndAlso m_ArrayIndex <= RowData.GetUpperBound(0) Then
                'Get the Value of the Datapoint
                currVal = RowData.GetValue(m_ArrayIndex)
                ' Exit Function returns the default False, meaning the baseline did not change.
                If currVal Is Nothing Then Exit Function
                Try
                    ' A device unsigned value can arrive as a negative Int32. Its bits are
                    ' reinterpreted and widened to Int64 so it shows as unsigned: -1 becomes
                    ' 4294967295.
                    If IsUInt AndAlso VarType(currVal) = Microsoft.VisualBasic.VariantType.Integer AndAlso CInt(currVal) < 0 Then
                        Dim un As UInt32 = BitConverter.ToUInt32(BitConverter.GetBytes(CInt(currVal)), 0)
                        currVal = Convert.ToInt64(un)
                    End If
                Catch
                End Try
                ' The first value after a Reset or ResetData is always accepted and reported as a
                ' change.
                If ValueBeforeChange Is Nothing Then
                    ' the first time
                    ValueBeforeChange = currVal
                    Return True
                End If
                If VarType(ValueBeforeChange) = VarType(currVal) Then
                    If ValueBeforeChange.Equals(currVal) Then Exit Function
                    ValueBeforeChange = currVal
                    Return True
                Else
                    If CStr(ValueBeforeChange) <> CStr(currVal) Then
                        ValueBeforeChange = currVal
                        Return True
                    End If
                End If
            End If
        Catch ex As Exception
        End Try
        Return False
    End Function

    Public Function GetHelp(Optional ByVal Val As Object = Nothing) As String
        Dim AllowedIndex As Integer = -1
        Dim hlp As String

        Try
            ' An inactive control always shows "Disabled". Otherwise help text appears only while
            ' the mouse is over the control.
            If IsNotActive Then
                Return "Disabled"
            End If
            If isMouseOver And m_Datapoint IsNot Nothing Then
                If Val Is Nothing Then
                    Return m_Datapoint.Description()
                End If
                AllowedIndex = m_Datapoint.AllowedValueIndex(Convert.ToString(Val))
                ' Where the value matches an allowed value with its own description, that
                ' description is shown. Otherwise the datapoint description is shown.
                If AllowedIndex >= 0 Then
                    hlp = m_Datapoint.AllowedValueDescription(AllowedIndex)
                    If hlp Is Nothing OrElse hlp = "" Then
                        Return m_Datapoint.Description()
                    Else
                        Return hlp
                    End If
                End If

                Return m_Datapoint.Description()

            End If
        Catch
        End Try
        Return ""
    End Function

    <CLSCompliant(False)> _
    Public Sub ConfigureDone(ByVal Result As ConfigureResult)
        ' it is not necessary to clear the collection of ValuesBeforeChange
        ' since CancelChanges() is used only within the Insert window in popup, after
        ' an unsuccessful write transaction....
        Try
            ' A completed (or failed) write only clears the edited flag: the new value is the
            ' baseline and the undo entry that Configure pushed stays for Undo. A cancelled one
            ' (nothing written) puts back the baseline and undo entry that Configure moved, and
            ' the edit stays pending.
            If m_IsEdited Then
                Select Case Result
                    Case ConfigureResult.valrevexConfigureFailed, ConfigureResult.valrevexConfigureCompleted
                        m_IsEdited = False
                    Case ConfigureResult.Cancelled
                        DoUndo()
                        m_IsEdited = True
                End Select
            End If
        Catch
        End Try
    End Sub

    Public Sub SetBackAndForeColor()

        Try
            If m_ParentControl Is Nothing Then Exit Sub 'just in case
            ' The edit highlight takes priority over the status colours.
            If Not IsNotActive And ChangeColorOnEdit And m_IsEdited Then
                m_ParentControl.BackColor = System.Drawing.Color.Wheat
                m_ParentControl.ForeColor = System.Drawing.Color.Black
            Else
                If Not NeedToChangeBackgrd Then
                    m_ParentControl.BackColor = DefBackColor
                    m_ParentControl.ForeColor = System.Drawing.Color.Black
                Else
                    If Not IsNotActive AndAlso DpHasStatusColors AndAlso (Value IsNot Nothing) Then
                        m_ParentControl.BackColor = GetStatusBackColor()
                        ' These names match the Red and Cornsilk back colours of StatusBackColor.
                        ' The fore colours chosen are the same as in StatusForeColor.
                        Select Case m_ParentControl.BackColor.Name
                            Case "Red"
                                m_ParentControl.ForeColor = System.Drawing.Color.Yellow
                            Case "Cornsilk"
                                m_ParentControl.ForeColor = System.Drawing.Color.Red
                            Case Else
                                m_ParentControl.ForeColor = System.Drawing.Color.Black
                        End Select
                    Else
                        ' Without status colours, read-only and inactive controls use the disabled
                        ' colour.
                        If IsReadOnly Or IsNotActive Then
                            m_ParentControl.BackColor = DisabledBackColor
                        Else
                            m_ParentControl.BackColor = DefBackColor
                        End If
                        m_ParentControl.ForeColor = System.Drawing.Color.Black
                    End If
                End If
            End If
        Catch
        End Try
    End Sub

    Public Function GetStatusBackColor(Optional ByVal myValue As Object = Nothing) As System.Drawing.Color
        ' Any exception gives the disabled colour.
        Try

            Dim StatusVal As Service.Enums.DatapointValueStatus = Nothing
            If m_Datapoint IsNot Nothing Then

                If myValue IsNot Nothing Then
                    StatusVal = m_Datapoint.ValueStatus(Convert.ToString(myValue))
                ElseIf Not Value Is Nothing OrElse Value.ToString() = "" Then
                    StatusVal = m_Datapoint.ValueStatus(Convert.ToString(Value))
                End If

            End If

            ' A value without status uses the plain colours, so it never gets the Control colour
            ' from StatusBackColor.
            If StatusVal = DatapointValueStatus.valrevexStatusNoStatus Then
                If IsReadOnly OrElse IsNotActive Then
                    Return DisabledBackColor
                Else
                    Return DefBackColor
                End If
            End If

            Return valrevexDatapointBase.StatusBackColor(StatusVal)

        Catch
            Return DisabledBackColor
        End Try

    End Function

    <CLSCompliant(False)> Public Shared Function StatusBackColor(ByVal stat As Service.Enums.DatapointValueStatus) As Color
        Try
            Select Case stat
                Case DatapointValueStatus.valrevexStatusAlarm
                    Return Color.Red
                Case DatapointValueStatus.valrevexStatusBad
                    Return Color.Orange
                Case DatapointValueStatus.valrevexStatusDisabled
                    Return Color.Lime
                Case DatapointValueStatus.valrevexStatusForce
                    Return Color.LightSkyBlue
                Case DatapointValueStatus.valrevexStatusSet
                    Return Color.Yellow
                Case DatapointValueStatus.valrevexStatusStartingUp
                    Return Color.Cornsilk
                Case Else
                    Return SystemColors.Control
            End Select
        Catch
        End Try
        Return SystemColors.Control
    End Function

    ''' <summary>
    ''' This must stay in step with the fore colours picked in SetBackAndForeColor.
    ''' </summary>
    <CLSCompliant(False)> Public Shared Function StatusForeColor(ByVal stat As Service.Enums.DatapointValueStatus) As Color
        Try
            Select Case stat
                Case DatapointValueStatus.valrevexStatusAlarm
                    Return Color.Yellow
                Case DatapointValueStatus.valrevexStatusStartingUp
                    Return Color.Red
                Case Else
                    Return Color.Black
            End Select
        Catch
        End Try
        Return Color.Black
    End Function

    ''' <summary>
    ''' The indices are not used. A paste is refused when the control is read-only or inactive, and
    ''' otherwise goes through the Value setter.
    ''' </summary>
    Public Sub SetValue(ByVal DatapointIndex As Int16, ByVal ArrayIndex As Int16, ByVal PasteValue As Object)
        Try
            If Not IsReadOnly And Not IsNotActive Then
                Value = PasteValue
            End If
        Catch
        End Try
    End Sub
    ' Reset the whole Datapoint (Used when Datapoint is unlinked from a Group)
    Public Sub Reset()
        Dim ItemCount As Integer
        Try
            ChangedValue = Nothing
            ValueBeforeChange = Nothing
            m_UseSpareGroup = False
            m_IsEdited = False
            m_Datapoint = Nothing
            If UndoValuesCollection.Count > 0 Then
                ' Items are removed from the end down to 1 because Collection is one-based and
                ' shrinks with each removal.
                For ItemCount = UndoValuesCollection.Count To 1 Step -1
                    UndoValuesCollection.Remove(ItemCount)
                Next ItemCount
            End If
        Catch
        End Try
    End Sub
    Public Sub ResetData()
        Try
            ' Only the baseline is cleared. The next GetValueFromArray then accepts the incoming
            ' value as the first one and returns True.
            ValueBeforeChange = Nothing
        Catch
        End Try
    End Sub
End Class
End Namespace
