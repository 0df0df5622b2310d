' Shows a MAC address table of 23 rows and four columns (address, type, source port, Qvid), drawn
' from four array datapoints of a unit group, and lets the user mark Dynamic entries. Init finds
' the datapoints by name and stores their positions, RefreshFromArray copies each incoming group
' array into a received buffer and a displayed buffer, and ReDraw paints the labels from the
' displayed buffer for the section chosen by SubGroup. Row selections live in
' MacSelected/SelectedMac per displayed row, and track moves a mark after a refresh if the marked
' address shifts to another row. ConfigInProgress and a countdown decide when the table is blanked
' around a configuration.
Imports VALREVEX
Imports VALREVEX.Service
Imports VALREVEX.Service.Data
Imports VALREVEX.Service.Extensions

<CLSCompliant(False)> _
Public Class valrevexGbeMacTable
    Implements DatapointCustomControl

    ''' <summary>
    ''' Builds the 92 data labels in code, one per cell, and wires each one to the help and click
    ''' handlers.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

        'Create and arrange the labels to match the MAC table.
        Dim idx As Integer
        Dim lbl As Label

        ' Cells are created in column order, 23 per column, so idx 0–22 is the address column,
        ' 23–45 the type column, 46–68 the source port column and 69–91 the Qvid column.
        For idx = 0 To 91
            lbl = New Label
            Controls.Add(lbl)
            lbl.Height = 15
            ' TabIndex is the only link between a label and its cell: ReDraw, Reset, ResetData and
            ' CellClicked derive row and column from it, and they treat any label with TabIndex
            ' below 92 as a data cell.
            lbl.TabIndex = idx
            lbl.BorderStyle = BorderStyle.Fixed3D
            lbl.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            lbl.Text = "-"

            ' Each column has a fixed left edge and width, and every column's top uses the same
            ' row number, so idx 50 (row 4 of the source port column) lands at Top 26 + 4*15 = 86,
            ' Left 248.
            Select Case idx
                Case 0 To 22
                    lbl.Width = 132
                    lbl.Top = 26 + (idx Mod 23) * lbl.Height
                    lbl.Left = 32
                    lbl.Name = "MacAddr" & CStr(idx)
                Case 23 To 45
                    lbl.Width = 84
                    lbl.Top = 26 + (idx Mod 23) * lbl.Height
                    lbl.Left = 164
                    lbl.Name = "MacType" & CStr(idx - 23)
                Case 46 To 68
                    lbl.Width = 64
                    lbl.Top = 26 + (idx Mod 23) * lbl.Height
                    lbl.Left = 248
                    lbl.Name = "SrcPort" & CStr(idx - 46)
                Case 69 To 91
                    lbl.Width = 60
                    lbl.Top = 26 + (idx Mod 23) * lbl.Height
                    lbl.Left = 312
                    lbl.Name = "Qvid" & CStr(idx - 69)
            End Select

            ' Set help message handlers.
            AddHandler lbl.MouseEnter, AddressOf CellEnter
            AddHandler lbl.MouseLeave, AddressOf CellLeave
            AddHandler lbl.Click, AddressOf CellClicked
        Next
    End Sub

#Region "Variable declarations"
    ''' <summary>
    ''' An all-zero address marks an empty slot: ReDraw shows "-" for it, track drops any mark on
    ''' it, and isTableEmpty counts it as unused.
    ''' </summary>
    Const m_MacZero = "00:00:00:00:00:00"
    ''' <summary>
    ''' Names of the companion datapoints that Init looks up in the same group as the bound address
    ''' datapoint.
    ''' </summary>
    Dim MacPortName As String = "Src_Port"
    Dim QvidName As String = "Qvid"
    Dim MacTypeName As String = "MacType"
    Dim PvidName As String = "Pvid"

    ' used for valrevex interface
    Private dpname As String
    ''' <summary>
    ''' Treated as 1-based by Init, which reads unit.Groups(grpindex - 1), so the default of 0 makes
    ''' Init fail and disable the control.
    ''' </summary>
    Private grpindex As Int16 = 0
    ''' <summary>
    ''' Each datapoint index is stored as its group position plus one, and Init and RefreshFromArray
    ''' subtract one again before use.
    ''' </summary>
    Private dpindex As Int16
    Private dparrayindex As Int16 = 0
    Private dpMacPortindex As Int16 = 0
    Private dpQvidindex As Int16 = 0
    Private dpMacTypeindex As Int16 = 0
    Private dpPvidindex As Int16 = 0

    'control specific datapoint array
    Dim dpMacAddr As IDatapoint = Nothing
    Dim dpMacPort As IDatapoint = Nothing
    Dim dpQvid As IDatapoint = Nothing
    Dim dpMacType As IDatapoint = Nothing
    ''' <summary>
    ''' The Val buffers hold what the last refresh received and the Now buffers what ReDraw paints;
    ''' Cancel copies Val back over Now. Only elements 0–45 are filled and read.
    ''' </summary>
    Dim MacAddrNow(46) As String
    Dim MacAddrVal(46) As String
    Dim MacPortNow(46) As String
    Dim MacPortVal(46) As String
    Dim QvidNow(46) As String
    Dim QvidVal(46) As String
    Dim MacTypeNow(46) As String
    Dim MacTypeVal(46) As String

    Dim PvidNow As String
    Dim PvidVal As String

    ''' <summary>
    ''' One entry per displayed row (0–22): whether the row is marked, and the address it held when
    ''' marked, so track can notice when the table shifts under the mark.
    ''' </summary>
    Dim MacSelected(23) As Boolean
    Dim SelectedMac(23) As String

    ''' <summary>
    ''' The Boolean is the public flag; the Integer counts down refreshes after a configuration so
    ''' that the table is blanked once the count runs out.
    ''' </summary>
    Dim m_ConfigInProgress As Boolean
    Dim m_cfgInProgress As Integer

    ''' <summary>
    ''' When True, ReDraw paints every cell as "-" with the control's own back colour instead of the
    ''' data.
    ''' </summary>
    Dim IsNotActive As Boolean

    ''' <summary>
    ''' m_Index is the first buffer position of the shown section; every lookup adds the row and
    ''' wraps with Mod 46.
    ''' </summary>
    Dim m_Subgroup As Integer = 0
    Dim m_Index As Integer = 0

    ''' <summary>
    ''' Gates RefreshFromArray and Cancel: while True, incoming data is ignored and Cancel restores
    ''' the received values.
    ''' </summary>
    Dim m_IsEdited As Boolean
    Dim UndoIndicesCollection As New Collection
    Dim UndoValuesCollection As New Collection

    Dim m_FirmwareVersion As Integer = 0
    Dim m_UnitOption As Integer = 0
    Dim m_PvlanMode As String = ""

    'events
    Private Event OnValueChange As ValueChangeHandler Implements DatapointCustomControl.OnValueChanged
    Public Event OnHelpDescriptionChange As HelpChangeHandler Implements valrevexCustomControl.OnHelpDescriptionChange
    Private Event PassError As PassErrorHandler Implements valrevexCustomControl.OnError
    ''' <summary>
    ''' Raised on every successful refresh with "Empty" or "Non-Empty", judged only on the 23 rows
    ''' shown.
    ''' </summary>
    Public Event OnTableEmpty(ByVal TableState As String)
    ''' <summary>
    ''' Carries the displayed row (0–22), that row's address and whether the row is now marked.
    ''' </summary>
    Public Event OnMacSelected(ByVal idx As Integer, ByVal MacAddress As String, ByVal toDelete As Boolean)
#End Region

#Region "Property Declarations "
    <System.ComponentModel.Category("_VistaNET")> _
     <System.ComponentModel.Description("The datapoint name from units.xml this control binds to")> _
     Public Property valrevexDpName() As String
        Get
            Return dpname
        End Get
        Set(ByVal Value As String)
            dpname = Value
        End Set
    End Property


    <System.ComponentModel.Category("_VistaNET")> _
    <System.ComponentModel.Description("The subscription group index for this datapoint")> _
    <System.ComponentModel.DefaultValue(0)> _
    Public Property valrevexGrpIndex() As Integer
        Get
            Return grpindex
        End Get
        Set(ByVal Value As Integer)
            ' CShort throws OverflowException for values outside the Int16 range, so the property
            ' only takes values that fit.
            grpindex = CShort(Value)
        End Set
    End Property

    <System.ComponentModel.Description("Disable the text painting for this control.  " & _
            "Used to disable the control text output.")> _
    <System.ComponentModel.Category("_VistaNET")> _
    Public Property valrevexDisableText() As Boolean
        Get
            Return IsNotActive
        End Get
        Set(ByVal Value As Boolean)
            ' Takes effect only at the next ReDraw; setting it does not repaint.
            IsNotActive = Value
        End Set
    End Property

    Public Property SubGroup() As Integer
        Get
            Return m_Subgroup
        End Get
        Set(ByVal value As Integer)
            Dim ctl As Control
            Dim lbl As System.Windows.Forms.Label

            m_Subgroup = value

            ' Each subgroup starts 23 positions after the previous one; values outside 0–7 keep
            ' the previous m_Index.
            Select Case value
                Case 0
                    m_Index = 0
                Case 1
                    m_Index = 23
                Case 2
                    m_Index = 46
                Case 3
                    m_Index = 69
                Case 4
                    m_Index = 92
                Case 5
                    m_Index = 115
                Case 6
                    m_Index = 138
                Case 7
                    m_Index = 161
            End Select

            For Each ctl In Controls
                If TypeOf (ctl) Is Label Then
                    lbl = CType(ctl, System.Windows.Forms.Label)
                    ' Labels with TabIndex 110–132 show 1-based slot numbers: with SubGroup 1
                    ' (m_Index 23) the label at TabIndex 110 shows 24 and the one at 132 shows 46.
                    If lbl.TabIndex > 109 And lbl.TabIndex < 133 Then
                        lbl.Text = CStr(m_Index + lbl.TabIndex - 109)
                    End If
                End If
            Next

            ' Repaints immediately so the cells match the new section.
            ReDraw()
        End Set
    End Property

    Public ReadOnly Property TableEmpty() As Boolean
        Get
            ' Reads the displayed buffer, so it reflects the section chosen by SubGroup and any
            ' values not yet refreshed.
            Return isTableEmpty()
        End Get
    End Property

    Public Property ConfigInProgress() As Boolean
        Get
            Return m_ConfigInProgress
        End Get
        Set(ByVal Value As Boolean)
            m_ConfigInProgress = Value

            If Value Then
                m_cfgInProgress = 2     ' When Value is set to True need to ignore the next 2 Updates from the paint manager.
                                        ' which seems to be waiting for the second message to do the ajax call.  
                                        ' It seems to be sending all full groups regardless of subscriptions (after a timeout?).
                                        ' Implemented on 6/11/08 after release 1.23 (had inconsitent repaint of the table, to the prev state).
            Else
                ' Clearing the flag blanks the data cells at once; RefreshFromArray then counts
                ' down the two pending updates before blanking again.
                ResetData()
            End If
        End Set
    End Property

    Public Property FirmwareVersion() As Integer
        Get
            Return m_FirmwareVersion
        End Get
        Set(ByVal value As Integer)
            m_FirmwareVersion = value

            'Increase the width of the table if the PVLAN is enabled.
            If (m_UnitOption > 1 OrElse m_FirmwareVersion > 63) And m_PvlanMode = "Enabled" Then
                Width = 372
            Else
                Width = 312
            End If
        End Set
    End Property

    Public Property UnitOption() As Integer
        Get
            Return m_UnitOption
        End Get
        Set(ByVal value As Integer)
            Dim BridgeConfig As Integer
            m_UnitOption = value

            'The "PVLAN Mode Enable" field is only available when the UnitOption is 2 or 3.
            If m_UnitOption <= 1 AndAlso m_FirmwareVersion <= 63 Then
                BridgeConfig = 0
            Else
                BridgeConfig = 1
            End If

            'Increase the width of the table if the PVLAN is enabled.
            If BridgeConfig And m_PvlanMode = "Enabled" Then
                Width = 372
            Else
                Width = 312
            End If
        End Set
    End Property

    Public Property PvlanMode() As String
        Get
            Return m_PvlanMode
        End Get
        Set(ByVal value As String)
            Dim BridgeConfig As Integer
            m_PvlanMode = value

            'The "PVLAN Mode Enable" field is only available when the UnitOption is 2 or 3.
            If m_UnitOption <= 1 AndAlso m_FirmwareVersion <= 63 Then
                BridgeConfig = 0
            Else
                BridgeConfig = 1
            End If

            'Increase the width of the table if the PVLAN is enabled.
            If BridgeConfig And value = "Enabled" Then
                Width = 372
            Else
                Width = 312
            End If
        End Set
    End Property
#End Region

#Region "Interface Implemetantions"
    ''' <summary>
    ''' Read-only custom control get array of values for current datapoint.
    ''' </summary>
    ''' <param name="Values">Array of values for the current datapoint.</param>
    Public Sub GetValueArray(ByRef Values As System.Array)
        ' The control writes no values back through this interface, so both getters hand out
        ' Nothing.
        Values = Nothing
    End Sub

    ''' <summary>
    ''' Read-only custom control get array of indices for current datapoint.
    ''' </summary>
    ''' <param name="ArrayIndices">Array indices for the current datapoint.</param>
    Public Sub GetIndicesArray(ByRef ArrayIndices As System.Array)
        ArrayIndices = Nothing
    End Sub
#End Region

    Private ReadOnly Property ControlType() As DatapointCustomControlTypes Implements valrevexCustomControl.ControlType
        Get
            Return DatapointCustomControlTypes.Control_MacTable
        End Get
    End Property

    Private ReadOnly Property GroupIndex() As Integer Implements DatapointCustomControl.GroupIndex
        Get
            Return grpindex
        End Get
    End Property

    Public ReadOnly Property IsEdited() As Boolean Implements DatapointCustomControl.IsEdited
        Get
            Return m_IsEdited
        End Get
    End Property

    Private Function ConfigureCount(ByVal BothSides As Boolean) As Int16 Implements DatapointCustomControl.ConfigureCount
        Return GetConfigureCount()
    End Function

    Private ReadOnly Property UndoCount() As Int16 Implements DatapointCustomControl.UndoCount
        Get
            If UndoValuesCollection.Count = 0 Then
                Return 0
            Else
                ' Collection items are 1-based, so Count names the last item added; its Length is
                ' reported as the undo count.
                Return UndoValuesCollection.Item(UndoValuesCollection.Count).Length
            End If
        End Get
    End Property

    Private ReadOnly Property DatapointAndArrayIndices() As System.Array Implements DatapointCustomControl.DatapointAndArrayIndices
        Get
            ' Four blocks of 46 rows, one block per array datapoint, each row a pair of datapoint
            ' number and array element (0–45).
            Dim size As Integer = 46 * 4
            Dim indices As System.Array
            Dim r As Integer
            Try
                indices = System.Array.CreateInstance(System.Type.GetType("System.Int16"), size, 2)

                r = 0
                For s As Integer = 0 To 45
                    ' Rows 0–45 describe the address datapoint, 46–91 the source port, 92–137 the
                    ' Qvid and 138–183 the type; the Pvid datapoint is not listed.
                    indices(r, 0) = dpindex + 1
                    indices(r, 1) = s
                    r += 1
                Next

                For s As Integer = 0 To 45
                    indices(r, 0) = dpMacPortindex + 1
                    indices(r, 1) = s
                    r += 1
                Next

                For s As Integer = 0 To 45
                    indices(r, 0) = dpQvidindex + 1
                    indices(r, 1) = s
                    r += 1
                Next

                For s As Integer = 0 To 45
                    indices(r, 0) = dpMacTypeindex + 1
                    indices(r, 1) = s
                    r += 1
                Next

                DatapointAndArrayIndices = indices
            Catch ex As Exception
                RaiseEvent PassError(ex, Name & ".DpAndArrayIndices")
                Return Nothing
            End Try
        End Get
    End Property

    Public Function ValueTag(ByVal Val As Object) As Byte
        Return 0
    End Function

    Private ReadOnly Property Access() As DatapointAccess Implements DatapointCustomControl.Access
        Get
            ' Reported as read and write even though Configure and Undo return no values.
            Return DatapointAccess.Write Or DatapointAccess.Read
        End Get
    End Property

    Private Sub Init(ByVal Obj As Object, ByVal Data As System.Array) Implements valrevexCustomControl.Init
        Dim grp As IGroup
        Dim unit As IUnit

        Try
            unit = CType(Obj, IUnit)
            ' Any failure here or below, such as a missing group or a datapoint name not found, is
            ' caught at the end, which disables the control.
            grp = unit.Groups(grpindex - 1)

            ' The +1 here pairs with the -1 in every later lookup, so each stored index is the
            ' group position plus one.
            dpindex = CShort(grp.DatapointIndexByName(dpname) + 1)
            dpMacPortindex = CShort(grp.DatapointIndexByName(MacPortName) + 1)
            dpQvidindex = CShort(grp.DatapointIndexByName(QvidName) + 1)
            dpMacTypeindex = CShort(grp.DatapointIndexByName(MacTypeName) + 1)
            dpPvidindex = CShort(grp.DatapointIndexByName(PvidName) + 1)

            dpMacAddr = grp.Datapoints(dpindex - 1)
            dpMacPort = grp.Datapoints(dpMacPortindex - 1)
            dpQvid = grp.Datapoints(dpQvidindex - 1)
            dpMacType = grp.Datapoints(dpMacTypeindex - 1)

            ' Clears all 23 row marks so a new binding starts with nothing selected.
            For idx As Integer = 0 To 22
                MacSelected(idx) = False
                SelectedMac(idx) = ""
            Next

            m_ConfigInProgress = False
            m_cfgInProgress = 0

            ' Must come before RefreshFromArray, which skips all work while the control is
            ' disabled.
            Enabled = True
            If Not Data Is Nothing Then
                RefreshFromArray(Data)
            End If

        Catch ex As Exception
            ' A control that failed to bind stays disabled, so later refreshes are ignored.
            Enabled = False
            RaiseEvent PassError(ex, Name & ".Init")
        End Try
    End Sub

    Private Sub Cancel() Implements DatapointCustomControl.Cancel
        ' Only undoes when an edit flag is set; otherwise the displayed buffers already equal the
        ' received ones.
        If m_IsEdited = True Then
            m_IsEdited = False
            ' Copy the prev values to the current buffers.
            For idx As Integer = 0 To 45
                MacAddrNow(idx) = MacAddrVal(idx)
                MacPortNow(idx) = MacPortVal(idx)
                QvidNow(idx) = QvidVal(idx)
                MacTypeNow(idx) = MacTypeVal(idx)
                If idx < 23 Then
                    MacSelected(idx) = False
                    SelectedMac(idx) = ""
                End If
            Next
            PvidNow = PvidVal
            ReDraw()
        End If
    End Sub

    ''' <summary>
    ''' Nothing is ever sent from this control, so both outputs are Nothing and ConfigureCount
    ''' reports 0.
    ''' </summary>
    Private Sub Configure(ByVal BothSides As Boolean, ByRef ConfigValues As System.Array, ByRef ConfigIndices As System.Array) Implements DatapointCustomControl.Configure
        ConfigValues = Nothing
        ConfigIndices = Nothing
    End Sub

    Private Function GetConfigureCount() As Int16
        Return 0
    End Function

    Private Function GetUndoCount() As Int16
        Return 0
    End Function

    Private Sub ConfigureDone(ByVal Result As ConfigureResult) Implements DatapointCustomControl.ConfigureDone
    End Sub

    Private Sub Undo(ByRef Values As System.Array, ByRef ArrayIndices As System.Array) Implements DatapointCustomControl.Undo
        Try
            Values = Nothing
            ArrayIndices = Nothing

        Catch ex As Exception
            RaiseEvent PassError(ex, Name & ".Undo")
        End Try
    End Sub

    Private Sub RefreshFromArray(ByVal GroupData As System.Array) Implements DatapointCustomControl.RefreshFromArray
        Dim OldState As String
        Dim NewState As String

        Dim data As System.Array
        Dim MACportData As System.Array
        Dim MacTypeData As System.Array
        Dim QvidData As System.Array
        Dim PvidData As System.Array

        Try
            ' Incoming data is dropped while the control is disabled or edited, so user marks and
            ' edits are not overwritten.
            If Me.Enabled And Not m_IsEdited Then
                If GroupData IsNot Nothing Then
                    ' GroupData holds one entry per datapoint of the group, each itself an array;
                    ' a missing entry or one shorter than 46 throws and is reported through
                    ' PassError.
                    data = CType(GroupData.GetValue(dpindex - 1), System.Array)
                    MACportData = CType(GroupData.GetValue(dpMacPortindex - 1), System.Array)
                    QvidData = CType(GroupData.GetValue(dpQvidindex - 1), System.Array)
                    MacTypeData = CType(GroupData.GetValue(dpMacTypeindex - 1), System.Array)
                    PvidData = CType(GroupData.GetValue(dpPvidindex - 1), System.Array)

                    ' Each of the 46 slots is copied into both buffers, so a refresh discards any
                    ' difference between shown and received values.
                    For i As Integer = 0 To 45
                        MacAddrVal(i) = CStr(data.GetValue(i))
                        MacAddrNow(i) = MacAddrVal(i)

                        MacPortVal(i) = CStr(MACportData.GetValue(i))
                        MacPortNow(i) = MacPortVal(i)

                        QvidVal(i) = CStr(QvidData.GetValue(i))
                        QvidNow(i) = QvidVal(i)

                        MacTypeVal(i) = CStr(MacTypeData.GetValue(i))
                        MacTypeNow(i) = MacTypeVal(i)
                    Next

                    OldState = PvidVal
                    ' Pvid is a single value and is taken from element 0 of its array.
                    PvidVal = CStr(PvidData.GetValue(0))
                    PvidNow = PvidVal

                    If isTableEmpty() Then
                        NewState = "Empty"
                    Else
                        NewState = "Non-Empty"
                    End If
                    ' Raised on every refresh, not only when the state changes.
                    RaiseEvent OnTableEmpty(NewState)

                    ' The countdown runs only after ConfigInProgress has gone back to False: with
                    ' the count at 2, the first such refresh leaves 1 and the second reaches 0 and
                    ' blanks the cells, just before ReDraw repaints them.
                    If (m_ConfigInProgress = False) And (m_cfgInProgress > 0) Then
                        m_cfgInProgress = m_cfgInProgress - 1

                        If m_cfgInProgress = 0 Then
                            ResetData()
                        End If
                    End If

                    ' Repaints from the fresh buffers and then lets track move any marks whose
                    ' address changed row.
                    ReDraw()
                End If
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Name & ".UpdateArrays")
        End Try
    End Sub

    Public Sub SetValue(ByVal DatapointIndex As Int16, ByVal ArrayIndex As Int16, ByVal Value As Object)
    End Sub

    Public Sub Reset()
        For Each lbl As Label In Controls
            ' Data cells lose text, colour and help text; the other labels keep their text and
            ' lose only their help text.
            If lbl.TabIndex < 92 Then
                lbl.Text = ""
                lbl.BackColor = System.Drawing.SystemColors.Control
                lbl.Tag = ""
            Else
                lbl.Tag = ""
            End If
        Next
    End Sub

    Public Sub ResetData()
        For Each lbl As Label In Controls
            ' Unlike Reset, keeps each cell's Tag so hover help still works on the blanked table.
            If lbl.TabIndex < 92 Then
                lbl.Text = ""
                lbl.BackColor = System.Drawing.SystemColors.Control
            End If
        Next
    End Sub

#Region "Private routines"
    Private Sub ReDraw()
        Dim tabi As Integer
        Dim col As Integer
        Dim row As Integer
        Dim idx As Integer

        Try
            For Each lbl As Label In Controls
                tabi = lbl.TabIndex

                If tabi < 92 Then
                    ' Row and column come from the TabIndex and the buffer position from the
                    ' section: with m_Index 23, TabIndex 50 gives row 4, column 2 and position 27,
                    ' so it shows MacPortNow(27).
                    row = tabi Mod 23
                    col = tabi \ 23
                    idx = (m_Index + row) Mod 46

                    ' With text painting disabled every data cell looks unassigned, whatever the
                    ' buffers hold.
                    If Not IsNotActive Then
                        Select Case col
                            Case 0
                                ' Columns 0–2 decide emptiness by the row's address; a marked row
                                ' shows "-" on a Wheat background instead of its value.
                                If MacAddrNow(idx) = m_MacZero Then
                                    lbl.Text = "-"
                                    lbl.BackColor = System.Drawing.SystemColors.Control
                                Else
                                    If MacSelected(row) Then
                                        lbl.Text = "-"
                                        lbl.BackColor = System.Drawing.Color.Wheat
                                    Else
                                        lbl.Text = MacAddrNow(idx)
                                        lbl.BackColor = System.Drawing.SystemColors.Control
                                    End If
                                End If

                                ' The address column always shows the datapoint's general
                                ' description, not a per-value one.
                                If dpMacAddr Is Nothing Then
                                    lbl.Tag = ""
                                Else
                                    lbl.Tag = dpMacAddr.Description
                                End If

                            Case 1
                                ' Empty rows get the help text "Unused" in the type and port
                                ' columns.
                                If MacAddrNow(idx) = m_MacZero Then
                                    lbl.Text = "-"
                                    lbl.BackColor = System.Drawing.SystemColors.Control
                                    lbl.Tag = "Unused"
                                Else
                                    If MacSelected(row) Then
                                        lbl.Text = "-"
                                        lbl.BackColor = System.Drawing.Color.Wheat
                                    Else
                                        lbl.Text = MacTypeNow(idx)
                                        lbl.BackColor = System.Drawing.SystemColors.Control
                                    End If

                                    If dpMacType Is Nothing Then
                                        lbl.Tag = ""
                                    Else
                                        ' The lookup uses the text just painted, so a marked row
                                        ' looks up "-" rather than its real type.
                                        lbl.Tag = getHelpDescription(lbl, dpMacType)
                                    End If
                                End If

                            Case 2
                                If MacAddrNow(idx) = m_MacZero Then
                                    lbl.Text = "-"
                                    lbl.BackColor = System.Drawing.SystemColors.Control
                                    lbl.Tag = "Unused"
                                Else
                                    If MacSelected(row) Then
                                        lbl.Text = "-"
                                        lbl.BackColor = System.Drawing.Color.Wheat
                                    Else
                                        ' A port value of "-" is shown as "Remote".
                                        If MacPortNow(idx) = "-" Then
                                            lbl.Text = "Remote"
                                        Else
                                            lbl.Text = MacPortNow(idx)
                                        End If
                                        lbl.BackColor = System.Drawing.SystemColors.Control
                                    End If

                                    If dpMacPort Is Nothing Then
                                        lbl.Tag = ""
                                    Else
                                        lbl.Tag = getHelpDescription(lbl, dpMacPort)
                                    End If
                                End If

                            Case 3
                                ' The Qvid column decides emptiness by a numeric zero in its own
                                ' buffer, not by the address, so it can differ from the other
                                ' three columns in the same row.
                                If QvidNow(idx) = 0 Then
                                    lbl.Text = "-"
                                    lbl.BackColor = System.Drawing.SystemColors.Control
                                    lbl.Tag = "Unused"
                                Else
                                    If MacSelected(row) Then
                                        lbl.Text = "-"
                                        lbl.BackColor = System.Drawing.Color.Wheat
                                    Else
                                        lbl.Text = QvidNow(idx)
                                        lbl.BackColor = System.Drawing.SystemColors.Control
                                    End If

                                    If dpQvid Is Nothing Then
                                        lbl.Tag = ""
                                    Else
                                        lbl.Tag = getHelpDescription(lbl, dpQvid)
                                    End If
                                End If
                        End Select
                    Else
                        ' The Tag set here is what CellEnter passes out as help text.
                        lbl.Text = "-"
                        lbl.Tag = "unassigned"
                        lbl.BackColor = Me.BackColor
                    End If
                End If
            Next

            ' Runs after the labels are painted, so a mark that track moves shows at the next
            ' ReDraw.
            track()

        Catch ex As Exception
            RaiseEvent PassError(ex, Name & ".Redraw")
        End Try
    End Sub

    Private Sub track()
        Dim idx As Integer

        ' Checks each shown row against the address remembered when it was marked.
        For idx = 0 To 22
            Select Case MacAddrNow((m_Index + idx) Mod 46)
                Case m_MacZero
                    MacSelected(idx) = False
                    SelectedMac(idx) = m_MacZero
                Case Else
                    ' A marked row whose address has changed hands its mark to another row holding
                    ' the remembered address, then drops its own; SelectNew runs first, while this
                    ' row is still marked, so it cannot pick this row.
                    If (MacAddrNow((m_Index + idx) Mod 46) <> SelectedMac(idx)) And MacSelected(idx) Then
                        SelectNew((m_Index + idx) Mod 46 + 1, SelectedMac(idx))
                        MacSelected(idx) = False
                        SelectedMac(idx) = m_MacZero
                    End If
            End Select
        Next
    End Sub

    Private Sub SelectNew(ByVal Idx As Integer, ByVal myMac As String)
        Dim i As Integer
        ' Find a non-selected row with the matching MAC.
        For i = 0 To 22
            ' The first unselected, non-empty row of the shown section that holds myMac takes
            ' the mark. If none matches, nothing is marked.
            If (MacAddrNow((m_Index + i) Mod 46) <> m_MacZero) AndAlso _
                ((MacAddrNow((m_Index + i) Mod 46) = myMac) And _
                (Not MacSelected(i))) Then
                ' The new row remembers the address too, so a later shift can move the mark again.
                MacSelected(i) = True
                SelectedMac(i) = myMac
                Exit For
            End If
        Next
    End Sub

    Private Sub CellClicked(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim myLabel As Label
        Dim idx As Integer

        myLabel = CType(sender, Label)
        idx = myLabel.TabIndex

        ' Every data label (TabIndex 0–91) passes; the Mod gives the displayed row, so TabIndex 52
        ' is row 6 and with m_Index 23 refers to position 29.
        If idx < 100 Then
            idx = idx Mod 23
            ' Only Dynamic entries can be marked, and clicking a marked row again unmarks it.
            If MacTypeNow((m_Index + idx) Mod 46) = "Dynamic" Then
                MacSelected(idx) = Not MacSelected(idx)
                If MacSelected(idx) Then
                    SelectedMac(idx) = MacAddrNow((m_Index + idx) Mod 46)
                Else
                    SelectedMac(idx) = ""
                End If
                ReDraw()
                ' Raised after the repaint, with the row number, not the buffer position.
                RaiseEvent OnMacSelected(idx, MacAddrNow((m_Index + idx) Mod 46), MacSelected(idx))
            Else
                ' Any other type, including an empty slot, only shows a warning and changes
                ' nothing.
                MsgBox("Use Static MAC Table Setup for deleting Static MAC addresses.", MsgBoxStyle.Exclamation, "Cannot Delete")
            End If
        End If
    End Sub

    Private Function isTableEmpty() As Boolean
        Dim idx As Integer

        For idx = 0 To 22
            ' Only the 23 rows of the current section are checked, so other sections may still
            ' hold addresses.
            If MacAddrNow((m_Index + idx) Mod 46) <> m_MacZero Then
                Return False
            End If
        Next

        Return True
    End Function

    Public Sub ClrSelected()
        Dim idx As Integer

        ' Clears the marks without repainting; the Wheat highlight stays until the next ReDraw.
        For idx = 0 To 22
            MacSelected(idx) = False
            SelectedMac(idx) = ""
        Next
    End Sub

    Private Sub CellEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Passes the Tag that ReDraw or Reset last set, so help text follows the painted state.
        RaiseEvent OnHelpDescriptionChange(CStr(CType(sender, Label).Tag))
    End Sub

    Private Sub CellLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        RaiseEvent OnHelpDescriptionChange("")
    End Sub


    Private Sub SlotEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles idx14.MouseEnter, idx13.MouseEnter, idx12.MouseEnter, idx11.MouseEnter, idx10.MouseEnter, idx9.MouseEnter, idx8.MouseEnter, idx7.MouseEnter, idx6.MouseEnter, idx5.MouseEnter, idx4.MouseEnter, idx3.MouseEnter, idx2.MouseEnter, idx1.MouseEnter, idx0.MouseEnter, idx15.MouseEnter, idx18.MouseEnter, idx17.MouseEnter, idx16.MouseEnter, idx19.MouseEnter, idx20.MouseEnter, idx21.MouseEnter, idx22.MouseEnter
        Dim myLabel As Label
        Dim Description As String
        myLabel = CType(sender, Label)

        ' The slot labels all give the same fixed help text.
        Description = "Slot # in MAC table for selected PVID"
        RaiseEvent OnHelpDescriptionChange(Description)
    End Sub

    Private Sub SlotLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles idx14.MouseLeave, idx13.MouseLeave, idx12.MouseLeave, idx11.MouseLeave, idx10.MouseLeave, idx9.MouseLeave, idx8.MouseLeave, idx7.MouseLeave, idx6.MouseLeave, idx5.MouseLeave, idx4.MouseLeave, idx3.MouseLeave, idx2.MouseLeave, idx1.MouseLeave, idx0.MouseLeave, idx15.MouseLeave, idx18.MouseLeave, idx17.MouseLeave, idx16.MouseLeave, idx19.MouseLeave, idx20.MouseLeave, idx21.MouseLeave, idx22.MouseLeave
        RaiseEvent OnHelpDescriptionChange("")
    End Sub

    Private Function getHelpDescription(ByVal myLabel As Label, ByVal myDp As IDatapoint) As String
        Try
            If myDp Is Nothing Then
                Return ""
            Else
                If myLabel.Text <> "" Then
                    ' Maps the shown text to its allowed-value entry; an unknown value (-1) falls
                    ' back to the datapoint's general description.
                    Dim index As Integer = myDp.AllowedValueIndex((myLabel.Text))
                    If index = -1 Then
                        Return myDp.Description
                    Else
                        Return myDp.AllowedValueDescription(index)
                    End If
                Else
                    Return ""
                End If
            End If
        Catch ex As Exception
            ' Any failure in the lookup yields empty help text rather than an error.
            Return ""
        End Try
    End Function

#End Region

End Class
