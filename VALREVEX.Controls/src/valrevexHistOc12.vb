' Displays a read-only history table in which one label shows the current count and labels with
' tab indexes 1 to 60 show elements of an array datapoint, and hovering a cell raises help text.
' Init turns the configured datapoint names into group indices once. RefreshFromArray then reads
' those indices on every update, fills the labels, and stores a "Cell updated" timestamp in each
' filled label's Tag. CellEnter later raises that Tag as help text. Init must run before
' refreshes, because until then the index fields stay 0.
Imports VALREVEX.Service.Extensions
Imports VALREVEX.Service.Data

Public Class valrevexHistOc12
    Implements DatapointCustomControl

    ''' <summary>
    ''' Hover handlers go only on panel controls with TabIndex 0 to 60, the same range that
    ''' RefreshFromArray fills.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()

        Dim ctl As System.Windows.Forms.Control
        For Each ctl In pnlOc12Hist.Controls
            If ctl.TabIndex < 61 Then
                AddHandler ctl.MouseEnter, AddressOf CellEnter
                AddHandler ctl.MouseLeave, AddressOf CellLeave
            End If
        Next
    End Sub

    ''' <summary>
    ''' Names the array datapoint whose elements fill cells 1 to 60; Init resolves it into dpindex.
    ''' </summary>
    Public dpname As String

    <System.ComponentModel.Description("The datapoint name from units.xml this control binds to"), _
    System.ComponentModel.Category("_VistaNET")> _
    Public Property valrevexDpName() As String
        Get
            Return dpname
        End Get
        Set(ByVal value As String)
            dpname = value
        End Set
    End Property

    ''' <summary>
    ''' Set as a 1-based group number; left at the default 0, Init passes -1 to the unit lookup.
    ''' </summary>
    Public grpindex As Short = 0
    Public dpindex As Short
    Public dparrayindex As Short = 0

    <System.ComponentModel.Category("_VistaNET"), _
    System.ComponentModel.DefaultValue(0), _
    System.ComponentModel.Description("The subscription group index for this datapoint")> _
    Public Property valrevexGrpIndex() As Integer
        Get
            Return CInt(grpindex)
        End Get
        Set(ByVal Value As Integer)
            grpindex = Value
        End Set
    End Property

    Public dpCellLast As String
    Public dpCellPeriod As String
    Public dpCellTime As String
    Public dpCellCurrent As String
    ''' <summary>
    ''' These are resolved by Init; before that they are 0, so a refresh would read group entry 0
    ''' for every scalar.
    ''' </summary>
    Dim CellLastIndex As Integer
    Dim CellPeriodIndex, CellTimeIndex, CellCurrentIndex As Integer

    <System.ComponentModel.Description("The datapoint name that shows the time remaining in the current Cell"), _
    System.ComponentModel.Category("_VistaNET")> _
    Public Property valrevexDpCellTime() As String
        Get
            Return dpCellTime
        End Get
        Set(ByVal value As String)
            dpCellTime = value
        End Set
    End Property

    <System.ComponentModel.Description("The datapoint name for the Last Cell"), _
    System.ComponentModel.Category("_VistaNET")> _
    Public Property valrevexDpCellLast() As String
        Get
            Return dpCellLast
        End Get
        Set(ByVal value As String)
            dpCellLast = value
        End Set
    End Property

    <System.ComponentModel.Description("The datapoint name for the Current Cell"), _
    System.ComponentModel.Category("_VistaNET")> _
    Public Property valrevexDpCellCurrent() As String
        Get
            Return dpCellCurrent
        End Get
        Set(ByVal value As String)
            dpCellCurrent = value
        End Set
    End Property

    <System.ComponentModel.Category("_VistaNET"), _
    System.ComponentModel.Description("The datapoint name for the Cell Period")> _
    Public Property valrevexDpCellPeriod() As String
        Get
            Return dpCellPeriod
        End Get
        Set(ByVal value As String)
            dpCellPeriod = value
        End Set
    End Property

    Public Sub GetValueArray(ByRef Values As System.Array)
        Values = Nothing
    End Sub

    Public Sub GetIndicesArray(ByRef ArrayIndices As System.Array)
        ArrayIndices = Nothing
    End Sub

#Region " IValrevexCustomControl "
    Private Event OnValueChange As ValueChangeHandler Implements DatapointCustomControl.OnValueChanged
    Public Event OnHelpDescriptionChange(ByVal NewValue As String) Implements valrevexCustomControl.OnHelpDescriptionChange
    Private Event PassError As PassErrorHandler Implements valrevexCustomControl.OnError
    Private ReadOnly Property eControlType() As DatapointCustomControlTypes Implements valrevexCustomControl.ControlType
        Get
            Return DatapointCustomControlTypes.OC12
        End Get
    End Property
    Private ReadOnly Property iGroupIndex() As Integer Implements DatapointCustomControl.GroupIndex
        Get
            Return CInt(grpindex)
        End Get
    End Property
    ''' <summary>
    ''' The control only displays data, so the configure, undo and edit members report nothing
    ''' pending and hand back Nothing.
    ''' </summary>
    Private Function iConfigureCount(ByVal BothSides As Boolean) As Short Implements DatapointCustomControl.ConfigureCount
        Return 0
    End Function
    Public ReadOnly Property IsEdited() As Boolean Implements DatapointCustomControl.IsEdited
        Get
            Return False
        End Get
    End Property
    Private ReadOnly Property iUndoCount() As Short Implements DatapointCustomControl.UndoCount
        Get
            Return 0
        End Get
    End Property
    Private ReadOnly Property iDatapointAndArrayIndices() As System.Array Implements DatapointCustomControl.DatapointAndArrayIndices
        Get
            Return Nothing
        End Get
    End Property
    Public Function ValueTag(ByVal Val As Object) As Byte
        Return 0
    End Function
#End Region

    Private ReadOnly Property iuiAccess() As DatapointAccess Implements DatapointCustomControl.Access
        Get
            Return DatapointAccess.ReadOnly
        End Get
    End Property

    Private Sub Init(ByVal Obj As Object, ByVal Data As System.Array) Implements valrevexCustomControl.Init
        Try
            Dim grpindex0 As Integer
            Dim u As Service.Data.IUnit = Obj
            ' valrevexGrpIndex is 1-based, but the unit lookup is 0-based.
            grpindex0 = grpindex - 1
            ' Each datapoint name is looked up in the same 0-based group; if any lookup throws,
            ' the later ones are skipped and the Catch disables the control.
            dpindex = CShort(u.DatapointIndexByName(grpindex0, dpname))
            CellCurrentIndex = u.DatapointIndexByName(grpindex0, Me.dpCellCurrent)
            CellTimeIndex = u.DatapointIndexByName(grpindex0, Me.dpCellTime)
            CellPeriodIndex = u.DatapointIndexByName(grpindex0, Me.dpCellPeriod)
            CellLastIndex = u.DatapointIndexByName(grpindex0, Me.dpCellLast)
            ' Refreshing comes only after all five indices are set, because RefreshFromArray reads
            ' them all.
            If Not Data Is Nothing Then Me.RefreshFromArray(Data)
        Catch ex As Exception
            ' A disabled control makes every later RefreshFromArray return at once, so a failed
            ' Init blanks no cells but freezes them.
            Me.Enabled = False
            RaiseEvent PassError(ex, Me.Name & ".Init")
        End Try
    End Sub

    Private Sub Cancel() Implements DatapointCustomControl.Cancel
    End Sub

    Private Sub Configure(ByVal BothSides As Boolean, ByRef ConfigValues As System.Array, ByRef ConfigIndices As System.Array) Implements DatapointCustomControl.Configure
        ConfigValues = Nothing
        ConfigIndices = Nothing
    End Sub

    Private Sub ConfigureDone(ByVal Result As ConfigureResult) Implements DatapointCustomControl.ConfigureDone
    End Sub

    Private Sub Undo(ByRef Values As System.Array, ByRef ArrayIndices As System.Array) Implements DatapointCustomControl.Undo
        Values = Nothing
        ArrayIndices = Nothing
    End Sub

    Private Sub RefreshFromArray(ByVal GroupData As System.Array) Implements DatapointCustomControl.RefreshFromArray
        Try
            If Me.Enabled = False Then Exit Sub
            Dim CurrDate As Date = Now
            Dim lcl As Label
            Dim bcnt, Period, RemainingTime, MinutePrevRead As Object
            Dim i1 As Integer
            Dim CurrTime, s As String
            Dim u As Integer
            Dim Values As Object

            ' Each scalar datapoint is read as element 0 of its group entry; the values stay
            ' Object and are compared and multiplied late-bound.
            MinutePrevRead = GroupData(CellLastIndex)(0)
            RemainingTime = GroupData(CellTimeIndex)(0)
            Period = GroupData(CellPeriodIndex)(0)
            ' Period is used as minutes by AddMinutes below, so 10080 caps it at 7 × 1440 minutes.
            If Period > 10080 Then Period = 10080           ' gotta have a max
            bcnt = GroupData(CellCurrentIndex)(0)
            Values = GroupData(dpindex)

            ' Every panel control is cast to Label here; a non-Label control raises an exception,
            ' which the outer Catch reports.
            For Each lcl In pnlOc12Hist.Controls
                ' Pending UI messages are processed before each label so the form stays responsive
                ' during the loop.
                System.Windows.Forms.Application.DoEvents()
                i1 = lcl.TabIndex
                If i1 <= 60 Then
                    If i1 = 0 Then
                        lcl.Text = bcnt
                    ElseIf i1 > MinutePrevRead - 1 Then
                        lcl.Text = ""
                    Else
                        ' A failure here, such as an index past the end of Values, leaves that
                        ' cell's old text or Tag and moves on to the next cell.
                        Try
                            lcl.Text = Values(i1 - 1)

                            s = "Cell updated: "
                            ' Minutes since cell i1 was written: with Period 15, RemainingTime 5
                            ' and i1 2, u = 30 − 5 = 25, so the Tag reads "25 minutes ago" after a
                            ' timestamp 25 minutes before now.
                            u = (i1 * Period - RemainingTime)
                            s += CurrDate.AddMinutes(u * -1).ToString("g")

                            CurrTime = DisplayTimeRemaining(u)
                            ' The text from DisplayTimeRemaining ends in a space, which separates
                            ' it from "ago"; when u ≤ 0 the text is empty and the parenthesis is
                            ' left out.
                            If Len(CurrTime) > 0 Then s += "  (" & CurrTime & "ago)"
                            lcl.Tag = s
                        Catch
                        End Try
                    End If
                End If
                ' A LightYellow cell is the one under the mouse, so its help text is raised again
                ' from the new Text and Tag.
                If lcl.BackColor.Equals(System.Drawing.Color.LightYellow) = True Then CellEnter(lcl, Nothing)
            Next
            lblTime.Text = "Next Table Update: " & DisplayTimeRemaining(RemainingTime)

        Catch ex As Exception
            RaiseEvent PassError(ex, "OC12 History")
        End Try
    End Sub

    Public Sub SetValue(ByVal DatapointIndex As Short, ByVal ArrayIndex As Short, ByVal Value As Object)
    End Sub

    Sub Reset()

        ' Clears text only, leaving each Tag from the last refresh in place.
        For Each lcl As Label In pnlOc12Hist.Controls
            lcl.Text = ""
        Next

    End Sub

    Sub ResetData()

        For Each lcl As Label In pnlOc12Hist.Controls
            lcl.Text = ""
        Next

    End Sub

    ''' <summary>
    ''' Formats a minute count as days, hours and minutes, leaving out zero parts and using the
    ''' singular for 1; every part ends in a space, and 0 returns "".
    ''' </summary>
    Function DisplayTimeRemaining(ByVal vTime As Integer) As String
        Dim s As String = ""

        Try
            ' Clamping keeps the result between "" and 65535 minutes, which is "45 days 12 hours
            ' 15 minutes ".
            If vTime > 65535 Then vTime = 65535
            If vTime < 0 Then vTime = 0

            ' For example, 1500 gives 1 day with 60 left over, then 1 hour and 0 minutes, so the
            ' result is "1 day 1 hour ".
            Dim u As Integer = vTime \ 1440                        'convert to days
            If u = 1 Then s = "1 day "
            If u > 1 Then s = CStr(u) & " days "
            vTime = vTime Mod 1440

            u = vTime \ 60                                  ' or hours
            If u = 1 Then s &= "1 hour "
            If u > 1 Then s &= CStr(u) & " hours "

            vTime = vTime Mod 60                              ' or minutes
            If vTime = 1 Then s &= "1 minute "
            If vTime > 1 Then s &= CStr(vTime) & " minutes "

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".DisplayTimeRemaining")
        End Try

        Return s

    End Function

    Private Sub CellEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        sender.BackColor = System.Drawing.Color.LightYellow
        ' The empty check comes first, so a blank cell 0 also reports "not yet updated" rather
        ' than the current count.
        If sender.Text = "" Then
            RaiseEvent OnHelpDescriptionChange("This cell has not yet been updated")
        ElseIf sender.tabindex = 0 Then
            RaiseEvent OnHelpDescriptionChange("Current cell count")
        Else
            RaiseEvent OnHelpDescriptionChange(CStr(CType(sender, System.Windows.Forms.Label).Tag))
        End If
    End Sub

    Private Sub CellLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Restores the normal colour, which also stops RefreshFromArray from treating the cell as
        ' hovered.
        sender.BackColor = System.Drawing.Color.Gainsboro
        RaiseEvent OnHelpDescriptionChange("")

    End Sub

    Private Sub lblTime_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblTime.MouseEnter
        ' The time label's own text, set at the end of each refresh, serves as its help text.
        RaiseEvent OnHelpDescriptionChange(sender.text)
    End Sub

    Private Sub lblTime_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblTime.MouseLeave
        RaiseEvent OnHelpDescriptionChange("")
    End Sub

End Class
