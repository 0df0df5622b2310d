#Region "Option Statements"
Option Explicit On  ' Forces you to declare a variable
#End Region

#Region "Imports statements"
Imports VALREVEX.Service.Data
Imports VALREVEX.Common
#End Region

#Region "Documentation Tags"
''' <summary>
''' Displays Gbe Status Input for 2 Lines, Egress Peocessing and Drop ports
''' Highest byte number is 7
''' </summary>
''' <remarks></remarks>
Public Class valrevexGbeTraffPassed
    Inherits System.Windows.Forms.UserControl
    Implements DatapointCustomControl

#End Region

#Region "Events"
    'Fired when a change to the dp value has been made
    Private Event OnValueChange As ValueChangeHandler Implements DatapointCustomControl.OnValueChanged      'Value Changed
    Private Event PassError As PassErrorHandler Implements valrevexCustomControl.OnError                             'Pass error message back

    Public Event OnHelpDescriptionChange As HelpChangeHandler Implements valrevexCustomControl.OnHelpDescriptionChange                  'pass description when mouse enters cell
#End Region

#Region "Declarations"
    'property variables - use these to save property settings
    Private grpindex As Short = 0          'default group index

    'set constants to used for the different datapoint names
    Private Const nameGMII As String = "GmiiPassed"                       'Total number of bytes for both Line receive paths
    ''' <summary>
    ''' These names must match the datapoint names in the group chosen by valrevexGrpIndex.
    ''' </summary>
    Private Const nameLineRight As String = "LineRightPassed"             'Byte count - Right Line Port
    Private Const nameLineLeft As String = "LineLeftPassed"               'Byte count - Left Line Port

    ''' <summary>
    ''' These remain Nothing until Init succeeds. ReDraw, TitleEnter and the header Tags read
    ''' their Description.
    ''' </summary>
    Private dpGmii As IDatapoint = Nothing                                'Datapoint Object
    Private dpLineRight As IDatapoint = Nothing                           'Datapoint Object
    Private dpLineLeft As IDatapoint = Nothing                           'Datapoint Object
    ''' <summary>
    ''' These indices are 0-based positions in the group's datapoint list, set only by Init.
    ''' They are also used as positions in the array passed to ReDraw.
    ''' </summary>
    Private GMIIIndex, LineRightIndex, LineLeftIndex As Integer           'Datapoint Index

    ''' <summary>
    ''' True replaces every cell value with "-", whatever ShowLeft and ShowRight say.
    ''' </summary>
    Private IsNotActive As Boolean                                       'Support disable of text painting
    Private ShowLeft As Boolean = True                                   'Support disable of L port painting
    Private ShowRight As Boolean = True                                  'Support disable of R port painting
#End Region

#Region "Constructor and Overrides"
    Public Sub New()
        MyBase.New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call. 
        'Dynamically create 48 labels to be used for reporting the for Queue traffic counters
        For L1 As Integer = 0 To 47                                                   'Create Labels
            Dim lblData As New Label
            Me.Controls.Add(lblData)                                                  'Add to the form
            ' Height and Width are read back in the Top and Left calculations below, so they
            ' must be set first.
            lblData.Height = 15                                                       'Set width and height
            lblData.Width = 132
            ' Row = L1 Mod 16, 15 pixels per row, starting under the headers at 47. For
            ' example, L1 = 37 gives row 5, Top = 47 + 5*15 = 122.
            lblData.Top = 47 + (((L1 Mod 16) * lblData.Height))                       'Set location
            ' Column = L1 \ 16, 132 pixels per column, starting at 98. For example, L1 = 37
            ' gives column 2, Left = 98 + 2*132 = 362.
            lblData.Left = 98 + ((L1 \ 16) * lblData.Width)
            ' ReDraw, Reset and ResetData identify cells only by TabIndex, so these values
            ' (0-47) must stay below 64. They must also stay clear of the designer labels'
            ' 70-95.
            lblData.TabIndex = L1                                                     'Starts at 0, used as queue number
            lblData.BorderStyle = BorderStyle.Fixed3D                                 'Set the font information
            lblData.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            lblData.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            ' All 48 cells share one pair of handlers. The help text comes from each cell's
            ' Tag, which ReDraw sets.
            AddHandler lblData.MouseEnter, AddressOf CellEnter                        'Add mouse over event
            AddHandler lblData.MouseLeave, AddressOf CellLeave                        'Add mouse leave event
        Next
    End Sub
#End Region

#Region "VistaNET Custom Properties"
#Region "valrevexCustomControl contribution to Properties tab"
    ''' <summary>
    ''' Subscription group number (1-X). Sets a subscription group for all fast datapoints 
    ''' in this control.
    ''' </summary>
    ''' <value>Integer, 0=no subscription, 1-X subscription group</value>
    ''' <remarks>
    ''' Displayed in the VistaNET Property Window 
    ''' </remarks>
    <System.ComponentModel.Description("The subscription group index for this datapoint"), _
     System.ComponentModel.Category("_VistaNET"), _
     System.ComponentModel.DefaultValue(0)> _
     Public Property valrevexGrpIndex() As Integer
        Get
            Return grpindex                                 'return property value
        End Get

        Set(ByVal Value As Integer)                         'Set property value and init view
            ' Stored as Short. A value outside -32768 to 32767 throws OverflowException here.
            grpindex = CType(Value, Short)
        End Set
    End Property
#End Region

    'sets custom properties specific to the datapoint to this control
    <System.ComponentModel.Category("_VistaNET"), _
     System.ComponentModel.Description("Disable the text painting for this control.  Used to disable the control text output.")> _
    Public Property valrevexDisableText() As Boolean
        Get
            Return IsNotActive                                'Disable document text
        End Get

        Set(ByVal Value As Boolean)                         'disable custom text
            ' Takes effect only on the next ReDraw. When True, every data cell shows "-" and
            ' every Tag becomes "disabled".
            IsNotActive = Value
        End Set
    End Property

    'sets custom properties specific to the datapoint to this control
    <System.ComponentModel.Category("_VistaNET"), _
     System.ComponentModel.Description("Disable painting of left line port values")> _
    Public Property valrevexShowLeft() As Boolean
        Get
            Return ShowLeft                                'Disable document text
        End Get

        Set(ByVal Value As Boolean)                         'disable custom text
            ' Takes effect only on the next ReDraw. It affects the left column (TabIndex 0-15)
            ' and its header (76).
            ShowLeft = Value
        End Set
    End Property

    'sets custom properties specific to the datapoint to this control
    <System.ComponentModel.Category("_VistaNET"), _
     System.ComponentModel.Description("Disable painting of right line port values")> _
    Public Property valrevexShowRight() As Boolean
        Get
            Return ShowRight                                'Disable document text
        End Get

        Set(ByVal Value As Boolean)                         'disable custom text
            ' Takes effect only on the next ReDraw. It affects the right column (TabIndex
            ' 16-31) and its header (77).
            ShowRight = Value
        End Set
    End Property
#End Region

#Region "Standard Interface Implementations"
    ''' <summary>
    ''' Gets the Array of Datapoint values
    ''' </summary>
    ''' <param name="Values">Array of values</param>
    ''' <remarks>A reference to the 2 dimensional array is returned.</remarks>
    ''' <example>This example will get the Values Array of Datapoint values 
    ''' and display the 1st elements datapoint and the 1st column element value
    ''' in the array in msgbox.
    ''' <code>
    ''' dim Values as Array
    ''' GetValueArray(Values)
    ''' msgbox cstr(values(1,0))   'display 1st  datapoints 1st element
    ''' </code>
    ''' </example>
    Public Sub GetValueArray(ByRef Values As System.Array)
        ' No values are exposed. The host reads this control's data only through
        ' RefreshFromArray.
        Values = Nothing
    End Sub

    ''' <summary>
    ''' Gets the Array of DataPoint Indices
    ''' </summary>
    ''' <param name="ArrayIndices">Array of Datapoint Indices</param>
    ''' <remarks>
    ''' This function returns an array of datapoint indices that the control will be using. This is useful since it
    ''' enables other code to determine which datapoint indices to send back to updated. (valrevexSimpleDataEngine uses this method).
    ''' This should be constructed in a way that will work with the SetValue Method so that SetValue() can set the appropriate value to the correct datapoint.
    ''' </remarks>
    ''' <example>This example will get the Array of Datapoint Indices 
    ''' and display the 1st elements datapoint and the 1st column index Number
    ''' in the array in msgbox.
    '''<code>
    ''' dim Values as Array
    ''' GetIndicesArray(Values)
    ''' msgbox cstr(values(1,0))   'display 1st  datapoints 1st element
    '''</code>
    ''' </example>
    Public Sub GetIndicesArray(ByRef ArrayIndices As System.Array)
        ' No indices are exposed because the control writes no datapoints.
        ArrayIndices = Nothing
    End Sub

    ''' <summary>
    ''' Tag value
    ''' </summary>
    ''' <param name="Val">Tag value</param>
    ''' <returns>Function returns Tag value</returns>
    ''' <remarks>
    ''' The tag value is meant to be a bit masked tag that can be used to apply extra info about the value.
    ''' In VistaNET, any value that goes beyond 127 is available to the user implementation.  
    ''' A convention  has been worked out so that tag values beyond 127 represent valid but uncertain data.  
    ''' Tag values below 0 represent bad or invalid   data.
    ''' </remarks>
    ''' <example>
    '''<code>
    ''' dim Value as Byte
    ''' 
    ''' 'Get Byte From Byte Data Array
    ''' Value = ValueTag(Cdb.Data.Arr(0,0))
    ''' 
    ''' 'Get Byte Data From Byte Based Datapoint Object
    ''' Value = ValueTag(Cdb.DataPoints("SomeName").Value)
    '''</code>
    ''' </example>
    Public Function ValueTag(ByVal Val As Object) As Byte
        ' The control holds no datapoint of its own. 0S converts to Byte 0, so this always
        ' returns 0.
        Return 0S                                           'Not used with this type
    End Function

    ''' <summary>
    ''' Datapoint Access Type
    ''' </summary>
    ''' <value>Access enum values defined in Datapoint Object</value>
    ''' <remarks>Use this to determine the datapoint's access type.</remarks>
    ''' <example>
    ''' This example gets the access level to the Datapoint
    '''<code>
    ''' Dim access as Long
    ''' access = Access()
    '''</code>
    ''' </example>
    Private ReadOnly Property Access() As DatapointAccess Implements DatapointCustomControl.Access
        Get
            ' The control is display-only, so it reports no datapoint access.
            Return DatapointAccess.None            'no datapoint
        End Get
    End Property

    ''' <summary>
    ''' Initializes the passed in datapoints
    ''' </summary>
    ''' <remarks>Normally called from ICP.cs or ICP.vb when a custom form is loaded.  
    ''' The function creates the Datapoint objects used by the control.  
    ''' Also any Update Events used to pass changes back to the datapoint are setup here.  
    ''' After init is called the datapoint list is considered to be set, any changes afterwards 
    ''' change the datapoint objects but not the list of objects to be modified 
    ''' (The list is used during the configure call).</remarks>
    ''' <example>
    '''<code>
    '''Try
    '''    objIsInit = False                                                       'init form load not called
    '''     objUnit = CType(Obj, IUnit)                                             'set reference to Unit
    '''     objGroup = objUnit.Groups()(grpindex - 1)                               'set reference to group object
    '''     dpIndex = objGroup.DatapointIndexByName(nameOffset)                     'get index of datapoint name
    '''     dpOffset = objGroup.Datapoints(dpIndex)                                 'set Datapoint Object reference
    '''
    '''     If Data IsNot Nothing Then RefreshFromArray(Data)                       'refresh form display from data array
    '''
    '''     objIsInit = True                                                        'init form load process completed 
    '''Catch ex As Exception
    '''     Me.Enabled = False                                                      'custom object error
    '''     RaiseEvent OnError(ex, Me.Name & ".Init")                               'The Error event with object and method name
    '''End Try
    '''</code>
    ''' </example>
    Sub Init(ByVal Obj As Object, ByVal Data As Array) Implements valrevexCustomControl.Init
        ' The indices must be looked up before the datapoint objects are fetched.
        ' RefreshFromArray must run last, because ReDraw reads both.
        Try
            Dim U As IUnit = CType(Obj, IUnit)
            ' valrevexGrpIndex is 1-based. The default of 0 gives index -1, which lands in the
            ' Catch below.
            Dim G As IGroup = U.Groups()(grpindex - 1)
            GMIIIndex = G.DatapointIndexByName(nameGMII)
            LineLeftIndex = G.DatapointIndexByName(nameLineLeft)
            LineRightIndex = G.DatapointIndexByName(nameLineRight)
            dpGmii = G.Datapoints(GMIIIndex)
            dpLineLeft = G.Datapoints(LineLeftIndex)
            dpLineRight = G.Datapoints(LineRightIndex)

            Me.Enabled = True
            If Not Data Is Nothing Then RefreshFromArray(Data)                  'refresh form display from data array
        Catch ex As Exception
            ' Once disabled, RefreshFromArray skips every redraw until a later Init succeeds and
            ' sets Enabled back to True.
            Me.Enabled = False                                                  'custom object error
            RaiseEvent PassError(ex, Me.Name & ".Init")                         'The Error event with object and method name
        End Try
    End Sub

    ''' <summary>
    ''' Cancel all configure data and close window.
    ''' </summary>
    ''' <remarks>Function is called each time configure datapoint is called.  The function sets up the 
    ''' configure datapoint to "Look" like the inital datapoint since the last call. </remarks>
    ''' <example>
    ''' <code>
    ''' 'Set any needed property data to IDP datapoint from original datapoint
    ''' (IDP is the "Initial Data Point" used as a template for each configuration set)
    '''
    ''' 'This case IDP is set to default of offset value
    ''' 'IDP.value = CU_Default_Offset
    ''' </code>
    ''' </example>
    Private Sub Cancel() Implements DatapointCustomControl.Cancel
    End Sub

    ''' <summary>
    ''' Creates the Array of Configured Datapoint Values
    ''' </summary>
    ''' <param name="BothSides">Boolean which when true, configured both side of redundant card</param>
    ''' <param name="ConfigValues">Array of Configured Datapoint Values</param>
    ''' <param name="ConfigIndices">Array of Configure Datapoint Indices</param>
    ''' <remarks>This function is called before all set points are writen with the ConfigValue of the change.  
    ''' The boolean BothSides is true when a copy to redundant card is enabled. 
    ''' The ConfigValue and ConfigIndices arrays hold the values and datapoint indicies of the datapoints
    ''' that will change with the call to Configure().  The ConfigureCount is called before Configure 
    '''is called for the control to determine how many changes will result from this control.  ConfigureDone() is called 
    '''when all the changes are done so the control can process the configure event further (The control holds 2-D arrays as datapoints
    ''' and each element may change so repainting the custom form is often done once all the set points have occured).</remarks>
    '''<example>
    ''' <code>
    ''' Dim data(0,0) as object            'Assume one datapoint passed array and only one band passed to caller
    ''' Dim Index() as Short = {0S}        '0 based array for this example
    '''
    ''' 'Set any needed property data to IDP datapoint from original datapoint
    ''' (IDP is the "Initial Data Point" used as a template for each configuration set)
    ''' 
    ''' 'This control is read only so no Configure Action is taken
    ''' </code>
    '''</example>
    Private Sub Configure(ByVal BothSides As Boolean, ByRef ConfigValues As System.Array, ByRef ConfigIndices As System.Array) Implements DatapointCustomControl.Configure
        ' The control is read-only, so it has nothing to write. ConfigureCount returns 0 to
        ' match.
        ConfigValues = Nothing         'Write data  value
        ConfigIndices = Nothing             'datapoint index of the dp value being written
    End Sub

    ''' <summary>
    ''' Undo all configure data to the original value
    ''' </summary>
    ''' <param name="Values">Array of Configured Datapoint Values</param>
    ''' <param name="ArrayIndices">Array of Configure Datapoint Indices</param>
    ''' <remarks>This is basically a large CAN undo, any changes done to configure datapoints are undone by this function.</remarks>
    '''<example>
    ''' <code>
    ''' Dim data(0,0) as object    'Assume one datapoint passed array and only one band passed to caller
    ''' Dim Index() as Short = {0S}
    '''
    ''' 'get the indexes and values to undo just the local dp
    ''' 'Set any needed property data to IDP datapoint from original datapoint
    ''' (IDP is the "Initial Data Point" used as a template for each configuration set)
    ''' 'This control is read only so no Undo Action is taken
    ''' </code>
    '''</example>
    Private Sub Undo(ByRef Values As System.Array, ByRef ArrayIndices As System.Array) Implements DatapointCustomControl.Undo
        ' No configuration changes are made, so there is nothing to undo.
        Values = Nothing
        ArrayIndices = Nothing
    End Sub

    ''' <summary>
    ''' Updates the Datapoint and its display information
    ''' </summary>
    ''' <param name="Va">Array of Datapoint Values</param>
    ''' <remarks>Function is called when a datapoint has changed thier value or when 
    ''' a display refresh of information is required.  The function is also called at the 
    ''' panel startup so all the custom forms are updates with datapoint information 
    ''' after they are loaded.</remarks>
    '''<example>
    ''' <code>
    ''' Dim Index() as Short = {0S}            
    ''' Dim Values() as Short = {0S} 
    ''' 
    ''' 'get dp data from Datapoint array
    ''' dim Index(0) = 0    'set the array index to the 1st array value 
    ''' 'Set any needed property data to IDP datapoint from original datapoint
    ''' (IDP is the "Initial Data Point" used as a template for each configuration set)
    ''' SetValue(Index, Values(Index(0))		'Redraw the control with set value
    ''' </code>
    '''</example>
    Private Sub RefreshFromArray(ByVal Va As System.Array) Implements DatapointCustomControl.RefreshFromArray
        ' Enabled is False after a failed Init, so data is ignored rather than indexed with
        ' unset datapoints.
        If Me.Enabled Then                                  'don't do if disabled
            ReDraw(Va)
        End If
    End Sub

    ''' <summary>
    ''' Event fired when configure is done.
    ''' </summary>
    ''' <param name="Result">Enumerated value containing the result of the configure action</param>
    ''' <remarks>
    ''' The result from this function will either be "Complete" if no errors or 
    ''' if there is an error the reason for the error.  If there is an error condition, 
    ''' usually the forms calling this control disable the OK button and don't close.  
    ''' This causes a change in the caption and color of the OK button.
    ''' </remarks>
    Private Sub ConfigureDone(ByVal Result As ConfigureResult) Implements DatapointCustomControl.ConfigureDone
    End Sub

    ''' <summary>
    ''' Sets the Value to a datapoint in the control
    ''' </summary>
    ''' <param name="DatapointIndex">Datapoint Index to change</param>
    ''' <param name="ArrayIndex">Not Used</param>
    ''' <param name="Value">Value Set</param>
    ''' <remarks>
    ''' This function is meant to allow for setting the control values without saving the values.  Usually the program is sent an init 
    ''' value. This will set the display values of the control to thier powerup default. This is sometimes called an Init Sequence.
    ''' </remarks>
    ''' <example>This example sets the value of the Datapoint value of a Radio Button
    '''<code>
    ''' dim index as short = 1      'datapoint index to change
    ''' dim Value as object = new Short(){0S}   'value to set to (array of short values)
    ''' SetValue(index, 0, value)   'Change the array value
    '''</code>
    ''' </example>
    Public Sub SetValue(ByVal DatapointIndex As Short, ByVal ArrayIndex As Short, ByVal Value As Object)
    End Sub

    ''' <summary>
    ''' Resets the control to its starting value
    ''' </summary>
    ''' <remarks>
    ''' This function is meant to be used at the start of an Init Sequence.  The Init Sequence currently 
    ''' sets the NMC system to its Powerup start point.  Setting all of its list boxes to None and setting each 
    ''' value of the control to its Powerup value.
    ''' </remarks>
    ''' <example>This example sets the value of the Datapoint value of a Radio Button
    '''<code>
    ''' Reset()
    '''</code>
    ''' </example>
    Sub Reset()
        ' Resets the control: clears data cell text and all Tags. Every control is cast to
        ' Label, so a non-Label child would throw here; this method has no Try.
        Dim c As Control
        For Each c In Me.Controls
            ' Only the 48 data cells (TabIndex 0-47) are below 64, so the designer headers and
            ' queue labels keep their text. Every control's Tag is cleared, so hover help is
            ' empty until the next ReDraw.
            If (CType(c, Label).TabIndex < 64) Then                 'Don't delete the text entry labels
                c.Text = ""                                         'Erase all label info
                c.Tag = ""
            Else
                c.Tag = ""
            End If
        Next
    End Sub

    ''' <summary>
    ''' Resets the Data
    ''' </summary>
    ''' <remarks>
    ''' This function is meant to only remove datapoint data values. This is used before a sequence of 
    ''' RefeshFromArray calls.  This allows for a "soft" screen refresh. In our example we use reset data
    ''' to only empty the private datapoint variables in this control before using RefreshFromArray to get the latest
    ''' datapoint data.
    ''' </remarks>
    ''' <example>This example sets the value of the Datapoint value of a Radio Button
    ''' <code>
    ''' ResetData()
    ''' </code>
    ''' </example>
    Sub ResetData()
        ' Clears the data cell text only. Tags are kept, so hover help still works until the
        ' following RefreshFromArray.
        Dim c As Control
        For Each c In Me.Controls
            ' Same threshold as Reset. Designer labels have TabIndex 70 or more and keep their
            ' text.
            If (CType(c, Label).TabIndex < 64) Then                 'Don't delete the text entry labels
                c.Text = ""                                         'Erase all label info
            End If
        Next
    End Sub
#End Region

#Region "Internal Control Functions"

    ''' <summary>
    ''' Writes received data to the label contorls on the form display
    ''' </summary>
    ''' <param name="GroupData">2D array that contains data for this unit and group.  The array consists of serveral
    ''' rows (datapoints) and several columns (array elements).</param>
    ''' <remarks>Only displayed queues should show up here (Ignore non-displayed queues)</remarks>
    Private Sub ReDraw(ByVal GroupData As System.Array)
        ' Declared as Object so that each datapoint's per-queue values can be indexed
        ' late-bound below. Each one must hold at least 16 elements, because the rows run from
        ' 0 to 15.
        Dim QTotal, ByteCountLineL, ByteCountLineR As Object
        Dim QType, QNumber, qnum As Integer

        ' Any failure here, such as an index out of range or missing datapoint objects, is
        ' reported through PassError. Cells already written in this pass keep their new
        ' values.
        Try
            If GroupData Is Nothing Then Exit Sub                         'Skip refresh if no data

            ' The same indices that Init used to pick the datapoint objects select the entries
            ' of GroupData. The array therefore has to follow the group's datapoint order.
            QTotal = GroupData(GMIIIndex)               'Get datapoint data elements
            ByteCountLineL = GroupData(LineLeftIndex)
            ByteCountLineR = GroupData(LineRightIndex)

            ' Every control in Me.Controls is a Label. Adding any other control type would
            ' make this loop throw before any cell is painted.
            For Each c As Label In Me.Controls               'Display queue contents
                ' TabIndex is the cell id. 0-47 are the data cells made in New, and 70-95 are
                ' the designer labels.
                qnum = c.TabIndex                                             'Use index to locate column element
                If (qnum < 48) Then
                    ' For example, qnum 37 gives column 2 (drop port) and row 5. qnum 21 gives
                    ' column 1 (right line port) and row 5.
                    QType = CType(qnum \ 16, Integer)                         'Get queue type from column element
                    ' Row 0 is the top row, beside the "7+ (Highest)" label, so QNumber runs
                    ' top to bottom and does not follow the label's queue number.
                    QNumber = CType(qnum Mod 16, Integer)                     'Set queue priorty number
                    Select Case QType
                        Case 2                                                'Gmii
                            ' Only even rows (0, 2, ... 14), which sit beside the "+" labels,
                            ' get drop port values. Odd rows always show "-". ShowLeft and
                            ' ShowRight do not affect this column.
                            If (Not IsNotActive) And ((QNumber And 1) = 0) Then         'Only load data if text displayed and line data
                                c.Text = CStr(QTotal(QNumber))
                                c.Tag = dpGmii.Description            'Set description when cell is entered
                            Else
                                c.Text = "-"
                                ' CellEnter passes the Tag as help text, so hovering a
                                ' greyed-out cell shows "disabled".
                                c.Tag = "disabled"
                            End If
                        Case 1
                            If (Not IsNotActive) And (ShowRight) Then         'Only load data if text displayed and line data
                                c.Text = CStr(ByteCountLineR(QNumber))
                                c.Tag = dpLineRight.Description            'Set description when cell is entered
                            Else
                                c.Text = "-"
                                c.Tag = "disabled"
                            End If
                        Case 0
                            If (Not IsNotActive) And (ShowLeft) Then         'Only load data if text displayed and line data
                                c.Tag = dpLineLeft.Description            'Set description when cell is entered
                                c.Text = CStr(ByteCountLineL(QNumber))
                            Else
                                c.Text = "-"
                                c.Tag = "disabled"
                            End If
                    End Select
                Else                                                            'Set column header descriptions
                    ' 76, 77 and 78 are Label1, Label2 and Label3, the "Outputted" headers
                    ' over the left, right and drop columns. Their Tag follows the same rules
                    ' as the column they head. Other designer labels are left untouched.
                    Select Case qnum
                        Case 76
                            If (Not IsNotActive) And (ShowLeft) Then         'Only load data if text displayed and line data
                                c.Tag = dpLineLeft.Description            'Set description when cell is entered
                            Else
                                c.Tag = "disabled"
                            End If
                        Case 77
                            If (Not IsNotActive) And (ShowRight) Then         'Only load data if text displayed and line data
                                c.Tag = dpLineRight.Description            'Set description when cell is entered
                            Else
                                c.Tag = "disabled"
                            End If
                        ' The drop column header only depends on IsNotActive, because no
                        ' show/hide property exists for it.
                        Case 78
                            If Not IsNotActive Then            'Only load data if text displayed
                                c.Tag = dpGmii.Description            'Set description when cell is entered
                            Else
                                c.Tag = "disabled"
                            End If
                    End Select
                End If
            Next

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".Redraw")          'Pass any error information back to the main program
        End Try
    End Sub

    Private Sub CellEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The Tag is "", "disabled" or a datapoint description, depending on the last Reset or
        ' ReDraw.
        RaiseEvent OnHelpDescriptionChange(CStr(CType(sender, Label).Tag))         'send current datapoint description
    End Sub

    Private Sub CellLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        RaiseEvent OnHelpDescriptionChange("")                                        'no description
    End Sub

    ''' <summary>
    ''' Relies on Init having assigned the three datapoints. The "Drop Port" header shows the
    ''' GmiiPassed description, the same one used for the drop column cells.
    ''' </summary>
    Private Sub TitleEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblByteCountLineR.MouseEnter, lblByteCountRear.MouseEnter, lblByteCountLineL.MouseEnter
        Dim Desc As String = ""
        If sender Is lblByteCountLineL Then
            Desc = dpLineLeft.Description
        ElseIf sender Is lblByteCountLineR Then
            Desc = dpLineRight.Description
        ElseIf sender Is lblByteCountRear Then
            Desc = dpGmii.Description
        End If

        RaiseEvent OnHelpDescriptionChange(Desc)                                        'Pass datapoint description
    End Sub

    Private Sub TitleLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblByteCountLineR.MouseLeave, lblByteCountRear.MouseLeave, lblByteCountLineL.MouseLeave
        RaiseEvent OnHelpDescriptionChange("")                                        'no description
    End Sub

    ''' <summary>
    ''' The help text here is fixed per label and does not depend on the datapoints or on
    ''' IsNotActive.
    ''' </summary>
    Private Sub QueueEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblB7p.MouseEnter, lblB6p.MouseEnter, lblB5p.MouseEnter, _
        lblB4p.MouseEnter, lblB3p.MouseEnter, lblB2p.MouseEnter, lblB1p.MouseEnter, lblB0p.MouseEnter, _
        lblB6m.MouseEnter, lblB5m.MouseEnter, lblB4m.MouseEnter, lblB3m.MouseEnter, lblB2m.MouseEnter, lblB1m.MouseEnter, lblB0m.MouseEnter, _
        lblB7m.MouseEnter

        Dim Desc As String
        If sender Is lblB7p Then
            Desc = "Number of bytes egressing priority queue #7 (highest priority) originating from a line port"
        ElseIf sender Is lblB6p Then
            Desc = "Number of bytes egressing priority queue #6 originating from a line port"
        ElseIf sender Is lblB5p Then
            Desc = "Number of bytes egressing priority queue #5 originating from a line port"
        ElseIf sender Is lblB4p Then
            Desc = "Number of bytes egressing priority queue #4 originating from a line port"
        ElseIf sender Is lblB3p Then
            Desc = "Number of bytes egressing priority queue #3 originating from a line port"
        ElseIf sender Is lblB2p Then
            Desc = "Number of bytes egressing priority queue #2 originating from a line port"
        ElseIf sender Is lblB1p Then
            Desc = "Number of bytes egressing priority queue #1 originating from a line port"
        ElseIf sender Is lblB0p Then
            Desc = "Number of bytes egressing priority queue #0 (lowest priority) originating from a line port"
        ElseIf sender Is lblB6m Then
            Desc = "Number of bytes egressing priority queue #6 originating from a drop port"
        ElseIf sender Is lblB5m Then
            Desc = "Number of bytes egressing priority queue #5 originating from a drop port"
        ElseIf sender Is lblB4m Then
            Desc = "Number of bytes egressing priority queue #4 originating from a drop port"
        ElseIf sender Is lblB3m Then
            Desc = "Number of bytes egressing priority queue #3 originating from a drop port"
        ElseIf sender Is lblB2m Then
            Desc = "Number of bytes egressing priority queue #2 originating from a drop port"
        ElseIf sender Is lblB1m Then
            Desc = "Number of bytes egressing priority queue #1 originating from a drop port"
        ElseIf sender Is lblB0m Then
            Desc = "Number of bytes egressing priority queue #0 (lowest priority) originating from a drop port"
        Else
            Desc = "Number of bytes egressing priority queue #7 (highest priority) originating from a drop port"
        End If
        RaiseEvent OnHelpDescriptionChange(Desc)                                          'Pass datapoint description
    End Sub

    Private Sub QueueLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblB7p.MouseLeave, lblB6p.MouseLeave, lblB5p.MouseLeave, _
        lblB4p.MouseLeave, lblB3p.MouseLeave, lblB2p.MouseLeave, lblB1p.MouseLeave, lblB0p.MouseLeave, _
        lblB6m.MouseLeave, lblB5m.MouseLeave, lblB4m.MouseLeave, lblB3m.MouseLeave, lblB2m.MouseLeave, lblB1m.MouseLeave, lblB0m.MouseLeave, _
        lblB7m.MouseLeave

        RaiseEvent OnHelpDescriptionChange("")
    End Sub
#End Region


#Region "valrevexCustomForm Property Item and Partial Property Functions"

    Private Function ConfigureCount(ByVal BothSides As Boolean) As Short Implements DatapointCustomControl.ConfigureCount
        ' Must stay 0 while Configure returns no values.
        Return 0S
    End Function

    Public ReadOnly Property IsEdited() As Boolean Implements DatapointCustomControl.IsEdited
        Get
            Return False                      'Not used, always read only
        End Get
    End Property

    Private ReadOnly Property UndoCount() As Short Implements DatapointCustomControl.UndoCount
        Get
            Return 0S           'Not used
        End Get
    End Property

    Private ReadOnly Property ArrayAndDatapointIndices() As System.Array Implements DatapointCustomControl.DatapointAndArrayIndices
        Get
            Return Nothing          'Don't set, not used with this control
        End Get
    End Property

    Private ReadOnly Property ControlType() As DatapointCustomControlTypes Implements valrevexCustomControl.ControlType
        Get
            ' Identifies this control type to the host.
            Return DatapointCustomControlTypes.valrevexGbeTraffPassed
        End Get
    End Property

    Private ReadOnly Property GroupIndex() As Integer Implements DatapointCustomControl.GroupIndex
        Get
            ' Returns the 1-based group index from valrevexGrpIndex, not the 0-based position
            ' that Init uses.
            Return grpindex             'return group index
        End Get
    End Property

#End Region

End Class
