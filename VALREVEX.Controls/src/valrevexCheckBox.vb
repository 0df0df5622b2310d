' Windows Forms check box that shows and edits one element of a datapoint. A valrevexDatapointBase
' helper holds the value, the access rights, the edit and undo state and the help text. The host
' calls it through DatapointCustomControl: Init loads the access rights and allowed values,
' RefreshFromArray and SetValue push in new values, and Configure, ConfigureDone, Undo and Cancel
' handle pending edits. ReDraw turns the stored value into Checked, and valrevexCheckedChanged
' turns user clicks back into a value. Code that sets Checked itself detaches that handler first,
' so the change is not taken as a user edit. OnPaint draws the box, bevel and check mark itself.
Imports System.ComponentModel

Public Class valrevexCheckBox
    Implements DatapointCustomControl

    ''' <summary>
    ''' Signature for OnCbValueChanged, which passes the control itself so one handler can serve
    ''' several check boxes.
    ''' </summary>
    Public Delegate Sub OnCbValueChangedEventHandler(ByVal cb As valrevexCheckBox)
    ''' <summary>
    ''' Raised when a click writes a new value into Base, and after SetValue when Base then reports
    ''' the control as edited.
    ''' </summary>
    Public Event OnCbValueChanged As OnCbValueChangedEventHandler

    Private Enum CheckValues
        Enabled = 0
        Disabled = 1
    End Enum

    ''' <summary>
    ''' Owns all datapoint state; every property in the attribute region reads or writes straight
    ''' through to it.
    ''' </summary>
    Private Base As New valrevexDatapointBase(Me, True)
    ''' <summary>
    ''' Allowed values of the bound datapoint, set in Init: entry 0 is the value shown as checked
    ''' and entry 1 the value written when unchecked. Nothing for write-only points or when Base has
    ''' no datapoint, and ReDraw then always shows the box unchecked.
    ''' </summary>
    Private m_dpValues As System.Array

    ''' <summary>
    ''' True when the access flags lack the Read bit, so the box works as a one-shot command instead
    ''' of showing a stored value.
    ''' </summary>
    Private m_WriteOnly As Boolean = False
    Private m_DisableColor As Boolean = False
    ''' <summary>
    ''' Lets Configure send a disabled but checked box, and makes OnPaint draw its check mark in
    ''' GrayText.
    ''' </summary>
    Private m_AllowCheckedWhenDisabled As Boolean = False
    ''' <summary>
    ''' Read by Reset to decide whether a control left disabled by a failed Init is enabled again.
    ''' </summary>
    Private m_EnableOnReset As Boolean = True

    Public Sub New()
        MyBase.New()
        InitializeComponent()

        ' Only the Normal appearance gets the Window default background; a Button appearance keeps
        ' the default Base already has.
        If Me.Appearance = System.Windows.Forms.Appearance.Normal Then
            Base.BackColorDefault = System.Drawing.SystemColors.Window
        End If
        Me.FlatStyle = FlatStyle.Standard
    End Sub 'New

#Region " Control Attributes "

    <System.ComponentModel.Category("_VistaNET"), _
        System.ComponentModel.Description("The datapoint name from units.xml this control binds to")> _
    Public Property valrevexDpName() As String
        Get
            Return Base.dpname
        End Get
        Set(ByVal Value As String)
            Base.dpname = Value
        End Set
    End Property

    <System.ComponentModel.Category("_VistaNET"), _
    System.ComponentModel.Description("The array index of the datapoint this control binds to"), _
    System.ComponentModel.DefaultValue(0)> _
    Public Property valrevexDpArrayIndex() As Integer
        Get
            Return Base.DpArrayIndex
        End Get
        Set(ByVal Value As Integer)
            Base.DpArrayIndex = Value
        End Set
    End Property

    <System.ComponentModel.Category("_VistaNET"), _
        System.ComponentModel.Description("The datapoint value can be taken only from specified group or from any available"), _
        System.ComponentModel.DefaultValue(0)> _
    Public Property valrevexSpareGroupIndex() As Integer
        Get
            Return Base.SpareGroupIndex
        End Get
        Set(ByVal Value As Integer)
            Base.SpareGroupIndex = Value
        End Set
    End Property

    <System.ComponentModel.Category("_VistaNET"), _
    System.ComponentModel.Description("The subscription group index for this datapoint"), _
    System.ComponentModel.DefaultValue(0)> _
    Public Property valrevexGrpIndex() As Integer
        Get
            Return Base.GroupIndex
        End Get
        Set(ByVal Value As Integer)
            Base.GroupIndex = Value
        End Set
    End Property

    <System.ComponentModel.Category("_VistaNET"), _
    System.ComponentModel.Description("Disable the text painting for this control.  Used to disable the control text output.")> _
    Public Property valrevexDisableText() As Boolean
        Get
            Return Base.CtrlIsNotActive
        End Get
        Set(ByVal Value As Boolean)
            ' Repaints only on a real change, so setting the same value again causes no ReDraw or
            ' flicker.
            If Base.CtrlIsNotActive <> Value Then
                Base.CtrlIsNotActive = Value
                ReDraw()
            End If
        End Set
    End Property

    <System.ComponentModel.Category("_VistaNET"), _
    System.ComponentModel.Description("Disable the backcolor painting for status attributes")> _
    Public Property valrevexDisableBackColor() As Boolean
        Get
            Return m_DisableColor
        End Get
        Set(ByVal Value As Boolean)
            m_DisableColor = Value
        End Set
    End Property

    <System.ComponentModel.Category("_VistaNET_"), _
    System.ComponentModel.Description("Allow checked when disabled")> _
    Public Property valrevexAllowCheckedWhenDisabled() As Boolean
        Get
            Return m_AllowCheckedWhenDisabled
        End Get
        Set(ByVal Value As Boolean)
            m_AllowCheckedWhenDisabled = Value
        End Set
    End Property

#End Region

#Region " Value Arrays "
    ''' <summary>
    ''' Shadows any inherited member of the same name and just forwards the ByRef array to Base,
    ''' which fills it.
    ''' </summary>
    Public Shadows Sub GetValueArray(ByRef Values As System.Array)
        Base.GetValueArray(Values)
    End Sub
    Public Sub GetIndicesArray(ByRef ArrayIndices As System.Array)
        Base.GetIndicesArray(ArrayIndices)
    End Sub
#End Region

#Region " DatapointCustomControl Implementation "
    Private Event OnValueChange As ValueChangeHandler Implements DatapointCustomControl.OnValueChanged
    Public Event OnHelpDescriptionChange As HelpChangeHandler Implements valrevexCustomControl.OnHelpDescriptionChange
    Private Event PassError As PassErrorHandler Implements valrevexCustomControl.OnError

    Private ReadOnly Property ControlType() As DatapointCustomControlTypes Implements valrevexCustomControl.ControlType
        Get
            Return DatapointCustomControlTypes.CheckBox
        End Get
    End Property

    Private ReadOnly Property GroupIndex() As Integer Implements DatapointCustomControl.GroupIndex
        Get
            Return Base.GroupIndex
        End Get
    End Property

    Private ReadOnly Property DPAccess() As DatapointAccess Implements DatapointCustomControl.Access
        Get
            Return Base.Access
        End Get
    End Property

    Public ReadOnly Property IsEdited() As Boolean Implements DatapointCustomControl.IsEdited
        Get
            Return Base.IsEdited
        End Get
    End Property

    Private Function ConfigureCount(ByVal BothSides As Boolean) As Short Implements DatapointCustomControl.ConfigureCount
        Return Base.ConfigureCount()
    End Function

    Private ReadOnly Property UndoCount() As Short Implements DatapointCustomControl.UndoCount
        Get
            Return Base.UndoCount
        End Get
    End Property

    Private ReadOnly Property DatapointAndArrayIndices() As System.Array Implements DatapointCustomControl.DatapointAndArrayIndices
        Get
            Return Base.DatapointAndArrayIndices
        End Get
    End Property

    ''' <summary>
    ''' Any exception from Base.ValueTag yields tag 0, so callers never see a failure.
    ''' </summary>
    Public Function ValueTag(ByVal Val As Object) As Byte
        Try
            ValueTag = Base.ValueTag(Val)
        Catch
            ValueTag = 0
        End Try
    End Function

    Private Sub Init(ByVal Obj As Object, ByVal Data As System.Array) Implements valrevexCustomControl.Init
        Try
            Dim u As Service.Data.IUnit = CType(Obj, Service.Data.IUnit)
            ' A failed Base.Init leaves the control disabled. Only Reset with valrevexEnableOnReset
            ' set enables it again.
            If Not Base.Init(u, Data) Then
                Me.Enabled = False
                Exit Sub
            End If
            ' Bit test on the access flags: a point that can be written but not read gets
            ' m_WriteOnly True and, below, no allowed values.
            m_WriteOnly = (Base.Access And DatapointAccess.Read) = 0
            ' Skipped when the control is already disabled, so m_dpValues keeps its earlier
            ' content and no repaint happens.
            If Me.Enabled Then
                If m_WriteOnly Then
                    m_dpValues = Nothing
                Else
                    If Not Base.Datapoint Is Nothing Then
                        m_dpValues = Base.Datapoint.AllowedValues
                    Else
                        m_dpValues = Nothing
                    End If
                End If

                Me.FlatStyle = FlatStyle.Standard
                ' Any designer setting of valrevexDisableBackColor is overwritten here, so
                ' Base.ChangeBackground is always False after a successful Init.
                Me.valrevexDisableBackColor = True
                Base.ChangeBackground = Not valrevexDisableBackColor
                ReDraw()
            End If
        Catch ex As Exception
            ' Each failure in Init is passed to the host through PassError, tagged with the
            ' control name and method.
            RaiseEvent PassError(ex, Me.Name & ".Init")
        End Try
    End Sub

    Private Sub Cancel() Implements DatapointCustomControl.Cancel
        Try
            ' A disabled control keeps its value; Base is not asked to cancel.
            If Not Me.Enabled Then Exit Sub
            Base.Cancel()
            ReDraw()
        Catch
        End Try
    End Sub

    Private Sub Configure(ByVal BothSides As Boolean, ByRef Values As System.Array, ByRef ArrayIndices As System.Array) Implements DatapointCustomControl.Configure
        Try
            ' A disabled control still configures when valrevexAllowCheckedWhenDisabled is set and
            ' it is checked. Read-only points never configure.
            If Me.Enabled Or (Not Me.Enabled And m_AllowCheckedWhenDisabled And Checked) Then

                If Base.IsReadOnly Then
                    Exit Sub
                End If

                ' Base fills the ByRef Values and ArrayIndices with this control's pending change
                ' for the host to send.
                Base.Configure(Values, ArrayIndices)
            End If
        Catch
        End Try
    End Sub

    Private Sub ConfigureDone(ByVal Result As ConfigureResult) Implements DatapointCustomControl.ConfigureDone
        Try
            If Not Me.Enabled Then Exit Sub
            Base.ConfigureDone(Result)
            ' For write-only points Base.DoUndo is called after the result, and OnValueChange
            ' tells the host. Because m_dpValues is Nothing, the ReDraw that follows unchecks the
            ' box. So ticking it sends one command and then springs back.
            If m_WriteOnly Then
                Base.DoUndo()
                RaiseEvent OnValueChange()
            End If
            ReDraw()
        Catch
        End Try
    End Sub

    Private Sub Undo(ByRef Values As System.Array, ByRef ArrayIndices As System.Array) Implements DatapointCustomControl.Undo
        Try
            If Not Me.Enabled Then Exit Sub
            If Base.IsReadOnly Then Exit Sub
            Base.Undo(Values, ArrayIndices)
            ReDraw()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Repaints only when Base.GetValueFromArray returns True. Errors inside are reported, while
    ''' any other failure is dropped by the outer Try.
    ''' </summary>
    Private Sub RefreshFromArray(ByVal Va As System.Array) Implements DatapointCustomControl.RefreshFromArray
        Try
            If Me.Enabled Then
                Try
                    If Base.GetValueFromArray(Va) Then
                        ReDraw()
                    End If
                Catch ex As Exception
                    RaiseEvent PassError(ex, Me.Name & ".RefreshFromArray")
                End Try
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Not part of the interface; it writes one value through Base and repaints. The event fires
    ''' only if Base now reports an edit, not whenever a value arrives.
    ''' </summary>
    Private Sub SetValue(ByVal DatapointIndex As Short, ByVal ArrayIndex As Short, ByVal Value As Object)
        Try
            If Not Me.Enabled Then Exit Sub
            If Base.IsReadOnly Then Exit Sub
            Base.SetValue(DatapointIndex, ArrayIndex, Value)

            ReDraw()

            If Me.IsEdited Then
                RaiseEvent OnCbValueChanged(Me)
            End If
        Catch
        End Try
    End Sub
#End Region

#Region " VALREVEX Logic "
    ''' <summary>
    ''' Lets a host choose whether Reset re-enables a control that Init disabled.
    ''' </summary>
    <Description("Specify if control should be enabled on Reset. "), Category("_VistaNET"), DefaultValue(True)> _
    Public Property valrevexEnableOnReset As Boolean
        Get
            Return m_EnableOnReset
        End Get
        Set(value As Boolean)
            m_EnableOnReset = value
        End Set
    End Property
    ''' <summary>
    ''' Clears Base and unchecks the box with the handler detached, so the reset is not taken as a
    ''' click. The background is set straight to Control, without GetBackColor.
    ''' </summary>
    Private Sub Reset()

        Try
            Base.Reset()
            If m_EnableOnReset Then
                Me.Enabled = True
            End If
            RemoveHandler Me.CheckedChanged, AddressOf valrevexCheckedChanged
            Me.Checked = False
            AddHandler Me.CheckedChanged, AddressOf valrevexCheckedChanged
            Me.BackColor = System.Drawing.SystemColors.Control
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Like Reset but leaves Enabled and BackColor as they are; only the data and the check state
    ''' are cleared.
    ''' </summary>
    Public Sub ResetData()
        Try
            Base.ResetData()
            RemoveHandler Me.CheckedChanged, AddressOf valrevexCheckedChanged
            Me.Checked = False
            AddHandler Me.CheckedChanged, AddressOf valrevexCheckedChanged
        Catch

        End Try
    End Sub
#End Region

#Region " Logical Contorl Paint "
    Protected Overrides Sub OnPaint(ByVal pevent As System.Windows.Forms.PaintEventArgs)
        Try
            Dim myBrush As Brush = Nothing   'black
            Dim myBrushBK As Brush = Nothing 'black

            ' A Button appearance uses the normal drawing unless the point is read-only or
            ' inactive. In that case it draws a raised border, a Control fill inset by 2 pixels
            ' and centred gray text. Example: Width 80 and text 40 wide give x = 20.
            If Me.Appearance = Windows.Forms.Appearance.Button Then

                If Not (Base.IsReadOnly Or Base.CtrlIsNotActive) Then
                    MyBase.OnPaint(pevent)
                Else
                    Try
                        ' Draw border.
                        ControlPaint.DrawBorder3D(pevent.Graphics, 0, 0, Me.Width, Me.Height, _
                            Border3DStyle.Raised)

                        ' Draw background.
                        myBrushBK = New SolidBrush(Drawing.SystemColors.Control)
                        pevent.Graphics.FillRectangle(myBrushBK, 2, 2, Me.Width - 4, Me.Height - 4)

                        ' Draw string.
                        myBrush = New SolidBrush(Drawing.SystemColors.GrayText)
                        ' Center-align and center-justify the text.
                        Dim SText As SizeF

                        SText = pevent.Graphics.MeasureString(Me.Text, Me.Font)
                        pevent.Graphics.DrawString(Me.Text, Me.Font, myBrush, _
                        (Me.ClientSize.Width - SText.Width) / 2, _
                        (Me.ClientSize.Height - SText.Height) / 2)
                    Finally
                        If Not myBrush Is Nothing Then myBrush.Dispose()
                        If Not myBrushBK Is Nothing Then myBrushBK.Dispose()
                    End Try
                End If

            Else
                ' Far edge of the 11-pixel check box, measured from the margins.
                Const Rt As Integer = 11

                Dim TopMargin As Integer = 0
                Dim Points() As Point
                Dim GripPen As Pen = Nothing
                Dim GripBrush As Brush = Nothing
                Dim HorizMargin As Integer = 0

                Try
                    With pevent.Graphics
                        myBrushBK = New SolidBrush(Drawing.SystemColors.Control)
                        .FillRectangle(myBrushBK, .ClipBounds)

                        ' Centres the 12-pixel box vertically. Height 20 gives 4. Height 23 gives
                        ' 5.5, which CInt rounds to even, so 6. Heights under 12 clamp to 0.
                        TopMargin = Math.Max(CInt((Me.Height - 12) / 2), 0)
                        ' Any right-hand CheckAlign puts the box 14 pixels from the right edge,
                        ' for example x = 86 when Width is 100.
                        If Me.CheckAlign = Drawing.ContentAlignment.BottomRight Or Me.CheckAlign = Drawing.ContentAlignment.TopRight Or Me.CheckAlign = Drawing.ContentAlignment.MiddleRight Then
                            HorizMargin = Me.Width - 14
                        Else
                            HorizMargin = 0
                        End If

                        ' Box fill is Control when disabled, read-only or inactive. Otherwise it
                        ' is BackColor, which ReDraw and the click handler set from GetBackColor,
                        ' for example Wheat while edited.
                        If Not Me.Enabled Then
                            GripBrush = New SolidBrush(Drawing.SystemColors.Control)
                        Else
                            If Base.IsReadOnly Or Base.CtrlIsNotActive Then
                                GripBrush = New SolidBrush(Drawing.SystemColors.Control)
                            Else
                                GripBrush = New SolidBrush(Me.BackColor)
                            End If
                        End If
                        ' Three points forming the left and top edges of the inner bevel: (1,11),
                        ' (1,1), (11,1) from the margins.
                        Points = New Point() {New Point(1 + HorizMargin, TopMargin + Rt), _
                            New Point(1 + HorizMargin, TopMargin + 1), _
                            New Point(Rt + HorizMargin, TopMargin + 1)}


                        ' Fills the 10x10 inside of the box, starting at its top-left point.
                        .FillRectangle(GripBrush, Points(1).X, Points(1).Y, 10, 10)


                        GripPen = New Pen(Drawing.SystemColors.ControlDarkDark, 1)
                        .DrawLines(GripPen, Points)

                        ' Moving the corner to (11,11) makes the same three points trace the
                        ' bottom and right edges in the light colour.
                        GripPen.Color = Drawing.SystemColors.ControlLight
                        Points(1).X = Rt + HorizMargin
                        Points(1).Y = TopMargin + Rt
                        .DrawLines(GripPen, Points)

                        GripPen.Color = Drawing.SystemColors.ControlDark
                        ' The ends move outward by one pixel, so this ControlDark line runs
                        ' (0,12), (0,0), (12,0): an outer left and top edge.
                        Points(0).X += -1
                        Points(0).Y += 1

                        Points(1).X = 0 + HorizMargin
                        Points(1).Y = TopMargin + 0
                        Points(2).X += 1
                        Points(2).Y += -1
                        .DrawLines(GripPen, Points)

                        GripPen.Color = Drawing.SystemColors.ControlLightLight
                        ' Corner (12,12) closes the outer bottom and right edges in
                        ' ControlLightLight, which gives a sunken look with dark top-left and
                        ' light bottom-right.
                        Points(1).X = Rt + 1 + HorizMargin
                        Points(1).Y = TopMargin + Rt + 1

                        .DrawLines(GripPen, Points)
                        ' Text is drawn in ForeColor when enabled and in GrayText otherwise,
                        ' whatever the check state.
                        If Me.Enabled Then
                            myBrush = New SolidBrush(Me.ForeColor)
                        Else
                            myBrush = New SolidBrush(Drawing.SystemColors.GrayText)
                        End If

                        ' When disabled without valrevexAllowCheckedWhenDisabled, the pen keeps the
                        ' ControlLightLight colour from the last bevel line.
                        If Me.Checked Then
                            If Me.Enabled Then
                                GripPen.Color = Me.ForeColor
                            Else
                                If m_AllowCheckedWhenDisabled Then
                                    GripPen.Color = Drawing.SystemColors.GrayText
                                End If
                            End If

                            ' Check mark is a 2-pixel polyline (3,6), (5,8), (9,4) from the box
                            ' margins.
                            GripPen.Width = 2
                            Points(0).X = 3 + HorizMargin
                            Points(0).Y = TopMargin + 6
                            Points(1).X = 5 + HorizMargin
                            Points(1).Y = TopMargin + 8
                            Points(2).X = 9 + HorizMargin
                            Points(2).Y = TopMargin + 4
                            .DrawLines(GripPen, Points)
                        End If

                        ' Text starts at x = 0 when the box is on the right, or at 15 to clear a
                        ' left box. It is centred vertically on FontHeight, not on the 12-pixel
                        ' box.
                        If Me.CheckAlign = Drawing.ContentAlignment.BottomRight Or Me.CheckAlign = Drawing.ContentAlignment.TopRight Or Me.CheckAlign = Drawing.ContentAlignment.MiddleRight Then
                            ' Horiz Margin = 0
                            HorizMargin = 0
                        Else
                            HorizMargin = 15
                        End If
                        TopMargin = Math.Max(CInt((Me.Height - Me.FontHeight) / 2), 0)
                        .DrawString(Me.Text, Me.Font, myBrush, HorizMargin, TopMargin)
                    End With
                Finally
                    If Not myBrush Is Nothing Then myBrush.Dispose()
                    If Not myBrushBK Is Nothing Then myBrushBK.Dispose()
                    If Not GripPen Is Nothing Then GripPen.Dispose()
                    If Not GripBrush Is Nothing Then GripBrush.Dispose()
                End Try
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".OnPaint")
        End Try
    End Sub

    ''' <summary>
    ''' Read-only or inactive controls pass focus forward in tab order, wrapping at the end, so the
    ''' keyboard cannot toggle them.
    ''' </summary>
    Protected Overrides Sub OnGotFocus(ByVal e As System.EventArgs)
        Try
            If Base.IsReadOnly OrElse Base.CtrlIsNotActive Then
                Me.TopLevelControl.SelectNextControl(Me, True, True, True, True)
            Else
                MyBase.OnGotFocus(e)
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".OnGotFocus")
        End Try
    End Sub
#End Region

#Region " Private methods "

    ''' <summary>
    ''' With the handler detached, sets Checked only when the value's string equals allowed value
    ''' 0's string. Example: allowed {"ON","OFF"} and value "ON" gives checked; "OFF" or any other
    ''' value gives unchecked. The Finally re-attaches even if this throws.
    ''' </summary>
    Private Sub ReDraw()
        Try
            If Me.Enabled Then
                RemoveHandler Me.CheckedChanged, AddressOf valrevexCheckedChanged
                Try
                If Not Base.CtrlIsNotActive And Not m_dpValues Is Nothing Then
                    ' An upper bound below 0 means an empty allowed-values array, which is shown
                    ' as unchecked, as is a Nothing value.
                    If Base.Value Is Nothing OrElse m_dpValues.GetUpperBound(0) < 0 Then
                        Me.Checked = False
                    Else
                        Me.Checked = (Base.Value.ToString() = m_dpValues.GetValue(0).ToString)
                    End If

                Else
                    Me.Checked = False
                End If
                ' The background is recomputed after Checked is set, because GetBackColor reads
                ' Checked for status colours.
                Me.BackColor = GetBackColor()
                Me.Refresh()
                Finally
                AddHandler Me.CheckedChanged, AddressOf valrevexCheckedChanged
                End Try
            Else
                ' A disabled control is only unchecked, with the handler detached; its background
                ' is left as it is.
                If Me.Checked Then
                    RemoveHandler Me.CheckedChanged, AddressOf valrevexCheckedChanged
                    Me.Checked = False
                    AddHandler Me.CheckedChanged, AddressOf valrevexCheckedChanged
                End If
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".ReDraw")
        End Try
    End Sub

    ''' <summary>
    ''' Builds the hover help text. It is "Disabled" when text painting is off. For EDITTEXT points
    ''' with a non-empty value, that value is passed to Base.GetHelp; otherwise Nothing is passed.
    ''' Lookup errors leave the text empty, and empty text raises no event.
    ''' </summary>
    Private Sub GetHelp()
        Try
            Dim Desc As String = ""
            If Me.valrevexDisableText Then
                Desc = "Disabled"
            Else
                Try
                    If Base.valrevexDpType = Service.Enums.DatapointTypes.EDITTEXT Then
                        Dim val As Object
                        val = Base.Value
                        If Not val Is Nothing AndAlso val.ToString <> "" Then
                            Desc = Base.GetHelp(Base.Value)
                        Else
                            Desc = Base.GetHelp(Nothing)
                        End If
                    Else
                        Desc = Base.GetHelp(Nothing)
                    End If
                Catch

                End Try
            End If

            If Desc <> "" Then
                RaiseEvent OnHelpDescriptionChange(Desc)
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".GetHelp")
        End Try
    End Sub

    ''' <summary>
    ''' Handles clicks. On a read-only or inactive point it flips Checked straight back, with the
    ''' handler detached so the flip does not run this method again, and stops there.
    ''' </summary>
    Private Sub valrevexCheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        Try
            If Base.IsReadOnly Or Base.CtrlIsNotActive Then
                ' read only datapoint
                RemoveHandler Me.CheckedChanged, AddressOf valrevexCheckedChanged
                Me.Checked = Not Me.Checked
                AddHandler Me.CheckedChanged, AddressOf valrevexCheckedChanged
                Exit Sub
            End If

            ' Write-only: unchecking cancels the pending edit. Checking stores "Reset" for
            ' EDITTEXT or True for TEXT, and sets nothing for other types.
            If m_WriteOnly Then
                Select Case Me.Checked
                    Case False
                        Base.Cancel()
                        ReDraw()
                    Case True
                        If Base.valrevexDpType = Service.Enums.DatapointTypes.EDITTEXT Then
                            Base.Value = "Reset"
                        ElseIf Base.valrevexDpType = Service.Enums.DatapointTypes.TEXT Then
                            Base.Value = True
                        End If
                End Select
            Else
                ' Readable TEXT points hold a Boolean-convertible value. It is written only when
                ' it differs from the new check state, so a click that changes nothing raises no
                ' event.
                If Base.valrevexDpType = Service.Enums.DatapointTypes.TEXT Then
                    If CBool(Base.Value) <> Me.Checked Then
                        Base.Value = Me.Checked
                        RaiseEvent OnCbValueChanged(Me)
                    End If
                Else
                    Dim sActDpValue As String
                    Dim iOpt As Integer
                    Dim sNewDpValue As String

                    sActDpValue = Base.Value.ToString
                    ' Index 0 for checked and 1 for unchecked. Example: allowed {"ON","OFF"},
                    ' value "ON" and the user unchecks, so "OFF" is written and OnCbValueChanged
                    ' fires. With fewer than iOpt+1 entries the edit is cancelled instead.
                    iOpt = 1
                    If Me.Checked Then iOpt = 0
                    If m_dpValues Is Nothing OrElse m_dpValues.GetUpperBound(0) < iOpt Then
                        Base.Cancel()
                    Else
                        sNewDpValue = ""
                        ' A Nothing entry is compared as an empty string.
                        If Not m_dpValues.GetValue(iOpt) Is Nothing Then
                            sNewDpValue = m_dpValues.GetValue(iOpt).ToString
                        End If
                        If sActDpValue <> sNewDpValue Then
                            Base.Value = sNewDpValue
                            RaiseEvent OnCbValueChanged(Me)
                        End If
                    End If
                End If
            End If

            ' Every path that gets past the read-only check ends here: the background is
            ' recomputed, the host is told through OnValueChange, and help is refreshed only while
            ' the pointer is over the control.
            Me.BackColor = GetBackColor()
            RaiseEvent OnValueChange()
            If Base.isMouseOver Then
                GetHelp()
            End If

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".valrevexCheckedChanged")
        End Try
    End Sub

    Private Sub CheckBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.MouseEnter
        Try
            ' The flag is read by the click handler to decide whether to refresh help. A read-only
            ' or inactive control also hands focus on as soon as the pointer enters.
            Base.isMouseOver = True
            If Base.IsReadOnly OrElse Base.CtrlIsNotActive Then
                Me.TopLevelControl.SelectNextControl(Me, True, True, True, True)
            End If
            GetHelp()
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".CheckBox_MouseEnter")
        End Try
    End Sub

    Private Sub CheckBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.MouseLeave
        Try
            Base.isMouseOver = False
            ' Raised directly, not through GetHelp, because GetHelp never sends an empty
            ' description.
            RaiseEvent OnHelpDescriptionChange("")
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".CheckBox_MouseLeave")
        End Try
    End Sub

    ''' <summary>
    ''' Checked in order of precedence: read-only or inactive gives Control; edited gives Wheat; a
    ''' checked, readable point with status colours gets Base's colour for allowed value 0 (or for
    ''' Nothing if there are none); Button appearance gives Control; otherwise Window. After an
    ''' error is reported the function returns the default Color value.
    ''' </summary>
    Private Function GetBackColor() As Drawing.Color
        Try
            If Base.IsReadOnly Or Base.CtrlIsNotActive Then
                Return System.Drawing.SystemColors.Control
            End If

            If Me.IsEdited Then
                Return System.Drawing.Color.Wheat
            End If

            ' Status color if checked
            If Base.DpHasStatusColors Then
                If Me.Checked AndAlso Not m_WriteOnly Then
                    If Not m_dpValues Is Nothing AndAlso m_dpValues.GetUpperBound(0) >= 0 Then
                        Return Base.GetStatusBackColor(m_dpValues.GetValue(0))
                    Else
                        Return Base.GetStatusBackColor(Nothing)
                    End If
                End If
            End If

            If Me.Appearance = Windows.Forms.Appearance.Button Then
                Return System.Drawing.SystemColors.Control
            End If

            Return System.Drawing.SystemColors.Window
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".GetBackColor")
        End Try
    End Function

#End Region

End Class
