' Edits five settings for each of eight Ethernet ports: hibernate on disconnect, intruder alert,
' 802.1X authentication, port mode and learn limit. The constructor builds the grid in code and
' sets each control's TabIndex to its cell, so TabIndex \ 8 gives the setting row and TabIndex Mod
' 8 gives the port. Redraw, MoveFields, the change handlers and the help handlers all decode it
' that way. Device values live in the Val arrays, which RefreshFromArray fills, and pending edits
' live in the Now arrays. A setting counts as changed wherever the two differ, and m_IsEdited
' records whether any does. Init must run first because it resolves the datapoint indices every
' other member reads; Configure then pushes undo arrays that ConfigureDone or Undo pop.
Option Strict Off
Option Explicit On
Imports System.ComponentModel

Public Class valrevexGbeLearn
    Inherits UserControl
    Implements DatapointCustomControl

    ''' <summary>
    ''' Names that Init looks up in the group; the resolved positions key GroupData in
    ''' RefreshFromArray and the rows that Configure and Undo send, while PortAssigned is only read,
    ''' never sent.
    ''' </summary>
    Private Const nameHibernate As String = "HibernateOnDisconnect"
    Private Const nameIntruderAlert As String = "EnableIntruderAlert"
    Private Const nameAuthenticate As String = "Enable802.1X"
    Private Const namePortMode As String = "EthPortMode"
    Private Const nameLearnLimit As String = "LearnLimit"
    Private Const namePortEnable As String = "PortAssigned"
    ''' <summary>
    ''' Init treats this as one-based, reading Groups()(grpindex - 1), so a value of 1 selects the
    ''' first group.
    ''' </summary>
    Public grpindex As Short = 0 '// The group index of this Control

    ''' <summary>
    ''' Set by Init and read for AllowedValues, Units and Description text, so any member that reads
    ''' them depends on Init having run.
    ''' </summary>
    Private dpHibernate As Service.Data.IDatapoint = Nothing
    Private dpIntruderAlert As Service.Data.IDatapoint = Nothing
    Private dpAuthenticate As Service.Data.IDatapoint = Nothing
    Private dpPortMode As Service.Data.IDatapoint = Nothing
    Private dpLearnLimit As Service.Data.IDatapoint = Nothing
    ''' <summary>
    ''' Zero-based positions of each datapoint in the group, set by Init. Configure, Undo rows and
    ''' GetIndicesArray use them as they are, DatapointAndArrayIndices adds one and SetValue
    ''' subtracts one.
    ''' </summary>
    Private HibernateIndex As Short
    Private IntruderAlertIndex As Short
    Private AuthenticateIndex As Short
    Private PortModeIndex As Short
    Private LearnLimitIndex As Short
    Private PortEnableIndex As Short

    ''' <summary>
    ''' Each pair holds one setting per port. Val is the device value from the last RefreshFromArray
    ''' and Now is the value shown and edited. Only elements 0 to 7 are used, and any port whose Now
    ''' differs from Val is a pending change, drawn in Wheat and sent by Configure.
    ''' </summary>
    Dim HibernateNow(8) As Boolean
    Dim HibernateVal(8) As Boolean
    Dim IntruderAlertNow(8) As Boolean
    Dim IntruderAlertVal(8) As Boolean
    Dim EnableAuthenticateNow(8) As Boolean
    Dim EnableAuthenticateVal(8) As Boolean
    Dim PortModeNow(8) As String
    Dim PortModeVal(8) As String
    Dim LearnLimitNow(8) As Integer
    Dim LearnLimitVal(8) As Integer
    ''' <summary>
    ''' PortEnableVal comes from the PortAssigned datapoint and only steers the help text.
    ''' m_PortEnabled is written through the PortEnabled property and only greys or enables the port
    ''' labels.
    ''' </summary>
    Dim PortEnableVal(8) As Boolean
    Dim m_PortEnabled(9) As Boolean

    ''' <summary>
    ''' Redraw enables a port's cells only when m_Pdlbrd is above 3 and that port's module value is
    ''' above 3: ModA for ports 1 to 4 and ModB for ports 5 to 8.
    ''' </summary>
    Dim m_Pdlbrd As Integer '// Backpanel slot assignment
    Dim m_ModA As Integer '// Module A assignment
    Dim m_ModB As Integer '// Module B assignment
    ''' <summary>
    ''' Security mode combo boxes by port, kept so that Init can fill each one.
    ''' </summary>
    Dim myCombo(8) As ComboBox '// Used for Comboboxes added in code
    ''' <summary>
    ''' Parallel stacks. Configure pushes one values array and one indices array together, and Undo
    ''' and ConfigureDone(Failed) remove them together, so the newest entries in both always come
    ''' from the same Configure call.
    ''' </summary>
    Dim UndoIndicesCollection As New Collection
    Dim UndoValuesCollection As New Collection
    ''' <summary>
    ''' While set, RefreshFromArray ignores incoming data, so pending edits are not overwritten by
    ''' device values.
    ''' </summary>
    Private m_IsEdited As Boolean
    ''' <summary>
    ''' Both values feed ConfigureVersion, which picks the column layout.
    ''' </summary>
    Dim m_FirmwareVersion As Integer = 0
    Dim m_UnitOption As Integer = 0

    Public Sub New()
        MyBase.New()

        '//   This call is required by the Windows Form Designer.
        InitializeComponent()

        '//   Add any initialization after the InitializeComponent() call.
        Dim col As Integer
        ' The loop visits 64 grid cells, and rows 2, 4 and 7 get no control. Each control's
        ' TabIndex is its cell number; for example, TabIndex 43 is row 5 (port mode) for port 4.
        Dim col_count As Integer = 0
        For col = 0 To 63
            ' col_idx is the port, 0 to 7, and sets the vertical position. The checkbox for port 3
            ' (col_idx 2) sits at Top 37 + 2 * (14 + 7) = 79.
            Dim col_idx As Integer = col_count Mod 8
            Dim row_idx As Integer = (col_count / 8)
            Select Case col
                ' Row 0 holds the hibernate checkboxes at Left 40, and their toggles go through
                ' Hibernate_CheckedChanged.
                Case 0 To 7
                    Dim myCheck As New CheckboxClr()
                    Me.Controls.Add(myCheck)
                    myCheck.Name = "HibernateEnable" & CStr(col_idx + 1) 'Make the name unique
                    myCheck.Height = 14
                    myCheck.Width = 15
                    myCheck.Top = 37 + col_idx * (myCheck.Height + 7)
                    myCheck.Left = 40
                    myCheck.TabIndex = col_count
                    myCheck.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                    myCheck.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
                    myCheck.Text = ""
                    myCheck.UseVisualStyleBackColor = False
                    myCheck.BackColor = SystemColors.Control
                    ' MouseEnter raises help text for the cell and MouseLeave clears it, both
                    ' through OnHelpDescriptionChange.
                    AddHandler myCheck.MouseEnter, AddressOf Me.ChkEnter
                    AddHandler myCheck.MouseLeave, AddressOf Me.CellLeave
                    AddHandler myCheck.CheckedChanged, AddressOf Me.Hibernate_CheckedChanged
                ' Row 1 holds the 802.1X checkboxes at Left 86; Redraw disables every one of them.
                Case 8 To 15
                    Dim myCheck As New CheckboxClr()
                    Me.Controls.Add(myCheck)
                    myCheck.Name = "AuthenticateEnable" & CStr(col_idx + 1) 'Make the name unique
                    myCheck.Height = 14
                    myCheck.Width = 15
                    myCheck.Top = 37 + col_idx * (myCheck.Height + 7)
                    myCheck.Left = 86
                    myCheck.TabIndex = col_count
                    myCheck.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                    myCheck.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
                    myCheck.Text = ""
                    myCheck.UseVisualStyleBackColor = False
                    myCheck.BackColor = SystemColors.Control
                    AddHandler myCheck.MouseEnter, AddressOf Me.ChkEnter
                    AddHandler myCheck.MouseLeave, AddressOf Me.CellLeave
                    AddHandler myCheck.CheckedChanged, AddressOf Me.Authenticate_CheckedChanged
                ' Row 2 creates nothing, but col_count still advances so that later TabIndex
                ' values stay equal to their cell numbers.
                Case 16 To 23
                ' Row 3 holds the intruder alert checkboxes; their Left of 204 is replaced by
                ' MoveFields whenever ConfigureVersion runs.
                Case 24 To 31
                    Dim myCheck As New CheckboxClr()
                    Me.Controls.Add(myCheck)
                    myCheck.Name = "IntrusionAlarmEnable" & CStr(col_idx + 1) 'Make the name unique
                    myCheck.Height = 14
                    myCheck.Width = 15
                    myCheck.Top = 37 + col_idx * (myCheck.Height + 7)
                    myCheck.Left = 204
                    myCheck.TabIndex = col_count
                    myCheck.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                    myCheck.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
                    myCheck.Text = ""
                    myCheck.UseVisualStyleBackColor = False
                    myCheck.BackColor = SystemColors.Control
                    AddHandler myCheck.MouseEnter, AddressOf Me.ChkEnter
                    AddHandler myCheck.MouseLeave, AddressOf Me.CellLeave
                    AddHandler myCheck.CheckedChanged, AddressOf Me.Intruder_CheckedChanged
                Case 32 To 39
                ' Row 4 is skipped above, and row 5 holds the port mode combo boxes.
                Case 40 To 47
                    Dim myCombo As New ComboBox()
                    Me.Controls.Add(myCombo)
                    ' The local myCombo hides the field array of the same name, so Me. is needed
                    ' to store the box where Init's Fill calls find it.
                    Me.myCombo(col_idx) = myCombo
                    myCombo.Name = "SecurityMode" & CStr(col_idx + 1) 'Make the name unique
                    myCombo.Height = 21
                    myCombo.Width = 92
                    ' Combos and limit boxes step by their own height of 21 from Top 32, so port 8
                    ' sits at 32 + 7 * 21 = 179.
                    myCombo.Top = 32 + (col_idx) * (myCombo.Height)
                    myCombo.Left = 358
                    myCombo.TabIndex = col_count
                    myCombo.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                    ' DropDownList allows only listed entries, so Text is either one of the list
                    ' items or empty.
                    myCombo.DropDownStyle = ComboBoxStyle.DropDownList
                    AddHandler myCombo.MouseEnter, AddressOf Me.ComboEnter
                    AddHandler myCombo.MouseLeave, AddressOf Me.CellLeave
                    AddHandler myCombo.SelectedIndexChanged, AddressOf Me.PortMode_IndexChanged
                    ' Enter fires when the box gains focus, and PortMode_DropDown then rebuilds
                    ' the list each time.
                    AddHandler myCombo.Enter, AddressOf PortMode_DropDown
                    AddHandler myCombo.DropDownClosed, AddressOf PortMode_DropDownClose
                ' Row 6 holds the learn limit boxes with range 0 to 255; Redraw shows 0 as "-".
                Case 48 To 55
                    Dim myNumeric As New NumericUpDown
                    Me.Controls.Add(myNumeric)
                    myNumeric.Name = "MaxLearnCount" & CStr(col_idx + 1) 'Make the name unique
                    myNumeric.Height = 21
                    myNumeric.Width = 66
                    myNumeric.Top = 32 + (col_idx) * (myNumeric.Height)
                    myNumeric.Left = 450
                    myNumeric.TabIndex = col_count
                    myNumeric.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                    ' Value 1 is set before Minimum and Maximum, and it already lies in the
                    ' default 0 to 100 range, so no range exception occurs.
                    myNumeric.Value = 1
                    myNumeric.Minimum = 0
                    myNumeric.Maximum = 255
                    myNumeric.Increment = 1
                    ' Help follows MouseMove rather than MouseEnter, so CountEnter runs again on
                    ' every mouse move over the box.
                    AddHandler myNumeric.MouseMove, AddressOf Me.CountEnter
                    AddHandler myNumeric.MouseLeave, AddressOf Me.CellLeave
                    AddHandler myNumeric.TextChanged, AddressOf Me.Limit_TextChanged
                ' Row 7 cells get no control.
                Case 56
                Case 57
                Case 58
                Case 59
                Case 60
                Case 61
                Case 62
                Case 63
            End Select
            col_count += 1
        Next
    End Sub

    ''' <summary>
    ''' Designer-visible wrapper over grpindex.
    ''' </summary>
    <DefaultValue(0), _
     Description("The subscription group index for this datapoint"), _
     Category("_VistaNET")> _
     Public Property valrevexGrpIndex() As Integer
        Get
            valrevexGrpIndex = grpindex
        End Get
        Set(ByVal Value As Integer)
            grpindex = Value
        End Set
    End Property

    ''' <summary>
    ''' Setting either value re-lays out the columns at once through ConfigureVersion.
    ''' </summary>
    Public Property FirmwareVersion() As Integer
        Get
            Return m_FirmwareVersion
        End Get
        Set(ByVal Version As Integer)
            m_FirmwareVersion = Version
            ConfigureVersion()
        End Set
    End Property
    Public Property UnitOption() As Integer
        Get
            Return m_UnitOption
        End Get
        Set(ByVal Op As Integer)
            m_UnitOption = Op
            ConfigureVersion()
        End Set
    End Property

    ''' <summary>
    ''' A unit option below 2 together with firmware below 32 keeps the 802.1X column shown and the
    ''' narrower positions. Otherwise that header is hidden, lblStatus moves 9 pixels left, and the
    ''' headers from lblIntrusion onward move right by 30 to 44 pixels. Either way the intrusion
    ''' checkboxes land 21 pixels right of their header (186 + 21 = 207, or 216 + 21 = 237), and the
    ''' combos and limit boxes align with their headers.
    ''' </summary>
    Private Sub ConfigureVersion()
        If m_UnitOption < 2 AndAlso m_FirmwareVersion < 32 Then
            lblAuthentication.Visible = True
            lblStatus.Left = 121
            lblIntrusion.Left = 186
            lblIntruder.Left = 242
            lblPortMode.Left = 358
            lblMacEntries.Left = 450
            lblMaxCount.Left = 450
            lblCount.Left = 514
            MoveFields((lblIntrusion.Left + 21), lblPortMode.Left, lblMacEntries.Left)
        Else
            lblAuthentication.Visible = False
            lblStatus.Left = 112
            lblIntrusion.Left = 216
            lblIntruder.Left = 286
            lblPortMode.Left = 402
            lblMacEntries.Left = 494
            lblMaxCount.Left = 494
            lblCount.Left = 558
            MoveFields((lblIntrusion.Left + 21), lblPortMode.Left, lblMacEntries.Left)
        End If
    End Sub

    ''' <summary>
    ''' Places rows 3, 5 and 6 at the given Left values. Only controls with TabIndex below 56 are
    ''' considered, and rows 0 and 1 are never moved.
    ''' </summary>
    Private Sub MoveFields(ByVal IntrusionLoc As Integer, ByVal SecurityModeLoc As Integer, ByVal CountLimitLoc As Integer)
        Dim ctl As Control, Col As Integer, Row As Integer
        For Each ctl In Me.Controls
            Col = ctl.TabIndex
            ' Integer division means TabIndex 29 gives row 3, which is the intrusion checkbox for
            ' port 6.
            Row = Col \ 8
            If Col < 56 Then
                Select Case Row
                    Case 3 : ctl.Left = IntrusionLoc
                    Case 5 : ctl.Left = SecurityModeLoc
                    Case 6 : ctl.Left = CountLimitLoc
                End Select
            End If
        Next
    End Sub

    ''' <summary>
    ''' As the default property, control(i) reads or writes port i's flag, and writing also updates
    ''' that port's label. Indices 0 to 9 can be stored, but only 0 to 7 have a label.
    ''' </summary>
    Default Public Property PortEnabled(ByVal Idx As Integer) As Boolean
        Get
            PortEnabled = m_PortEnabled(Idx)
        End Get
        Set(ByVal Value As Boolean)
            m_PortEnabled(Idx) = Value
            SetPortLabels(Idx)
        End Set
    End Property


    ''' <summary>
    ''' Returns the device value from the last RefreshFromArray, not a pending edit.
    ''' </summary>
    ReadOnly Property IntrusionAlertEnabled(ByVal Idx As Integer) As Boolean
        Get
            Return IntruderAlertVal(Idx)
        End Get
    End Property

    ''' <summary>
    ''' Paddleboard, ModA and ModB only store their values; Redraw reads them, so the controls
    ''' reflect a change only at the next Redraw.
    ''' </summary>
    Public Property Paddleboard() As Integer
        Get
            Paddleboard = m_Pdlbrd
        End Get
        Set(ByVal Value As Integer)
            m_Pdlbrd = Value
        End Set
    End Property

    Public Property ModA() As Integer
        Get
            ModA = m_ModA
        End Get
        Set(ByVal Value As Integer)
            m_ModA = Value
        End Set
    End Property

    Public Property ModB() As Integer
        Get
            ModB = m_ModB
        End Get
        Set(ByVal Value As Integer)
            m_ModB = Value
        End Set
    End Property

    ' Implement DatapointCustomControl interface

    '''''' <SUMMARY>
    '''''' This returns arrays for datapoint values and array indices that this
    '''''' control has modified for a Configure command.  This is only called if
    '''''' the control has been modified (IsEdited returned true).
    '''''' </SUMMARY>
    Public Sub GetValueArray(ByRef Values As System.Array)
        ' When not edited, Values is returned as Nothing.
        If m_IsEdited Then
            Dim ctlCount As Integer
            ' create an array that is large enough for all possible config values
            Dim TempArray As Object = Array.CreateInstance(System.Type.GetType("System.Object"), 38)
            ctlCount = 0
            Dim arraycount As Integer = 0
            Dim i As Integer
            For i = 0 To 7
                If HibernateNow(i) <> HibernateVal(i) Then
                    ' The raw Now entry is stored as a Boolean, String or Integer; Configure, by
                    ' contrast, sends Booleans as "Enable" or "-".
                    TempArray.SetValue(HibernateNow(i), ctlCount)
                    ctlCount = ctlCount + 1
                End If
                arraycount = arraycount + 1
            Next i
            For i = 0 To 7
                If IntruderAlertNow(i) <> IntruderAlertVal(i) Then
                    TempArray.SetValue(IntruderAlertNow(i), ctlCount)
                    ctlCount = ctlCount + 1
                End If
                arraycount = arraycount + 1
            Next i
            For i = 0 To 7
                If EnableAuthenticateNow(i) <> EnableAuthenticateVal(i) Then
                    TempArray.SetValue(EnableAuthenticateNow(i), ctlCount)
                    ctlCount = ctlCount + 1
                End If
                arraycount = arraycount + 1
            Next i
            For i = 0 To 7
                If PortModeNow(i) <> PortModeVal(i) Then
                    TempArray.SetValue(PortModeNow(i), ctlCount)
                    ctlCount = ctlCount + 1
                End If
                arraycount = arraycount + 1
            Next i
            For i = 0 To 7
                If LearnLimitNow(i) <> LearnLimitVal(i) Then
                    TempArray.SetValue(LearnLimitNow(i), ctlCount)
                    ctlCount = ctlCount + 1
                End If
                arraycount = arraycount + 1
            Next i
            ' Copies the first ctlCount entries into an array of exact length, which is empty
            ' rather than Nothing when no port differs.
            Values = Array.CreateInstance(System.Type.GetType("System.Object"), ctlCount)
            For i = 0 To ctlCount - 1
                Values.SetValue(TempArray.getValue(i), i)
            Next i
        Else
            Values = Nothing
        End If

    End Sub

    '' <SUMMARY>
    '' This returns arrays for datapoint and array indices that this
    '' control has modified for a Configure command.  This is only called if
    '' the control has been modified (IsEdited returned true).
    '' </SUMMARY>
    Public Sub GetIndicesArray(ByRef ArrayIndices As System.Array)
        If m_IsEdited Then
            ' create an array that is large enough for all possible config values
            Dim TempArray As Object = Array.CreateInstance(System.Type.GetType("System.Object"), 126, 2)
            Dim ctlCount As Integer = 0
            Dim arrayCount As Integer = 0
            Dim i As Integer
            For i = 0 To 7
                If HibernateNow(i) <> HibernateVal(i) Then
                    TempArray.SetValue(HibernateIndex, ctlCount, 0)
                    TempArray.SetValue(i, ctlCount, 1)
                    ctlCount = ctlCount + 1
                End If
                arrayCount = arrayCount + 1
            Next i

            For i = 0 To 7
                If IntruderAlertNow(i) <> IntruderAlertVal(i) Then
                    TempArray.SetValue(IntruderAlertIndex, ctlCount, 0)
                    TempArray.SetValue(i, ctlCount, 1)
                    ctlCount = ctlCount + 1
                End If
                arrayCount = arrayCount + 1
            Next i

            For i = 0 To 7
                If EnableAuthenticateNow(i) <> EnableAuthenticateVal(i) Then
                    TempArray.SetValue(AuthenticateIndex, ctlCount, 0)
                    TempArray.SetValue(i, ctlCount, 1)
                    ctlCount = ctlCount + 1
                End If
                arrayCount = arrayCount + 1
            Next i

            For i = 0 To 7
                If PortModeNow(i) <> PortModeVal(i) Then
                    TempArray.SetValue(PortModeIndex, ctlCount, 0)
                    TempArray.SetValue(i, ctlCount, 1)
                    ctlCount = ctlCount + 1
                End If
                arrayCount = arrayCount + 1
            Next i

            For i = 0 To 7
                If LearnLimitNow(i) <> LearnLimitVal(i) Then
                    TempArray.SetValue(LearnLimitIndex, ctlCount, 0)
                    TempArray.SetValue(i, ctlCount, 1)
                    ctlCount = ctlCount + 1
                End If
                arrayCount = arrayCount + 1
            Next i

            ' Trimmed to ctlCount rows so that its length matches the array from GetValueArray.
            ArrayIndices = Array.CreateInstance(System.Type.GetType("System.Object"), ctlCount, 2)

            For i = 0 To ctlCount - 1
                ArrayIndices.SetValue(TempArray.getValue(i, 0), i, 0)
                ArrayIndices.SetValue(TempArray.getValue(i, 1), i, 1)
            Next i
        Else
            ArrayIndices = Nothing
        End If


    End Sub

    ''' <summary>
    ''' OnValueChange tells the host that pending edits exist; OnIntrusionChange reports a port
    ''' whose device intruder alert value changed during a refresh.
    ''' </summary>
    Private Event OnValueChange As ValueChangeHandler Implements DatapointCustomControl.OnValueChanged
    Public Event OnHelpDescriptionChange As HelpChangeHandler Implements valrevexCustomControl.OnHelpDescriptionChange
    Private Event PassError As PassErrorHandler Implements valrevexCustomControl.OnError
    Public Event OnIntrusionChange(ByVal Idx As Integer, ByVal state As Boolean)

    Private ReadOnly Property ControlType() As DatapointCustomControlTypes Implements valrevexCustomControl.ControlType
        Get
            ControlType = DatapointCustomControlTypes.ValrevexGbeLearn
        End Get
    End Property

    Private ReadOnly Property GroupIndex() As Integer Implements DatapointCustomControl.GroupIndex
        Get
            '// This gets the group index for this control
            '//---------------------------------------------------------------
            GroupIndex = grpindex
        End Get
    End Property


    Public ReadOnly Property IsEdited() As Boolean Implements DatapointCustomControl.IsEdited
        Get
            Return m_IsEdited
        End Get
    End Property

    ''' <summary>
    ''' BothSides is ignored, and the result is the number of pending changes, from 0 to 40.
    ''' </summary>
    Private Function ConfigureCount(ByVal BothSides As Boolean) As Short Implements DatapointCustomControl.ConfigureCount
        Return GetConfigureCount()
    End Function

    ''' <summary>
    ''' Collection is one-based, so Item(Count) is the newest values array from Configure, and its
    ''' length is the number of rows the next Undo would return.
    ''' </summary>
    Private ReadOnly Property UndoCount() As Short Implements DatapointCustomControl.UndoCount
        Get
            If UndoValuesCollection.Count = 0 Then
                UndoCount = 0
            Else
                UndoCount = UndoValuesCollection.Item(UndoValuesCollection.Count).Length()
            End If
        End Get
    End Property

    ''' <summary>
    ''' Lists all 40 cells the control reads, eight ports for each of the five datapoints, in the
    ''' same order Configure uses. Column 0 is the datapoint index plus one, which SetValue undoes
    ''' by subtracting one, and column 1 is the port. For example, HibernateIndex 4 gives rows 0 to
    ''' 7 with 5 in column 0.
    ''' </summary>
    Private ReadOnly Property DatapointAndArrayIndices() As System.Array Implements DatapointCustomControl.DatapointAndArrayIndices
        Get
            Dim mycount As Integer = 40
            Try
                Dim DPArrayInd As System.Array = System.Array.CreateInstance(System.Type.GetType("System.Int16"), mycount, 2) 'Create an Array instance
                Dim myloop As Integer = 0
                Dim i As Integer
                For i = 0 To 7
                    DPArrayInd(myloop, 0) = HibernateIndex + 1
                    DPArrayInd(myloop, 1) = i 'The array index for the mapping function to eval to MAC address
                    myloop = myloop + 1
                Next

                For i = 0 To 7
                    DPArrayInd(myloop, 0) = IntruderAlertIndex + 1
                    DPArrayInd(myloop, 1) = i 'The array index for the mapping function to eval to MAC address
                    myloop = myloop + 1
                Next

                For i = 0 To 7
                    DPArrayInd(myloop, 0) = AuthenticateIndex + 1
                    DPArrayInd(myloop, 1) = i 'The array index for the mapping function to eval to MAC address
                    myloop = myloop + 1
                Next

                For i = 0 To 7
                    DPArrayInd(myloop, 0) = PortModeIndex + 1
                    DPArrayInd(myloop, 1) = i 'The array index for the mapping function to eval to MAC address
                    myloop = myloop + 1
                Next

                For i = 0 To 7
                    DPArrayInd(myloop, 0) = LearnLimitIndex + 1
                    DPArrayInd(myloop, 1) = i 'The array index for the mapping function to eval to MAC address
                    myloop = myloop + 1
                Next

                Return DPArrayInd
            Catch ex As Exception
                ' On any error the host gets Nothing after PassError is raised.
                RaiseEvent PassError(ex, Me.Name + ".DpAndArrayIndices")
                Return Nothing
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Returns 0 whatever value is passed.
    ''' </summary>
    Public Function ValueTag(ByVal Val As Object) As Byte
        Return 0
    End Function

    Private ReadOnly Property Access() As DatapointAccess Implements DatapointCustomControl.Access
        Get
            Return DatapointAccess.ReadAndWrite
        End Get
    End Property

    '// When a command is sent to the driver this method is called to 
    '// populate the command, when a response is received it populates the UI
    Private Sub Init(ByVal obj As Object, ByVal Data As System.Array) Implements valrevexCustomControl.Init
        ' Any failure in this method, such as a name missing from the group, disables the control
        ' and reports through PassError. RefreshFromArray then ignores data, because it requires
        ' Enabled.
        Try
            '// This method will initialize the Control 
            Dim myUnit As Service.Data.IUnit, myGroup As Service.Data.IGroup
            myUnit = CType(obj, Service.Data.IUnit)
            ' grpindex 1 selects Groups()(0).
            myGroup = myUnit.Groups()(grpindex - 1)
            ' The indices and datapoints must be resolved before Fill reads dpPortMode and before
            ' any other member uses them.
            HibernateIndex = CShort(myGroup.DatapointIndexByName(nameHibernate))
            IntruderAlertIndex = CShort(myGroup.DatapointIndexByName(nameIntruderAlert))
            AuthenticateIndex = CShort(myGroup.DatapointIndexByName(nameAuthenticate))
            PortModeIndex = CShort(myGroup.DatapointIndexByName(namePortMode))
            LearnLimitIndex = CShort(myGroup.DatapointIndexByName(nameLearnLimit))
            PortEnableIndex = CShort(myGroup.DatapointIndexByName(namePortEnable))

            dpHibernate = myGroup.Datapoints(HibernateIndex)
            dpIntruderAlert = myGroup.Datapoints(IntruderAlertIndex)
            dpAuthenticate = myGroup.Datapoints(AuthenticateIndex)
            dpPortMode = myGroup.Datapoints(PortModeIndex)
            dpLearnLimit = myGroup.Datapoints(LearnLimitIndex)

            ' Each port's combo is filled separately, and Fill catches its own errors, so one
            ' failure leaves only that box empty.
            Fill(myCombo(0))
            Fill(myCombo(1))
            Fill(myCombo(2))
            Fill(myCombo(3))
            Fill(myCombo(4))
            Fill(myCombo(5))
            Fill(myCombo(6))
            Fill(myCombo(7))

            ' Clears entries 0 to 8 without calling SetPortLabels, so the port labels keep their
            ' current Enabled state.
            For i As Integer = 0 To 7
                m_PortEnabled(i) = False
            Next
            m_PortEnabled(8) = False
            ' Cleared before the refresh below, because RefreshFromArray ignores data while this
            ' flag is set.
            m_IsEdited = False 'Initially not edited

            ' Enabled is set first because RefreshFromArray only acts on an enabled control.
            Me.Enabled = True
            If Not (Data Is Nothing) Then
                RefreshFromArray(Data)
            End If
        Catch ex As Exception
            Me.Enabled = False
            RaiseEvent PassError(ex, Me.Name + ".Init")
        End Try

    End Sub

    ''' <summary>
    ''' Lists the allowed port modes. "-", "Unknown" and "Disabled" are added as they are, "" and "
    ''' " are skipped, and every other value gets dpPortMode.Units appended. PortMode_DropDown
    ''' replaces this list, without units, whenever the box gains focus.
    ''' </summary>
    Private Sub Fill(ByVal myCombo As ComboBox)
        Try
            'Fill the Combobox from the Memory through IGroup Interface
            Call myCombo.Items.Clear()
            Dim values As Object = dpPortMode.AllowedValues
            Dim i As Integer
            Dim temp As Object
            For i = 0 To (values.Length() - 1)
                temp = values(i)
                Select Case temp
                    Case "-", "Unknown", "Disabled"
                        myCombo.Items.Add(temp)
                    Case "", " "

                    Case Else
                        myCombo.Items.Add((temp & dpPortMode.Units))
                End Select
            Next
        Catch ex As Exception
            ' On failure the box is left blank and the error is reported under the ".Init" tag.
            myCombo.Text = ""
            RaiseEvent PassError(ex, Me.Name + ".Init")
        End Try
    End Sub


    ''' <summary>
    ''' Discards pending edits by copying each Val back to Now and redrawing; the undo stacks are
    ''' left as they are. Nothing happens when the control is not edited.
    ''' </summary>
    Private Sub Cancel() Implements DatapointCustomControl.Cancel
        If m_IsEdited Then
            m_IsEdited = False
            Dim i As Integer
            For i = 0 To 7
                HibernateNow(i) = HibernateVal(i)
                IntruderAlertNow(i) = IntruderAlertVal(i)
                EnableAuthenticateNow(i) = EnableAuthenticateVal(i)
                PortModeNow(i) = PortModeVal(i)
                LearnLimitNow(i) = LearnLimitVal(i)
            Next i
            Redraw()
        End If

    End Sub

    ''' <summary>
    ''' Builds configuration rows for every pending change and pushes matching undo rows. It changes
    ''' neither the Val arrays nor m_IsEdited, so RefreshFromArray keeps ignoring data until Cancel,
    ''' Undo or ConfigureDone(Undone or Success) clears the flag.
    ''' </summary>
    Private Sub Configure(ByVal BothSides As Boolean, ByRef ConfigValues As System.Array, ByRef ConfigIndices As System.Array) Implements DatapointCustomControl.Configure

        ' Both outputs stay Nothing when there is nothing to configure or when an error is caught.
        ConfigValues = Nothing
        ConfigIndices = Nothing
        Try
            '//   If there is nothing to configure, Exit the function
            If m_IsEdited = False Then Exit Sub

            ' GetUndoCount counts the same differences with the operands swapped, so both pairs of
            ' arrays get the same number of rows.
            Dim ConfigCount As Short = GetConfigureCount()
            Dim UndoCount As Short = GetUndoCount()

            ConfigIndices = Array.CreateInstance(System.Type.GetType("System.Int16"), ConfigCount, 2) 'Create an Array instance
            ConfigValues = Array.CreateInstance(System.Type.GetType("System.Object"), ConfigCount) 'Create an Array instance
            Dim UndoIndices As Array = Array.CreateInstance(System.Type.GetType("System.Int16"), UndoCount, 2) 'Create an Array instance
            Dim UndoValues As Array = Array.CreateInstance(System.Type.GetType("System.Object"), UndoCount) 'Create an Array instance

            Dim ConfigLoop As Integer = 0
            Dim i As Integer
            For i = 0 To 7
                If HibernateNow(i) <> HibernateVal(i) Then
                    ' Column 0 holds the zero-based datapoint index and column 1 the port.
                    ConfigIndices(ConfigLoop, 0) = HibernateIndex
                    ConfigIndices(ConfigLoop, 1) = i 'The array index for the mapping function to eval to MAC address
                    ' Booleans are sent as "Enable" or "-", and RefreshFromArray reads back only
                    ' "Enable" as True.
                    If HibernateNow(i) Then
                        ConfigValues(ConfigLoop) = "Enable"
                    Else
                        ConfigValues(ConfigLoop) = "-"
                    End If
                    ConfigLoop = ConfigLoop + 1
                End If
            Next
            For i = 0 To 7
                If IntruderAlertNow(i) <> IntruderAlertVal(i) Then
                    ConfigIndices(ConfigLoop, 0) = IntruderAlertIndex
                    ConfigIndices(ConfigLoop, 1) = i 'The array index for the mapping function to eval to MAC address
                    If IntruderAlertNow(i) Then
                        ConfigValues(ConfigLoop) = "Enable"
                    Else
                        ConfigValues(ConfigLoop) = "-"
                    End If
                    ConfigLoop = ConfigLoop + 1
                End If
            Next
            For i = 0 To 7
                If EnableAuthenticateNow(i) <> EnableAuthenticateVal(i) Then
                    ConfigIndices(ConfigLoop, 0) = AuthenticateIndex
                    ConfigIndices(ConfigLoop, 1) = i 'The array index for the mapping function to eval to MAC address
                    If EnableAuthenticateNow(i) Then
                        ConfigValues(ConfigLoop) = "Enable"
                    Else
                        ConfigValues(ConfigLoop) = "-"
                    End If
                    ConfigLoop = ConfigLoop + 1
                End If
            Next
            For i = 0 To 7
                If PortModeNow(i) <> PortModeVal(i) Then
                    ConfigIndices(ConfigLoop, 0) = PortModeIndex
                    ConfigIndices(ConfigLoop, 1) = i 'The array index for the mapping function to eval to MAC address
                    ' Port mode and learn limit are sent as stored, as text and as an integer.
                    ConfigValues(ConfigLoop) = PortModeNow(i)
                    ConfigLoop = ConfigLoop + 1
                End If
            Next
            For i = 0 To 7
                If LearnLimitNow(i) <> LearnLimitVal(i) Then
                    ConfigIndices(ConfigLoop, 0) = LearnLimitIndex
                    ConfigIndices(ConfigLoop, 1) = i 'The array index for the mapping function to eval to MAC address
                    ConfigValues(ConfigLoop) = LearnLimitNow(i)
                    ConfigLoop = ConfigLoop + 1
                End If
            Next
            ' The undo pass walks the same order, so undo row k restores the device value for the
            ' cell in config row k.
            ConfigLoop = 0 'Reset the loop to keep track of the configured array

            For i = 0 To 7
                If HibernateVal(i) <> HibernateNow(i) Then
                    UndoIndices(ConfigLoop, 0) = HibernateIndex
                    UndoIndices(ConfigLoop, 1) = i
                    ' Undo rows carry the Val entry, which is what the device reported before this
                    ' change.
                    If HibernateVal(i) Then
                        UndoValues(ConfigLoop) = "Enable"
                    Else
                        UndoValues(ConfigLoop) = "-"
                    End If

                    ConfigLoop = ConfigLoop + 1
                End If
            Next
            For i = 0 To 7
                If IntruderAlertVal(i) <> IntruderAlertNow(i) Then
                    UndoIndices(ConfigLoop, 0) = IntruderAlertIndex
                    UndoIndices(ConfigLoop, 1) = i
                    If IntruderAlertVal(i) Then
                        UndoValues(ConfigLoop) = "Enable"
                    Else
                        UndoValues(ConfigLoop) = "-"
                    End If

                    ConfigLoop = ConfigLoop + 1
                End If
            Next
            For i = 0 To 7
                If EnableAuthenticateVal(i) <> EnableAuthenticateNow(i) Then
                    UndoIndices(ConfigLoop, 0) = AuthenticateIndex
                    UndoIndices(ConfigLoop, 1) = i
                    If EnableAuthenticateVal(i) Then
                        UndoValues(ConfigLoop) = "Enable"
                    Else
                        UndoValues(ConfigLoop) = "-"
                    End If

                    ConfigLoop = ConfigLoop + 1
                End If
            Next
            For i = 0 To 7
                If PortModeVal(i) <> PortModeNow(i) Then
                    UndoIndices(ConfigLoop, 0) = PortModeIndex
                    UndoIndices(ConfigLoop, 1) = i
                    UndoValues(ConfigLoop) = PortModeVal(i)
                    ConfigLoop = ConfigLoop + 1
                End If
            Next
            For i = 0 To 7
                If LearnLimitVal(i) <> LearnLimitNow(i) Then
                    UndoIndices(ConfigLoop, 0) = LearnLimitIndex
                    UndoIndices(ConfigLoop, 1) = i
                    UndoValues(ConfigLoop) = LearnLimitVal(i)
                    ConfigLoop = ConfigLoop + 1
                End If
            Next

            ' Pushed before the result is known; ConfigureDone(Failed) removes this pair again.
            UndoValuesCollection.Add(UndoValues)
            UndoIndicesCollection.Add(UndoIndices)
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".Configure")
        End Try

    End Sub

    ''' <summary>
    ''' Counts ports where Now differs from Val across the five settings. Each loop adds 0 to 8, so
    ''' the total is 0 to 40, and the result is 0 when not edited or on any error.
    ''' </summary>
    Private Function GetConfigureCount() As Short
        Try
            If m_IsEdited = False Then Return 0 'If there is nothing to configure

            Dim tempVal As Short = 0
            Dim TotalCount As Short = 0
            Dim i As Integer
            For i = 0 To 7
                If HibernateNow(i) <> HibernateVal(i) Then TotalCount = TotalCount + 1
            Next
            tempVal += TotalCount
            TotalCount = 0
            For i = 0 To 7
                If IntruderAlertNow(i) <> IntruderAlertVal(i) Then TotalCount = TotalCount + 1
            Next
            tempVal += TotalCount
            TotalCount = 0
            For i = 0 To 7
                If EnableAuthenticateNow(i) <> EnableAuthenticateVal(i) Then TotalCount = TotalCount + 1
            Next
            tempVal += TotalCount
            TotalCount = 0
            For i = 0 To 7
                If PortModeNow(i) <> PortModeVal(i) Then TotalCount = TotalCount + 1
            Next
            tempVal += TotalCount
            TotalCount = 0
            For i = 0 To 7
                If LearnLimitNow(i) <> LearnLimitVal(i) Then TotalCount = TotalCount + 1
            Next
            tempVal += TotalCount

            Return tempVal

        Catch
            Return 0
        End Try
    End Function

    ''' <summary>
    ''' Gives the same count as GetConfigureCount because &lt;&gt; is symmetric; Configure relies on
    ''' the two matching when it sizes its arrays.
    ''' </summary>
    Private Function GetUndoCount() As Short
        Try
            If m_IsEdited = False Then Return 0 'If there is nothing to configure
            Dim tempVal As Short = 0
            Dim TotalCount As Short = 0 'For the last loop
            Dim i As Integer 'For the for loops
            For i = 0 To 7
                If HibernateVal(i) <> HibernateNow(i) Then TotalCount = TotalCount + 1
            Next
            tempVal += TotalCount
            TotalCount = 0
            For i = 0 To 7
                If IntruderAlertVal(i) <> IntruderAlertNow(i) Then TotalCount = TotalCount + 1
            Next
            tempVal += TotalCount
            TotalCount = 0
            For i = 0 To 7
                If EnableAuthenticateVal(i) <> EnableAuthenticateNow(i) Then TotalCount = TotalCount + 1
            Next
            tempVal += TotalCount
            TotalCount = 0
            For i = 0 To 7
                If PortModeVal(i) <> PortModeNow(i) Then TotalCount = TotalCount + 1
            Next
            tempVal += TotalCount
            TotalCount = 0
            For i = 0 To 7
                If LearnLimitVal(i) <> LearnLimitNow(i) Then TotalCount = TotalCount + 1
            Next
            tempVal += TotalCount
            Return tempVal
        Catch
            Return 0
        End Try
    End Function
    ''' <summary>
    ''' On Undone or Success the edit flag is cleared. On Failed the newest undo values and indices entries are dropped.
    ''' Nothing happens when the control is not edited.
    ''' </summary>
    Private Sub ConfigureDone(ByVal Result As ConfigureResult) Implements DatapointCustomControl.ConfigureDone

        Try
            '//   First check if we are even edited - if not there is nothing to do
            If m_IsEdited Then
                ' Success keeps the pushed undo arrays, so a later Undo can still revert the
                ' change just applied.
                Select Case Result
                    Case ConfigureResult.Undone, ConfigureResult.Success
                        m_IsEdited = False
                    Case ConfigureResult.Failed
                        ' Because Collection is one-based, removing item Count drops the entry
                        ' that Configure pushed last.
                        If UndoValuesCollection.Count > 0 Then UndoValuesCollection.Remove(UndoValuesCollection.Count)
                        If UndoIndicesCollection.Count > 0 Then UndoIndicesCollection.Remove(UndoIndicesCollection.Count)
                End Select
            End If

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".ConfigureDone")
        End Try
    End Sub

    ''' <summary>
    ''' Returns the newest undo arrays for the host to send and removes them from both stacks. The
    ''' Now and Val arrays stay as they are; clearing m_IsEdited lets the next RefreshFromArray load
    ''' the reverted device values. With empty stacks both outputs stay Nothing and the flag is
    ''' unchanged.
    ''' </summary>
    Private Sub Undo(ByRef Values As System.Array, ByRef ArrayIndices As System.Array) Implements DatapointCustomControl.Undo
        Try
            Values = Nothing
            ArrayIndices = Nothing
            If UndoValuesCollection.Count > 0 Then
                Values = UndoValuesCollection.Item(UndoValuesCollection.Count)
                UndoValuesCollection.Remove(UndoValuesCollection.Count)
                ArrayIndices = UndoIndicesCollection.Item(UndoIndicesCollection.Count)
                UndoIndicesCollection.Remove(UndoIndicesCollection.Count)
                m_IsEdited = False
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".Undo")
        End Try

    End Sub

    Private Sub RefreshFromArray(ByVal GroupData As System.Array) Implements DatapointCustomControl.RefreshFromArray
        Try
            ' Data is applied only to an enabled, unedited control, so pending edits are never
            ' overwritten. And here evaluates all three operands.
            If (Me.Enabled And (m_IsEdited = False) And (Not (GroupData Is Nothing))) Then
                ' Each GroupData element at a datapoint index is itself an array of per-port
                ' values, read at positions 0 to 7.
                Dim hibernate As System.Array = CType(GroupData.GetValue(HibernateIndex), System.Array)
                Dim intruder As System.Array = CType(GroupData.GetValue(IntruderAlertIndex), System.Array)
                Dim authenticate As System.Array = CType(GroupData.GetValue(AuthenticateIndex), System.Array)
                Dim PortMode As System.Array = CType(GroupData.GetValue(PortModeIndex), System.Array)
                Dim LearnLimit As System.Array = CType(GroupData.GetValue(LearnLimitIndex), System.Array)
                Dim PortEnable As System.Array = CType(GroupData.GetValue(PortEnableIndex), System.Array)
                Dim i As Integer
                For i = 0 To 7
                    ' Only the exact text "Enable" counts as True; any other text, including "-",
                    ' is False.
                    HibernateVal(i) = (hibernate(i) = "Enable")
                    ' OnIntrusionChange is raised only when the device value differs from the one
                    ' stored by the previous refresh, for example when port 3 goes from "-" to
                    ' "Enable".
                    If IntruderAlertVal(i) <> (intruder(i) = "Enable") Then
                        IntruderAlertVal(i) = (intruder(i) = "Enable")
                        RaiseEvent OnIntrusionChange(i, IntruderAlertVal(i))
                    Else
                        IntruderAlertVal(i) = (intruder(i) = "Enable")
                    End If
                    EnableAuthenticateVal(i) = (authenticate(i) = "Enable")
                    PortModeVal(i) = CType(PortMode(i), String)
                    LearnLimitVal(i) = CType(LearnLimit(i), Integer)
                    ' Port enable is matched against "Enabled", not "Enable".
                    PortEnableVal(i) = PortEnable(i) = "Enabled"
                    'Populate the "Now" values
                    HibernateNow(i) = HibernateVal(i)
                    IntruderAlertNow(i) = IntruderAlertVal(i)
                    EnableAuthenticateNow(i) = EnableAuthenticateVal(i)
                    PortModeNow(i) = PortModeVal(i)
                    LearnLimitNow(i) = LearnLimitVal(i)
                Next
                ' Now equals Val everywhere at this point, so this redraw marks nothing in Wheat.
                Redraw()
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".UpdateArrays")
        End Try
    End Sub

    ' setValue function
    '//   Similar to the RefreshFromArray method of other groups
    Public Sub SetValue(ByVal DatapointIndex As Short, ByVal ArrayIndex As Short, ByVal Value As Object)
        ' Sets one pending value on behalf of the host. A value equal to the current Now does
        ' nothing. Any other value sets Now, redraws, marks the control edited and raises
        ' OnValueChange, even when it matches the device value, because checkForConfig is not
        ' consulted here.
        Dim bVal As Boolean
        Try
            ' DatapointIndex arrives one-based, as DatapointAndArrayIndices hands it out. If two
            ' resolved indices were equal the first Case would win, and PortEnableIndex has no
            ' Case, so its values are ignored.
            Select Case DatapointIndex - 1
                Case HibernateIndex
                    ' As in RefreshFromArray, only "Enable" counts as True.
                    bVal = (Value = "Enable")
                    If HibernateNow(ArrayIndex) <> bVal Then
                        HibernateNow(ArrayIndex) = bVal
                        Redraw()
                        m_IsEdited = True
                        RaiseEvent OnValueChange()
                    End If

                Case IntruderAlertIndex
                    bVal = (Value = "Enable")
                    If IntruderAlertNow(ArrayIndex) <> bVal Then
                        IntruderAlertNow(ArrayIndex) = bVal
                        Redraw()
                        m_IsEdited = True
                        RaiseEvent OnValueChange()
                    End If
                Case AuthenticateIndex
                    bVal = (Value = "Enable")
                    If EnableAuthenticateNow(ArrayIndex) <> bVal Then
                        EnableAuthenticateNow(ArrayIndex) = bVal
                        Redraw()
                        m_IsEdited = True
                        RaiseEvent OnValueChange()
                    End If
                Case PortModeIndex
                    ' The Object value is converted late-bound to String here and to Integer for
                    ' the limit, and a value that cannot convert throws into the Catch.
                    If (PortModeNow(ArrayIndex) <> Value) Then
                        PortModeNow(ArrayIndex) = Value
                        Redraw()
                        m_IsEdited = True
                        RaiseEvent OnValueChange()
                    End If
                Case LearnLimitIndex
                    If LearnLimitNow(ArrayIndex) <> Value Then
                        LearnLimitNow(ArrayIndex) = Value
                        Redraw()
                        m_IsEdited = True
                        RaiseEvent OnValueChange()
                    End If
            End Select
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".SetValue")
        End Try
    End Sub

    ''' <summary>
    ''' Clears device and pending values to False, "" and 0 without redrawing, and without touching
    ''' m_IsEdited, the undo stacks or m_PortEnabled.
    ''' </summary>
    Public Sub Reset()
        Try
            Dim i As Integer
            For i = 0 To 7 'clear all
                HibernateVal(i) = False
                IntruderAlertVal(i) = False
                EnableAuthenticateVal(i) = False
                PortModeVal(i) = ""
                LearnLimitVal(i) = 0
                PortEnableVal(i) = False
                HibernateNow(i) = False
                IntruderAlertNow(i) = False
                EnableAuthenticateNow(i) = False
                PortModeNow(i) = ""
                LearnLimitNow(i) = 0
            Next
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".Reset")
        End Try
    End Sub

    ''' <summary>
    ''' Does the same as Reset but reports errors under ".ResetData".
    ''' </summary>
    Public Sub ResetData()
        Try
            Dim i As Integer
            For i = 0 To 7 'clear all
                HibernateVal(i) = False
                IntruderAlertVal(i) = False
                EnableAuthenticateVal(i) = False
                PortModeVal(i) = ""
                LearnLimitVal(i) = 0
                PortEnableVal(i) = False
                HibernateNow(i) = False
                IntruderAlertNow(i) = False
                EnableAuthenticateNow(i) = False
                PortModeNow(i) = ""
                LearnLimitNow(i) = 0
            Next
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".ResetData")
        End Try
    End Sub

    ''' <summary>
    ''' Repaints every grid control from the Now and Val arrays: Wheat marks a pending change,
    ''' Window an unchanged value and Control a disabled cell.
    ''' </summary>
    Private Sub Redraw()
        '// Populate the UI with data
        Dim Col As Integer, Row As Integer
        Dim HelpDescription As String
        Dim ThisModule As Integer
        Try
            For Each ctl As Control In Me.Controls
                Col = ctl.TabIndex
                ' Controls with TabIndex 100 or above are skipped; the others are decoded as row =
                ' TabIndex \ 8 and port = TabIndex Mod 8.
                If Col < 100 Then
                    HelpDescription = ""
                    Row = Col \ 8
                    ' Ports 1 to 4 (Mod 8 below 4) follow ModA and ports 5 to 8 follow ModB. For
                    ' example, TabIndex 45 is port 6 and uses ModB.
                    If (Col Mod 8) < 4 Then
                        ThisModule = ModA
                    Else
                        ThisModule = ModB
                    End If
                Else
                    Continue For
                End If
                ' Rows 0, 1 and 3 must hold CheckboxClr, row 5 ComboBox and row 6 NumericUpDown. A
                ' control of another type in those rows makes the cast throw, which ends the whole
                ' pass through PassError.
                Select Case Row
                    Case 0
                        Dim myCheck As CheckboxClr = CType(ctl, CheckboxClr)
                        ' The change handler is detached while Checked is set, so repainting does
                        ' not run Hibernate_CheckedChanged, which itself calls Redraw. Every row
                        ' below uses the same guard.
                        RemoveHandler myCheck.CheckedChanged, AddressOf Me.Hibernate_CheckedChanged
                        ' When this check fails, the box is disabled and greyed, but its Checked
                        ' state is left as it was.
                        If ((m_Pdlbrd > 3) And (ThisModule > 3)) Then
                            myCheck.Enabled = True
                            myCheck.Checked = HibernateNow((Col Mod 8))
                            myCheck.Tag = dpHibernate.Description
                            If HibernateNow((Col Mod 8)) <> HibernateVal((Col Mod 8)) Then
                                myCheck.CheckBoxColor = Color.Wheat
                            Else
                                myCheck.CheckBoxColor = SystemColors.Window
                            End If
                        Else
                            myCheck.Enabled = False
                            myCheck.CheckBoxColor = SystemColors.Control
                        End If
                        AddHandler myCheck.CheckedChanged, AddressOf Me.Hibernate_CheckedChanged
                    Case 1
                        Dim myCheck As CheckboxClr = CType(ctl, CheckboxClr)
                        RemoveHandler myCheck.CheckedChanged, AddressOf Me.Authenticate_CheckedChanged
                        ' 802.1X boxes are disabled here whatever the unit option or firmware.
                        myCheck.Enabled = False
                        AddHandler myCheck.CheckedChanged, AddressOf Me.Authenticate_CheckedChanged
                    Case 3
                        Dim myCheck As CheckboxClr = CType(ctl, CheckboxClr)
                        RemoveHandler myCheck.CheckedChanged, AddressOf Me.Intruder_CheckedChanged
                        If ((m_Pdlbrd > 3) And (ThisModule > 3)) Then
                            ' Intruder alert is offered only when the pending mode text is exactly
                            ' "Secured"; the comparison is exact and case-sensitive.
                            If PortModeNow((Col Mod 8)) = "Secured" Then
                                myCheck.Enabled = True
                                myCheck.Checked = IntruderAlertNow((Col Mod 8))
                                myCheck.Tag = dpIntruderAlert.Description
                                If IntruderAlertNow((Col Mod 8)) <> IntruderAlertVal((Col Mod 8)) Then
                                    myCheck.CheckBoxColor = Color.Wheat
                                Else
                                    myCheck.CheckBoxColor = SystemColors.Window
                                End If
                            Else
                                myCheck.Enabled = False
                                myCheck.Tag = "Intruder detection not available for non-secured ports"
                                myCheck.CheckBoxColor = SystemColors.Control
                            End If
                        Else
                            myCheck.Enabled = False
                            myCheck.Tag = "This port is disabled"
                            myCheck.CheckBoxColor = SystemColors.Control
                        End If
                        AddHandler myCheck.CheckedChanged, AddressOf Me.Intruder_CheckedChanged
                    Case 5
                        Dim myCombo As ComboBox = CType(ctl, ComboBox)
                        RemoveHandler myCombo.SelectedIndexChanged, AddressOf Me.PortMode_IndexChanged
                        If ((m_Pdlbrd > 3) And (ThisModule > 3)) Then
                            myCombo.Enabled = True
                            ' The handler is detached, so putting the pending mode into Text is
                            ' not taken as a user choice.
                            myCombo.Text = PortModeNow((Col Mod 8))
                            myCombo.Tag = dpPortMode.Description
                            If PortModeNow((Col Mod 8)) <> PortModeVal((Col Mod 8)) Then
                                myCombo.BackColor = Color.Wheat
                            Else
                                myCombo.BackColor = SystemColors.Window
                            End If
                        Else
                            myCombo.Text = ""
                            myCombo.Enabled = False
                        End If
                        AddHandler myCombo.SelectedIndexChanged, AddressOf Me.PortMode_IndexChanged
                    Case 6
                        Dim myNumeric As NumericUpDown = CType(ctl, NumericUpDown)
                        RemoveHandler myNumeric.TextChanged, AddressOf Me.Limit_TextChanged
                        If ((m_Pdlbrd > 3) And (ThisModule > 3)) Then
                            ' The limit can be edited only when the pending mode is not "Secured",
                            ' the reverse of the intrusion row. A secured port shows "-" while
                            ' Value keeps the stored limit.
                            If PortModeNow((Col Mod 8)) <> "Secured" Then
                                myNumeric.Enabled = True
                                ' A limit outside 0 to 255 makes this Value assignment throw,
                                ' which ends the pass through PassError.
                                myNumeric.Value = LearnLimitNow((Col Mod 8))
                                ' 0 is shown as "-", matching CountEnter's help text, where 0
                                ' means no maximum.
                                If myNumeric.Value = 0 Then
                                    myNumeric.Text = "-"
                                Else
                                    myNumeric.Text = CStr(myNumeric.Value)
                                End If
                                myNumeric.Tag = dpLearnLimit.Description
                                If LearnLimitNow((Col Mod 8)) <> LearnLimitVal((Col Mod 8)) Then
                                    myNumeric.BackColor = Color.Wheat
                                Else
                                    myNumeric.BackColor = SystemColors.Window
                                End If
                            Else
                                myNumeric.Value = LearnLimitNow((Col Mod 8))
                                myNumeric.Text = "-"
                                myNumeric.BackColor = SystemColors.Control
                                myNumeric.Enabled = False
                            End If
                        Else
                            myNumeric.Text = ""
                            myNumeric.BackColor = SystemColors.Control
                            myNumeric.Enabled = False
                        End If
                        AddHandler myNumeric.TextChanged, AddressOf Me.Limit_TextChanged
                End Select
            Next
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".Redraw")
        End Try

    End Sub

    ''' <summary>
    ''' The port comes from TabIndex Mod 8. An enabled box copies its state into Now. A disabled one
    ''' has the toggle reversed with the handler detached, so the reversal is not processed as a
    ''' second change.
    ''' </summary>
    Private Sub Hibernate_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Dim myCheck As CheckboxClr = CType(sender, CheckboxClr)
            Dim Col As Integer = (myCheck.TabIndex Mod 8)
            If myCheck.Enabled Then
                HibernateNow(Col) = myCheck.Checked()
                If HibernateNow(Col) <> HibernateVal(Col) Then
                    myCheck.CheckBoxColor = Color.Wheat
                Else
                    myCheck.CheckBoxColor = SystemColors.Window
                End If
                Redraw()
                ' checkForConfig clears the flag once every setting is back at its device value, and
                ' OnValueChange is then not raised.
                m_IsEdited = checkForConfig()
                If m_IsEdited Then RaiseEvent OnValueChange()
            Else
                RemoveHandler myCheck.CheckedChanged, AddressOf Me.Hibernate_CheckedChanged
                myCheck.Checked = Not myCheck.Checked
                AddHandler myCheck.CheckedChanged, AddressOf Me.Hibernate_CheckedChanged
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".Hibernate_CheckedChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Follows the same flow as Hibernate_CheckedChanged, for the intruder alert row.
    ''' </summary>
    Private Sub Intruder_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Dim myCheck As CheckboxClr = CType(sender, CheckboxClr)
            Dim Col As Integer = (myCheck.TabIndex Mod 8)
            If myCheck.Enabled Then
                IntruderAlertNow(Col) = myCheck.Checked()
                If IntruderAlertNow(Col) <> IntruderAlertVal(Col) Then
                    myCheck.CheckBoxColor = Color.Wheat
                Else
                    myCheck.CheckBoxColor = SystemColors.Window
                End If
                Redraw()
                m_IsEdited = checkForConfig()
                If m_IsEdited Then RaiseEvent OnValueChange()
            Else
                RemoveHandler myCheck.CheckedChanged, AddressOf Me.Intruder_CheckedChanged
                myCheck.Checked = Not myCheck.Checked
                AddHandler myCheck.CheckedChanged, AddressOf Me.Intruder_CheckedChanged
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".Intruder_CheckedChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Follows the same flow for the 802.1X row. Redraw disables every box in that row, so after
    ''' any Redraw a Checked change there is reversed by the Else branch.
    ''' </summary>
    Private Sub Authenticate_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Dim myCheck As CheckboxClr = CType(sender, CheckboxClr)
            Dim Col As Integer = (myCheck.TabIndex Mod 8)
            If myCheck.Enabled Then
                EnableAuthenticateNow(Col) = myCheck.Checked()
                If EnableAuthenticateNow(Col) <> EnableAuthenticateVal(Col) Then
                    myCheck.CheckBoxColor = Color.Wheat
                Else
                    myCheck.CheckBoxColor = SystemColors.Window
                End If
                Redraw()
                m_IsEdited = checkForConfig()
                If m_IsEdited Then RaiseEvent OnValueChange()
            Else
                RemoveHandler myCheck.CheckedChanged, AddressOf Me.Authenticate_CheckedChanged
                myCheck.Checked = Not myCheck.Checked
                AddHandler myCheck.CheckedChanged, AddressOf Me.Authenticate_CheckedChanged
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".Authenticate_CheckedChanged")
        End Try
    End Sub


    ''' <summary>
    ''' Empty Text means nothing is selected, and that case is ignored so a blank box never becomes
    ''' a pending mode. Otherwise the chosen text becomes PortModeNow exactly as listed. Redraw then
    ''' enables or disables that port's intrusion and limit cells for the new mode.
    ''' </summary>
    Private Sub PortMode_IndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' simple change - doesn't have column arrangement
        Try
            Dim myCombo As ComboBox = CType(sender, ComboBox)
            Dim Col As Integer = (myCombo.TabIndex Mod 8)
            If (myCombo.Text <> "") Then
                PortModeNow(Col) = myCombo.Text
                If PortModeNow(Col) <> PortModeVal(Col) Then
                    myCombo.BackColor = Color.Wheat
                Else
                    myCombo.BackColor = SystemColors.Window
                End If
                Redraw()
                m_IsEdited = checkForConfig()
                If m_IsEdited Then RaiseEvent OnValueChange()
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".PortMode_IndexChanged")
        End Try
    End Sub

    ''' <summary>
    ''' When the list closes with no selection, Redraw puts the pending mode text back and focus
    ''' moves to the next tab stop, wrapping at the end. The next time focus enters this box,
    ''' PortMode_DropDown rebuilds its list again.
    ''' </summary>
    Private Sub PortMode_DropDownClose(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim myCombo As ComboBox = CType(sender, ComboBox)
        If myCombo.Text = "" Then
            Redraw()
            Me.SelectNextControl(Me, True, True, True, True)
        End If
    End Sub

    ''' <summary>
    ''' Stores the typed limit for the port given by TabIndex Mod 8 and compares it with the device
    ''' value, as the checkbox handlers do.
    ''' </summary>
    Private Sub Limit_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim myNumeric As NumericUpDown = CType(sender, NumericUpDown)
        Dim myVal As Integer
        Dim tempVal As Integer
        Dim Col As Integer = myNumeric.TabIndex Mod 8
        Try
            tempVal = Convert.ToInt32(myNumeric.Value)
            ' The limit is taken from Text. Reading Value above has already held typed Text to the
            ' control's 0 to 255 range (300 becomes 255), so the limit stored is in range.
            myVal = CInt(myNumeric.Text)
            ' The comparison below only sets this box's color; checkForConfig then recomputes the
            ' edit flag over all settings.
            LearnLimitNow(Col) = myVal
            If LearnLimitNow(Col) <> LearnLimitVal(Col) Then
                myNumeric.BackColor = Color.Wheat
            Else
                myNumeric.BackColor = SystemColors.Window
            End If
            Redraw()
            m_IsEdited = checkForConfig()
            If m_IsEdited Then RaiseEvent OnValueChange()
        Catch ex As Exception
            ' When Text cannot be read as an integer, CInt throws and Text is set back to the
            ' number read from Value; for example, Value 7 puts back "7". The handler stays
            ' attached, so this assignment runs it again with numeric text.
            myNumeric.Text = CStr(tempVal)
            ' just defaults back to old value
        End Try
    End Sub

    ''' <summary>
    ''' Runs on Enter each time the box gains focus. It rebuilds the list from AllowedValues, drops
    ''' any entry whose text contains "locked" (case-sensitive) and adds the rest without units.
    ''' Nothing happens before Init sets dpPortMode.
    ''' </summary>
    Private Sub PortMode_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Dim myCombo As ComboBox = CType(sender, ComboBox)
            If Not dpPortMode Is Nothing Then
                Dim values As Object = dpPortMode.AllowedValues
                If Not (values Is Nothing) Then
                    Dim entry As String
                    Call myCombo.Items.Clear()
                    Dim i As Integer
                    For i = 0 To (values.length() - 1)
                        entry = values(i).ToString()
                        If Not entry.Contains("locked") Then
                            myCombo.Items.Add((values(i)))
                        End If
                    Next
                End If
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".PortMode_DropDown")
        End Try
    End Sub


    ''' <summary>
    ''' Maps ports 0 to 7 onto lblP1 to lblP8; any other index changes nothing.
    ''' </summary>
    Private Sub SetPortLabels(ByVal Idx As Integer)
        Select Case Idx
            Case 0 : lblP1.Enabled = m_PortEnabled(Idx)
            Case 1 : lblP2.Enabled = m_PortEnabled(Idx)
            Case 2 : lblP3.Enabled = m_PortEnabled(Idx)
            Case 3 : lblP4.Enabled = m_PortEnabled(Idx)
            Case 4 : lblP5.Enabled = m_PortEnabled(Idx)
            Case 5 : lblP6.Enabled = m_PortEnabled(Idx)
            Case 6 : lblP7.Enabled = m_PortEnabled(Idx)
            Case 7 : lblP8.Enabled = m_PortEnabled(Idx)
        End Select
    End Sub

    ''' <summary>
    ''' Returns True as soon as any pending value differs from the device value. When none differs
    ''' it returns False, so reverting every edit clears the flag, as do Cancel, Undo,
    ''' ConfigureDone(Undone or Success) and Init.
    ''' </summary>
    Private Function checkForConfig() As Boolean
        ' Verifies that some value has been changed from the start - this
        ' allows the control to turn back off if everything is reverted
        Dim i As Integer
        Try
            ' Checks port by port across all five settings and returns at the first difference
            ' found.
            For i = 0 To 7
                If HibernateNow(i) <> HibernateVal(i) Then Return True
                If IntruderAlertNow(i) <> IntruderAlertVal(i) Then Return True
                If EnableAuthenticateNow(i) <> EnableAuthenticateVal(i) Then Return True
                If PortModeNow(i) <> PortModeVal(i) Then Return True
                If LearnLimitNow(i) <> LearnLimitVal(i) Then Return True
            Next
            Return False
        Catch
            Return False
        End Try
    End Function


    ''' <summary>
    ''' Builds help for checkbox cells from device values (Val), not pending ones. For example,
    ''' TabIndex 26 is row 3, port 2, and with intruder alert on it gives "Intruder Alert detection
    ''' IS enabled for Ethernet port 3". Rows 1 and 3 say "disabled" when PortEnableVal is False,
    ''' while row 0 ignores it. After an error the event is still raised with whatever text was
    ''' built.
    ''' </summary>
    Private Sub ChkEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim HelpDescription As String = ""
        Dim Col As Integer, Row As Integer
        Try
            ' sender is late bound, so TabIndex is read from whichever control raised the event.
            Col = sender.TabIndex
            Row = Col \ 8
            Col = Col Mod 8
            Select Case Row
                Case 0
                    If HibernateVal(Col) Then
                        HelpDescription = "Hibernate-on-Disconnect IS "
                    Else
                        HelpDescription = "Hibernate-on-Disconnect is NOT "
                    End If
                    HelpDescription += "enabled for Ethernet port " & CStr(Col + 1)
                Case 1
                    If PortEnableVal(Col) Then
                        If EnableAuthenticateVal(Col) Then
                            HelpDescription = "802.1X Authentication IS "
                        Else
                            HelpDescription = "802.1X Authentication is NOT "
                        End If
                        HelpDescription += "enabled for Ethernet port " & CStr(Col + 1)
                    Else
                        HelpDescription = "disabled"
                    End If

                Case 2
                Case 3
                    If PortEnableVal(Col) Then
                        If IntruderAlertVal(Col) Then
                            HelpDescription = "Intruder Alert detection IS "
                        Else
                            HelpDescription = "Intruder Alert detection is NOT "
                        End If
                        HelpDescription += "enabled for Ethernet port " & CStr(Col + 1)
                    Else
                        HelpDescription = "disabled"
                    End If
            End Select
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".ChkEnter")
        End Try
        RaiseEvent OnHelpDescriptionChange(HelpDescription)
    End Sub

    ''' <summary>
    ''' Builds help for the port mode combos from the device mode, or "disabled" when PortEnableVal
    ''' is False.
    ''' </summary>
    Private Sub ComboEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim HelpDescription As String = ""
        Dim Col As Integer, Row As Integer
        Try
            Col = sender.TabIndex
            Row = Col \ 8
            Col = Col Mod 8
            Select Case Row
                Case 5
                    If PortEnableVal(Col) Then
                        HelpDescription = "Port #" & CStr(Col + 1) & " security mode is " & PortModeVal(Col)
                    Else
                        HelpDescription = "disabled"
                    End If
            End Select
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".ComboEnter")
        End Try
        RaiseEvent OnHelpDescriptionChange(HelpDescription)
    End Sub

    ''' <summary>
    ''' A port 3 box with device limit 0 gives "There is no maximum learn limit for Port #3", and
    ''' one with limit 16 gives "Maximum MAC addresses that will be learned for Port #3 is 16". For
    ''' any other row the text stays "Port #n".
    ''' </summary>
    Private Sub CountEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Dim HelpDescription As String = ""
        Try
            Dim Col As Integer = sender.TabIndex
            Dim Row As Integer = Col \ 8
            Col = Col Mod 8
            HelpDescription = "Port #" & CStr(Col + 1)
            Select Case Row
                Case 6
                    If PortEnableVal(Col) Then
                        If LearnLimitVal(Col) = 0 Then
                            HelpDescription = "There is no maximum learn limit for " & HelpDescription
                        Else
                            HelpDescription = "Maximum MAC addresses that will be learned for " & HelpDescription & " is " & CStr(LearnLimitVal(Col))
                        End If
                    Else
                        HelpDescription = "disabled"
                    End If
            End Select
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".CountEnter")
        End Try
        RaiseEvent OnHelpDescriptionChange(HelpDescription)
    End Sub

    ''' <summary>
    ''' Clears the help text.
    ''' </summary>
    Private Sub CellLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        RaiseEvent OnHelpDescriptionChange("")
    End Sub

    ''' <summary>
    ''' Uses the label's own text as the port number.
    ''' </summary>
    Private Sub PortEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblP8.MouseEnter, lblP7.MouseEnter, lblP6.MouseEnter, lblP5.MouseEnter, lblP4.MouseEnter, lblP3.MouseEnter, lblP2.MouseEnter, lblP1.MouseEnter
        Dim myLabel As Label = CType(sender, Label)
        Dim HelpDescription As String = "Learning settings for port #" & myLabel.Text
        RaiseEvent OnHelpDescriptionChange(HelpDescription)
    End Sub

    Private Sub PortLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblP8.MouseLeave, lblP7.MouseLeave, lblP6.MouseLeave, lblP5.MouseLeave, lblP4.MouseLeave, lblP3.MouseLeave, lblP2.MouseLeave, lblP1.MouseLeave
        RaiseEvent OnHelpDescriptionChange("")
    End Sub


    ''' <summary>
    ''' Most header help comes from datapoint descriptions, so it depends on Init having set the
    ''' datapoint fields. The final Else covers lblCount, the only other label in the Handles list.
    ''' </summary>
    Private Sub TitleEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblOffOnDisconn.MouseEnter, lblStatus.MouseEnter, lblIntrusion.MouseEnter, lblAuthentication.MouseEnter, lblPortMode.MouseEnter, lblMaxCount.MouseEnter, lblCount.MouseEnter
        Dim myLabel As Label = CType(sender, Label)
        Dim HelpDescription As String
        If myLabel Is lblOffOnDisconn Then
            HelpDescription = dpHibernate.Description
        ElseIf myLabel Is lblStatus Then
            HelpDescription = "Security Status for this port"
        ElseIf myLabel Is lblIntrusion Then
            HelpDescription = dpIntruderAlert.Description
        ElseIf myLabel Is lblAuthentication Then
            HelpDescription = dpAuthenticate.Description
        ElseIf myLabel Is lblPortMode Then
            HelpDescription = dpPortMode.Description
        ElseIf myLabel Is lblMaxCount Then
            HelpDescription = dpLearnLimit.Description
        Else
            HelpDescription = "Number of MAC table entries learned for this ethernet port"
        End If
        RaiseEvent OnHelpDescriptionChange(HelpDescription)
    End Sub

    ''' <summary>
    ''' Clears the help text.
    ''' </summary>
    Private Sub TitleLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblOffOnDisconn.MouseLeave, lblStatus.MouseLeave, lblIntrusion.MouseLeave, lblAuthentication.MouseLeave, lblPortMode.MouseLeave, lblMaxCount.MouseLeave, lblCount.MouseLeave
        RaiseEvent OnHelpDescriptionChange("")
    End Sub
End Class
