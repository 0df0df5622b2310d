#Region " Option Statements "

Option Explicit On

#End Region

#Region " Imports "

Imports valrevexObjects
Imports VALREVEX.Service.Data

#End Region

#Region " Component "

Public Class valrevexQTraffPassed : Inherits System.Windows.Forms.UserControl
    Implements DatapointCustomControl

#Region " Custom control IDs "
    ''' <summary>
    ''' These names must match datapoint names in the subscribed group, because Init looks them
    ''' up by name.
    ''' </summary>
    Private Const nameDrop As String = "DropPassed"
    Private Const nameLineRight As String = "LineRightPassed"
    Private Const nameLineLeft As String = "LineLeftPassed"
#End Region

#Region " Constructor "

    Sub New()
        MyBase.New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        Dim i As Integer
        Dim lab As System.Windows.Forms.Label

        ' Builds 48 value cells, 3 columns of 16 rows. Column is i \ 16 (0 left line, 1 right
        ' line, 2 drop) and row is i Mod 16. For example, i = 37 gives column 2, row 5, at
        ' Left 86 + 2 * 132 = 350 and Top 47 + 5 * 15 = 122.
        For i = 0 To 47
            lab = New System.Windows.Forms.Label
            Me.Controls.Add(lab)

            lab.Height = 15
            lab.Width = 132
            ' Row 0 sits at Top 47, directly under the "Outputted" labels (32 + 15), beside
            ' "7+ (Highest)". Row 15 sits at 272, beside "0- (Lowest)".
            lab.Top = 47 + (i Mod 16) * lab.Height
            ' Column lefts 86, 218 and 350 match the header labels set in the designer.
            lab.Left = 86 + (i \ 16) * lab.Width
            ' TabIndex is the cell's identity: Reset, ResetData and ReDraw treat any control
            ' with TabIndex below 48 as a value cell and decode column and row from it.
            ' Designer labels start at 50, so they must never be renumbered into 0 to 47.
            lab.TabIndex = i
            lab.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            lab.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            lab.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

            AddHandler lab.MouseEnter, AddressOf Me.CellEnter
            AddHandler lab.MouseLeave, AddressOf Me.CellLeave
        Next

        ' Header labels take part in the same hover help as the cells. Their Tag is filled in
        ' ReDraw.
        AddHandler Me.lblByteCountLine.MouseEnter, AddressOf Me.CellEnter
        AddHandler Me.lblByteCountLineR.MouseEnter, AddressOf Me.CellEnter
        AddHandler Me.lblByteCountLineL.MouseEnter, AddressOf Me.CellEnter

        AddHandler Me.lblByteCountLine.MouseLeave, AddressOf Me.CellLeave
        AddHandler Me.lblByteCountLineR.MouseLeave, AddressOf Me.CellLeave
        AddHandler Me.lblByteCountLineL.MouseLeave, AddressOf Me.CellLeave
    End Sub

#End Region

#Region " Fields "

    '===============
    'Control Index
    Private grpindex As System.Int16 = 0
    '===============

    'DP objects to store names and properties
    Private dpDrop As IDatapoint = Nothing
    Private dpLineRight As IDatapoint = Nothing
    Private dpLineLeft As IDatapoint = Nothing

    'index of datapoints in the group
    Private DropIndex As Integer
    Private LineRightIndex As Integer
    Private LineLeftIndex As Integer

    'If not active grey it out and clean
    Private IsNotActive As Boolean

    'If unwanted port not drawn
    Private ShowLeft As Boolean = True
    Private ShowRight As Boolean = True

#End Region

#Region " quaveVan interface implementations "

    '============================
    'Get - Control managed index
    <System.ComponentModel.Category("_VistaNET"), System.ComponentModel.Description("The subscription group index for this datapoint"), System.ComponentModel.DefaultValue(0)> _
      Public Property valrevexGrpIndex() As Integer
        Get
            Return CInt(grpindex)
        End Get
        Set(ByVal Value As Integer)
            ' CType to Int16 throws OverflowException for values outside -32768 to 32767.
            grpindex = CType(Value, System.Int16)
        End Set
    End Property


    <System.ComponentModel.Category("_VistaNET"), System.ComponentModel.Description("Disable the text painting for this control.  Used to disable the control text output.")> _
    Public Property valrevexDisableText() As Boolean
        Get
            ' This flag is read only in ReDraw, so a change shows on the next refresh.
            Return IsNotActive
        End Get
        Set(ByVal Value As Boolean)
            IsNotActive = Value
        End Set
    End Property

    <System.ComponentModel.Category("_VistaNET"), System.ComponentModel.Description("Disable painting of left line port values")> _
        Public Property valrevexShowLeft() As Boolean
        Get
            ' The left column and its header switch to "-" and "disabled" on the next ReDraw.
            ' They are not removed from the layout.
            Return ShowLeft
        End Get
        Set(ByVal Value As Boolean)
            ShowLeft = Value
        End Set
    End Property

    <System.ComponentModel.Category("_VistaNET"), System.ComponentModel.Description("Disable painting of right line port values")> _
        Public Property valrevexShowRight() As Boolean
        Get
            Return ShowRight
        End Get
        Set(ByVal Value As Boolean)
            ShowRight = Value
        End Set
    End Property

    '=================================================================
    'If a control uses more Datapoint Values it suppose to fill "Values" and "ArrayIndices" to the value array,
    'and array index to VALREVEX.Service.Data the neccessary values of its properties. (e.g.: if it contains 2 datapoints).
    Public Sub GetValueArray(ByRef Values As System.Array)
        Values = Nothing
        ' valrevexCustomControls(None) should implement this individualy
    End Sub

    Public Sub GetIndicesArray(ByRef ArrayIndices As System.Array)
        ArrayIndices = Nothing
        ' valrevexCustomControls(None) should implement this individualy
    End Sub

#End Region '//quaveVan interface implementations

#Region " Datapoint handling "

    Private Event OnValueChange As ValueChangeHandler Implements DatapointCustomControl.OnValueChanged

    Public Event OnHelpDescriptionChange As HelpChangeHandler Implements valrevexCustomControl.OnHelpDescriptionChange

    'If error occus
    Private Event PassError As PassErrorHandler Implements valrevexCustomControl.OnError

#End Region ' Datapoint handling

#Region " valrevexCustomControl Interface Implementations "

    '===========================================================
    'Get control type
    'This property is NOT belongs to the object property list
    'In runmode only
    Private ReadOnly Property ControlType() As DatapointCustomControlTypes _
         Implements valrevexCustomControl.ControlType
        Get
            Return DatapointCustomControlTypes.Driver_OBC_QNE_TTN_CountersOutCommon
        End Get
    End Property

    'Get - full (both array and group) 2
    'Get one channel's - half (only array part) - Data tab
    'This property is NOT belongs to the object property list
    'In runmode only
    Private ReadOnly Property GroupIndex() As Integer Implements DatapointCustomControl.GroupIndex
        Get
            Return CInt(grpindex)
        End Get
    End Property

    'the control should return the number of values to be configured together
    'this value has to be constant for a custom control
    Private Function ConfigureCount(ByVal BothSides As Boolean) As Short Implements DatapointCustomControl.ConfigureCount
        ' Zero values to configure, matching Configure returning Nothing for both arrays.
        Return 0 ' valrevexCustomControls(None) should implement this individualy
    End Function

    'was the value changed?
    Public ReadOnly Property IsEdited() As Boolean Implements DatapointCustomControl.IsEdited
        Get
            Return False
        End Get
    End Property

    'the control should return the number of values to be undone
    Private ReadOnly Property UndoCount() As Short Implements DatapointCustomControl.UndoCount
        Get
            Return 0 ' valrevexCustomControls(None) should implement this individualy
        End Get
    End Property

    Private ReadOnly Property DatapointAndArrayIndices() As System.Array Implements DatapointCustomControl.DatapointAndArrayIndices
        Get
            Return Nothing
        End Get
    End Property

    Public Function ValueTag(ByVal Val As Object) As Byte
        Return 0
    End Function

    'Indicates the data is read or write
    Private ReadOnly Property Access() As DatapointAccess Implements _
        DatapointCustomControl.Access
        Get
            ' The control only reads values. The configure, undo and set-value members
            ' therefore return Nothing or zero, or do nothing.
            Return DatapointAccess.Read
        End Get
    End Property

    'Control initialization
    'Called once, on startup, just after constructor
    'In runmode only
    'Data only if Data tab is used
    Private Sub Init(ByVal Obj As Object, ByVal Data As System.Array) Implements valrevexCustomControl.Init
        Try
            Dim grp As IGroup
            Dim unit As IUnit
            unit = DirectCast(Obj, IUnit)
            ' grpindex is treated as 1-based here. With the default of 0 the lookup does not
            ' address a valid group, and any exception ends in the Catch below.
            grp = unit.Groups(Me.grpindex - 1)

            'get the corresponding indices for the dp names
            'the properties are same for both dp
            DropIndex = grp.DatapointIndexByName(nameDrop) + 1
            LineLeftIndex = grp.DatapointIndexByName(nameLineLeft) + 1
            LineRightIndex = grp.DatapointIndexByName(nameLineRight) + 1

            'Getting the corresponding dp-s
            dpDrop = grp.Datapoints(DropIndex - 1)
            dpLineLeft = grp.Datapoints(LineLeftIndex - 1)
            dpLineRight = grp.Datapoints(LineRightIndex - 1)


            If Not Data Is Nothing Then
                RefreshFromArray(Data)
            End If

        Catch exErr As Exception
            ' Once disabled, RefreshFromArray skips ReDraw, so a failed Init leaves the cells
            ' blank for good.
            Me.Enabled = False

            'If error occus send to the Program
            RaiseEvent PassError(exErr, Me.Name & ".Init")
        End Try
    End Sub

    'on valrevexCustomControl cancel - nothing to do
    Private Sub Cancel() Implements DatapointCustomControl.Cancel
    End Sub

    'the complete value image for configuration (transactional)
    Private Sub Configure(ByVal BothSides As Boolean, ByRef ConfigValues As System.Array, ByRef ConfigIndices As System.Array) Implements DatapointCustomControl.Configure
        ConfigValues = Nothing
        ConfigIndices = Nothing
        ' valrevexCustomControls(None) should implement this individualy
    End Sub

    'the old value to be restored 
    'in case of IsEdited and Cancel or datapoint out of sync.
    Private Sub Undo(ByRef Values As System.Array, ByRef ArrayIndices As System.Array) Implements DatapointCustomControl.Undo
        Values = Nothing
        ArrayIndices = Nothing
    End Sub

    'Calls when the control should refresh its value/image with the given values
    Private Sub RefreshFromArray(ByVal Va As System.Array) Implements DatapointCustomControl.RefreshFromArray
        ' Enabled is false only after Init fails, unless a caller changes it.
        If Me.Enabled Then ReDraw(Va) 'Refrash only if in datapoints are active
    End Sub

    Private Sub ConfigureDone(ByVal Result As ConfigureResult) Implements DatapointCustomControl.ConfigureDone
        'Bo need, if set value not exists
    End Sub

#End Region

#Region " Properties "


#End Region

#Region " Set value "

    Public Sub SetValue(ByVal DatapointIndex As Short, ByVal ArrayIndex As Short, ByVal Value As Object) _

        'Not need, ity only for set one value only!
    End Sub

#End Region 'Set value

#Region " Cell reset "

    Public Sub Reset()

        Dim ctrl As System.Windows.Forms.Label

        'If DP not active, make Bytes = 0 and clear the field
        For Each ctrl In Me.Controls
            ' Cells lose both text and help text. Every other label keeps its text but loses
            ' its Tag, so hovering a header shows empty help until the next ReDraw.
            If ctrl.TabIndex < 48 Then
                ctrl.Text = ""
                ctrl.Tag = ""
            Else : ctrl.Tag = ""
            End If
        Next ctrl
    End Sub

    Public Sub ResetData()

        Dim ctrl As System.Windows.Forms.Label

        'If DP not active, make Bytes = 0 and clear the field
        For Each ctrl In Me.Controls
            ' Only the cell text is cleared. Help text from the last ReDraw stays.
            If ctrl.TabIndex < 48 Then
                ctrl.Text = ""
            End If
        Next ctrl
    End Sub

#End Region 'Rest cells 

#Region " Redraw "

    Private Sub ReDraw( _
                ByVal GroupData As System.Array)

        Try
            Dim i, j, index As Integer
            Dim Drop, LineLeft, LineRight As Object

            If GroupData Is Nothing Then Return

            Drop = GroupData(DropIndex - 1)
            LineLeft = GroupData(LineLeftIndex - 1)
            LineRight = GroupData(LineRightIndex - 1)

            Dim ctrl As System.Windows.Forms.Label
            For Each ctrl In Me.Controls
                index = ctrl.TabIndex
                ' Element j of each datapoint array shows in row j from the top. So element 0
                ' appears beside "7+ (Highest)" and element 15 beside "0- (Lowest)".
                If index < 48 Then      '48 because all labels onform  has the same index prefix (0-15))

                    i = index \ 16
                    j = index Mod 16

                    Select Case i
                        ' The drop column follows only valrevexDisableText. ShowLeft and
                        ' ShowRight do not affect it.
                        Case 2
                            If Not IsNotActive Then
                                ' Each group value is indexed as an array by j, through late
                                ' binding. An element with fewer than 16 entries throws inside
                                ' the loop. Cells already written keep their new text, and the
                                ' error goes out through PassError.
                                ctrl.Text = Drop(j)
                                ctrl.Tag = dpDrop.Description
                            Else
                                ctrl.Text = "-"
                                ' The Tag becomes the help text on hover, so a hidden or
                                ' inactive cell reports "disabled".
                                ctrl.Tag = "disabled"
                            End If

                        Case 1
                            If Not IsNotActive And ShowRight Then
                                ctrl.Text = LineRight(j)
                                ctrl.Tag = dpLineRight.Description
                            Else
                                ctrl.Text = "-"
                                ctrl.Tag = "disabled"
                            End If

                        Case 0
                            If Not IsNotActive And ShowLeft Then
                                ctrl.Tag = dpLineLeft.Description
                                ctrl.Text = LineLeft(j)
                            Else
                                ctrl.Text = "-"
                                ctrl.Tag = "disabled"
                            End If
                    End Select
                Else
                    ' 52, 53 and 54 are the TabIndex values of the left, right and drop header
                    ' labels. Their Tag gives the hover help for the whole column.
                    Select Case index
                        Case 52
                            If Not IsNotActive And ShowLeft Then
                                ctrl.Tag = dpLineLeft.Description
                            Else
                                ctrl.Tag = "disabled"
                            End If
                        Case 53
                            If Not IsNotActive And ShowRight Then
                                ctrl.Tag = dpLineRight.Description
                            Else
                                ctrl.Tag = "disabled"
                            End If
                        Case 54
                            If Not IsNotActive Then
                                ctrl.Tag = dpDrop.Description
                            Else
                                ctrl.Tag = "disabled"
                            End If
                    End Select
                End If
            Next ctrl
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".Redraw")
        End Try
    End Sub


#End Region 'Redraw

#Region " Help Description handling "

    Private Sub CellEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The sender is always one of the Labels wired in the constructor.
        RaiseEvent OnHelpDescriptionChange(CType(DirectCast(sender, System.Windows.Forms.Label).Tag, String))
    End Sub

    Private Sub CellLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Leaving any cell or header clears the help text.
        RaiseEvent OnHelpDescriptionChange("")
    End Sub


#End Region 'Help

End Class

#End Region '//Component
