' Shows a read-only table of 128 history cells for one unit. Init turns four datapoint names into
' indices within the chosen subscription group. RefreshFromArray then reads those indices out of
' each group data array to fill the cells. The history datapoint is read as a 128-entry ring,
' backwards from the start datapoint: each cell shows the change between neighbouring entries and
' keeps an update-time tooltip in its Tag. Hovering a cell or the time label raises the
' help-description event with that text. Init must run before refreshes, and a failed Init
' disables the control so later refreshes do nothing.
Imports System.ComponentModel
Imports VALREVEX.Service.Extensions

Public Class valrevexHistOc3
    Implements DatapointCustomControl

    ''' <summary>
    ''' Datapoint names set through the designer properties below; they are only looked up when Init
    ''' runs.
    ''' </summary>
    Private dpCellHist As String
    Private dpCellStart As String
    Private dpCellComplete As String
    Private dpCellPeriod As String

    ''' <summary>
    ''' Positions in the group data array resolved by Init; they stay 0 until Init succeeds.
    ''' </summary>
    Private dpCellStartIndex As Integer
    Private dpCellCompleteIndex As Integer
    Private dpCellPeriodIndex As Integer
    Private dpCellHistIndex As Integer

    Private grpindex As Integer = 0

    ''' <summary>
    ''' Filled by the constructor in index order, so a label's array index is also its grid
    ''' position.
    ''' </summary>
    Private CellLabels(127) As Label


    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.SuspendLayout()
        Dim x As Integer

        ' Labels form 8 columns by 16 rows, each stepped one pixel less than its size so
        ' neighbouring borders overlap; for example x = 10 gives row 1, column 2, so Top = 14 and
        ' Left = 98.
        For x = 0 To 127
            Dim NewLabel As New Label
            Controls.AddRange(New Control() {NewLabel})
            NewLabel.Height = 15
            NewLabel.Width = 50
            NewLabel.Top = (x \ 8) * (NewLabel.Height - 1)
            NewLabel.Left = (x Mod 8) * (NewLabel.Width - 1)
            NewLabel.TabIndex = 99 + x
            NewLabel.BorderStyle = BorderStyle.FixedSingle
            NewLabel.BackColor = Color.Gainsboro
            NewLabel.TextAlign = ContentAlignment.MiddleCenter
            CellLabels(x) = NewLabel
            ' All cells share the same hover handlers, which use the sender to find the label.
            AddHandler NewLabel.MouseEnter, AddressOf CellEnter
            AddHandler NewLabel.MouseLeave, AddressOf CellLeave

        Next
        Me.ResumeLayout(False)

    End Sub

    <Category("_VistaNET"), _
    Description("The datapoint name from units.xml this control binds to")> _
    Public Property valrevexDpCellHist() As String
        Get
            Return dpCellHist
        End Get
        Set(ByVal Value As String)
            dpCellHist = Value
        End Set
    End Property

    <Category("_VistaNET"), _
    DefaultValue(0), _
    Description("The subscription group index for this datapoint")> _
    Public Property valrevexGrpIndex() As Integer
        Get
            Return grpindex
        End Get
        Set(ByVal Value As Integer)
            grpindex = Value
        End Set
    End Property


    <Category("_VistaNET"), _
    Description("The datapoint name for the Start Cell in the history")> _
    Public Property valrevexDpCellStart() As String
        Get
            Return dpCellStart
        End Get
        Set(ByVal Value As String)
            dpCellStart = Value
        End Set
    End Property
    <Category("_VistaNET"), _
    Description("The datapoint name for the percent Cell complete")> _
    Public Property valrevexDpCellComplete() As String
        Get
            Return dpCellComplete
        End Get
        Set(ByVal Value As String)
            dpCellComplete = Value
        End Set
    End Property
    <Category("_VistaNET"), _
    Description("The datapoint name for the Cell Period")> _
    Public Property valrevexDpCellPeriod() As String
        Get
            Return dpCellPeriod
        End Get
        Set(ByVal Value As String)
            dpCellPeriod = Value
        End Set
    End Property

    Public Sub GetValueArray(ByRef Values As System.Array)
        Values = Nothing
    End Sub

    Public Sub GetIndicesArray(ByRef ArrayIndices As System.Array)
        ArrayIndices = Nothing
    End Sub
    ''' <summary>
    ''' PassError is raised from Init, RefreshFromArray and DisplayTimeRemaining instead of letting
    ''' exceptions escape.
    ''' </summary>
    Private Event OnValueChange As ValueChangeHandler Implements DatapointCustomControl.OnValueChanged
    Public Event OnHelpDescriptionChange As HelpChangeHandler Implements valrevexCustomControl.OnHelpDescriptionChange
    Private Event PassError As PassErrorHandler Implements valrevexCustomControl.OnError

    Private ReadOnly Property ControlType() As DatapointCustomControlTypes Implements valrevexCustomControl.ControlType
        Get
            ControlType = DatapointCustomControlTypes.valrevexDatapointBinaryArray
        End Get
    End Property

    Private ReadOnly Property GroupIndex() As Integer Implements DatapointCustomControl.GroupIndex
        Get
            GroupIndex = grpindex
        End Get
    End Property

    Private Function ConfigureCount(ByVal BothSides As Boolean) As Short Implements DatapointCustomControl.ConfigureCount
        ConfigureCount = 0
    End Function

    Public ReadOnly Property IsEdited() As Boolean Implements DatapointCustomControl.IsEdited
        Get
            Return False
        End Get
    End Property

    Private ReadOnly Property UndoCount() As Short Implements DatapointCustomControl.UndoCount
        Get
            Return 0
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

    ''' <summary>
    ''' Together with IsEdited returning False, UndoCount 0 and the empty Configure, Undo and
    ''' SetValue members, this makes the control display-only.
    ''' </summary>
    Private ReadOnly Property Access() As DatapointAccess Implements DatapointCustomControl.Access
        Get
            Return DatapointAccess.valrevexDatapointAccessRO
        End Get
    End Property

    Private Sub Init(ByVal Obj As Object, ByVal Data As System.Array) Implements valrevexCustomControl.Init
        Try
            ' A non-unit object makes DirectCast throw, which the Catch turns into a disabled
            ' control; Nothing passes the cast and returns early, leaving the indices unchanged.
            Dim Unit As Service.Data.IUnit = DirectCast(Obj, Service.Data.IUnit)
            If Unit Is Nothing Then Return
            ' Lookups use grpindex minus one, so a group index of 1 queries group 0.
            dpCellHistIndex = Unit.DatapointIndexByName(grpindex - 1, dpCellHist)
            dpCellStartIndex = Unit.DatapointIndexByName(grpindex - 1, dpCellStart)
            dpCellCompleteIndex = Unit.DatapointIndexByName(grpindex - 1, dpCellComplete)
            dpCellPeriodIndex = Unit.DatapointIndexByName(grpindex - 1, dpCellPeriod)
            ' Data passed with Init is drawn at once rather than waiting for the first refresh.
            If Not Data Is Nothing Then Me.RefreshFromArray(Data)
        Catch ex As Exception
            ' ----- Notify the user.
            Me.Enabled = False
            RaiseEvent PassError(ex, Me.Name & ".Init")
        End Try
    End Sub

    Private Sub RefreshFromArray(ByVal GroupData As System.Array) Implements DatapointCustomControl.RefreshFromArray
        Dim Start As Integer
        Dim Period As Integer
        Dim Completed As Integer
        Dim TimeNow As DateTime
        Dim Histvals As Array
        Dim x As Integer
        Try
            ' A disabled control, such as one whose Init failed, skips drawing so the unresolved
            ' indices are never used.
            If Me.Enabled Then


                Dim i As Integer
                Dim curVal As Integer
                Dim prevVal As Integer
                Dim timeValue As Integer
                Dim strvalue As String
                Dim tooltip As String
                Dim remainingtime As String
                Dim tablerefreshed As Integer

                TimeNow = Now

                ' Each GroupData entry is itself an array; the start, period and complete
                ' datapoints are read from element 0.
                Histvals = GroupData.GetValue(dpCellStartIndex)
                Start = Histvals.GetValue(0)

                Histvals = GroupData.GetValue(dpCellPeriodIndex)
                Period = Histvals.GetValue(0)

                Histvals = GroupData.GetValue(dpCellCompleteIndex)
                Completed = Histvals.GetValue(0)

                ' Both values are capped at 18456 before they feed the time arithmetic below.
                If Completed > 18456 Then Completed = 18456
                If Period > 18456 Then Period = 18456


                Histvals = GroupData.GetValue(dpCellHistIndex)

                curVal = 0
                prevVal = 0
                strvalue = ""
                tooltip = ""
                remainingtime = ""

                i = 0
                tablerefreshed = 0
                For x = 1 To 127
                    ' Indices wrap through the 128-entry ring with And &H7F; with Start = 5, x = 1
                    ' compares entries 3 and 4, while x = 6 compares (−2 And 127) = 126 with (−1
                    ' And 127) = 127.
                    curVal = Histvals.GetValue((Start - x - 1) And &H7F)
                    prevVal = Histvals.GetValue((Start - x) And &H7F)
                    ' If either neighbouring entry is &HFFFF, the cell is left blank with an empty
                    ' tooltip.
                    If prevVal = &HFFFF Or curVal = &HFFFF Then
                        strvalue = ""
                        tooltip = ""
                    Else
                        ' Cell has at least two data values, so it can be updated.
                        strvalue = Math.Abs(prevVal - curVal)
                        tooltip = "Cell updated: "
                        ' Period = 10, Completed = 4, x = 1 gives timeValue = 2 × 10 − 6 = 14, so
                        ' the tooltip time is 14 × 32.768 = 458.752 seconds before now, shown as 8
                        ' minutes ago.
                        timeValue = (x + 1) * Period - (Period - Completed)
                        tooltip = tooltip & TimeNow.AddSeconds(timeValue * -32.768).ToString("g")
                        remainingtime = DisplayTimeRemaining(CInt(timeValue * 32.768 / 60))
                        ' A zero-minute result gives an empty string, so the "ago" part is
                        ' dropped; otherwise the trailing space from DisplayTimeRemaining
                        ' separates the number from "ago".
                        If Len(remainingtime) > 0 Then
                            tooltip = tooltip & "  (" & remainingtime & "ago)"
                        End If
                    End If
                    CellLabels(x).Tag = tooltip
                    CellLabels(x).Text = strvalue
                Next
                ' Uses the part of the period not yet completed; Period = 10 and Completed = 4
                ' give 6 × 32.768 / 60 ≈ 3.28, rounded to "3 minutes ".
                lblTime.Text = "Next Table Update: " & DisplayTimeRemaining(CInt((Period - Completed) * 32.768 / 60))

            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & "RefreshFromArray")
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

    Public Sub SetValue(ByVal DatapointIndex As Short, ByVal ArrayIndex As Short, ByVal Value As Object)
    End Sub

    ''' <summary>
    ''' Clears both text and tooltip on every label, including label 0, which the refresh loop does
    ''' not write.
    ''' </summary>
    Public Sub Reset()
        Dim lbl As Label
        For Each lbl In CellLabels
            lbl.Tag = ""
            lbl.Text = ""
        Next
    End Sub

    ''' <summary>
    ''' Keeps the tooltips, but CellEnter treats empty text as not updated, so old tooltips are not
    ''' shown.
    ''' </summary>
    Public Sub ResetData()
        Dim lbl As Label
        For Each lbl In CellLabels
            lbl.Text = ""
        Next
    End Sub

    ''' <summary>
    ''' Splits a minute count into days, hours and minutes, leaving out zero parts; 1505 gives "1
    ''' day 1 hour 5 minutes " and 0 gives an empty string.
    ''' </summary>
    Public Function DisplayTimeRemaining(ByVal vTime As Integer) As String
        Dim strTime As String = ""
        Try
            ' Clamping to the range 0 to 65535 keeps negative values, such as when Completed
            ' exceeds Period, from producing negative parts.
            If vTime > 65535 Then vTime = 65535
            If vTime < 0 Then vTime = 0

            Dim days As Integer

            days = vTime \ 1440

            If days = 1 Then strTime = "1 day "
            If days > 1 Then strTime = CStr(days) & " days "

            vTime = vTime Mod 1440
            days = vTime \ 60

            If days = 1 Then strTime = strTime & "1 hour "
            If days > 1 Then strTime = strTime & CStr(days) & " hours "

            vTime = vTime Mod 60
            If vTime = 1 Then strTime = strTime & "1 minute "
            If vTime > 1 Then strTime = strTime & CStr(vTime) & " minutes "

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".DisplayTimeRemaining")
        End Try
        Return strTime
    End Function

    Private Sub CellEnter(ByVal sender As Object, ByVal e As EventArgs)
        Try
            Dim VALREVEXLbl As Label = DirectCast(sender, Label)
            VALREVEXLbl.BackColor = Color.LightYellow
            ' A blank cell or one without a Tag gets a fixed message instead of its tooltip.
            If VALREVEXLbl.Text = "" OrElse VALREVEXLbl.Tag Is Nothing Then
                RaiseEvent OnHelpDescriptionChange("This cell has not yet been updated")
            Else
                RaiseEvent OnHelpDescriptionChange(VALREVEXLbl.Tag.ToString)
            End If
        Catch
        End Try
    End Sub
    Private Sub CellLeave(ByVal sender As Object, ByVal e As EventArgs)
        Try
            Dim VALREVEXLbl As Label = DirectCast(sender, Label)
            ' Restores the colour set in the constructor and clears the help text raised on entry.
            VALREVEXLbl.BackColor = Color.Gainsboro
            RaiseEvent OnHelpDescriptionChange("")
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' The time label offers its own "Next Table Update" text as help on hover.
    ''' </summary>
    Private Sub lblTime_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblTime.MouseEnter
        Try
            Dim VLbl As Label = DirectCast(sender, Label)
            RaiseEvent OnHelpDescriptionChange(VLbl.Text)
        Catch
        End Try
    End Sub

    Private Sub lblTime_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblTime.MouseLeave
        Try
            RaiseEvent OnHelpDescriptionChange("")
        Catch
        End Try
    End Sub

End Class
