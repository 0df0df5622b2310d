Option Explicit On
Imports VALREVEX.Service.Data
Imports System.ComponentModel

#Region " Class Documentation "
''' <summary>
''' A custom user control that displays the lost (dropped) frames due to queue overflow.
''' </summary>
''' <remarks>
''' A custom user control that displays the lost (dropped) frames due to queue overflow
''' for the CI-GBE.  The output is arranged on a grid and covers all priorities.
''' </remarks>
#End Region
''' <summary>
''' This control only displays. Its configure, undo, edit and value-array members return zero, False
''' or Nothing, and only RefreshFromArray puts values on screen.
''' </summary>
<CLSCompliant(False)> _
Public Class valrevexGbeTraffLost
    Inherits UserControl
    Implements DatapointCustomControl


#Region "Private Data"

    ' Datapoint Name
    Private Const nameGMII As String = "GmiiLost"
    ''' <summary>
    ''' These names must match datapoint names in the group, because Init looks each one up by name.
    ''' </summary>
    Private Const nameLineRight As String = "LineRightLost"
    Private Const nameLineLeft As String = "LineLeftLost"

    ' Subscription group index
    Private grpindex As Short = 0

    ' Control datapoints
    Private dpGMII As IDatapoint = Nothing
    Private dpLineRight As IDatapoint = Nothing
    Private dpLineLeft As IDatapoint = Nothing

    ' Control datapoint indices
    Private GMIIIndex As Integer
    Private LineRightIndex As Integer
    Private LineLeftIndex As Integer

    ' Caption display state
    Dim IsNotActive As Boolean             ' Disable text painting flag

    ' Side display state
    Dim ShowLeft As Boolean = True        ' Displays the left line port values
    Dim ShowRight As Boolean = True       ' Displays the right line port values
    Dim ShowSgmii As Boolean = True       ' Displays the gmii port values

#End Region

#Region "Construction"

    ''' <summary>Creates an instance of the class valrevexGbeTraffLost.</summary>
    ''' <remarks>The class's user control is arranged into a 16 X 3 grid.
    ''' Column 1 = Left Line Port
    ''' Column 2 = Right Line Port
    ''' Column 3 = Drop Port
    ''' </remarks>
    Public Sub New()
        MyBase.New()
        Dim i As Integer

        ' Initializes the designer controls
        InitializeComponent()

        ' Create a matrix of Labels
        For i = 0 To 47
            Dim GridCell As Label = New Label()
            ' Cells are added after the designer labels, so For Each over Controls reaches the
            ' headings before the cells. Every child must be a Label, because the loops cast each
            ' control to one.
            Me.Controls.Add(GridCell)
            ' Height and Width are set before Top and Left because those positions are computed
            ' from them.
            GridCell.Height = 15
            GridCell.Width = 132
            ' The row comes from i Mod 16 and the port column from i \ 16. For i = 17, Top is 47 +
            ' 1 * 15 = 62 and Left is 98 + 1 * 132 = 230, which is the right line port cell level
            ' with the "7-" label.
            GridCell.Top = 47 + (i Mod 16) * (GridCell.Height)
            GridCell.Left = 98 + (i \ 16) * (GridCell.Width)
            ' ReDraw and Reset tell grid cells apart by TabIndex alone. Cells use 0 to 47 and
            ' every designer label uses 70 or more, so the two ranges must not overlap.
            GridCell.TabIndex = i
            GridCell.BorderStyle = BorderStyle.Fixed3D
            GridCell.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            GridCell.TextAlign = ContentAlignment.MiddleCenter

            ' CellEnter sends the cell's Tag as help text, so a hidden cell reports "disabled" and
            ' a reset cell an empty string.
            AddHandler GridCell.MouseEnter, AddressOf CellEnter
            AddHandler GridCell.MouseLeave, AddressOf CellLeave
        Next
    End Sub

#End Region

#Region "Control Properties"

    ''' <summary>Sets the panel subscriptions group index for this control.</summary>
    <DefaultValue(0), _
    CategoryAttribute("_VistaNET"), _
    DescriptionAttribute("The subscription group index for this datapoint")> _
    Public Property valrevexGrpIndex() As Integer
        Get
            valrevexGrpIndex = grpindex
        End Get
        Set(ByVal Value As Integer)
            grpindex = Value
        End Set
    End Property

    ''' <summary>Disables the drawing of the Module text and Parameter values.</summary>
    <CategoryAttribute("_VistaNET"), _
     DescriptionAttribute("Disable the text painting for this control.  Used to disable the control text output.")> _
        Public Property valrevexDisableText() As Boolean
        Get
            valrevexDisableText = IsNotActive
        End Get
        Set(ByVal Value As Boolean)
            ' The ReDraw call below does not repaint; the new flag applies on the next data
            ' refresh.
            IsNotActive = Value

            ' Redraw the parameter value label objects
            ReDraw(Nothing)
        End Set
    End Property

    ''' <summary>Determines whether to draw the left line port values.</summary>
    <CategoryAttribute("_VistaNET"), _
     DescriptionAttribute("Disable painting of left line port values")> _
      Public Property valrevexShowLeft() As Boolean
        Get
            valrevexShowLeft = ShowLeft
        End Get
        Set(ByVal Value As Boolean)
            ShowLeft = Value

            ' Redraw the parameter value label objects
            ReDraw(Nothing)
        End Set
    End Property

    ''' <summary>Determines whether to draw the right line port values.</summary>
    <CategoryAttribute("_VistaNET"), _
     DescriptionAttribute("Disable painting of right line port values")> _
      Public Property valrevexShowRight() As Boolean
        Get
            valrevexShowRight = ShowRight
        End Get
        Set(ByVal Value As Boolean)
            ShowRight = Value

            ' Redraw the parameter value label objects
            ReDraw(Nothing)
        End Set
    End Property

#End Region

#Region "Common Control Interface (On Initialize/On Configure)"

    ''' <summary>Returns the object's View data in order to save and restore the control's state.</summary>
    ''' <remarks>
    ''' The VALREVEX framework calls this routine in order to save the object's View to a Layout data
    ''' stream. The passed array is loaded with the values for the specific group.  This routine is not used by this control.
    ''' </remarks>
    ''' <param name="Values"></param>
    Public Sub GetValueArray(ByRef Values As System.Array)
        Values = Nothing
    End Sub

    ''' <summary>Returns the object's View data index values.</summary>
    ''' <remarks>
    ''' Returns an Integer array containing the names of the class's contained UserControl datapoints.
    ''' This routine is not used by this control.
    ''' </remarks>
    ''' <paramref name="ArrayIndices">Array containing the object's View datapoint indices</paramref>
    Public Sub GetIndicesArray(ByRef ArrayIndices As System.Array)
        ArrayIndices = Nothing
    End Sub

#End Region

#Region "DatapointCustomControl - Interface To VALREVEX Framework"

    ''' <summary>Links a Form's event handler to the class's datapoint value change event.</summary>
    ''' <remarks>This control is not used.  It simply passes along this event to the parent process.</remarks>
    Private Event OnValueChange As ValueChangeHandler Implements DatapointCustomControl.OnValueChanged

    ''' <summary>Links a Form's event handler to the class's help description change event.</summary>
    Public Event OnHelpDescriptionChange As HelpChangeHandler Implements valrevexCustomControl.OnHelpDescriptionChange

    ''' <summary>Links a Form's event handler to the class's custom control error event.</summary>
    ''' <remarks>This control is not used.  It simply passes along the custom control error event to the parent process.</remarks>
    Private Event PassError As PassErrorHandler Implements valrevexCustomControl.OnError

    ''' <summary>Returns the enumerated value for a custom control.</summary>
    ''' <value>Enumerated object type stored in DatapointCustomControlTypes.</value>
    Private ReadOnly Property valrevexControlType() As DatapointCustomControlTypes Implements valrevexCustomControl.ControlType
        Get
            valrevexControlType = DatapointCustomControlTypes.CustomTypeGbeTraffLostVALREVEX
        End Get
    End Property

    ''' <summary>Returns the object's group index value.</summary>
    ''' <value>Integer containing the control's group index.</value>
    Private ReadOnly Property valrevexGroupIndex() As Integer Implements DatapointCustomControl.GroupIndex
        Get
            valrevexGroupIndex = grpindex
        End Get
    End Property

    ''' <summary>Returns the count of datapoints to be configured.</summary>
    ''' <returns>Short indicating the datapoint count.</returns>
    Private Function valrevexConfigureCount(ByVal BothSides As Boolean) As Short Implements DatapointCustomControl.ConfigureCount
        valrevexConfigureCount = 0
    End Function

    ''' <summary>Returns when this class has changed its datapoint values.</summary>
    ''' <value>True when the datapoint values are changed.  False when the datapoint values are unchanged.</value>
    Public ReadOnly Property IsEdited() As Boolean Implements DatapointCustomControl.IsEdited
        Get
            IsEdited = False
        End Get
    End Property

    ''' <summary>Returns the count of datapoints that can be undone.</summary>
    ''' <returns>Short containing the count of datapoints that can be undone.</returns>
    Private ReadOnly Property valrevexUndoCount() As Short Implements DatapointCustomControl.UndoCount
        Get
            valrevexUndoCount = 0
        End Get
    End Property

    ''' <summary>Returns the array of datapoint indices.</summary>
    ''' <returns>System.Array containing the datapoint indices.</returns>
    Private ReadOnly Property valrevexDatapointAndArrayIndices() As System.Array Implements DatapointCustomControl.DatapointAndArrayIndices
        Get
            valrevexDatapointAndArrayIndices = Nothing
        End Get
    End Property

    ''' <summary>Used for creating Tag value for a label value.</summary>
    ''' <returns>Mask that contains the value's tag information for storing with value.</returns>
    Public Function ValueTag(ByVal Val As Object) As Byte
        ValueTag = 0
    End Function

    ''' <summary>Determines whether the datapoints can be undone.</summary>
    ''' <remarks>Always returns Ok to allow undo of the datapoint.  Datapoint was edited.</remarks>
    Private ReadOnly Property valrevexAccess() As DatapointAccess Implements DatapointCustomControl.Access
        Get
            valrevexAccess = DatapointAccess.Ok
        End Get
    End Property

    ''' <summary>Used to link this class to its parent CMDataCollector.  Called once when the control is initialized.</summary>
    ''' <remarks>
    ''' The application framework calls this routine when the control is loaded.
    ''' It is used once during the application for this particular instance of the object's VALREVEX datapoints.
    ''' It is also used to initialize the control.
    ''' Used to obtain the VALREVEX.Service Unit data and datapoint index.
    ''' </remarks>
    ''' <param name="Obj">Object passed to this control. Unit in this case.</param>
    ''' <param name="Data">Data for this control. (May be empty on initialization)</param>
    Private Sub valrevexInit(ByVal Obj As Object, ByVal Data As System.Array) Implements valrevexCustomControl.Init
        'SIL-215 start

        Dim Grp As IGroup
        Dim Unit As IUnit

        Try
            ' Get the datapoint group and index
            Unit = CType(Obj, IUnit)
            ' grpindex is treated as 1-based here, so valrevexGrpIndex must hold the group number
            ' before Init runs.
            Grp = Unit.Groups(grpindex - 1)

            GMIIIndex = Grp.DatapointIndexByName(nameGMII)
            LineLeftIndex = Grp.DatapointIndexByName(nameLineLeft)
            LineRightIndex = Grp.DatapointIndexByName(nameLineRight)
            dpGMII = Grp.Datapoints(GMIIIndex)
            dpLineLeft = Grp.Datapoints(LineLeftIndex)
            dpLineRight = Grp.Datapoints(LineRightIndex)

            Me.Enabled = True
            ' If we have a data values to restore.
            If Not Data Is Nothing Then
                ' The datapoint indices are resolved first because ReDraw reads the data array at
                ' those positions.
                valrevexRefreshFromArray(Data)
            End If
        Catch ex As Exception
            ' While the control is disabled, valrevexRefreshFromArray ignores every later update, so a
            ' failed Init leaves the grid without values until a later Init succeeds.
            Me.Enabled = False
            RaiseEvent PassError(ex, Me.Name + ".Init")
        End Try
        'SIL-215 stop
    End Sub

    ''' <summary>Closes the current instance of the control.</summary>
    Private Sub Cancel() Implements DatapointCustomControl.Cancel
        ' Do nothing since we did not have to open an editor
    End Sub

    ''' <summary>Returns the configured datapoints built by the VALREVEX Control Panel dialog.</summary>
    ''' <remarks>This routine is not used by this control.</remarks>
    ''' <paramref name="BothSides">True if both sides of the datapoint array are to be written. False otherwise.</paramref>
    ''' <paramref name="ConfigValues">Array containing the string values to configure</paramref>
    ''' <paramref name="ConfigIndices">Array containing the datapoint index values</paramref>
    Private Sub valrevexConfigure(ByVal BothSides As Boolean, ByRef ConfigValues As System.Array, ByRef ConfigIndices As System.Array) Implements DatapointCustomControl.Configure
        ConfigValues = Nothing
        ConfigIndices = Nothing
    End Sub

    ''' <summary>Returns the datapoints that were undone through the undo method.</summary>
    ''' <remarks>This routine is not used by this control.</remarks>
    ''' <param name="Values">Array containing the undone string values.</param>
    ''' <param name="ArrayIndices">Array containing the datapoint index values.</param>
    Private Sub valrevexUndo(ByRef Values As System.Array, ByRef ArrayIndices As System.Array) Implements DatapointCustomControl.Undo
        Values = Nothing
        ArrayIndices = Nothing
    End Sub

    ''' <summary>Subroutine used indicate that the datapoint value changed and used for viewing the datapoint results on the screen.</summary>
    ''' <param name="Va">Array containing the changed datapoint value.</param>
    Private Sub valrevexRefreshFromArray(ByVal Va As System.Array) Implements DatapointCustomControl.RefreshFromArray
        'SIL-215
        If Me.Enabled Then
            ' Updates are dropped while disabled, which is how a failed Init stops all further
            ' drawing.
            ReDraw(Va)
        End If
    End Sub

    ''' <summary>Used to indicate that a configure was done.  Used to set the IsEdited value.</summary>
    ''' <param name="Result">Enumerated code indicating the result of the configure request.</param>
    ''' <remarks>This routine is not used by this control.</remarks>
    Private Sub valrevexConfigureDone(ByVal Result As ConfigureResult) Implements DatapointCustomControl.ConfigureDone
    End Sub

    ''' <summary>Sets the value of a specified datapoint.</summary>
    ''' <param name="DatapointIndex">Datapoint index to be set.</param>
    ''' <param name="ArrayIndex">Datapoint array index to be set. ArrayIndex ranges from 0 to 255.</param>
    ''' <param name="Value">Value of the datapoint.</param>
    Public Sub SetValue(ByVal DatapointIndex As Short, ByVal ArrayIndex As Short, ByVal Value As Object)
    End Sub

    ''' <summary>Resets this instance of the control.</summary>
    Public Sub Reset()
        ' The 64 test splits grid cells (TabIndex 0 to 47) from designer labels (70 and up). Cells
        ' lose their text and help tag, while headings and queue names keep their text and are
        ' only tagged "disabled".
        Dim Box As Label
        ' A failing step is skipped and the loop carries on with the next control.
        On Error Resume Next

        ' Reset all inner text
        For Each Box In Me.Controls
            ' Is this a parameter label?
            If Box.TabIndex < 64 Then
                Box.Text = ""
                Box.Tag = ""
            Else
                Box.Tag = "disabled"
            End If
        Next Box
    End Sub

    ''' <summary>Resets the datapoint data for the current instance of the control.</summary>
    Public Sub ResetData()
        ' Unlike Reset, only cell text is cleared here. Tags stay, so hovering a cell still
        ' reports its last description.
        Dim Box As Label

        On Error Resume Next

        ' Reset all inner text
        For Each Box In Me.Controls
            ' Is this a parameter label?
            If Box.TabIndex < 64 Then Box.Text = ""
        Next Box
    End Sub

#End Region

#Region "Private Methods"

    ''' <summary>Subroutine used to draw the data values to the screen.</summary>
    ''' <param name="GroupData">Array containing the datapoint values.</param>
    Private Sub ReDraw(ByVal GroupData As System.Array)
        Dim boxIndex As Integer
        Dim Line As Integer
        Dim Column As Integer
        Dim Box As Label

        Dim dpGmiiData As Object
        Dim dpLinel As Object
        Dim dpLiner As Object

        Try
            ' The property setters pass Nothing, so changing valrevexDisableText, valrevexShowLeft or
            ' valrevexShowRight alters nothing on screen until the next RefreshFromArray brings data.
            If GroupData Is Nothing Then Exit Sub

            ' Only interrogate first element in the datapoint array
            dpGmiiData = GroupData(GMIIIndex)
            'sil-529 start
            'Jan11.2012
            dpLinel = GroupData(LineLeftIndex)
            dpLiner = GroupData(LineRightIndex)
            'sil-529 stop
            ' Load the values into the labels
            For Each Box In Me.Controls
                ' Get the ObjectIndex for this label
                boxIndex = Box.TabIndex

                ' Defined cells?
                If boxIndex < 48 Then
                    ' Determine the column and row for this cell
                    Line = boxIndex \ 16
                    Column = boxIndex Mod 16

                    'sil-529 start
                    'Jan11.2012
                    Select Case Line
                        Case 2 ' Drop Port
                            ' Only even rows carry drop-port values. Rows alternate "+" and "-"
                            ' for each priority, starting with 7+ at row 0, so row 4 (5+) shows
                            ' element 4 while row 5 (5-) shows "-". The drop port has no show flag
                            ' of its own; only valrevexDisableText hides it.
                            If Not IsNotActive And ((Column And &H1) = 0) Then ' Is the display of this parameter allowed
                                ' Each element of GroupData is indexed again late-bound. The left
                                ' and right arrays need 16 entries and the drop array at least 15;
                                ' otherwise the exception ends the loop.
                                Box.Text = CStr(dpGmiiData(Column))        ' Display the value
                                Box.Tag = dpGMII.Description
                            Else
                                Box.Text = "-"                  ' Displays a "-"
                                Box.Tag = "disabled"       ' Disable the text
                            End If
                        Case 1 ' Right Line Port
                            If Not IsNotActive And ShowRight Then ' Is the display of this parameter allowed
                                Box.Text = CStr(dpLiner(Column))        ' Display the value
                                Box.Tag = dpLineRight.Description
                            Else
                                Box.Text = "-"              ' Displays a "-"
                                Box.Tag = "disabled"        ' Disable the text
                            End If
                        Case 0 ' Left Line Port
                            If Not IsNotActive And ShowLeft Then ' Is the display of this parameter allowed
                                Box.Tag = dpLineLeft.Description
                                Box.Text = CStr(dpLinel(Column))        ' Display the value
                            Else
                                Box.Text = "-"              ' Displays a "-"
                                Box.Tag = "disabled"    ' Disable the text
                            End If
                    End Select
                Else ' Process the column headings

                    Select Case boxIndex
                        ' 75, 76 and 77 are the designer TabIndex values of lblLineLeftLost,
                        ' lblLineRightLost and lblDropLost. Renumbering those labels in the
                        ' designer breaks this mapping.
                        Case 75
                            If Not IsNotActive And ShowLeft Then
                                Box.Tag = dpLineLeft.Description
                            Else
                                Box.Tag = "disabled"
                            End If
                        Case 76
                            If Not IsNotActive And ShowRight Then
                                Box.Tag = dpLineRight.Description
                            Else
                                Box.Tag = "disabled"
                            End If
                        Case 77
                            If Not IsNotActive Then
                                Box.Tag = dpGMII.Description
                            Else
                                Box.Tag = "disabled"
                            End If
                    End Select

                End If
            Next Box
        Catch ex As Exception
            ' Cells visited before a failure keep their new values, and the rest keep their old
            ' ones.
            RaiseEvent PassError(ex, Me.Name + ".Redraw")
        End Try
    End Sub


#End Region

#Region " Event Handlers "

    ''' <summary>Handles the mouse pointer entering the cell event.</summary>
    Private Sub CellEnter(ByVal sender As Object, ByVal e As System.EventArgs)

        ' Set event to display on Status bar
        RaiseEvent OnHelpDescriptionChange(CStr(CType(sender, Label).Tag))
    End Sub

    ''' <summary>Handles the mouse pointer leaving the cell event.</summary>
    Private Sub CellLeave(ByVal sender As Object, ByVal e As System.EventArgs)

        ' Turn off Status bar
        RaiseEvent OnHelpDescriptionChange(String.Empty)
    End Sub

    ''' <summary>Handles the mouse pointer entering the title cell event.</summary>
    Private Sub TitleEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblDropLost.MouseEnter, lblLineRightLost.MouseEnter, _
    lblLineLeftLost.MouseEnter

        Dim statustext As String = String.Empty

        'Jan11.2012
        If sender Is lblLineLeftLost Then
            ' These descriptions come from the datapoints resolved in Init.
            statustext = dpLineLeft.Description
        ElseIf sender Is lblLineRightLost Then
            statustext = dpLineRight.Description
        ElseIf sender Is lblDropLost Then
            statustext = dpGMII.Description
        End If
        'sil-529 stop
        ' Set event to display on Status bar
        RaiseEvent OnHelpDescriptionChange(statustext)
    End Sub

    ''' <summary>Handles the mouse pointer leaving the title cell event.</summary>
    Private Sub TitleLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblDropLost.MouseLeave, lblLineRightLost.MouseLeave, _
    lblLineLeftLost.MouseLeave

        ' Turn off Status bar
        RaiseEvent OnHelpDescriptionChange(String.Empty)
    End Sub

    ''' <summary>Handles the mouse pointer entering the cell event.</summary>
    Private Sub QueueEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblP0m.MouseEnter, lblP1m.MouseEnter, lblP2m.MouseEnter, lblP3m.MouseEnter, lblP4m.MouseEnter, _
    lblP5m.MouseEnter, lblP6m.MouseEnter, lblP7m.MouseEnter, lblP0p.MouseEnter, lblP1p.MouseEnter, lblP2p.MouseEnter, lblP3p.MouseEnter, lblP4p.MouseEnter, _
    lblP5p.MouseEnter, lblP6p.MouseEnter, lblP7p.MouseEnter

        Dim statustext As String

        'Jan11.2012
        If sender Is lblP7p Then
            statustext = "Number of frames discarded from priority queue #7 (highest priority) originating from a line port"
        ElseIf sender Is lblP6p Then
            statustext = "Number of frames discarded from priority queue #6 originating from a line port"
        ElseIf sender Is lblP5p Then
            statustext = "Number of frames discarded from priority queue #5 originating from a line port"
        ElseIf sender Is lblP4p Then
            statustext = "Number of frames discarded from priority queue #4 originating from a line port"
        ElseIf sender Is lblP3p Then
            statustext = "Number of frames discarded from priority queue #3 originating from a line port"
        ElseIf sender Is lblP2p Then
            statustext = "Number of frames discarded from priority queue #2 originating from a line port"
        ElseIf sender Is lblP1p Then
            statustext = "Number of frames discarded from priority queue #1 originating from a line port"
        ElseIf sender Is lblP0p Then
            statustext = "Number of frames discarded from priority queue #0 (lowest priority) originating from a line port"
        ElseIf sender Is lblP6m Then
            statustext = "Number of frames discarded from priority queue #6 originating from a drop port"
        ElseIf sender Is lblP5m Then
            statustext = "Number of frames discarded from priority queue #5 originating from a drop port"
        ElseIf sender Is lblP4m Then
            statustext = "Number of frames discarded from priority queue #4 originating from a drop port"
        ElseIf sender Is lblP3m Then
            statustext = "Number of frames discarded from priority queue #3 originating from a drop port"
        ElseIf sender Is lblP2m Then
            statustext = "Number of frames discarded from priority queue #2 originating from a drop port"
        ElseIf sender Is lblP1m Then
            statustext = "Number of frames discarded from priority queue #1 originating from a drop port"
        ElseIf sender Is lblP0m Then
            statustext = "Number of frames discarded from priority queue #0 (lowest priority) originating from a drop port"
        Else
            ' lblP7m is the only handled label not tested above, so it reaches this branch. Any
            ' label added to the Handles list without its own test also lands here.
            statustext = "Number of frames discarded from priority queue #7 (highest priority) originating from a drop port"
        End If
        'sil-529 stop
        ' Set event to display on Status bar
        RaiseEvent OnHelpDescriptionChange(statustext)
    End Sub

    ''' <summary>Handles the mouse pointer leaving the cell event.</summary>
    Private Sub QueueLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblP0m.MouseLeave, lblP1m.MouseLeave, lblP2m.MouseLeave, lblP3m.MouseLeave, lblP4m.MouseLeave, _
    lblP5m.MouseLeave, lblP6m.MouseLeave, lblP7m.MouseLeave, lblP0p.MouseLeave, lblP1p.MouseLeave, lblP2p.MouseLeave, lblP3p.MouseLeave, lblP4p.MouseLeave, _
    lblP5p.MouseLeave, lblP6p.MouseLeave, lblP7p.MouseLeave

        ' Turn off Status bar
        RaiseEvent OnHelpDescriptionChange(String.Empty)
    End Sub

#End Region

End Class
