Option Strict On
Option Explicit On
Imports System.ComponentModel
Imports VALREVEX.Service.Data
Imports VALREVEX.Service.Extensions

''' <summary>
''' Holds 28 VT values, one array element each. Each value encodes a grid slot and a JIFport row,
''' and is configured through one datapoint, or the init datapoint in bulk mode.
''' </summary>
Public Class valrevexJIFport
    Implements DatapointCustomControl

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Enumurate all the VT Control buttons into an array for referencing later
        VtButtonsArray(0) = vt1
        VtButtonsArray(1) = vt2
        VtButtonsArray(2) = vt3
        VtButtonsArray(3) = vt4
        VtButtonsArray(4) = vt5
        VtButtonsArray(5) = vt6
        VtButtonsArray(6) = vt7
        VtButtonsArray(7) = vt8
        VtButtonsArray(8) = vt9
        VtButtonsArray(9) = vt10
        VtButtonsArray(10) = vt11
        VtButtonsArray(11) = vt12
        VtButtonsArray(12) = vt13
        VtButtonsArray(13) = vt14
        VtButtonsArray(14) = vt15
        VtButtonsArray(15) = vt16
        VtButtonsArray(16) = vt17
        VtButtonsArray(17) = vt18
        VtButtonsArray(18) = vt19
        VtButtonsArray(19) = vt20
        VtButtonsArray(20) = vt21
        VtButtonsArray(21) = vt22
        VtButtonsArray(22) = vt23
        VtButtonsArray(23) = vt24
        VtButtonsArray(24) = vt25
        VtButtonsArray(25) = vt26
        VtButtonsArray(26) = vt27
        VtButtonsArray(27) = vt28

        ' Attach the MouseDown and MouseEnter eventhandlers to MY VT buttons
        Dim b As Button
        ' The buttons have no Handles clauses, so these handlers exist only through this loop.
        For Each b In VtButtonsArray
            AddHandler b.MouseDown, AddressOf VT_MouseDown
            AddHandler b.MouseEnter, AddressOf VT_MouseEnter
            AddHandler b.MouseLeave, AddressOf VT_MouseLeave
        Next
    End Sub

#End Region

#Region " Member Variables "

    ' REQUIRED by VGDesigner.cs; used to populate the ValrevexControlInfo.dpname
    ' 3/30/2009 - The dpname is no longer automatically set in VGDesigner.cs
    '    by using the FIRST datapoint pulled from the JIFPORT.XML file
    ' The following line of code is now required:
    '    ctl.dpname = "CrossTab";	
    Public dpname As String
    ' REQUIRED by VGDesigner.cs; used to populate the ValrevexControlInfo.grpindex
    Public grpindex As Integer = 0
    ' REQUIRED by VGDesigner.cs; used to populate the ValrevexControlInfo.dpindex
    ' As of 10/2/2009, the dpindex is now required be set in this control's Init event code
    Public dpindex As Integer
    Private initdpindex As Integer
    Private m_UseInitDp As Boolean
    ' Bulk config value
    Private m_BulkConfig As Integer = 0

    ''' <summary>
    ''' The button last pressed, or last found occupying a target cell in MoveVT. Drops move this
    ''' button.
    ''' </summary>
    Private VT As Button
    Private m_UnitType As UnitType
    Private m_ConfigImage As valrevexVtPort.ConfigTabs = valrevexVtPort.ConfigTabs.MainImage
    Private m_IsEdited As Boolean
    ''' <summary>
    ''' Index i in all three arrays is VT number i+1, which equals TabIndex - 1.
    ''' </summary>
    Private VtButtonsArray(27) As Button
    Private VtValBeforeChange(27) As Integer
    Private VtVal(27) As Integer
    ''' <summary>
    ''' False until the first accepted data refresh.
    ''' </summary>
    Private GridReadyToEdit As Boolean = False

    ''' <summary>
    ''' These act as paired stacks of undo arrays, pushed by Configure and popped by Undo or a
    ''' cancelled configure.
    ''' </summary>
    Private UndoIndicesCollection As New Microsoft.VisualBasic.Collection
    Private UndoValuesCollection As New Microsoft.VisualBasic.Collection

    ' These are the only classroom events that the CustomControl should implement
    Private Event OnValueChange As ValueChangeHandler Implements DatapointCustomControl.OnValueChanged
    Private Event PassError As PassErrorHandler Implements valrevexCustomControl.OnError
    Public Event OnHelpDescriptionChange As HelpChangeHandler Implements valrevexCustomControl.OnHelpDescriptionChange

    ' Grid coordinates
    Const jpX As Integer = 95, jpY As Integer = 150, jpW As Integer = 266, jpH As Integer = 100

#End Region

    ''' <summary>
    ''' OC3cbw, OC12 and OC48 switch button indexing to TabIndex and use the bit-7 enable flag.
    ''' </summary>
    Public Enum UnitType As Integer
        OC1 = 0
        OC3 = 1
        OC12 = 2
        STSX1 = 3
        STM1 = 4
        OC3cbw = 5
        STM4 = 6
        OC48 = 7
    End Enum

#Region " NEW Properties viewable in the Designer "

    <Description("The datapoint name from units.xml this control binds to"), Category("_VistaNET")> _
    Public Property valrevexDpName() As String
        Set(ByVal value As String)
            dpname = value
        End Set
        Get
            Return dpname
        End Get
    End Property

    <DefaultValue(0), Category("_VistaNET")> _
    <Description("The subscription group index for this datapoint")> _
    Public Property valrevexGrpIndex() As Integer
        Set(ByVal value As Integer)
            grpindex = value
        End Set
        Get
            Return grpindex
        End Get
    End Property

    <DefaultValue(0), Category("_VistaNET")> _
    <Description("The subscription group index for this datapoint")> _
    Public Property vciuseInitDp() As Boolean
        Set(ByVal value As Boolean)
            m_UseInitDp = value
        End Set
        Get
            Return m_UseInitDp
        End Get
    End Property

    <Description("The title of the JIFport assignments for different unit types will be based on the UnitType selection"), Category("_VistaNET")> _
    Public Property valrevexUnitType As UnitType
        Set(ByVal value As UnitType)
            m_UnitType = value
        End Set
        Get
            Return m_UnitType
        End Get
    End Property

    <DefaultValue(0), Category("_VistaNET")> _
    <Description("Identifies the location of the configuration image - Main or Backup. Always Main, except for the new OC-12")> _
    Public Property valrevexConfigTab As valrevexVtPort.ConfigTabs
        Set(ByVal value As valrevexVtPort.ConfigTabs)
            m_ConfigImage = value
        End Set
        Get
            Return m_ConfigImage
        End Get
    End Property
    ''' <summary>
    ''' These always return Nothing.
    ''' </summary>
    Public Sub GetValueArray(ByRef Values As Array)
        Values = Nothing
    End Sub
    Public Sub GetIndicesArray(ByRef ArrayIndices As Array)
        ArrayIndices = Nothing
    End Sub

#End Region

#Region "####### Display definitions required by VGDesigner.cs; the following are called AFTER dpname, grpindex and dpindex are populated"

    ' ########## The following FOUR variables describe the behaviors of the control
    ' REQUIRED by VGDesigner.cs; indicate how the control is to be used;
    '    the first variable says, "This CustomControl sends data both Read and Write"
    Private ReadOnly Property Access() As DatapointAccess Implements DatapointCustomControl.Access
        Get
            Return DatapointAccess.Read_Write
        End Get
    End Property

    ' ########## All DatapointCustomControl MUST implement or populate the ControlType property
    ' REQUIRED by VGDesigner.cs; identifies the CustomControl for RX and TX within the VGDesigner
    Private ReadOnly Property ControlType() As DatapointCustomControlTypes Implements valrevexCustomControl.ControlType
        Get
            Return DatapointCustomControlTypes.JIFport
        End Get
    End Property

    ' 9/16/09 - the GroupIndex property will DETERMINE which subscription group this control will use to request data;
    '           note that this property ONLY sets the subscription for the FIRST datapoint (dps(0))
    Private ReadOnly Property GroupIndex() As Integer Implements DatapointCustomControl.GroupIndex
        Get
            Return grpindex
        End Get
    End Property

    ''' <summary>
    ''' Value that indicates whether instance is edited or not.
    ''' </summary>
    ''' <value>True if instance is edited, False otherwise.</value>
    Public ReadOnly Property IsEdited() As Boolean Implements DatapointCustomControl.IsEdited
        Get
            Return m_IsEdited
        End Get
    End Property

    ''' <summary>
    ''' Returns the number of configurable objects (datapoint-array index pairs) for which the instance has values to configure.
    ''' </summary>
    ''' <param name="BothSides">True to return the total number of configurable objects.</param>
    ''' <returns>The number of configurable objects.</returns>
    ''' <remarks>IMPORTANT: DO NOT return a number &lt; 0</remarks>
    Private Function ConfigureCount(ByVal BothSides As Boolean) As Short Implements DatapointCustomControl.ConfigureCount
        ' GetConfigureCount returns at most 28, so the Short conversion cannot overflow or go
        ' negative.
        Return CShort(GetConfigureCount)
    End Function

    Private ReadOnly Property UndoCount() As Short Implements DatapointCustomControl.UndoCount
        Get
            Try
                Dim udv As Array

                ' IMPORTANT: DO NOT return a number < 0
                If UndoValuesCollection.Count = 0 Then
                    Return 0
                End If
                ' The undo count is the length of the most recent undo entry, not the number of
                ' entries on the stack.
                udv = DirectCast(UndoValuesCollection.Item(UndoValuesCollection.Count), Array)
                Return CShort(udv.Length)
            Catch
            End Try
            Return CType(0, Short)
        End Get
    End Property

    Private ReadOnly Property DatapointAndArrayIndices() As System.Array Implements DatapointCustomControl.DatapointAndArrayIndices
        Get
            Dim index As Array = Nothing

            Try
                ' There are 28 rows of (dpindex + 1, array index). Example: row 5 is (dpindex + 1,
                ' 5).
                index = Array.CreateInstance(System.Type.GetType("System.Int32"), 28, 2)

                For i As Integer = 0 To 27
                    index.SetValue((dpindex + 1), i, 0)
                    index.SetValue(i, i, 1)
                Next i

                Return index

            Catch Exception As System.Exception
                RaiseEvent PassError(Exception, Me.Name & ".DpAndArrayIndices")
                Return Nothing
            End Try
        End Get
    End Property

    Public Function ValueTag(ByVal Val As Object) As Byte
        Return 0
    End Function

    ''' <summary>
    ''' Initializes the Instance
    ''' </summary>
    ''' <param name="Obj">Instance to initialize with.</param>
    ''' <param name="Data">The current data map (if already processed) otherwise Nothing</param>
    Private Sub Init(ByVal Obj As Object, ByVal Data As System.Array) Implements valrevexCustomControl.Init
        Try
            Dim myUnit As IUnit = CType(Obj, IUnit)
            Dim dpchild As IDatapoint

            'Setting the BackColor of the vtClear button here in
            'Init function because it is changing color when changes
            'happen on the screen. Changes are hard to undo from that state.
            vtClear.BackColor = SystemColors.Control

            ' 10/13/2009 - uodated to take advantage of IDatapoint
            '              added NEW property to locate an IDatapoint: DatapointIndexByName
            ' 1/7/2010 - updated to use IUnit.Datapoints(Grpindex - 1)
            dpindex = myUnit.DatapointIndexByName(grpindex - 1, dpname)
            ' initdpindex is only looked up when vciuseInitDp is set. Bulk configuration also
            ' needs that flag, so the value -1 is never sent.
            If m_UseInitDp = True Then
                dpchild = myUnit.DatapointByName(grpindex - 1, dpname)
                initdpindex = myUnit.DatapointIndexByName(grpindex - 1, dpchild.InitDpName)
            Else
                initdpindex = -1
            End If

            'Changed text to be more clear as to what is unassigned
            Select Case m_UnitType
                Case UnitType.OC1, UnitType.STSX1
                    Unassign.Text = "Unassigned VTs"
                Case UnitType.OC3
                    Unassign.Text = "Unassigned SPE-X VTs"
                Case UnitType.OC12, UnitType.OC3cbw, UnitType.OC48
                    Unassign.Text = "Unassigned Port-X VTs"
                Case UnitType.STM1
                    Unassign.Text = "Unassigned TUG-3x TU-1s"
                Case Else
                    Unassign.Text = "Unassigned VTs"
            End Select

            m_IsEdited = False

            ' REQUIRED: refresh the control so data populates on-screen
            If Not Data Is Nothing Then RefreshFromArray(Data)

        Catch Exception As Exception
            ' Disabling here stops RefreshFromArray from ever filling the grid.
            Me.Enabled = False
            RaiseEvent PassError(Exception, Me.Name & ".Init")
        End Try
    End Sub

    ''' <summary>
    ''' Refreshes the VT grid with the data values.
    ''' </summary>
    ''' <param name="GroupData">The array of data values used to refresh the grid.</param>
    ''' <remarks>REQUIREMENT: all CustomControl dps are in same group</remarks>
    Private Sub RefreshFromArray(ByVal GroupData As System.Array) Implements DatapointCustomControl.RefreshFromArray
        Try
            ' sometimes a timer function calls the RefreshDatapoint method before we really want it to
            If GroupData Is Nothing Then Return

            ' Incoming data is ignored while an edit is pending, so periodic refreshes do not
            ' overwrite the user's moves. A control disabled by a failed Init never loads data.
            If (Me.Enabled And Not m_IsEdited) Then
                ' This must be set before MoveVT runs. Until then MoveVT puts every button in the
                ' unassigned rows.
                GridReadyToEdit = True
                Dim iJifports As Boolean
                Dim i As Integer
                Dim SDH As Integer
                Dim JPort As Integer
                Dim arr As Array = DirectCast(GroupData.GetValue(dpindex), Array)
                i = 0
                iJifports = False
                Dim vtBut As Button
                For Each vtBut In VtButtonsArray
                    ' The data index comes from TabIndex (1–28 gives 0–27), not from the position
                    ' in VtButtonsArray. This still works when the button text is "#".
                    i = vtBut.TabIndex - 1
                    ' REQUIRED: all data values MUST BE - and STAY - integers
                    VtVal(i) = CInt(arr.GetValue(i))
                    ' This snapshot is the baseline for every later change test, for the Wheat
                    ' highlight, and for the undo values.
                    VtValBeforeChange(i) = VtVal(i)
                    vtBut.BackColor = SystemColors.Control

                    ' 6/19/2009 - The following block of code sets the VT Button as enabled or disabled
                    '             when the current unit type is EITHER OC-3cbw OR OC-48
                    If m_UnitType = UnitType.OC3cbw Or m_UnitType = UnitType.OC12 Or m_UnitType = UnitType.OC48 Then
                        ' For OC-3cbw, OC-12 and OC-48, bit 7 (&H80) of the value disables the
                        ' button. Bits 0–2 equal to 7 mark it as unplaced. A disabled button that
                        ' is still placed is re-enabled and shown as "#". Every other button gets
                        ' its number back as text.
                        vtBut.Enabled = CBool((VtVal(i) And &H80) = 0)
                        iJifports = CBool((VtVal(i) And 7) = 7)
                        If Not vtBut.Enabled And Not iJifports Then
                            vtBut.Enabled = True
                            vtBut.Text = "#"
                        Else
                            vtBut.Text = (i + 1).ToString
                        End If
                    Else
                        vtBut.Enabled = True
                    End If

                    ' API MUST be UPDATED so VT objects CAN handle unassigned VTs; since we do NOT HAVE this 
                    ' feature, then we MUST test for all OTHER types of unassigned VTs
                    JPort = CInt(arr.GetValue(i)) And 7
                    ' The value packs two fields. Bits 0–2 hold the grid column (0–6, or 7 for
                    ' unplaced) and go to MoveVT's slot parameter. Bits 3–4 hold the row (0–3) and
                    ' go to its JIFport parameter. Example: 19 = &H13 gives column 3, row 2.
                    SDH = CType((CInt(arr.GetValue(i)) And &H18) / 8, Integer)
                    MoveVT(vtBut, JPort, SDH)
                Next
            End If

        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Returns the datapoint-array index values with an edited value to their cancel state. 
    ''' Called when the user presses the Esc key.
    ''' </summary>
    ''' <remarks>REQUIREMENT: all Grid dps are in same group</remarks>
    Private Sub Cancel() Implements DatapointCustomControl.Cancel
        Try
            Dim arridx As Integer
            Dim vtBut As Button

            ' - IMPORTANT: include each cancelled value in the DisplayArray
            ' set the grid selection value
            For k As Integer = 0 To VtValBeforeChange.Length - 1
                ' Restoring from the baseline comes before the redraw loop, so every button is
                ' positioned from the restored values.
                VtVal(k) = VtValBeforeChange(k)
            Next

            For Each vtBut In VtButtonsArray
                Dim I As Integer
                If (m_UnitType = UnitType.OC3cbw) Or (m_UnitType = UnitType.OC12) Then
                    I = 1
                Else
                    I = 0
                End If
                ' CInt(True) is -1 in Visual Basic, so this is non-zero for OC-3cbw, OC-12 or
                ' OC-48. Those types index by TabIndex.
                If (I Or CInt(m_UnitType = UnitType.OC48)) <> 0 Then
                    arridx = vtBut.TabIndex - 1
                Else
                    arridx = CType(vtBut.Text, Integer) - 1
                End If
                MoveVT(vtBut, (VtVal(arridx) And 7), CType((VtVal(arridx) And 24) / 8, Integer))
                If (VtVal(arridx) And 127) <> (VtValBeforeChange(arridx) And 127) Then
                    vtBut.BackColor = Color.Wheat
                Else
                    vtBut.BackColor = SystemColors.Control
                End If
            Next
            m_IsEdited = False
            m_BulkConfig = 0
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' The configure array to complete the edit.
    ''' </summary>
    ''' <param name="BothSides">Determines if the configure operation is on both the main and backup side of the unit (true) or just the main side (false)</param>
    ''' <param name="ConfigValues">Returns the datapoint-array index values to configure. Assign the value to "Nothing" if no data is to be configured.</param>
    ''' <param name="ConfigIndices">Returns the datapoint-array index values to configure.</param>
    ''' <remarks>REQUIREMENT: all Grid dps are of same pnlJIFport type</remarks>
    Private Sub Configure(ByVal BothSides As Boolean, ByRef ConfigValues As System.Array, ByRef ConfigIndices As System.Array) Implements DatapointCustomControl.Configure
        ConfigValues = Nothing
        ConfigIndices = Nothing

        If m_IsEdited = False Then Return
        ' -- This code allows for the configuration of up to 28 VTs using one datapoint
        Dim config As Integer
        Dim UndoCount As Integer
        Dim UndoIndices As Array
        Dim UndoValues As Array
        Dim UndoIndex As Integer

        Try
            ' GetConfigureCount must run before m_BulkConfig is tested below. It is the call that
            ' sets m_BulkConfig to a bulk value or back to 0.
            config = GetConfigureCount()
            UndoCount = GetUndoCount()
            ConfigIndices = Array.CreateInstance(System.Type.GetType("System.Int32"), config, 2)
            ConfigValues = Array.CreateInstance(System.Type.GetType("System.Object"), config)
            UndoIndices = Array.CreateInstance(System.Type.GetType("System.Int32"), UndoCount, 2)
            UndoValues = Array.CreateInstance(System.Type.GetType("System.Object"), UndoCount)
            Dim k As Integer = 0
            Dim j As Integer
            Dim i As Integer
            ' Bulk mode sends one value to the init datapoint at array index 0. Undo entries are
            ' still recorded per changed VT on dpindex, so the two arrays can differ in length.
            If m_BulkConfig > 0 Then
                ConfigIndices.SetValue(initdpindex, 0, 0)
                ConfigIndices.SetValue(0, 0, 1)
                ConfigValues.SetValue(CType(m_BulkConfig, Object), 0)
                k = 0
                For i = 0 To VtVal.Length - 1
                    If (VtVal(i) And 127) <> (VtValBeforeChange(i) And 127) Then
                        UndoIndices.SetValue(dpindex, k, 0)
                        UndoIndices.SetValue(i, k, 1)
                        UndoValues.SetValue(VtValBeforeChange(i), k)
                        k += 1
                    End If
                Next
            Else
                ' In the normal path the configure and undo arrays are both sized by the count of
                ' changed VTs, so k indexes both.
                For j = 0 To VtVal.Length - 1
                    If (VtVal(j) And 127) <> (VtValBeforeChange(j) And 127) Then
                        ConfigIndices.SetValue(dpindex, k, 0)
                        ConfigIndices.SetValue(j, k, 1)
                        ConfigValues.SetValue(CType(VtVal(j), Object), k)
                        UndoIndices.SetValue(dpindex, k, 0)
                        UndoIndices.SetValue(j, k, 1)
                        UndoValues.SetValue(VtValBeforeChange(j), k)
                        k += 1
                    End If
                Next
            End If

            ' Each Configure pushes one pair onto the two collections. Undo and ConfigureDone pop
            ' them together, so they must stay the same length.
            UndoValuesCollection.Add(UndoValues)
            UndoIndicesCollection.Add(UndoIndices)

        Catch Ex As Exception
            RaiseEvent PassError(Ex, Name & ".Configure")
        End Try

    End Sub

    ''' <summary>
    ''' Immediate action required once a Configure operation by the container has completed. 
    ''' Called when the configure operation is either canceled or entirely completed.
    ''' </summary>
    ''' <param name="Result">Configure operation result.</param>
    ''' <remarks>REQUIREMENT: all Grid dps are in same group</remarks>
    Private Sub ConfigureDone(ByVal Result As ConfigureResult) Implements DatapointCustomControl.ConfigureDone
        Try
            If m_IsEdited = True Then
                Select Case Result
                    ' Only a completed configure clears the edit state.
                    Case ConfigureResult.Completed
                        m_BulkConfig = 0
                        m_IsEdited = False
                    Case ConfigureResult.Canceled
                        ' A cancelled configure drops the undo pair that Configure just pushed.
                        ' m_IsEdited is left True, so the edit stays pending.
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
    End Sub

    ''' <summary>
    ''' Leaves the instance in a non-edited state and returns the datapoing-array index values to undo. 
    ''' Called when the configure operation had failed or to undo a performed configuration.
    ''' </summary>
    ''' <param name="Values">Returns the datapoing-array index values to undo.</param>    
    ''' <remarks>REQUIREMENT: all Grid dps are in same group</remarks>
    Private Sub Undo(ByRef Values As System.Array, ByRef ArrayIndices As System.Array) Implements DatapointCustomControl.Undo
        Try
            Values = Nothing
            ArrayIndices = Nothing

            If UndoValuesCollection.Count > 0 Then
                ' Microsoft.VisualBasic.Collection is 1-based, so Count is the most recent item.
                ' The values and indices collections are popped as a pair.
                Values = DirectCast(UndoValuesCollection.Item(UndoValuesCollection.Count), Array)
                UndoValuesCollection.Remove(UndoValuesCollection.Count)
                ArrayIndices = DirectCast(UndoIndicesCollection.Item(UndoIndicesCollection.Count), Array)
                UndoIndicesCollection.Remove(UndoIndicesCollection.Count)
                m_IsEdited = False
                m_BulkConfig = 0
            End If

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Forces the instance to update a datapoint-array index.
    ''' </summary>
    ''' <param name="DatapointIndex">The datapoint of the updated index.</param>
    ''' <param name="ArrayIndex">The array index updated.</param>
    ''' <param name="Value">The new value of the array index.</param>
    ''' <remarks>REQUIREMENT: all Grid dps are in same group</remarks>
    ''' <remarks>From VALREVEXDesigner - UpdateFromVALREVEX(DatapointIndex,ArrayIndex,Data)</remarks>
    Public Sub SetValue(ByVal DatapointIndex As Short, ByVal ArrayIndex As Short, ByVal Value As Object)
        Dim val As Integer
        Dim but As Control
        Dim BtnSel As Integer
        Try
            val = CInt(Value)
            ' A repeated identical value causes no redraw and no OnValueChange. VtValBeforeChange
            ' is not updated, so a value pushed from outside shows as an edit.
            If VtVal(ArrayIndex) <> val Then
                VtVal(ArrayIndex) = val
                m_IsEdited = True

                For Each but In Me.pnlJIFport.Controls
                    ' A text length of at most 2 keeps the 28 VT buttons, including those showing
                    ' "#", and skips "Clear All".
                    If (TypeOf but Is Button) AndAlso (but.Text.Length <= 2) Then
                        If (m_UnitType = UnitType.OC3cbw) Or (m_UnitType = UnitType.OC12) Or (m_UnitType = UnitType.OC48) Then
                            BtnSel = but.TabIndex - 1
                        Else
                            BtnSel = CInt(but.Text) - 1
                        End If
                        MoveVT(CType(but, Button), (VtVal(BtnSel) And 7), CType((VtVal(BtnSel) And 24) / 8, Integer))
                        If (VtVal(BtnSel) And 127) <> (VtValBeforeChange(BtnSel) And 127) Then
                            but.BackColor = Color.Wheat
                        Else
                            but.BackColor = SystemColors.Control
                        End If
                    End If
                Next

                RaiseEvent OnValueChange()
            End If

        Catch ex As Exception
            RaiseEvent PassError(ex, Name & ".SetValue")
        End Try
    End Sub

#End Region

    ' Resets the VT values and returns all VTs to the unassigned grid
    Public Sub Reset()
        Try
            Dim vtBut As Button

            ' Both the values and the baseline are zeroed. The undo collections are kept.
            Array.Clear(VtValBeforeChange, 0, VtValBeforeChange.Length)
            Array.Clear(VtVal, 0, VtVal.Length)

            For Each vtBut In VtButtonsArray
                MoveVT(vtBut, 7, 0)
                ' The buttons stay disabled until the next RefreshFromArray re-enables them.
                vtBut.Enabled = False
            Next
            m_IsEdited = False
            vtClear.BackColor = SystemColors.Control

        Catch Exception As Exception
            RaiseEvent PassError(Exception, Me.Name & ".Reset")
        End Try
    End Sub
    ' Resets the Display only -  does NOT reset the Datapoint values
    Public Sub ResetData()
        Try
            Dim vtBut As Button

            ' Clear the data ONLY
            For Each vtBut In VtButtonsArray
                ' Only positions change here. VtVal, the baseline and m_IsEdited keep their
                ' values.
                MoveVT(vtBut, 7, 0)
            Next

            vtClear.BackColor = SystemColors.Control

        Catch Exception As Exception
            RaiseEvent PassError(Exception, Me.Name & ".Reset")
        End Try
    End Sub

#Region " Private Methods "

    Private Function GetConfigureCount() As Integer
        'configure count = number of vts that have been moved

        Try
            ' With no pending edit, nothing is configured and m_BulkConfig is left unchanged.
            If Not m_IsEdited Then Return 0

            GetConfigureCount = 0
            Dim j As Integer

            ' This section of code maps VTs that can only belong to the same JIFPort slot;
            ' therefore, the ENTIRE array value can be written
            If m_UseInitDp = True Then
                Dim AllMatchTest As Boolean = True
                Dim i As Integer
                For i = 0 To VtVal.Length - 1
                    ' Bulk mode needs every value to equal exactly 7: unplaced, row 0, and no bit
                    ' 7. A single placed VT falls through to the per-VT count.
                    If VtVal(i) <> 7 Then
                        AllMatchTest = False
                        Exit For
                    End If
                Next
                If AllMatchTest = True Then
                    ' The bulk value depends on the configuration image tab. It is kept in
                    ' m_BulkConfig for Configure to send.
                    If m_ConfigImage = valrevexVtPort.ConfigTabs.BackupImage Then
                        m_BulkConfig = &H84
                    Else
                        m_BulkConfig = &H4
                    End If
                    GetConfigureCount = 1
                End If
            End If

            If GetConfigureCount < 1 Then
                For j = 0 To VtVal.Length - 1
                    If (VtVal(j) And 127) <> (VtValBeforeChange(j) And 127) Then GetConfigureCount = GetConfigureCount + 1
                Next
                ' The per-VT path always clears a bulk value left over from an earlier call.
                m_BulkConfig = 0
            End If

        Catch
            Return 0
        End Try

        Return GetConfigureCount
    End Function

    ''' <summary>
    ''' Counts and returns the number of datapoint array-idex values that have been edited.
    ''' </summary>
    ''' <returns>The total number of updated indexes.</returns>
    Private Function GetUndoCount() As Integer
        ' The counting rule must match GetConfigureCount's per-VT loop, so the undo arrays line up
        ' with the configure arrays.
        If Not m_IsEdited Then Return 0

        GetUndoCount = 0
        Dim j As Integer
        For j = 0 To VtVal.Length - 1
            If (VtVal(j) And 127) <> (VtValBeforeChange(j) And 127) Then GetUndoCount = GetUndoCount + 1
        Next
    End Function

    ''' <summary>
    ''' This procedure simply paints the JIFport grid.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub JIFport_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pnlJIFport.Paint
        Dim x As Integer
        Dim y As Integer
        Dim grPath As Graphics = Nothing
        Dim myPen As Pen = Nothing
        Dim grTypeface As StringFormat = Nothing

        Try
            ' The panel's own Graphics is created here and disposed at the end of this method.
            grPath = pnlJIFport.CreateGraphics
            myPen = New Pen(System.Drawing.Color.Black, 1)

            'draws a rectangle by creating a line to define it x-range, y-range, width, and height 
            grPath.FillRectangle(Brushes.Gainsboro, jpX, jpY, jpW, jpH)
            grPath.DrawRectangle(myPen, jpX, jpY, jpW, jpH)

            ' Grid coordinates: 95, 150, 266, 100
            ' X coordinate = 95
            ' Y coordinate = 150
            ' JIFPort height = 100 = Max - Min = 250 - 150
            ' Grid width = 266 = 361 - 95

            ' Draw the horizontal lines into the grid
            For y = 1 To 3
                ' 100/4 puts the row lines at 175, 200 and 225. Each row is 25 pixels, the divisor
                ' used for hit-testing.
                grPath.DrawLine(myPen, 95, CType((jpY + 100 * (y / 4)), Single), 95 + 266, CType((jpY + 100 * (y / 4)), Single))
            Next

            ' Draw the vertical lines into the grid
            For x = 1 To 6
                ' 266/7 = 38 pixels per column, so the lines fall at 133, 171 and so on up to 323.
                grPath.DrawLine(myPen, CType(jpX + 266 * (x / 7), Single), 150, CType(jpX + 266 * (x / 7), Single), 150 + 100)
            Next

            ' Write the path labels and slot labels into the grid
            grTypeface = New StringFormat()

            'Set Aligntment of stringFormat obe set to DrawString method
            'StringFormat.Alignbment rebresents the horixontal alinhment 
            grTypeface.Alignment = StringAlignment.Center
            Dim RecArea As RectangleF

            For x = 0 To 6
                ' Column labels 1–7 sit 15 pixels above the grid, one per 38-pixel column.
                grPath.DrawString((x + 1).ToString, pnlJIFport.Font, Brushes.Black, New RectangleF(CType(38 * x + jpX, Single), CType(jpY - 15, Single), CType(38, Single), CType(12, Single)), grTypeface)
            Next
            For y = 0 To 3
                grPath.DrawString((y + 1).ToString, pnlJIFport.Font, Brushes.Black, New RectangleF(CType(75, Single), CType(25 * y + jpY + 7, Single), CType(12, Single), CType(25, Single)), grTypeface)
            Next

            grPath.DrawString("Slots", pnlJIFport.Font, Brushes.Black, New RectangleF(CType(175, Single), CType(120, Single), CType(35, Single), CType(15, Single)), grTypeface)
            grPath.DrawString("JIFports", pnlJIFport.Font, Brushes.Black, New RectangleF(CType(8, Single), CType(192, Single), CType(80, Single), CType(100, Single)), grTypeface)

            ' 12/23/3008 - The grPath object must be disposed in an explicit Dispose call because the 
            '              DevICes (|) object was disposed - in the finalization phase of garbage collection - 
            '              before the grPath object was disposed.
            ' Without the following line of code, floating-point errors might be reported in the user's 
            ' CustomError.log file
            grPath.Dispose()

        Catch Exception As Exception
        Finally
            If grTypeface IsNot Nothing Then grTypeface.Dispose()
            If myPen IsNot Nothing Then myPen.Dispose()
            If grPath IsNot Nothing Then grPath.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Positions the VT button onto the JIFport and SDH grid.
    ''' </summary>
    ''' <param name="sender">The sender object</param>
    ''' <param name="slot">Column location from 1 to 7 inclusive (above the grid dimension placeholder)</param>
    ''' <param name="JIFport">Row location from 1 to 4 inclusive (to the right of the grid dimension placeholder)</param>
    Private Sub MoveVT(ByVal sender As Button, ByVal slot As Integer, ByVal JIFport As Integer)
        Try
            Dim vtBut As Button = sender
            Dim moveit As Boolean = True
            Dim vtLeft As Integer = 0
            Dim vtTop As Integer = 0
            Dim buttonIndex As Integer
            Dim v As Button

            ' Set VT button- and array-index values
            ' 6/19/2009
            If (m_UnitType = UnitType.OC3cbw) Or (m_UnitType = UnitType.OC12) Or (m_UnitType = UnitType.OC48) Then
                ' For the three Port-X unit types, a button's text can be "#" (see
                ' RefreshFromArray), and CInt("#") would throw. The index is read from TabIndex
                ' instead. For the other unit types the text is never changed, so CInt(Text) stays
                ' valid. The same split is repeated in Cancel, SetValue, CheckForJifPortConfig and
                ' VT_MouseEnter.
                buttonIndex = vtBut.TabIndex
            Else
                buttonIndex = CInt(vtBut.Text)
            End If

            ' The clamp keeps the unassigned-row position within the 28 slots for any TabIndex or
            ' text.
            If buttonIndex < 1 Then buttonIndex = 1
            If buttonIndex > 28 Then buttonIndex = 28

            ' Before the first data refresh every button is held in the unassigned rows, whatever
            ' slot is requested.
            If Not GridReadyToEdit Then
                moveit = False
            ElseIf slot = 7 Then ' A slot value of 7 indicates that the VT should NOT be placed in the grid
                moveit = False
            Else
                ' Left = 38 * TimeSlotOC1-1 + pnlJIFportLeft + 2
                ' Top = 25 * JIFport - 1 + pnlJIFportTop + 2 
                vtLeft = 38 * slot + jpX + 2
                ' A cell's top-left is offset 2 pixels inside the grid lines. Example: slot 3, row
                ' 2 gives Left = 38*3+95+2 = 211 and Top = 25*2+150+2 = 202. CheckForJifPortConfig
                ' divides these back to the same cell.
                vtTop = 25 * JIFport + jpY + 2
                For Each v In VtButtonsArray
                    ' Another button already at the target cell is found by exact Left/Top match.
                    ' This works only because every placed button sits on these computed
                    ' coordinates.
                    If (vtLeft = v.Left) And (vtTop = v.Top) And (v.Name <> vtBut.Name) Then
                        ' With no mouse arguments, VT_MouseDown only points VT at the occupying
                        ' button and sets m_IsEdited. It does not move that button.
                        VT_MouseDown(v, Nothing)
                        Exit For
                    End If
                Next
            End If

            If moveit Then
                vtBut.Left = vtLeft
                vtBut.Top = vtTop
                ' Each placement sets a fresh non-bold font.
                vtBut.Font = New System.Drawing.Font("Tahoma", 8.25!)
            Else
                ' Buttons 1–14 fill the upper unassigned row and 15–28 the lower one, 35 pixels
                ' apart. Example: button 16 goes to Left 39, Top 48, which matches its designer
                ' location.
                If buttonIndex < 15 Then
                    ' 6/22/2009 - indicates NOT to move the VT from the Unassigned grid
                    vtBut.Left = (buttonIndex - 1) * 35 + 4
                    vtBut.Top = 26
                Else
                    vtBut.Left = (buttonIndex - 15) * 35 + 4
                    vtBut.Top = 48
                End If
            End If

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Checks to see if any JIFport needs assigning
    ''' </summary>
    ''' <remarks>JIFports are only updated from the Main side</remarks>
    Private Function CheckForJifPortConfig() As Boolean
        'this function moves the values of the individual datapoints
        'to the values of the array datapoints
        Dim x As Integer
        Dim y As Integer

        CheckForJifPortConfig = False
        Try
            If GridReadyToEdit Then
                Dim i As Integer = 0
                Dim vtBut As Button
                Dim scratch As Integer
                Dim xTmp As Integer
                Dim yTmp As Integer

                For Each vtBut In VtButtonsArray
                    ' Get the Button Index
                    ' 6/19/2009
                    If (m_UnitType = UnitType.OC3cbw) Or (m_UnitType = UnitType.OC12) Or (m_UnitType = UnitType.OC48) Then
                        i = vtBut.TabIndex - 1
                    Else
                        i = CInt(vtBut.Text) - 1
                    End If

                    ' Read the Button Screen Coordinates
                    xTmp = vtBut.Left
                    yTmp = vtBut.Top

                    ' The grid has only 7 columns and 4 rows
                    ' The grid evaluates incoming  x- and y-coordinates to see if the values are within
                    '   the bounds of the JIFport grid
                    ' THEN, the grid "normalizes" the x- and y-coordinate values (x >> [1 to 7], y >> [0 to 3])
                    ' After normalization, the x- and y-coordinates are used to calculate the JIFport and Slot number
                    If ((xTmp > jpX) And (xTmp < 361)) And ((yTmp > jpY) And (yTmp < 250)) Then
                        ' Integer division turns the pixel position back into a cell. Example:
                        ' Left 211 gives (211-95)\38 = 3, and Top 202 gives (202-150)\25 = 2. The
                        ' value is then y*8+x = 19.
                        scratch = (xTmp - jpX) \ 38
                        x = scratch
                        scratch = (yTmp - jpY) \ 25
                        y = scratch
                    Else
                        ' Anything outside the grid rectangle, including both unassigned rows at
                        ' Top 26 and 48, is encoded as column 7, row 0. That gives the value 7.
                        x = 7
                        y = 0
                    End If
                    If (m_UnitType = UnitType.OC3cbw) Or (m_UnitType = UnitType.OC12) Or (m_UnitType = UnitType.OC48) Then
                        VtVal(i) = (VtVal(i) And 128) + (((y * 8) + x) And 31)
                    Else
                        ' Calculate the VT value from the JIFport, slot number
                        VtVal(i) = ((y * 8) + x) And 31
                    End If

                    ' Change detection everywhere compares only the low 7 bits against the
                    ' baseline, so bit 7 alone never counts as an edit.
                    If ((VtVal(i) And 127) <> (VtValBeforeChange(i) And 127)) Then CheckForJifPortConfig = True
                    ' Disabled buttons are never highlighted, even when their value differs from
                    ' the baseline.
                    If (VtVal(i) And 127) <> (VtValBeforeChange(i) And 127) AndAlso vtBut.Enabled Then
                        vtBut.BackColor = Color.Wheat
                    Else
                        vtBut.BackColor = SystemColors.Control
                    End If
                Next
            End If

        Catch
            ' On an exception the previous edited state is kept instead of reporting no change.
            CheckForJifPortConfig = m_IsEdited
        End Try
    End Function

#End Region

#Region " Event Handlers "

    ''' <summary>
    ''' Positions the VT for JIFport assignment. Allows the user to double-click to return an assigned VT to an unassigned grid location.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub VT_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Try

            ' VT must be set before DoDragDrop. The drop handler moves VT, not the dragged text.
            VT = DirectCast(sender, Button)
            m_IsEdited = True

            ' Move the rectangle on the grid
            If e IsNot Nothing Then
                If e.Button = MouseButtons.Right Then ' Return the VT to its un-assigned location, or remove it from the grid
                    Try
                        MoveVT(VT, 7, 0)

                        ' After a right-click the edit flag reflects only whether any VT now
                        ' differs from the baseline.
                        m_IsEdited = CheckForJifPortConfig()

                        ' DO NOT allow the user to return a VT if the JIFport is currently assigned
                        ' the JIFport must be changed (manually) via the VGCrossConnection control, prior to return a VT
                        '	Cannot be changed using UI
                        If m_IsEdited Then
                            RaiseEvent OnValueChange()
                        End If
                    Catch Exception As Exception
                        RaiseEvent PassError(Exception, "JIFport right-click")
                    End Try
                Else
                    ' DoDragDrop blocks until the drop finishes, so pnlJIFport_DragDrop runs while
                    ' VT still refers to this button.
                    VT.DoDragDrop(VT.Text, DragDropEffects.Move)
                    m_IsEdited = CheckForJifPortConfig()
                End If
            End If
        Catch
        End Try
    End Sub
    Private Sub VT_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Dim lbl As Button = DirectCast(sender, Button)
            ' This local hides the VtVal field. Here it holds the 1-based button number.
            Dim VtVal As Integer = 0
            If (m_UnitType = UnitType.OC3cbw) Or (m_UnitType = UnitType.OC12) Or (m_UnitType = UnitType.OC48) Then
                VtVal = lbl.TabIndex
            Else
                VtVal = CInt(lbl.Text)
            End If

            If VtVal < 1 Then VtVal = 1
            If VtVal > 28 Then VtVal = 28

            Dim HelpMsg As String = ""
            Dim SDH, JPort As Integer

            ' 6/22/2009
            If lbl.Top < 70 Then
                ' Top below 70 means the button is in one of the unassigned rows above lblLine2.
                HelpMsg = "Drag Port-X VT#" & VtVal & " to the desired JIFport and Slot"
            Else
                ' Define the test area
                If ((lbl.Left > jpX) And (lbl.Left < 361)) And ((lbl.Top > jpY) And (lbl.Top < 250)) Then
                    ' The help text shows 1-based positions. Example: Left 211, Top 202 reads as
                    ' Slot#4, JIFport#3.
                    SDH = CInt((lbl.Left - jpX) \ 38) + 1
                    JPort = CInt((lbl.Top - jpY) \ 25) + 1
                    HelpMsg = "Port-X VT#" & VtVal & " is assigned to JIFport#" & JPort & " Slot#" & SDH & vbNewLine
                    ' "#" marks a button that RefreshFromArray found disabled but still placed.
                    If lbl.Text.IndexOf("#") > -1 Then
                        HelpMsg = HelpMsg & "Port-X slot has NO VT assigned to it. Please re-assign or remove (Cross-Connect tab)." & vbNewLine
                    Else
                        HelpMsg = HelpMsg & vbNewLine
                    End If
                End If
                HelpMsg = HelpMsg & "Use right-click to unassign this VT (or drag this VT off the grid)"
            End If

            RaiseEvent OnHelpDescriptionChange(HelpMsg)
        Catch
        End Try
    End Sub
    Private Sub VT_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            ' 10/20/2009 - This event handler could be interrupted - or even Empty - if any child control had code for mouse enter/leave;
            '              the OnHelpDescriptionChange event handler handle MUST do a "Leave" only if the "Enter was called".
            RaiseEvent OnHelpDescriptionChange("")

        Catch
        End Try
    End Sub
    Private Sub vtClear_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles vtClear.MouseEnter
        Try
            RaiseEvent OnHelpDescriptionChange("Clear all 28 Port-X VTs from the grid.")
        Catch
        End Try
    End Sub
    Private Sub vtClear_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles vtClear.MouseLeave
        Try
            ' 10/20/2009 - This event handler could be interrupted - or even Empty - if any child control had code for mouse enter/leave;
            '              the OnHelpDescriptionChange event handler handle MUST do a "Leave" only if the "Enter was called".
            RaiseEvent OnHelpDescriptionChange("")

        Catch
        End Try
    End Sub
    Private Sub vtClear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles vtClear.Click
        Try
            Dim vtBut As Button

            For Each vtBut In VtButtonsArray
                MoveVT(vtBut, 7, 0)
            Next

            ' OnValueChange fires only if clearing actually changed a value from the baseline.
            m_IsEdited = CheckForJifPortConfig()

            ' DO NOT allow the user to return a VT if the JIFport is currently assigned
            ' the JIFport must be changed (manually) via the VGCrossConnection control, prior to return a VT
            '	Cannot be changed using UI
            If m_IsEdited Then
                RaiseEvent OnValueChange()
            End If

        Catch
        End Try
    End Sub

    Private Sub pnlJIFport_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles pnlJIFport.DragEnter
        Try
            ' Every drag over the panel is accepted as a move. Where it lands is checked only in
            ' DragDrop.
            e.Effect = DragDropEffects.Move
        Catch
        End Try
    End Sub

    Private Sub pnlJIFport_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles pnlJIFport.DragDrop
        Try
            Dim pt As Point
            Dim x As Integer
            Dim y As Integer
            Dim JPort As Integer = 0
            Dim Slot As Integer = 0
            Dim scratch As Integer
            Dim JIFportNumber As Integer = 0

            ' The screen coordinates of the JIFport grid are:
            ' x = 95, y = 150, width = 264, height = 100
            ' However, the screen coordintes are translated to have the upper-left corner = 1,1 and the 
            '	x- and y-value divided by the number of columns and rows, respectively
            ' Thus the lower-right corner of the grid = (264/38, 100/25) = (7, 4)

            ' Get the point coordinates at which the VT moved to
            pt = New Point(e.X, e.Y)
            ' Translate the INCOMING VT coordinates (which are relative to the CustomControl hierarchy) into
            '	the coordinates of the grid.
            pt = pnlJIFport.PointToClient(pt)
            ' The drag event gives screen coordinates. PointToClient converts them to panel
            ' coordinates, the same space as the grid constants.
            x = pt.X
            y = pt.Y

            ' The rule of thumb to is test the incoming x- and y-coordinates to determine if the are
            '	within the bounds of the grid
            ' The incoming alpha-x and alpha-y coordinates are translated - by subtracting the minimum x- 
            '	and y-values - of the grid - so the grid coordinates become [zero to width] and [zero to height]
            ' THEN, the grid "normalizes" the x- and y-coordinate values (x >> [1 to 7], y >> [0 to 3])

            ' AFTER normalization, the x- and y-coordinates are used to calculate the JIFport# and Slot#
            '	The calculations are simple, because the metrics are such that the JIFport values <> Y coordinates
            '	by adding 1: Y values [0 to 3] >> JIFport# [1 to 4]
            '	Likewise, the X values [0 to 7] >> Slot# [1 to 7]

            If ((x > (jpX + 1)) And (x < (jpX + jpW))) And ((y > jpY) And (y < (jpY + jpH))) Then
                ' X = 3 normalized X = 383 - 95 = 3; X=1 TO width
                Integer.TryParse(CStr(e.Data.GetData(DataFormats.Text)), JIFportNumber)
                ' Y = 24  normalized Y = 174 - 150 = 24; Y = 1 TO height
                scratch = (x - jpX) \ 38
                ' Same cell arithmetic as CheckForJifPortConfig. Example: a drop at panel (210,
                ' 176) gives slot (210-95)\38 = 3 and row (176-150)\25 = 1.
                Slot = scratch
                scratch = (y - jpY) \ 25
                JPort = scratch
            Else ' If the drop was out of bounds, then CLEAR the slot method for return to the unassigned grid
                ' A drop outside the grid sends the button back to the unassigned rows.
                Slot = 7
                JPort = 0
            End If

            MoveVT(VT, Slot, JPort)

            ' The values are rebuilt from every button's position, not just the dropped one.
            m_IsEdited = CheckForJifPortConfig()

            ' DO NOT allow the user to return a VT if the JIFport is currently assigned
            ' the JIFport must be changed (manually) via the VGCrossConnection control, prior to return a VT
            '	Cannot be changed using UI
            If m_IsEdited Then
                RaiseEvent OnValueChange()
            End If

        Catch
        End Try
    End Sub
#End Region

End Class
