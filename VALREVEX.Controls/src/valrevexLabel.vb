' A read-only Windows Forms label that shows one datapoint value, keeping its binding and value
' state in a valrevexDatapointBase created in the constructor. Init passes the unit and data to
' that base, then either disables the label or draws it. RefreshFromArray later pulls new values
' through the base and redraws. ReDraw chooses colors, formats Base.Value by FormatType and
' appends units, while the mouse and text-change handlers raise help text as long as the pointer
' is over the label. The write-side interface members return empty results or do nothing.
#Region " Imports "


Imports VALREVEX.Service
Imports VALREVEX.Service.Data

#End Region
Public Class valrevexLabel
    Inherits System.Windows.Forms.Label
    Implements DatapointCustomControl


#Region " Declarations "

    Public Enum FormatType As Integer
        None
        Int
        OneDecimal
        TwoDecimals
        ThreeDecimals
        Hexadecimal
        BoolEnabledDisabled
        BoolOnOff
        BoolOnOffHook
        BoolYesNo
        BoolTrueFalse
        Trim
        ToDate
        ToTime
        ToHourDiff
        ToMinDiff
        UTCToDate
        UTCToTime
    End Enum

    ''' <summary>
    ''' Holds the binding name, array index, groups, current value, units and mouse-over flag; each
    ''' binding property below just forwards to it.
    ''' </summary>
    Private Base As valrevexDatapointBase
    ''' <summary>
    ''' Public field behind FormatToType; it picks the branch ReDraw formats with.
    ''' </summary>
    Public valrevexFormatType As FormatType
    ''' <summary>
    ''' When True, ReDraw stops taking status colors from Base and only resets to default colors if
    ''' m_UpdateToDefaultColor or disabled text is also set.
    ''' </summary>
    Private isDisabledColor As Boolean = False
    Private m_UpdateToDefaultColor As Boolean = False
#End Region

#Region " Sub New "
    Public Sub New()

        Base = New valrevexDatapointBase(Me, False)
        ' A single Copy item, which puts the displayed text, units included, on the clipboard.
        Me.ContextMenu = New ContextMenu(New MenuItem() {New MenuItem("Copy", AddressOf Copy_Click)})

    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The context menu built in the constructor is released and cleared before the base label
        ' is disposed.
        If Me.ContextMenu IsNot Nothing Then
            Me.ContextMenu.Dispose()
            Me.ContextMenu = Nothing
        End If
        MyBase.Dispose(disposing)
    End Sub

#End Region

#Region " Public"
    <System.ComponentModel.Category("_VistaNET")> _
    <System.ComponentModel.Description("The datapoint name from units.xml this control binds to")> _
    Public Property valrevexDpName() As String
        Get
            Return Base.dpname
        End Get
        Set(ByVal value As String)
            Base.dpname = value
        End Set
    End Property

    <System.ComponentModel.Category("_VistaNET")> _
    <System.ComponentModel.Description("The array index of the datapoint this control binds to")> _
    <System.ComponentModel.DefaultValue(0)> _
    Public Property valrevexDpArrayIndex() As Integer
        Get
            Return Base.DpArrayIndex
        End Get
        Set(ByVal value As Integer)
            Base.DpArrayIndex = value
        End Set
    End Property

    <System.ComponentModel.Category("_VistaNET")> _
    <System.ComponentModel.Description("The subscription group index for this datapoint")> _
    <System.ComponentModel.DefaultValue(0)> _
    Public Property valrevexGrpIndex() As Integer
        Get
            Return Base.GroupIndex
        End Get
        Set(ByVal value As Integer)
            Base.GroupIndex = value
        End Set
    End Property

    <System.ComponentModel.Category("_VistaNET")> _
    <System.ComponentModel.Description("The datapoint value can be taken only from specified group or from any available")> _
    <System.ComponentModel.DefaultValue(0)> _
    Public Property valrevexSpareGroupIndex() As Integer
        Get
            Return Base.SpareGroupIndex
        End Get
        Set(ByVal value As Integer)
            Base.SpareGroupIndex = value
        End Set
    End Property

    <System.ComponentModel.Category("_VistaNET")> _
    <System.ComponentModel.Description("Format Type ")> _
    Public Property FormatToType() As FormatType
        Get
            Return valrevexFormatType
        End Get
        Set(ByVal value As FormatType)
            valrevexFormatType = value
        End Set
    End Property

    <System.ComponentModel.Category("_VistaNET")> _
    <System.ComponentModel.Description("Disable the backcolor painting for status attributes")> _
    Public Property valrevexDisableBackColor() As Boolean
        Get
            Return isDisabledColor
        End Get
        Set(ByVal value As Boolean)
            ' Setting the same value returns early, so no redraw happens.
            If isDisabledColor = value Then
                Exit Property
            End If
            isDisabledColor = value
            ReDraw()
        End Set
    End Property

    <System.ComponentModel.Category("_VistaNET")> _
    <System.ComponentModel.Description("Update to default colors when valrevexDisableBackColor is set")> _
    <System.ComponentModel.DefaultValue(False)> _
    Public Property valrevexUpdateToDefaultColor() As Boolean
        Get
            Return m_UpdateToDefaultColor
        End Get
        Set(ByVal value As Boolean)
            If m_UpdateToDefaultColor = value Then
                Exit Property
            End If
            m_UpdateToDefaultColor = value
            ReDraw()
        End Set
    End Property

    <System.ComponentModel.Category("_VistaNET")> _
    <System.ComponentModel.Description("Disable the text painting for this control.  Used to disable the control text output.")> _
    Public Property valrevexDisableText() As Boolean
        Get
            Return Base.CtrlIsNotActive
        End Get
        Set(ByVal value As Boolean)
            ' Unlike the color properties this always redraws, even when unchanged; True makes
            ' ReDraw show "-" and GetHelp report Disabled.
            Base.CtrlIsNotActive = value
            ReDraw()
        End Set
    End Property

#End Region 'Public

#Region " VistaControl Interface "
    Private Event OnValueChange As ValueChangeHandler Implements DatapointCustomControl.OnValueChanged

    Public Event OnHelpDescriptionChange As HelpChangeHandler Implements valrevexCustomControl.OnHelpDescriptionChange

    Private Event PassError As PassErrorHandler Implements valrevexCustomControl.OnError

    Private ReadOnly Property ControlType() As DatapointCustomControlTypes _
        Implements valrevexCustomControl.ControlType
        Get
            Return DatapointCustomControlTypes.Label
        End Get
    End Property

    Private ReadOnly Property GroupIndex() As Integer _
        Implements DatapointCustomControl.GroupIndex
        Get
            Return Base.GroupIndex
        End Get
    End Property

    ''' <summary>
    ''' Always ReadOnly; with IsEdited False, zero counts and the empty Configure, Undo and Cancel
    ''' below, the label never writes a value back.
    ''' </summary>
    Private ReadOnly Property AccessPriv() As DatapointAccess Implements DatapointCustomControl.Access
        Get
            Return DatapointAccess.ReadOnly
        End Get
    End Property

    Public ReadOnly Property IsEdited() As Boolean Implements DatapointCustomControl.IsEdited
        Get
            Return False
        End Get
    End Property

    Private Function ConfigureCount(ByVal BothSides As Boolean) As Short Implements DatapointCustomControl.ConfigureCount
        Return CShort(0)
    End Function

    Private ReadOnly Property UndoCount() As Short Implements DatapointCustomControl.UndoCount
        Get
            Return CShort(0)
        End Get
    End Property

    Private ReadOnly Property DatapointAndArrayIndices() As System.Array _
        Implements DatapointCustomControl.DatapointAndArrayIndices
        Get
            Return Nothing
        End Get
    End Property

    ''' <summary>
    ''' Any exception from the base lookup becomes 0.
    ''' </summary>
    Public Function ValueTag(ByVal Val As Object) As Byte
        Try
            Return Base.ValueTag(Val)
        Catch
            Return CByte(0)
        End Try
    End Function

    Private Sub Init(ByVal Obj As Object, ByVal Data As System.Array) _
       Implements valrevexCustomControl.Init
        Try
            ' Obj must be an IUnit; a failed cast lands in the Catch and is reported through
            ' PassError as Name plus ".Init".
            Dim iVals As IUnit = CType(Obj, IUnit)
            ' A failed base init disables the label, so later redraws blank it and
            ' RefreshFromArray ignores updates until Reset enables it again.
            If Not Base.Init(iVals, Data) Then
                Me.Enabled = False
                Exit Sub
            End If

            ReDraw()
        Catch ex As System.Exception
            RaiseEvent PassError(ex, Me.Name & ".Init")
        End Try
    End Sub

    Private Sub Cancel() Implements DatapointCustomControl.Cancel
    End Sub

    Private Sub Configure(ByVal BothSides As Boolean, ByRef Values As System.Array, ByRef ArrayIndices As System.Array) Implements DatapointCustomControl.Configure
        Values = Nothing
        ArrayIndices = Nothing
    End Sub

    Private Sub ConfigureDone(ByVal Result As ConfigureResult) Implements DatapointCustomControl.ConfigureDone
    End Sub

    Private Sub Undo(ByRef Values As System.Array, ByRef ArrayIndices As System.Array) Implements DatapointCustomControl.Undo
        Values = Nothing
        ArrayIndices = Nothing
    End Sub

    Private Sub RefreshFromArray(ByVal Va As System.Array) Implements DatapointCustomControl.RefreshFromArray
        Try

            ' Disabled labels and missing arrays are ignored, and nothing is redrawn unless the
            ' base reports it took a value from the array; exceptions are swallowed.
            If Not Me.Enabled Then
                Exit Sub
            End If

            If Va Is Nothing Then
                Exit Sub
            End If

            If Not Base.GetValueFromArray(Va) Then
                Exit Sub
            End If
            ReDraw()

        Catch
        End Try

    End Sub

    Public Sub SetValue(ByVal DatapointIndex As Short, ByVal ArrayIndex As Short, ByVal Value As Object)
    End Sub

    ''' <summary>
    ''' Clears the base, text and color and re-enables the label; ResetData below does the same
    ''' without touching Enabled.
    ''' </summary>
    Public Sub Reset()
        Try
            Base.Reset()
            Me.Text = ""
            Me.Enabled = True
            Me.BackColor = System.Drawing.SystemColors.Control
        Catch
        End Try
    End Sub

    Public Sub ResetData()
        Try
            Base.ResetData()
            Me.Text = ""
            Me.BackColor = System.Drawing.SystemColors.Control
        Catch
        End Try
    End Sub


    Public Sub GetValueArray(ByRef Values As System.Array)
        Base.GetValueArray(Values)
    End Sub

    Public Sub GetIndicesArray(ByRef ArrayIndices As System.Array)
        Base.GetIndicesArray(ArrayIndices)
    End Sub

#End Region 'VistaControl Interface

#Region " Private "
    Private Sub ReDraw()
        Try

            ' A disabled label shows no text in the base's default back color and skips formatting
            ' and help.
            If Not Me.Enabled Then
                Me.Text = ""
                Me.BackColor = Base.BackColorDefault
                Exit Sub
            End If
            'Disable the event method temporarily
            RemoveHandler TextChanged, AddressOf Me.valrevexTextChanged

            ' With back coloring disabled and neither flag set, the current colors are left
            ' unchanged.
            If Me.valrevexDisableBackColor Then
                If Me.valrevexUpdateToDefaultColor Or Me.valrevexDisableText Then
                    Me.BackColor = System.Drawing.SystemColors.Control
                    Me.ForeColor = Color.Black
                End If
            Else
                Base.SetBackAndForeColor()
            End If

            ' Disabled text or a missing value both show "-", which the status list below keeps
            ' free of units.
            If Me.valrevexDisableText OrElse Base.Value Is Nothing Then
                Me.Text = "-"
            Else

                Dim dis As String = ""
                ' None, BoolTrueFalse and any other unlisted type fall to Case Else, which casts
                ' the value to String, so a Boolean shows as True or False there.
                Select Case Me.valrevexFormatType
                    Case FormatType.ThreeDecimals
                        dis = Format(Convert.ToDouble(Base.Value), "N3")
                    Case FormatType.TwoDecimals
                        dis = Format(Convert.ToDouble(Base.Value), "N2")
                    Case FormatType.OneDecimal
                        dis = Format(Convert.ToDouble(Base.Value), "N1")
                    Case FormatType.Int
                        dis = Format(Convert.ToDouble(Base.Value), "0")
                    Case FormatType.Hexadecimal
                        ' Single digits are padded, so 10 becomes 0A and 255 gives FF; a
                        ' non-numeric value leaves the text empty before units are added.
                        If IsNumeric(Base.Value) Then
                            dis = Hex(Base.Value)
                            If dis.Length < 2 Then
                                dis = "0" & dis
                            End If
                        End If
                    Case FormatType.BoolEnabledDisabled
                        ' False shows "-" rather than a Disabled word, so no units follow it.
                        dis = CStr(IIf(CType(Base.Value, Boolean) = True, "Enabled", "-"))
                    Case FormatType.BoolOnOff
                        dis = CStr(IIf(CType(Base.Value, Boolean) = True, "On", "Off"))
                    Case FormatType.BoolOnOffHook
                        dis = CStr(IIf(CType(Base.Value, Boolean) = True, "On-Hook", "Off-Hook"))
                    Case FormatType.BoolYesNo
                        dis = CStr(IIf(CType(Base.Value, Boolean) = True, "Yes", "No"))
                    Case FormatType.Trim
                        dis = CType(Base.Value, String).Trim
                    Case FormatType.ToDate
                        ' A number is a count of ticks, as the date picker stores it. Zero or a
                        ' negative number shows today's date instead.
                        If Base.Value Is Nothing OrElse (IsNumeric(Base.Value) AndAlso Convert.ToInt64(Base.Value) <= 0) Then
                            dis = DateTime.Now.ToString("MMMM dd, yyyy")
                        Else
                            dis = If(IsNumeric(Base.Value), New DateTime(Convert.ToInt64(Base.Value)), Convert.ToDateTime(Base.Value)).ToString("MMMM dd, yyyy")
                        End If
                    Case FormatType.ToTime
                        ' Only the time-of-day part is shown, so a value at half past ten on any
                        ' date gives 10:30:00.
                        If Base.Value Is Nothing OrElse (IsNumeric(Base.Value) AndAlso Convert.ToInt64(Base.Value) <= 0) Then
                            dis = DateTime.Now.TimeOfDay.ToString
                        Else
                            dis = If(IsNumeric(Base.Value), New DateTime(Convert.ToInt64(Base.Value)), Convert.ToDateTime(Base.Value)).TimeOfDay.ToString
                        End If
                    Case FormatType.ToHourDiff
                        ' Elapsed hours from the value until now, as an unrounded Double; a future
                        ' value gives a negative number. A value 90 minutes old gives 1.5 here and
                        ' 90 under ToMinDiff.
                        If Base.Value Is Nothing OrElse (IsNumeric(Base.Value) AndAlso Convert.ToInt64(Base.Value) <= 0) Then
                            dis = "0"
                        Else
                            Dim diff As Double = (DateTime.Now.Subtract(If(IsNumeric(Base.Value), New DateTime(Convert.ToInt64(Base.Value)), Convert.ToDateTime(Base.Value))).TotalHours)
                            dis = diff.ToString
                        End If
                    Case FormatType.ToMinDiff
                        If Base.Value Is Nothing OrElse (IsNumeric(Base.Value) AndAlso Convert.ToInt64(Base.Value) <= 0) Then
                            dis = "0"
                        Else
                            Dim diff As Double = (DateTime.Now.Subtract(If(IsNumeric(Base.Value), New DateTime(Convert.ToInt64(Base.Value)), Convert.ToDateTime(Base.Value))).TotalMinutes)
                            dis = diff.ToString
                        End If
                    Case FormatType.UTCToDate
                        ' The value is treated as UTC and shown as a local date; null or empty
                        ' text leaves the display empty.
                        If Base.Value IsNot Nothing AndAlso Convert.ToString(Base.Value) <> "" Then
                            dis = Convert.ToDateTime(Base.Value).ToLocalTime.ToString("MMMM dd, yyyy")
                        End If
                    Case FormatType.UTCToTime
                        ' Parse failures are caught here and show empty text instead of reaching
                        ' the outer Catch.
                        Try
                            If Base.Value IsNot Nothing Then
                                dis = (Date.Parse(Convert.ToString(Base.Value)).ToLocalTime.TimeOfDay.ToString())
                            End If
                        Catch ex As Exception
                            dis = ""
                        End Try
                    Case Else
                        dis = CType(Base.Value, String)
                End Select

                ' Text equal to one of these status words is shown bare; anything else gets
                ' Base.dpunits appended by plain concatenation when units exist, so 12.50 with
                ' units V becomes 12.50V.
                Select Case dis
                    Case "-", "Unknown", "N/A", "n/a", "Disabled", "Invalid"
                        Me.Text = dis
                    Case Else
                        Me.Text = dis
                        If Base.dpunits IsNot Nothing Then
                            Me.Text = Me.Text + Base.dpunits
                        End If
                End Select
            End If

            'renable the event method
            AddHandler TextChanged, AddressOf Me.valrevexTextChanged

            ' Text was set while the TextChanged handler was detached, so help is refreshed once
            ' here instead of on each assignment.
            If Base.isMouseOver Then
                GetHelp()
            End If


        Catch
            ' Detaching then reattaching leaves exactly one subscription, whether or not the
            ' exception came before the handler was removed.
            RemoveHandler TextChanged, AddressOf Me.valrevexTextChanged
            AddHandler TextChanged, AddressOf Me.valrevexTextChanged
        End Try
    End Sub
    Private Sub GetHelp()
        Try
            Dim ToolTipText As String = ""

            If Me.valrevexDisableText Then
                ToolTipText = "Disabled"
            Else

                ' Boolean formats ask the base for help without a value, and other formats pass
                ' the current value.
                Select Case Me.valrevexFormatType
                    Case FormatType.BoolEnabledDisabled, FormatType.BoolOnOff, FormatType.BoolOnOffHook, FormatType.BoolYesNo, FormatType.BoolTrueFalse
                        ToolTipText = Base.GetHelp(Nothing)

                    Case Else
                        ToolTipText = Base.GetHelp(Base.Value)
                End Select

            End If

            ' An empty result raises nothing, so any earlier help text stays shown.
            If ToolTipText <> "" Then
                RaiseEvent OnHelpDescriptionChange(ToolTipText)
            End If
        Catch ex As System.Exception
            RaiseEvent PassError(ex, Me.Name & ".GetHelp")
        End Try
    End Sub

    Private Sub valrevexLabel_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseEnter
        Try
            ' ReDraw and valrevexTextChanged check this flag before refreshing help.
            Base.isMouseOver = True
            GetHelp()
        Catch
        End Try
    End Sub

    Private Sub valrevexLabel_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseLeave
        Try
            ' Help is cleared before the flag drops.
            RaiseEvent OnHelpDescriptionChange("")
            Base.isMouseOver = False
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Only ReDraw attaches this handler, so it reacts to text set outside ReDraw, such as by Reset
    ''' and ResetData.
    ''' </summary>
    Private Sub valrevexTextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            If Base.isMouseOver Then
                GetHelp()
            End If
        Catch
        End Try
    End Sub

    Private Sub Copy_Click(ByVal sender As Object, ByVal e As EventArgs)
        Try
            ' Clipboard errors are ignored.
            Clipboard.SetDataObject(Me.Text)
        Catch
        End Try
    End Sub
#End Region  'Private

End Class
