' Shows lost-frame counters for one subscription group as a read-only grid of 48 labels: three
' columns of 16 rows, holding left line, right line and drop values. Init finds the group from
' grpindex and looks up three datapoints by name, keeping their positions. Each later
' RefreshFromArray hands the group's data array to ReDraw. ReDraw fills every cell from the
' matching datapoint array and sets its Tag to that datapoint's description. Hovering a cell or
' one of the three named labels raises OnHelpDescriptionChange with its Tag, and leaving raises it
' with an empty string.
Imports System.ComponentModel
Imports VALREVEX.Service.Data


<System.CLSCompliant(False)> _
Public Class valrevexQTraffLost
    Inherits System.Windows.Forms.UserControl
    Implements DatapointCustomControl
    ''' <summary>
    ''' Init passes these names to DatapointIndexByName, so they must match the datapoint names in
    ''' the group.
    ''' </summary>
    Private Const nameDrop As String = "DropLost"
    Private Const nameLineRight As String = "LineRightLost"
    Private Const nameLineLeft As String = "LineLeftLost"
    ''' <summary>
    ''' Treated as one-based: Init reads Unit.Groups(grpindex - 1), so the default 0 points before
    ''' the first group.
    ''' </summary>
    Private grpindex As Short = 0

    Private dpDrop As IDatapoint = Nothing
    Private dpLineRight As IDatapoint = Nothing
    Private dpLineLeft As IDatapoint = Nothing

    ''' <summary>
    ''' Stored as the lookup result plus one; ReDraw subtracts one again to index GroupData.
    ''' </summary>
    Private DropIndex, LineRightIndex, LineLeftIndex As Integer


#Region "Property section"
    ''' <summary>
    ''' True when text output is disabled; ReDraw then shows "-" in every cell and sets its Tag to
    ''' "disabled".
    ''' </summary>
    Private IsNotActive As Boolean
    Private ShowLeft As Boolean = True
    Private ShowRight As Boolean = True

#End Region
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        Dim i As Integer
        ' Builds the 48 cells column by column, so TabIndex encodes the position that ReDraw later
        ' decodes.
        For i = 0 To 47
            Dim c As New Label
            Controls.Add(c)
            c.Height = 15
            c.Width = 100
            ' Row is i Mod 16 and column is i \ 16; for example i = 37 gives row 5 and column 2,
            ' so Top = 47 + 5 * 15 = 122 and Left = 98 + 2 * 100 = 298.
            c.Top = 47 + (i Mod 16) * c.Height
            c.Left = 98 + (i \ 16) * c.Width
            c.TabIndex = i
            c.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            c.Font = New System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            c.TextAlign = ContentAlignment.MiddleCenter
            AddHandler c.MouseEnter, AddressOf CellEnter
            AddHandler c.MouseLeave, AddressOf CellLeave
        Next i
        ' The three designer labels share the hover handlers, so their Tag also reaches the help
        ' text.
        AddHandler lblLineLeftLost.MouseEnter, AddressOf CellEnter
        AddHandler lblLineRightLost.MouseEnter, AddressOf CellEnter
        AddHandler lblDropLost.MouseEnter, AddressOf CellEnter
        AddHandler lblLineLeftLost.MouseLeave, AddressOf CellLeave
        AddHandler lblLineRightLost.MouseLeave, AddressOf CellLeave
        AddHandler lblDropLost.MouseLeave, AddressOf CellLeave

    End Sub

    <Category("_VistaNET"), Description("The subscription group index for this datapoint"), _
     DefaultValue(0)> Public Property valrevexGrpIndex() As Integer
        Get
            valrevexGrpIndex = grpindex
        End Get
        Set(ByVal value As Integer)
            grpindex = value
        End Set
    End Property
    <Description("Disable the text painting for this control.  Used to disable the control text output."), Category("_VistaNET")> Public Property valrevexDisableText() As Boolean
        Get
            valrevexDisableText = IsNotActive
        End Get
        Set(ByVal value As Boolean)
            IsNotActive = value
            ' ReDraw returns at once when passed Nothing, so the change only shows at the next
            ' RefreshFromArray.
            ReDraw(Nothing)
        End Set
    End Property
    <Category("_VistaNET"), Description("Disable painting of left line port values")> Public Property valrevexShowLeft() As Boolean
        Get
            valrevexShowLeft = ShowLeft
        End Get
        Set(ByVal value As Boolean)
            ShowLeft = value
            ReDraw(Nothing)
        End Set
    End Property
    <Category("_VistaNET"), Description("Disable painting of right line port values")> Public Property valrevexShowRight() As Boolean
        Get
            valrevexShowRight = ShowRight
        End Get
        Set(ByVal value As Boolean)
            ShowRight = value
            ReDraw(Nothing)
        End Set
    End Property

    ''' <summary>
    ''' This display-only control has no values to hand back, so both array outputs are Nothing.
    ''' </summary>
    Public Sub GetValueArray(ByRef Values As System.Array)
        Values = Nothing
    End Sub

    Public Sub GetIndicesArray(ByRef ArrayIndices As System.Array)
        ArrayIndices = Nothing
    End Sub

    Private Event OnValueChange As ValueChangeHandler Implements DatapointCustomControl.OnValueChanged
    Public Event OnHelpDescriptionChange As HelpChangeHandler Implements valrevexCustomControl.OnHelpDescriptionChange
    Private Event PassError As PassErrorHandler Implements valrevexCustomControl.OnError

    Private ReadOnly Property valrevexCustomControl_ControlType() As DatapointCustomControlTypes Implements valrevexCustomControl.ControlType
        Get
            valrevexCustomControl_ControlType = DatapointCustomControlTypes.valrevexQueueFramesLost
        End Get
    End Property

    Private ReadOnly Property DatapointCustomControl_GroupIndex() As Integer Implements DatapointCustomControl.GroupIndex
        Get
            DatapointCustomControl_GroupIndex = grpindex
        End Get
    End Property

    ''' <summary>
    ''' Nothing here can be configured, so the count is 0 whatever BothSides is.
    ''' </summary>
    Private Function DatapointCustomControl_ConfigureCount(ByVal BothSides As Boolean) As Short Implements DatapointCustomControl.ConfigureCount
        Return 0
    End Function

    Public ReadOnly Property IsEdited() As Boolean Implements DatapointCustomControl.IsEdited
        Get
            IsEdited = False
        End Get
    End Property

    Private ReadOnly Property DatapointCustomControl_UndoCount() As Short Implements DatapointCustomControl.UndoCount
        Get
            DatapointCustomControl_UndoCount = 0
        End Get
    End Property
    Private ReadOnly Property DatapointCustomControl_DatapointAndArrayIndices() As System.Array Implements DatapointCustomControl.DatapointAndArrayIndices
        Get
            Return Nothing
        End Get
    End Property
    Public Function ValueTag(ByVal Val As Object) As Byte
        ValueTag = 0
    End Function
    Private ReadOnly Property DatapointCustomControl_Access() As DatapointAccess Implements DatapointCustomControl.Access
        Get
            Return DatapointAccess.Read_Only
        End Get
    End Property
    ''' <summary>
    ''' Obj must be an IUnit; the three datapoints are resolved once here and reused by every later
    ''' ReDraw.
    ''' </summary>
    Private Sub Init(ByVal Obj As Object, ByVal Data As System.Array) Implements valrevexCustomControl.Init
        Try
            Dim Unit As IUnit
            Dim Grp As IGroup
            Unit = Obj
            ' grpindex is one-based, so group 1 is Groups(0).
            Grp = Unit.Groups(grpindex - 1)
            DropIndex = Grp.DatapointIndexByName(nameDrop) + 1
            LineLeftIndex = Grp.DatapointIndexByName(nameLineLeft) + 1
            LineRightIndex = Grp.DatapointIndexByName(nameLineRight) + 1
            dpDrop = Grp.Datapoints(DropIndex - 1)
            dpLineLeft = Grp.Datapoints(LineLeftIndex - 1)
            dpLineRight = Grp.Datapoints(LineRightIndex - 1)

            ' Initial data, when given, goes through RefreshFromArray and so is drawn only if the
            ' control is still enabled.
            If Not Data Is Nothing Then RefreshFromArray(Data)
        Catch ex As Exception
            ' Disabling the control also makes RefreshFromArray skip ReDraw, so a failed lookup
            ' leaves the grid unfilled instead of raising on each refresh.
            Me.Enabled = False
            RaiseEvent PassError(ex, Name + ".Init")
        End Try

    End Sub

    Private Sub Cancel() Implements DatapointCustomControl.Cancel
        'do nothing since this control has no configure buttons
    End Sub
    Private Sub Configure(ByVal BothSides As Boolean, ByRef ConfigValues As System.Array, ByRef ConfigIndices As System.Array) Implements DatapointCustomControl.Configure
        ConfigValues = Nothing
        ConfigIndices = Nothing
    End Sub

    Private Sub Undo(ByRef Values As System.Array, ByRef ArrayIndices As System.Array) Implements DatapointCustomControl.Undo
        Values = Nothing
        ArrayIndices = Nothing
    End Sub
    Private Sub RefreshFromArray(ByVal Va As System.Array) Implements DatapointCustomControl.RefreshFromArray
        ' A control disabled by a failed Init is never redrawn.
        If Me.Enabled Then ReDraw(Va)
    End Sub
    Private Sub ConfigureDone(ByVal Result As ConfigureResult) Implements DatapointCustomControl.ConfigureDone
        'do nothing since this control has no configure buttons
    End Sub
    Public Sub SetValue(ByVal DatapointIndex As Short, ByVal ArrayIndex As Short, ByVal Value As Object)
        ' Nothing to do for this control...
    End Sub
    ''' <summary>
    ''' For Each casts every child control to Label, so the control must contain only labels.
    ''' </summary>
    Public Sub Reset()
        Dim i As Label
        For Each i In Controls
            If i.TabIndex < 48 Then
                i.Text = ""
                i.Tag = ""
            Else
                ' Non-cell labels get the Tag "disabled", which CellEnter passes on as help text
                ' until the next ReDraw.
                i.Tag = "disabled"
            End If
        Next
    End Sub
    ''' <summary>
    ''' Clears only the cell texts and keeps their Tags, unlike Reset.
    ''' </summary>
    Public Sub ResetData()
        Dim i As Label

        For Each i In Controls
            If i.TabIndex < 48 Then i.Text = ""
        Next
    End Sub



    Private Sub ReDraw(ByVal GroupData As System.Array)
        Dim d As Integer
        Dim dropValues, leftValues, rightValues As Object
        Dim f As Label
        Try

            ' Nothing means no data yet, so the labels keep their current text and Tags.
            If GroupData Is Nothing Then Return
            ' Each entry is read as an array indexed by row 0 to 15, through late binding on
            ' Object.
            dropValues = GroupData(DropIndex - 1)
            leftValues = GroupData(LineLeftIndex - 1)
            rightValues = GroupData(LineRightIndex - 1)

            For Each f In Controls
                d = f.TabIndex
                If d < 48 Then
                    ' Column 0 is left line, 1 is right line and 2 is drop; for example TabIndex
                    ' 21 gives column 1 and row 5, so the cell shows rightValues(5).
                    Dim priority As Integer = d \ 16
                    Dim index As Integer = (d Mod 16)
                    Select Case priority

                        Case 2 'drop
                            If Not IsNotActive Then
                                f.Text = CStr(dropValues(index))
                                f.Tag = dpDrop.Description
                            Else
                                ' Drop values depend only on IsNotActive, while the left and right
                                ' columns also follow ShowLeft and ShowRight.
                                f.Text = "-"
                                f.Tag = "disabled"
                            End If
                        Case 1 'right
                            If Not IsNotActive And ShowRight Then
                                f.Text = CStr(rightValues(index))
                                f.Tag = dpLineRight.Description
                            Else
                                f.Text = "-"
                                f.Tag = "disabled"
                            End If
                        Case 0 'left
                            If Not IsNotActive And ShowLeft Then
                                f.Tag = dpLineLeft.Description
                                f.Text = CStr(leftValues(index))
                            Else
                                f.Text = "-"
                                f.Tag = "disabled"
                            End If

                    End Select
                Else
                    ' Labels at TabIndex 52, 53 and 54 get only a Tag, using the same rules as
                    ' their columns, and any other label at 48 or above is left unchanged.
                    Select Case d
                        Case 52 'left
                            If Not IsNotActive And ShowLeft Then
                                f.Tag = dpLineLeft.Description
                            Else
                                f.Tag = "disabled"
                            End If
                        Case 53 'right
                            If Not IsNotActive And ShowRight Then
                                f.Tag = dpLineRight.Description
                            Else
                                f.Tag = "disabled"
                            End If
                        Case 54 'drop
                            If Not IsNotActive Then
                                f.Tag = dpDrop.Description
                            Else
                                f.Tag = "disabled"
                            End If
                    End Select
                End If
            Next
        Catch ex As Exception
            ' An exception here, such as a value array shorter than 16 entries, goes to the host
            ' through PassError and stops the rest of the loop.
            RaiseEvent PassError(ex, Me.Name + ".Redraw")
        End Try
    End Sub

    Private Sub CellEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The help text is whatever the hovered label's Tag holds: a datapoint description,
        ' "disabled", or an empty string after Reset.
        RaiseEvent OnHelpDescriptionChange(CStr(CType(sender, Label).Tag))
    End Sub
    Private Sub CellLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        ' An empty string clears the host's help text when the pointer leaves a label.
        RaiseEvent OnHelpDescriptionChange("")
    End Sub

End Class
