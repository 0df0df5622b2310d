Imports System.ComponentModel
Imports VALREVEX.Service.Extensions
Imports VALREVEX.Service.Data

''' <summary>
''' Maps the 21 Port-X TU buttons onto a grid of 7 slots by 3 TIFports and keeps VtVal, one value
''' per TU, in step with where each button sits. Edits stay pending until Configure runs, and every
''' Configure pushes one undo pair.
''' </summary>
Public Class valrevexTIFport
    Implements DatapointCustomControl


#Region "Declarations"

    ''' <summary>
    ''' Only STM1, STM4 and STM16 change behaviour in this class. STM1 turns on NMS tracking, and
    ''' STM4 and STM16 label unassigned Port-X TUs with "#".
    ''' </summary>
    Public Enum UnitType
        OC1
        OC3
        OC12
        STSX1
        STM1
        OC3cbw
        STM4
        STM1cbw
        STM16
    End Enum

    Public dpname As String
    ' NOTE: grpindex is a 1-based index!
    Public grpindex As Integer = 0
    ' NOTE: The following array indexers are zero based
    Public dpindex As Integer
    Public dparrayindex As Integer = 0
    Private UndoIndicesCollection As New Collection
    Private UndoValuesCollection As New Collection
    ''' <summary>
    ''' Receives the bulk clear value. It is -1 when no init datapoint was found.
    ''' </summary>
    Private initdpindex As Integer
    Private useinitDp As Boolean
    ' NOTE: These values are used to track the Assignments and NMS-carrying TUs
    Private VT As Button
    Private m_UnitType As UnitType
    Private m_ConfigImage As valrevexVtPort.ConfigTabs = 0
    Private m_BulkConfig As Integer = 0                 ' Initialize this STM-1 bulk-config variable

    Private m_IsEdited As Boolean
    ''' <summary>
    ''' Baseline from the last RefreshFromArray, with index i holding TU i + 1. Bit layout per TU: 0
    ''' to 2 slot, 3 and 4 TIFport, 5 NMS, 6 set when the NMS TU is not assigned. Bit 7 clear reads
    ''' as assigned in AssignedPortX.
    ''' </summary>
    Private VtValBeforeChange(20) As Integer
    Private VtVal(20) As Integer
    ''' <summary>
    ''' Either "-" or the NMS TU number as text, matching a combo box item.
    ''' </summary>
    Private VtNms As String
    Private VtNmsOld As String
    Private VtAssigned As Boolean
    Private VtAssignedOld As Boolean
    Private ShowNmsTu As Boolean

    ''' <summary>
    ''' Bits 0 to 2 mark TIFport rows 1 to 3 for isTu12; &amp;H7 marks all three.
    ''' </summary>
    Private TifportMode As Integer = &H7
    Private VtButtonsArray(20) As Button
    ''' <summary>
    ''' Set by the first RefreshFromArray that has data, and never cleared in this class.
    ''' </summary>
    Private GridReadyToEdit As Boolean = False

    ' JIF port grid position and size
    Private Const jpX As Integer = 140
    ''' <summary>
    ''' The grid is 7 slots of 28 pixels by 3 TIFport rows of 25 pixels (196 / 7, 75 / 3). The 28
    ''' and 25 used to place and locate buttons, and the literals 140, 105, 336 and 180 in
    ''' JIFport_Paint, must match these constants.
    ''' </summary>
    Private Const jpY As Integer = 105
    Private Const jpW As Integer = 196
    Private Const jpH As Integer = 75

#End Region


    ''' <summary>
    ''' VtButtonsArray(i) holds the button for TU i + 1, and code maps back from a button through
    ''' its TabIndex, so both orders must agree.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        'Add any initialization after the InitializeComponent() call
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

        ' Now add the VT Click/Drag handlers to all the buttons
        For Each b As Button In VtButtonsArray
            ' The vt buttons have no Handles clause, so these are their only mouse handlers.
            AddHandler b.MouseDown, AddressOf VT_MouseDown
            AddHandler b.MouseEnter, AddressOf VT_MouseEnter
            AddHandler b.MouseLeave, AddressOf VT_MouseLeave
        Next
    End Sub

#Region "Custom NOV Control Properties"

    ''' <summary>
    ''' The datapoint name from units.xml this control binds to
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Category("_VistaNET"), _
    Description("The datapoint name from units.xml this control binds to")> Public Property valrevexDpName() As String
        Get
            Return dpname
        End Get
        Set(ByVal value As String)
            dpname = value
        End Set
    End Property

    ''' <summary>
    ''' The subscription group index for this datapoint
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Category("_VistaNET"), _
    Description("The subscription group index for this datapoint")> _
    <DefaultValue(0)> _
    Public Property valrevexGrpIndex() As Integer
        Get
            Return grpindex
        End Get
        Set(ByVal Value As Integer)
            grpindex = Value
        End Set
    End Property

    ''' <summary>
    ''' The subscription group index for this datapoint
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Category("_VistaNET"), _
    Description("The subscription group index for this datapoint")> _
    <DefaultValue(0)> _
    Public Property vciuseInitDp() As Boolean
        Get
            Return useinitDp
        End Get
        Set(ByVal Value As Boolean)
            useinitDp = Value
        End Set
    End Property


    ''' <summary>
    ''' The unit type that determines the TIF port assignment title
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Category("_VistaNET"), _
    Description("The title of the JIFport assignments for different unit types will be based on the UnitType selection")> Public Property valrevexUnitType() As UnitType
        Get
            Return m_UnitType
        End Get
        Set(ByVal m_UnitType As UnitType)
            Me.m_UnitType = m_UnitType
        End Set
    End Property

    ''' <summary>
    ''' The TIF port can be unassigned (no NMS) for most unit types
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Category("_VistaNET"), _
    Description("Hide or Show the NMS TU combo box"), _
    DefaultValue(0)> Public Property valrevexShowNmsTu() As Boolean
        Get
            Return ShowNmsTu
        End Get
        Set(ByVal value As Boolean)
            ' The label, combo box and check box are shown or hidden together.
            Me.ShowNmsTu = value
            Me.Label1.Visible = value
            Me.cbNMS.Visible = value
            Me.ckAssigned.Visible = value
        End Set
    End Property


    ''' <summary>
    ''' The port modes for TIFport 0-2
    ''' This value is set on the vtPort to indicate 1, 2 or 3 TIFports supported on the card
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Category("_VistaNET"), _
        Description("The port modes for TIFport 0-2")> Public Property valrevexTifPortMode() As Integer
        Get
            Return TifportMode
        End Get
        Set(ByVal value As Integer)
            TifportMode = value
        End Set
    End Property


    ''' <summary>
    ''' Indicates the 'tab' on the vtPort control that this 
    ''' control exists on
    ''' To be set on the vtPort control
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Category("_VistaNET"), _
     Description("Identifies the location of the configuration image - Main or Backup. Always Main, except for the new OC-12"), _
     DefaultValue(0)> Public Property valrevexConfigTab() As valrevexVtPort.ConfigTabs
        Get
            Return m_ConfigImage
        End Get
        Set(ByVal Value As valrevexVtPort.ConfigTabs)
            m_ConfigImage = Value
        End Set
    End Property

    ''' <summary>
    ''' Make the TIF port heading visible or blank it out for collapsible 'matrix' views
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Category("_VistaNET"), _
        Description("TIF port assignment heading")> Public Property valrevexTifHeader() As String
        Get
            Return Unassign.Text
        End Get
        Set(ByVal value As String)
            Unassign.Text = value
        End Set
    End Property

#End Region

#Region "VALREVEX ToolBox Generic Interface Sub"

    ''' <summary>
    ''' Returns the current array of (only the assigned) TU values in a given JIFport - VtVal(19)
    ''' </summary>
    ''' <param name="Values"></param>
    ''' <remarks></remarks>
    Public Sub GetValueArray(ByRef Values As System.Array)
        Values = Nothing
    End Sub

    ''' <summary>
    ''' Returns a two dimensional array of active datapoint and array indices 
    ''' </summary>
    ''' <param name="ArrayIndices"></param>
    ''' <remarks></remarks>
    Public Sub GetIndicesArray(ByRef ArrayIndices As System.Array)
        ArrayIndices = Nothing
    End Sub

#End Region

#Region "VALREVEX DataPoint Control Interface"


    ''' <summary>
    ''' Raised when a control datapont value has been changed
    ''' </summary>
    ''' <remarks></remarks>
    Private Event OnValueChange As ValueChangeHandler Implements DatapointCustomControl.OnValueChanged

    ''' <summary>
    ''' Raised when the control wishes to update the parent's help description text
    ''' </summary>
    ''' <remarks></remarks>
    Public Event OnHelpDescriptionChange As HelpChangeHandler Implements valrevexCustomControl.OnHelpDescriptionChange

    ''' <summary>
    ''' Raised when the control wishes to send error information to the application
    ''' </summary>
    ''' <remarks></remarks>
    Private Event PassError As PassErrorHandler Implements valrevexCustomControl.OnError

    ''' <summary>
    ''' Returns the datapoint control type (Analog, Discrete, Time, etc.)
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private ReadOnly Property ControlType() As DatapointCustomControlTypes Implements valrevexCustomControl.ControlType
        Get
            Return DatapointCustomControlTypes.valrevexCustomControlAnalog
        End Get

    End Property
    
    ''' <summary>
    ''' The datapoint control group (1-based) index
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private ReadOnly Property GroupIndex() As Integer Implements DatapointCustomControl.GroupIndex
        Get
            Return grpindex
        End Get
    End Property

    ''' <summary>
    ''' Indicates whether the control holds edits that are not yet configured
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property IsEdited() As Boolean Implements DatapointCustomControl.IsEdited
        Get
            Return m_IsEdited
        End Get
    End Property

    ''' <summary>
    ''' Return the count of configuration values for this control. True will 
    ''' cause the control to tally the number of configuration values on both
    ''' platform sides, false will cause the control to tally the number of 
    ''' configuration values on the calling platform side only
    ''' </summary>
    ''' <param name="BothSides"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConfigureCount(ByVal BothSides As Boolean) As Short Implements DatapointCustomControl.ConfigureCount
        ' BothSides is ignored. GetConfigureCount also sets m_BulkConfig.
        ConfigureCount = GetConfigureCount()
    End Function

    ''' <summary>
    ''' Determines if the control can perform undo (change reversal) functions 
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private ReadOnly Property UndoCount() As Short Implements DatapointCustomControl.UndoCount
        Get
            Dim count As Short

            Try
                ' Reports the entry count of the newest undo array only, not how many undo pairs
                ' are stacked.
                If UndoValuesCollection.Count = 0 Then
                    Return 0
                Else
                    count = CType(UndoValuesCollection.Item(UndoValuesCollection.Count), System.Array).Length
                    Return count
                End If

            Catch ex As Exception

            End Try
            Return 0
        End Get
    End Property

    ''' <summary>
    ''' Returns a two dimensional array of active datapoint and array indices 
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private ReadOnly Property DatapointAndArrayIndices() As System.Array Implements DatapointCustomControl.DatapointAndArrayIndices
        Get
            Dim array As System.Array = Nothing
            Try

                Dim i As Integer = 0
                ' A 21 x 2 Int32 array where row i is (dpindex + 1, i). For example, dpindex 4
                ' gives (5, 0) to (5, 20).
                array = System.Array.CreateInstance(System.Type.GetType("System.Int32"), 21, 2)
                For index As Integer = 0 To 20 Step 1
                    array.SetValue(dpindex + 1, i, 0)
                    array.SetValue(index, i, 1)
                    i += 1
                Next

            Catch e As System.Exception
                RaiseEvent PassError(e, Me.Name + ".DpAndArrayIndices")
            End Try
            Return array
        End Get
    End Property

    ''' <summary>
    '''	Converts the value of an object from a "Vista type" to its "App type" equivalent. 
    '''	The type converted to is dependent on the contaning control type (i.e. TIFport)
    ''' </summary>
    ''' <param name="Val">An object whose type is to be converted</param>
    ''' <returns>A "Vista" type to be passed into the virtual unit.  Null if the type cannot be converted</returns>
    ''' <remarks></remarks>
    Public Function ValueTag(ByVal Val As Object) As Byte
        ' Nothing converts to 0 for Byte, so this always returns 0.
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the 'setup' (if available) access type
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private ReadOnly Property Access() As DatapointAccess Implements DatapointCustomControl.Access
        Get
            Access = DatapointAccess.ReadWrite
        End Get
    End Property

    ''' <summary>
    ''' This is the only mandatory function that must be provided as an interface to the application
    '''	Intitialize this control - 
    ''' </summary>
    ''' <param name="Obj"></param>
    ''' <param name="Data"></param>
    ''' <remarks></remarks>
    Private Sub Init(ByVal Obj As Object, ByVal Data As System.Array) Implements valrevexCustomControl.Init
        Dim o As IUnit
        Try
            o = CType(Obj, IUnit)
            If o Is Nothing Then Exit Sub
            If (Not o Is Nothing) Then
                ' NOTE: grpindex is 1-based, DatapointIndexByName assumes a 0-based index
                dpindex = o.DatapointIndexByName(grpindex - 1, dpname)
                ' With vciuseInitDp, the datapoint named by InitDpName is looked up. Otherwise, or
                ' when the datapoint is missing, initdpindex is -1.
                If (useinitDp) Then
                    Dim dp As IDatapoint = o.DatapointByName(grpindex - 1, dpname)
                    If (Not dp Is Nothing) Then
                        initdpindex = o.DatapointIndexByName(grpindex - 1, dp.InitDpName)
                    Else
                        initdpindex = -1
                    End If
                Else
                    initdpindex = -1
                End If

            ' Only a local unit may change the NMS TU.
            If Not o.IsLocal Then
                Me.cbNMS.Enabled = False
            End If


            End If
            If Not Data Is Nothing Then
                RefreshFromArray(Data)
            End If

            ' Cleared after the refresh, because RefreshFromArray does nothing while m_IsEdited is
            ' True.
            m_IsEdited = False

        Catch e As System.Exception
            ' A disabled control also ignores every later RefreshFromArray.
            Me.Enabled = False
            RaiseEvent PassError(e, Me.Name + ".Init")
        End Try
    End Sub

    ''' <summary>
    ''' Update control 'view' with values from the optionally provided IGroupData object
    ''' </summary>
    ''' <param name="GroupData">The optional group data object to refresh from</param>
    '''<remarks></remarks>
    Private Sub RefreshFromArray(ByVal GroupData As System.Array) Implements DatapointCustomControl.RefreshFromArray
        Dim x As Integer
        Dim ar As Array
        Dim button As Button
        Try
            ' Skipped while edits are pending or the control is disabled, so a refresh never
            ' overwrites unconfigured edits.
            If Me.Enabled And Not m_IsEdited Then
                If Not (GroupData Is Nothing) Then
                    ' Must be set before the buttons are moved, otherwise MoveVT sends every
                    ' button home.
                    GridReadyToEdit = True
                    ' GroupData holds one array per datapoint. The element at dpindex must have at
                    ' least 21 entries.
                    ar = CType(GroupData.GetValue(dpindex), Array)

                    VtNms = "-"
                    x = 0
                    For Each button In VtButtonsArray
                        x = button.TabIndex - 1
                        VtVal(x) = CInt(ar.GetValue(x))
                        VtValBeforeChange(x) = VtVal(x)
                        button.BackColor = System.Drawing.SystemColors.Control

                        Select Case Me.m_UnitType

                            Case valrevexTIFport.UnitType.STM4, valrevexTIFport.UnitType.STM16

                                button.Enabled = Me.AssignedPortX(x)    'OK so this lookeged to see if assigned. But dragging puts some as no longer assigned.( a value of 31 : this IS OK !)
                                If (button.Enabled = False And (Me.TuDropped(x) = False)) Then      ' Then clean it up, because the Box is NS, and the TU is not dropped.
                                    button.Enabled = True
                                    button.Text = "#"
                                Else
                                    button.Text = (x + 1).ToString             'This line does set the box lable (N) when enabled. Note:Enabled = false too.
                                End If

                            Case Else
                                button.Text = (x + 1).ToString
                        End Select

                        MoveVT(button, Me.Slot(x), Me.JIFport(x))
                        ' If several TUs carry bit 5, the last one in button order ends up in
                        ' VtNms. VtAssigned is True when bit 6 is clear.
                        If m_UnitType = valrevexTIFport.UnitType.STM1 And ((VtVal(x) And &H20) <> 0) Then
                            button.BackColor = System.Drawing.Color.LightSteelBlue
                            VtNms = (x + 1)
                            VtAssigned = (VtVal(x) And &H40) = 0
                        End If

                    Next
                    If m_UnitType = valrevexTIFport.UnitType.STM1 Then
                        ' The NMS values read here become the baseline that CheckForJifPortConfig
                        ' compares against.
                        VtNmsOld = VtNms
                        VtAssignedOld = VtAssigned
                        ShowNms()
                    End If
                End If
            End If
        Catch e As System.Exception
            RaiseEvent PassError(e, Me.Name + ".RefreshFromArray")
        End Try

    End Sub

    ''' <summary>
    ''' Cancel any edits made to the control configuration. Reset to previous values
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Cancel() Implements DatapointCustomControl.Cancel
        Dim i As Integer
        Dim x As Integer
        Dim button As Button

        Try
            ' Reset data array JifPort
            For i = 0 To VtValBeforeChange.Length - 1
                VtVal(i) = VtValBeforeChange(i)
            Next

            x = 0
            ' Buttons return to the positions encoded in the restored values and lose the edited
            ' colour.
            For Each button In VtButtonsArray
                x = button.TabIndex - 1
                MoveVT(button, Me.Slot(x), Me.JIFport(x))
                SetBackColor(button, x)
                If m_UnitType = valrevexTIFport.UnitType.STM1 And ((VtVal(x) And &H20) <> 0) Then
                    button.BackColor = System.Drawing.Color.LightSteelBlue
                End If
            Next
            If m_UnitType = valrevexTIFport.UnitType.STM1 Then
                VtNms = VtNmsOld
                VtAssigned = VtAssignedOld
                ShowNms()
            End If
        Catch e As Exception
            RaiseEvent PassError(e, ".Cancel")
        End Try

        m_IsEdited = False
    End Sub

    ''' <summary>
    ''' Shows VtNms in the NMS combo box and VtAssigned in the Assigned check box (STM1)
    ''' </summary>
    Private Sub ShowNms()
        If cbNMS.Enabled = True Then
            cbNMS.BackColor = SystemColors.Window
        Else
            cbNMS.BackColor = SystemColors.Control
        End If
        ' The handler is detached so this programmatic text change is not taken as
        ' a user choice that would rewrite bits and raise OnValueChange.
        RemoveHandler cbNMS.SelectedValueChanged, AddressOf cbNMS_SelectedValueChanged
        cbNMS.Text = VtNms
        AddHandler cbNMS.SelectedValueChanged, AddressOf cbNMS_SelectedValueChanged
        If cbNMS.Text = "-" Then
            ckAssigned.Enabled = False
            ckAssigned.BackColor = SystemColors.Control
        Else
            ' Detached for the same reason as the combo box handler above.
            RemoveHandler ckAssigned.CheckedChanged, AddressOf ckAssigned_CheckedChanged
            ckAssigned.Enabled = True
            ckAssigned.Checked = VtAssigned
            ckAssigned.BackColor = SystemColors.Window
            AddHandler ckAssigned.CheckedChanged, AddressOf ckAssigned_CheckedChanged
        End If
    End Sub

    ''' <summary>
    ''' Initiate the control configuration 
    ''' </summary>
    ''' <param name="BothSides"></param>
    ''' <param name="ConfigValues"></param>
    ''' <param name="ConfigIndices"></param>
    ''' <remarks></remarks>
    Private Sub Configure(ByVal BothSides As Boolean, ByRef ConfigValues As System.Array, ByRef ConfigIndices As System.Array) Implements DatapointCustomControl.Configure
        Dim count As Integer
        Dim i As Integer
        Dim j As Integer = 0
        Dim configIndicesUndo As System.Array
        Dim configValuesUndo As System.Array
        Dim undoTotal As Integer

        Try
            ConfigValues = Nothing
            ConfigIndices = Nothing

            If m_IsEdited Then
                ' Get the count of active points
                count = GetConfigureCount()
                undoTotal = GetUndoCount()
                ConfigIndices = System.Array.CreateInstance(System.Type.GetType("System.Int32"), count, 2)
                ConfigValues = System.Array.CreateInstance(System.Type.GetType("System.Object"), count)
                ' Create the revert functionality
                configIndicesUndo = System.Array.CreateInstance(System.Type.GetType("System.Int32"), undoTotal, 2)
                configValuesUndo = System.Array.CreateInstance(System.Type.GetType("System.Object"), undoTotal)

                j = 0

                ' m_BulkConfig was set by the GetConfigureCount call above, so that call must run
                ' before this test. In the bulk case a single value (4, or 132 for the Backup
                ' image) goes to initdpindex at array index 0. The undo arrays still get one entry
                ' per changed TU, holding its old value.
                If m_BulkConfig > 0 Then
                    ConfigIndices.SetValue(initdpindex, 0, 0)
                    ConfigIndices.SetValue(0, 0, 1)
                    ConfigValues.SetValue(m_BulkConfig, 0)
                    j = 0
                    For i = 0 To VtVal.Length - 1
                        If VtVal(i) <> VtValBeforeChange(i) Then
                            configIndicesUndo.SetValue(dpindex, j, 0)
                            configIndicesUndo.SetValue(i, j, 1)
                            configValuesUndo.SetValue(VtValBeforeChange(i), j)
                            j += 1
                        End If

                    Next
                Else
                    ' Here count equals undoTotal, because both tally the same VtVal against
                    ' VtValBeforeChange differences, so j indexes both array pairs in step.
                    For i = 0 To VtVal.Length - 1
                        If VtVal(i) <> VtValBeforeChange(i) Then
                            ConfigIndices.SetValue(dpindex, j, 0)
                            ConfigIndices.SetValue(i, j, 1)
                            ConfigValues.SetValue(VtVal(i), j)

                            configIndicesUndo.SetValue(dpindex, j, 0)
                            configIndicesUndo.SetValue(i, j, 1)
                            configValuesUndo.SetValue(VtValBeforeChange(i), j)

                            j += 1
                        End If
                    Next
                End If


                ' Values and indices are always pushed as a pair, so Undo and ConfigureDone can
                ' pop the last item of each together. The pair is pushed even when no TU differs,
                ' holding zero-length arrays.
                UndoValuesCollection.Add(configValuesUndo)
                UndoIndicesCollection.Add(configIndicesUndo)

            End If

        Catch e As Exception
            RaiseEvent PassError(e, ".Configure")
        End Try
    End Sub

    ''' <summary>
    ''' Reset the color of the control to it's 'config done' state. If 
    ''' the job is cancelled, remove this last undo. If this is just a
    ''' change rollback, reset the control configure state
    ''' </summary>
    ''' <param name="Result"></param>
    ''' <remarks></remarks>
    Private Sub ConfigureDone(ByVal Result As ConfigureResult) Implements DatapointCustomControl.ConfigureDone
        Try
            ' Only if we were configured
            If (m_IsEdited) Then
                ' Only Configured clears the edited flag. Cancelled drops the undo pair pushed by
                ' Configure and leaves the edits pending. Any other result changes nothing.
                Select Case Result
                    Case ConfigureResult.Configured
                        m_IsEdited = False
                        m_BulkConfig = 0
                    Case ConfigureResult.Cancelled
                        ' Last undo needs to be removed
                        If (UndoValuesCollection.Count > 0) Then
                            UndoValuesCollection.Remove(UndoValuesCollection.Count)
                        End If
                        If (UndoIndicesCollection.Count > 0) Then
                            UndoIndicesCollection.Remove(UndoIndicesCollection.Count)
                        End If
                End Select
            End If
        Catch e As Exception
            RaiseEvent PassError(e, ".ConfigureDone")
        End Try
    End Sub

    ''' <summary>
    ''' Get i-th saved control 'working' state
    ''' </summary>
    ''' <param name="Values"></param>
    ''' <param name="ArrayIndices"></param>
    ''' <remarks></remarks>
    Private Sub Undo(ByRef Values As System.Array, ByRef ArrayIndices As System.Array) Implements DatapointCustomControl.Undo
        Try
            Values = Nothing
            ArrayIndices = Nothing

            ' Collection is 1-based, so Item(Count) is the newest pair and undo runs last-in,
            ' first-out. Clearing m_IsEdited lets the next RefreshFromArray repaint from the
            ' unit's values.
            If (UndoValuesCollection.Count > 0) Then
                Values = CType(UndoValuesCollection.Item(UndoValuesCollection.Count), System.Array)
                UndoValuesCollection.Remove(UndoValuesCollection.Count)
                ArrayIndices = CType(UndoIndicesCollection.Item(UndoIndicesCollection.Count), System.Array)
                UndoIndicesCollection.Remove(UndoIndicesCollection.Count)
                m_IsEdited = False
                m_BulkConfig = 0                    ' Make sure we can run the ConfigureCount code
            End If
        Catch e As Exception
            RaiseEvent PassError(e, ".Undo")
        End Try
    End Sub

#End Region


    ''' <summary>
    ''' Caled by application when the VtVal(i) array value is set.  This required the 
    ''' dragged TU to 'warp' to the empty slot, since the 'warp-on-empty' code is not
    ''' be run because of the extra set.
    ''' </summary>
    ''' <param name="DatapointIndex">The VT datapoint Index</param>
    ''' <param name="ArrayIndex">This is the object array index passed in Refresh</param>
    ''' <param name="Value">The data value to set</param>
    ''' <remarks></remarks>
    Public Sub SetValue(ByVal DatapointIndex As Short, ByVal ArrayIndex As Short, ByVal Value As Object)
        Dim Val As Integer
        Dim tuSlot As Integer
        Dim jif As Integer
        Dim i As Integer
        Try
            Val = CType(Value, Integer)
            ' Setting the value a TU already has does nothing and raises no event. An ArrayIndex
            ' outside 0 to 20 throws and is reported through PassError.
            If VtVal(ArrayIndex) <> Val Then
                VtVal(ArrayIndex) = Val
                m_IsEdited = True

                tuSlot = Slot(CType(ArrayIndex, Integer))
                jif = JIFport(CType(ArrayIndex, Integer))
                Dim bSlotIsEmptry As Boolean = False
                Dim newLeft As Integer = 0
                Dim newTop As Integer = 0
                ' Slot 7 is the off-grid code, so the TU returns to its home position above the
                ' grid.
                If tuSlot = 7 Then
                    MoveTuToEmptySlot(ArrayIndex)
                Else
                    ' Only the first other TU decoded to the same slot and TIFport is displaced.
                    ' Writing 31 also clears its bits 5 to 7, so it loses any NMS flag.
                    For i = 0 To VtVal.GetUpperBound(0)
                        If ((i <> ArrayIndex) AndAlso ((Slot(i) = tuSlot) And (JIFport(i) = jif))) Then
                            VtVal(i) = 31           ' We are Moving to a new slot, so next Find what was there (TU) and Delete it!
                            MoveTuToEmptySlot(i)
                            SetBackColor(VtButtonsArray(i), i)
                            Exit For
                        End If
                    Next
                    '--------------
                    bSlotIsEmptry = True
                    'We Pick up the destination. We start looking, finding what not to pick up. Compute desired place and check for majic dups.
                    newLeft = (28 * tuSlot) + jpX + 2
                    ' Example: slot 3 on TIFport 1 gives left 28 * 3 + 140 + 2 = 226 and top 25 *
                    ' 1 + 105 + 2 = 132.
                    newTop = (25 * jif) + jpY + 2
                    ' This pixel check catches a button already sitting there even if its value
                    ' says otherwise. The TU being set is excluded by name.
                    For Each b As Button In VtButtonsArray
                        If ((newLeft = b.Left) And _
                            (newTop = b.Top) And _
                            (Not b.Name = VtButtonsArray(CType(ArrayIndex, Integer)).Name)) Then
                            bSlotIsEmptry = False
                            Exit For                ' The Slot is not Free!
                        End If
                    Next
                    '---------------
                    If bSlotIsEmptry = True Then     'Not used dst,- For now. - put TU here anyway. Let the OC10 handle the fix.
                        VtButtonsArray(CType(ArrayIndex, Integer)).Left = newLeft
                        VtButtonsArray(CType(ArrayIndex, Integer)).Top = newTop
                    Else
                        MoveTuToEmptySlot(ArrayIndex)       'Move it to free space.
                    End If

                End If

                SetBackColor(VtButtonsArray(ArrayIndex), ArrayIndex)

                RaiseEvent OnValueChange()

            End If

        Catch E As Exception
            RaiseEvent PassError(E, Me.Name + ".SetValue")
        End Try

    End Sub

    ''' <summary>
    ''' Clears the array values and resets the control's current state and configure 
    ''' state
    ''' Used for testing only.
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub Reset()
        Try
            System.Array.Clear(VtValBeforeChange, 0, VtValBeforeChange.Length)
            System.Array.Clear(VtVal, 0, VtVal.Length)

            For Each button As Button In VtButtonsArray
                MoveVT(button, 7, 0)
            Next
            m_IsEdited = False
        Catch E As System.Exception
            RaiseEvent PassError(E, Me.Name + ".Reset")
        End Try
    End Sub

    ''' <summary>
    ''' Resets the control's current state (Not configure state)
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub ResetData()
        Try
            ' Only the baseline is cleared. VtVal keeps its values, so any TU with a nonzero value
            ' compares as changed afterwards.
            System.Array.Clear(VtValBeforeChange, 0, VtValBeforeChange.Length)
            For Each button As Button In VtButtonsArray
                MoveVT(button, 7, 0)
            Next
        Catch E As System.Exception
            RaiseEvent PassError(E, Me.Name + ".ResetData")
        End Try
    End Sub

#Region "Private Subs"

    ''' <summary>
    ''' Return number of vt active points
    ''' </summary>
    ''' <remarks></remarks>
    Private Function GetConfigureCount() As Integer
        Dim Count As Integer = 0
        Dim allDropped As Boolean
        Dim i As Integer
        Try

            ' Besides counting, this sets m_BulkConfig, so calling ConfigureCount changes what
            ' Configure writes next.
            If Not m_IsEdited Then Return 0

            ' The bulk clear is considered only when vciuseInitDp is set.
            If (useinitDp) Then
                ' Come up with a way to detect of ALL 21 bullets have been dropped and if so, we need JIF_CFG_CLEAR
                allDropped = True
                For i = 0 To VtVal.Length - 1
                    If VtVal(i) <> 31 Then
                        allDropped = False
                        Exit For
                    End If
                Next
                ' Every one of the 21 values must be exactly 31. A TU that also carries an NMS bit
                ' (31 Or &H20 = 63) counts as not dropped. 132 is 4 Or &H80.
                If (allDropped) Then
                    ' Clear configuration
                    If (m_ConfigImage = valrevexVtPort.ConfigTabs.Backup) Then
                        m_BulkConfig = 132  ' JIF_CFG_CLEAR = 132
                    Else
                        m_BulkConfig = 4    ' JIF_CFG_CLEAR = 4
                    End If
                    Count = 1
                End If
            End If
            If (Count < 1) Then
                ' None of the 21 bullets were dropped: count each changed TU
                For i = 0 To VtVal.Length - 1
                    ' Whole values are compared, so a change to the NMS bits alone counts as one
                    ' configure value.
                    If VtVal(i) <> VtValBeforeChange(i) Then
                        Count += 1
                    End If
                Next
                m_BulkConfig = 0
            End If

            Return Count
        Catch
        End Try
        Return 0
    End Function

    ''' <summary>
    ''' Get number of undoable edits
    ''' </summary>
    ''' <remarks></remarks>
    Private Function GetUndoCount() As Integer
        Dim Count As Integer = 0
        Dim i As Integer
        Try
            If Not m_IsEdited Then Return 0

            For i = 0 To VtVal.Length - 1
                If VtVal(i) <> VtValBeforeChange(i) Then
                    Count += 1
                End If
            Next

            Return Count
        Catch
        End Try
        Return 0
    End Function

    ''' <summary>
    ''' Syncs the NMS combo box and check box from one TU's bits. Bit 5 set makes that TU the NMS
    ''' TU; bit 5 clear on the current NMS TU resets the choice to "-". Controls that differ from
    ''' the refreshed baseline are shown in Wheat.
    ''' </summary>
    Private Sub Stm1SetValue(ByVal index As Integer)
        Try
            If ((VtVal(index) And &H20) = &H20) Then
                VtNms = (index + 1)
                RemoveHandler cbNMS.SelectedValueChanged, AddressOf cbNMS_SelectedValueChanged
                cbNMS.Text = VtNms
                AddHandler cbNMS.SelectedValueChanged, AddressOf cbNMS_SelectedValueChanged

                VtAssigned = (VtVal(index) And &H40) = 0
                RemoveHandler Me.ckAssigned.CheckedChanged, AddressOf ckAssigned_CheckedChanged
                ckAssigned.Enabled = True
                ckAssigned.Checked = VtAssigned
                AddHandler Me.ckAssigned.CheckedChanged, AddressOf ckAssigned_CheckedChanged

            Else
                If VtNms = CStr(index + 1) Then
                    VtNms = "-"
                    RemoveHandler cbNMS.SelectedValueChanged, AddressOf cbNMS_SelectedValueChanged
                    cbNMS.Text = VtNms
                    AddHandler cbNMS.SelectedValueChanged, AddressOf cbNMS_SelectedValueChanged

                    VtAssigned = False
                    RemoveHandler ckAssigned.CheckedChanged, AddressOf ckAssigned_CheckedChanged
                    ckAssigned.Enabled = False
                    ckAssigned.Checked = VtAssigned
                    AddHandler Me.ckAssigned.CheckedChanged, AddressOf ckAssigned_CheckedChanged
                End If
            End If
            If VtNms <> VtNmsOld Then
                cbNMS.BackColor = System.Drawing.Color.Wheat
            Else
                If cbNMS.Enabled = True Then
                    cbNMS.BackColor = SystemColors.Window
                Else
                    cbNMS.BackColor = SystemColors.Control
                End If
            End If
            If VtAssigned <> VtAssignedOld Then
                ckAssigned.BackColor = System.Drawing.Color.Wheat
            Else
                If ckAssigned.Enabled = True Then
                    ckAssigned.BackColor = SystemColors.Window
                Else
                    ckAssigned.BackColor = SystemColors.Control
                End If
            End If
        Catch
        End Try

    End Sub

    Private Sub MoveTuToEmptySlot(ByVal index As Integer)
        Dim tab As Integer
        Try
            tab = VtButtonsArray(index).TabIndex
            If tab < 1 Then tab = 1
            If tab > 21 Then tab = 21
            ' Same home layout as MoveVT uses for unassigned TUs.
            If tab < 12 Then
                VtButtonsArray(index).Left = ((tab - 1) * 25 + 42)
                VtButtonsArray(index).Top = 15
            Else
                VtButtonsArray(index).Left = ((tab - 12) * 25 + 42)
                VtButtonsArray(index).Top = 37
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Draws the JifPort into the Port on a Vt Port
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub JIFport_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pnlJIFport.Paint
        Dim g As Graphics = Nothing
        Dim p As Pen = Nothing
        Dim sf As StringFormat = Nothing
        Try
            ' This Graphics is created here rather than taken from e, so this handler owns it and
            ' disposes it at the end.
            g = pnlJIFport.CreateGraphics
            p = New Pen(Color.Black, 1)
            g.FillRectangle(Brushes.Gainsboro, jpX, jpY, jpW, jpH)
            ' JIF port frame, lines
            g.DrawRectangle(p, jpX, jpY, jpW, jpH)
            Dim o As Integer
            For o = 1 To 2
                ' Lines at 105 + 25 and 105 + 50 split the 75-pixel grid into three TIFport rows.
                g.DrawLine(p, 140, 105 + CSng(75 * (o / 3)), 336, 105 + CSng(75 * (o / 3)))
            Next

            For o = 1 To 6
                ' Column lines fall every 28 pixels, at 168, 196 and so on up to 308.
                g.DrawLine(p, 140 + CSng(196 * (o / 7)), 105, 140 + CSng(196 * (o / 7)), 180)
            Next
            sf = New StringFormat
            sf.Alignment = StringAlignment.Center


            For o = 0 To 6
                g.DrawString((o + 1), pnlJIFport.Font, Brushes.Black, New RectangleF(28 * o + jpX, 90, 28, 12), sf)
            Next

            For o = 0 To 2
                ' JIF port y value labels
                g.DrawString("#" & o + 1, pnlJIFport.Font, Brushes.Black, New RectangleF(55, 25 * o + jpY + 7, 25, 25), sf)
            Next
            g.DrawString("Slots", pnlJIFport.Font, Brushes.Black, New RectangleF(220, 75, 35, 15), sf)
            g.DrawString("Mode", pnlJIFport.Font, Brushes.Black, New RectangleF(70, 90, 80, 15), sf)
            g.DrawString("TIFports", pnlJIFport.Font, Brushes.Black, New RectangleF(-15, 137, 80, 15), sf)
        Catch
        Finally
            If Not sf Is Nothing Then sf.Dispose()
            If Not p Is Nothing Then p.Dispose()
            If Not g Is Nothing Then g.Dispose()
        End Try

    End Sub



    ''' <summary>
    ''' Set (drag) VT to J-Port location.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="slotIndex"></param>
    ''' <param name="JIFport"></param>
    ''' <remarks></remarks>
    Private Sub MoveVT(ByVal sender As Button, ByVal slotIndex As Integer, ByVal JIFport As Integer)
        ' Vt to J-Port grid location, into a slot as in put by us.
        Dim button As Button
        Dim freeslot As Boolean = True
        Dim newLeft As Integer = 0
        Dim newTop As Integer = 0

        Try
            button = sender
            ' Before the first refresh, every button is sent home.
            If (Not GridReadyToEdit) Then       ' don't run this until the Init/refresh DP call is done, nothimg to check against
                freeslot = False
            ElseIf (slotIndex = 7) Then          ' or if we are droping this
                freeslot = False
            Else
                '---------------
                'We Pick up the destination. We start looking, finding what not to pick up. Compute desired place and check for majic dups.
                newLeft = (28 * slotIndex) + jpX + 2
                newTop = (25 * JIFport) + jpY + 2
                ' When another button already occupies the target, it is sent back to its home
                ' position. The moving button is still placed on the target.
                For Each b As Button In VtButtonsArray
                    If ((newLeft = b.Left) And _
                        (newTop = b.Top) And _
                        (Not b.Name = button.Name)) Then
                        MoveTuToEmptySlot(b.TabIndex - 1)
                        Exit For
                    End If
                Next
            End If
            If (freeslot) Then          ' Warp to target slot special location.
                button.Left = newLeft
                button.Top = newTop
            Else            'warp-on-empty. If slot-is-empty, then popit back to default place.
                Dim tab As Integer
                tab = 0
                ' TabIndex serves as the TU number here and in RefreshFromArray, Cancel and
                ' MoveTuToEmptySlot, so vt1 to vt21 must keep TabIndex 1 to 21.
                tab = button.TabIndex
                If tab < 1 Then tab = 1
                If tab > 21 Then tab = 21
                ' TUs 1 to 11 sit on the top row at left (tab - 1) * 25 + 42, and TUs 12 to 21 on
                ' the second row at (tab - 12) * 25 + 42. For example, TU 11 goes to 292, top 15,
                ' and TU 12 to 42, top 37.
                If tab < 12 Then
                    button.Left = ((tab - 1) * 25 + 42)
                    button.Top = 15
                Else
                    button.Left = ((tab - 12) * 25 + 42)
                    button.Top = 37
                End If
            End If

        Catch E As System.Exception
            RaiseEvent PassError(E, Me.Name + ".MoveVT")
        End Try
    End Sub

    ''' <summary>
    ''' Run to determine if VT/J Port configuration has changed
    ''' </summary>
    ''' <remarks></remarks>
    Private Function CheckForJifPortConfig() As Boolean
        ' For each button check whether VtVal(btn) matches jifport and slot in JifGrid button
        ' else massage VtVal(btn) and set m_IsEdited=True
        Dim btn As Integer
        Dim slotNum As Integer
        Dim jif As Integer
        Dim button As Button
        Dim x As Integer
        Dim y As Integer
        Dim NMS_Changed As Boolean = False
        Try

            ' Until the first RefreshFromArray with data, nothing is compared and False is
            ' returned, so moves made before then leave the control unedited.
            If (GridReadyToEdit) Then       ' Must ignore until completely set up, then make us REady on second pass onward.
                For Each button In VtButtonsArray
                    btn = button.TabIndex - 1
                    x = button.Left
                    y = button.Top
                    If ((x > jpX) And (x < (jpX + jpW)) And (y > jpY) And (y < (jpY + jpH))) Then
                        ' The row divisor is 19 while buttons are placed 25 pixels apart. For the
                        ' placed tops 107, 132 and 157 it still gives 0, 1 and 2 (2 \ 19, 27 \ 19,
                        ' 52 \ 19).
                        slotNum = (x - jpX) \ 28
                        jif = (y - jpY) \ 19
                    Else
                        slotNum = 7
                        jif = 3
                    End If
                    ' Get the mode bits first (keep from writing to bit 7)
                    ' mode is numbers 7->4 & 2-0 bits, NMS is bit 5, NMS TU assigned is 6
                    ' The rest of the NMS bits do not exist in a vtPort returned from the server
                    ' NOTE: we do not allow JIFports to be "unassigned", but if that was possible then
                    ' the less significant NMS bit would have to be transmitted for uniqueness.
                    VtVal(btn) = (VtVal(btn) And &HE0) + (((jif * 8) + slotNum) And &H1F)
                    ' The value composed above keeps bits 5 to 7 and rewrites bits 0 to 4 as jif *
                    ' 8 + slot. For example, jif 2 and slot 3 give 2 * 8 + 3 = 19, and off the
                    ' grid gives 3 * 8 + 7 = 31. Every TU is recomputed from where its button
                    ' sits, so the button positions decide bits 0 to 4, even for values set
                    ' through SetValue.
                    If VtVal(btn) <> VtValBeforeChange(btn) Then
                        NMS_Changed = True
                    End If
                    ' Give the moved bullets the edited color, else the normal color.
                    If VtVal(btn) <> VtValBeforeChange(btn) Then
                        button.BackColor = System.Drawing.Color.Wheat
                    Else
                        If ((m_UnitType = valrevexTIFport.UnitType.STM1) And ((VtVal(btn) And &H20) <> 0)) Then
                            button.BackColor = System.Drawing.Color.LightSteelBlue
                        Else
                            button.BackColor = System.Drawing.SystemColors.Control
                        End If
                    End If
                Next

                If m_UnitType = UnitType.STM1 Then
                    If VtNms <> VtNmsOld Then
                        NMS_Changed = True
                        cbNMS.BackColor = System.Drawing.Color.Wheat
                    Else
                        If cbNMS.Enabled = True Then
                            cbNMS.BackColor = SystemColors.Window
                        Else
                            cbNMS.BackColor = SystemColors.Control
                        End If
                    End If
                    If VtAssigned <> VtAssignedOld Then
                        NMS_Changed = True
                        ckAssigned.BackColor = System.Drawing.Color.Wheat
                    Else
                        If ckAssigned.Enabled = True Then
                            ckAssigned.BackColor = SystemColors.Window
                        Else
                            ckAssigned.BackColor = SystemColors.Control
                        End If
                    End If
                End If
            End If

        Catch
            ' On an exception the edited flag is returned unchanged.
            Return Me.m_IsEdited
        End Try

        ' Every caller assigns this result to m_IsEdited. Moving all TUs back to their starting
        ' places and restoring the NMS choice therefore clears the edited state again.
        Return NMS_Changed
    End Function

#Region "VtButton Events"

    ' Drag and Drop
    Private Sub VT_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Try
            ' Vt to J-Port grid location, into a slot as in put by us.
            VT = CType(sender, Button)

            ' Set on any press, before the drag starts or the right-click check runs.
            m_IsEdited = True
            If ((Not e Is Nothing) AndAlso (e.Button = MouseButtons.Right)) Then
                Try
                    ' Right-click unassigns the TU
                    MoveVT(VT, 7, 0)
                    m_IsEdited = CheckForJifPortConfig()

                    If (m_IsEdited) Then RaiseEvent OnValueChange()
                Catch ex As Exception
                    RaiseEvent PassError(ex, "TIFport right-click")

                End Try
                Exit Sub
            End If
            ' The button text is the drag payload.
            VT.DoDragDrop(VT.Text, DragDropEffects.Move)
            m_IsEdited = CheckForJifPortConfig()
        Catch
        End Try

    End Sub

#End Region
    Private Sub VT_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Dim s As String
            Dim Button1 As Button = CType(sender, Button)
            Dim tab As Integer = Button1.TabIndex
            Dim y As Integer
            Dim x As Integer
            If tab < 1 Then tab = 1
            If tab > 21 Then tab = 21
            s = String.Empty
            ' Home rows have tops 15 and 37 and grid rows start at 107, so 70 separates them.
            If Button1.Top < 70 Then
                ' Above the grid, unassigned VTs
                s = "Drag Port-X TU#" & tab & " to the desired TIFport and Slot."
                If ((m_UnitType = valrevexTIFport.UnitType.STM1) And (Button1.BackColor.Equals(System.Drawing.Color.LightSteelBlue))) Then
                    s = s + " (NMS information carried on this TU)"
                End If
            Else
                ' > 70 means in the grid - need to add XY coordinates
                If ((Button1.Left > jpX) And (Button1.Left < (jpX + jpW)) And (Button1.Top > jpY) And (Button1.Top < (jpY + jpH))) Then
                    ' The help text is 1-based. For example, left 226 and top 132 give Slot#4 on
                    ' TIFport#2.
                    x = (Button1.Left - jpX) \ 28 + 1
                    y = (Button1.Top - jpY) \ 25 + 1
                    s = "Port-X TU#" & tab & " is assigned to TIFport#" & y & " Slot#" & x
                    If ((m_UnitType = valrevexTIFport.UnitType.STM1) And (Button1.BackColor.Equals(System.Drawing.Color.LightSteelBlue))) Then
                        s = s + " (NMS information carried on this TU)"
                    End If
                    If (((m_UnitType = valrevexTIFport.UnitType.STM4) Or (m_UnitType = valrevexTIFport.UnitType.STM16)) And (Button1.Text.IndexOf("#") > -1)) Then
                        s = s + "Port-X slot has NO TU assigned to it. Please re-assign or remove (Cross-Connect tab)." & Chr(13) & Chr(10)
                    Else
                        s = s + Chr(13) + Chr(10)
                    End If
                End If
                s = s + "Use right-click to unassign this TU (or drag this TU off the grid)"
            End If
            RaiseEvent OnHelpDescriptionChange(s)
        Catch
        End Try
    End Sub

    Private Sub VT_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            RaiseEvent OnHelpDescriptionChange("")
        Catch
        End Try
    End Sub

    Private Sub vtClear_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vtClear.MouseEnter
        Try
            RaiseEvent OnHelpDescriptionChange("Clear all 21 Port-X TUs from the grid.")
        Catch
        End Try
    End Sub

    Private Sub vtClear_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vtClear.MouseLeave
        Try
            RaiseEvent OnHelpDescriptionChange("")
        Catch
        End Try
    End Sub

    Private Sub NMS_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.MouseEnter, cbNMS.MouseEnter
        Try
            Dim s As String = ""
            s = "NMS can be carried in the overhead DCC bytes or the VC-4 stuff bytes of a TU."
            s += "  Any unassigned TU may be used to carry NMS or any TU assigned to a TIFport at the TU-11 rate."
            RaiseEvent OnHelpDescriptionChange(s)
        Catch
        End Try
    End Sub

    Private Sub NMS_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.MouseLeave, cbNMS.MouseLeave
        Try
            RaiseEvent OnHelpDescriptionChange("")
        Catch
        End Try
    End Sub

    Private Sub Assigned_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckAssigned.MouseEnter
        Try
            Dim s As String = ""
            s = "Check this box if the NMS TU IS terminated by a TIF level unit ANYWHERE in this ring."
            s += "  Otherwise, ensure that this box is unchecked."
            RaiseEvent OnHelpDescriptionChange(s)
        Catch
        End Try
    End Sub

    Private Sub Assigned_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.MouseLeave, ckAssigned.MouseLeave
        Try
            RaiseEvent OnHelpDescriptionChange("")
        Catch
        End Try
    End Sub

    Private Sub vtClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vtClear.Click
        Try
            For Each button As Button In VtButtonsArray
                MoveVT(button, 7, 0)
            Next

            m_IsEdited = CheckForJifPortConfig()
            If (m_IsEdited) Then RaiseEvent OnValueChange()
        Catch
        End Try
    End Sub

    Private Sub pnlJIFport_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles pnlJIFport.DragEnter
        Try
            e.Effect = DragDropEffects.Move
        Catch
        End Try
    End Sub

    Private Sub pnlJIFport_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles pnlJIFport.DragDrop
        Try
            Dim p As System.Drawing.Point
            p.X = e.X
            p.Y = e.Y
            ' DragEventArgs X and Y are screen coordinates.
            p = pnlJIFport.PointToClient(p)

            Dim cursorX As Integer = p.X
            Dim cursorY As Integer = p.Y
            Dim x As Integer
            Dim y As Integer
            If ((cursorX > jpX) And (cursorX < (jpX + jpW)) And (cursorY > jpY) And (cursorY < (jpY + jpH))) Then
                'Decide if the TU is in range of the grid?
                Dim index As Integer
                Integer.TryParse(CStr(e.Data.GetData(System.Windows.Forms.DataFormats.Text)), index)
                ' Example: a cursor at (230, 140) gives slot (230 - 140) \ 28 = 3 and TIFport (140
                ' - 105) \ 25 = 1.
                x = (cursorX - jpX) \ 28
                y = (cursorY - jpY) \ 25
            Else
                ' Slot 7 sends the TU home.
                x = 7
                y = 3
            End If
            ' Moves whichever button the last VT_MouseDown stored in VT.
            MoveVT(VT, x, y)
            m_IsEdited = CheckForJifPortConfig()
            If (m_IsEdited) Then RaiseEvent OnValueChange()
        Catch
        End Try

    End Sub

#End Region

    Private ReadOnly Property AssignedPortX(ByVal bIndex As Integer) As Boolean
        Get
            Return ((Not bIndex < 0) AndAlso (bIndex <= VtVal.GetUpperBound(0)) AndAlso ((VtVal(bIndex) And &H80) = 0))
        End Get
    End Property

    ''' <summary>
    ''' A low five bits value of 31 is the off-grid code. On the grid the low bits reach at most 2 *
    ''' 8 + 6 = 22.
    ''' </summary>
    Private ReadOnly Property TuDropped(ByVal bIndex As Integer) As Boolean
        Get
            ' 31=(32-1) bullet was draged-awayfrom-the-grid case.
            Return ((Not bIndex < 0) AndAlso (bIndex <= VtVal.GetUpperBound(0)) AndAlso ((VtVal(bIndex) And &H1F) = &H1F))    'dragged-in theis would be a number from 0 to 30, not 31.
        End Get
    End Property

    ''' <summary>
    ''' Bits 0 to 2 only. An index outside 0 to 20 returns 0.
    ''' </summary>
    Private ReadOnly Property Slot(ByVal bIndex As Integer) As Integer
        Get
            If (bIndex > -1) AndAlso (bIndex <= VtVal.GetUpperBound(0)) Then
                Dim v As Integer = VtVal(bIndex) And &H7
                If (((v > -1) And (v < 8))) Then Return v
            End If
            Return 0
        End Get
    End Property

    ''' <summary>
    ''' Bits 3 and 4 shifted down. For example, 19 gives (19 And &amp;H18) &gt;&gt; 3 = 2, with slot
    ''' 19 And 7 = 3.
    ''' </summary>
    Private ReadOnly Property JIFport(ByVal bIndex As Integer) As Integer
        Get
            If (bIndex > -1) AndAlso (bIndex <= VtVal.GetUpperBound(0)) Then
                Dim v As Integer = (VtVal(bIndex) And &H18) >> 3
                If (((v > -1) And (v < 4))) Then Return v
            End If
            Return 0
        End Get
    End Property

    ''' <summary>
    ''' Only bits 0 to 6 are compared, so a change in bit 7 alone does not colour the button as
    ''' edited.
    ''' </summary>
    Private ReadOnly Property TuEdited(ByVal bIndex As Integer) As Boolean
        Get
            Return ((Not bIndex < 0) AndAlso (bIndex <= VtVal.GetUpperBound(0)) AndAlso ((VtVal(bIndex) And &H7F) <> (VtValBeforeChange(bIndex) And &H7F)))
        End Get
    End Property

    Private Sub SetBackColor(ByVal b As Button, ByVal bIndex As Integer)
        If (TuEdited(bIndex)) Then
            b.BackColor = System.Drawing.Color.Wheat
        Else
            b.BackColor = System.Drawing.SystemColors.Control
        End If
    End Sub

    Private Sub cbNMS_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbNMS.SelectedValueChanged
        Dim i As Integer
        Dim index As Integer
        Try
            VtNms = cbNMS.Text  'This is the name
            If VtNms = "-" Then     ' if this is a None confuguration of a little "-" inta a array set to 0 (a number)(the -1)
                i = -1
            Else
                i = CInt(VtNms) - 1   'So this converts it from character to integer string.
            End If
            ' Only one TU may carry NMS. The chosen one gets bit 5 and keeps its bit 6; every
            ' other TU has bits 5 and 6 cleared (And &H9F). Choosing "-" clears both bits on all
            ' 21.
            If (i > -1) Then
                For index = 0 To 20
                    If index = i Then
                        VtVal(index) = VtVal(index) Or &H20
                        VtAssigned = (VtVal(index) And &H40) = 0 'note this change ON!=(NOT) change.
                        RemoveHandler ckAssigned.CheckedChanged, AddressOf ckAssigned_CheckedChanged
                        ckAssigned.Enabled = True
                        ckAssigned.Checked = VtAssigned
                        AddHandler Me.ckAssigned.CheckedChanged, AddressOf ckAssigned_CheckedChanged
                    Else
                        VtVal(index) = VtVal(index) And &H9F
                    End If
                Next
            Else
                For index = 0 To 20
                    VtVal(index) = VtVal(index) And &H9F
                Next

                VtAssigned = False
                RemoveHandler ckAssigned.CheckedChanged, AddressOf ckAssigned_CheckedChanged
                ckAssigned.Enabled = False
                ckAssigned.Checked = VtAssigned
                AddHandler Me.ckAssigned.CheckedChanged, AddressOf ckAssigned_CheckedChanged

            End If
            m_IsEdited = CheckForJifPortConfig()
            If (m_IsEdited) Then RaiseEvent OnValueChange()
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".")
        End Try
    End Sub

    Private Sub cbNMS_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbNMS.DropDown
        ' Make sure that we remove any TUs that are unavailable

        Try
            ' Detached so that clearing the list and restoring the text are not taken as a
            ' selection. Because the list is rebuilt with gaps, the text identifies the TU, not
            ' the index.
            RemoveHandler cbNMS.SelectedValueChanged, AddressOf cbNMS_SelectedValueChanged
            Dim str As String = cbNMS.Text
            cbNMS.Items.Clear()
            cbNMS.Items.Add("-")
            For i As Integer = 1 To 21
                ' A TU is left out only when it sits on the grid in a row whose TifportMode bit is
                ' set. "-" is always offered.
                If Not (isDropped(i) And isTu12(i)) Then
                    cbNMS.Items.Add(i.ToString)
                End If
            Next
            cbNMS.Text = str
            AddHandler cbNMS.SelectedValueChanged, AddressOf cbNMS_SelectedValueChanged
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".")
        End Try

    End Sub

    Private Function isDropped(ByVal num As Integer) As Boolean
        Dim b As Button
        isDropped = False
        Try
            For Each b In VtButtonsArray
                If (b.Text = num.ToString()) Then
                    ' Home rows have tops 15 and 37 and grid rows start at 107, so above 100 means
                    ' on the grid. Buttons are matched by Text, so a button showing "#" never
                    ' matches and False is returned.
                    isDropped = (b.Top > 100)
                    Exit Function
                End If
            Next
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".")
        End Try
    End Function

    Private Function isTu12(ByVal num As Integer) As Boolean
        isTu12 = False

        Try
            ' y1, y2 and y3 are the tops 107, 132 and 157 of TIFport rows 1 to 3 (jpY + 2 + 25 *
            ' row). TifportMode bits 0 to 2 select those rows; for example, mode 5 marks rows 1
            ' and 3.
            Dim y1 As Integer = 42 + 65
            Dim y2 As Integer = 25 + y1
            Dim y3 As Integer = 25 + y2
            Dim b As Button
            For Each b In VtButtonsArray
                If (b.Text = num.ToString()) Then
                    Select Case b.Top
                        Case y1
                            isTu12 = (TifportMode And 1) = 1
                        Case y2
                            isTu12 = (TifportMode And 2) = 2
                        Case y3
                            isTu12 = (TifportMode And 4) = 4
                        Case Else
                            isTu12 = False
                    End Select
                    Exit Function
                End If
            Next
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".")
        End Try

    End Function

    ''' <summary>
    ''' Bit 6 set means the NMS TU is not assigned, so checking clears it (And &amp;HBF) and
    ''' unchecking sets it. With "-" selected no TU matches, and only the recheck runs.
    ''' </summary>
    Private Sub ckAssigned_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckAssigned.CheckedChanged
        Dim i As Integer = -1
        Dim index As Integer
        Try
            If cbNMS.Text = "-" Then
                i = -1
            Else
                i = CInt(VtNms) - 1
            End If

            For index = 0 To 20
                If (index = i) Then
                    If ckAssigned.Checked Then
                        VtVal(index) = VtVal(index) And &HBF
                    Else
                        VtVal(index) = VtVal(index) Or &H40
                    End If
                    VtAssigned = ckAssigned.Checked
                End If
            Next
            m_IsEdited = CheckForJifPortConfig()
            If (m_IsEdited) Then RaiseEvent OnValueChange()
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".")
        End Try
    End Sub
End Class
