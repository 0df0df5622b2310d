' Shows one datapoint's array of byte values as hex text in a grid of labels and marks where the
' V5 byte and the bytes that follow it fall. Init finds the datapoint index and builds TtuMap for
' the chosen TifMode. RefreshFromArray then reads a pointer value from the data and turns it into
' a grid position through V2ToV5 and GetV5. GetPsfr derives the PSFR and first-channel cells from
' that position, and each label gets its text through TtuMap and its tag through GetChan. The
' shared fields curV5, curJ2, curN2, curK4, curPsfr and curCh1 carry these positions to GetChan
' and to the CellEnter and CellLeave handlers, and every editing member of DatapointCustomControl
' is a stub, so the control only displays.
Imports VALREVEX.Codes
Imports VALREVEX.Service.Data
Imports VALREVEX.Service.Extensions

Partial Public Class valrevexTtuData
    Inherits System.Windows.Forms.UserControl
    Implements DatapointCustomControl

    ''' <summary>
    ''' The datapoint name from units.xml this control binds to
    ''' </summary>
    <System.ComponentModel.Description("The datapoint name from units.xml this control binds to"), System.ComponentModel.Category("_VistaNET")> _
    Public Property valrevexDpName() As String
        Get
            Return dpname
        End Get
        Set(ByVal Value As String)
            dpname = Value
        End Set
    End Property
    ''' <summary>
    ''' The index of the datagroup within the SelectionProfile
    ''' </summary>
    <System.ComponentModel.Description("The subscription group index for this datapoint"), System.ComponentModel.Category("_VistaNET"), System.ComponentModel.DefaultValue(0)> _
    Public Property valrevexGrpIndex() As Integer
        Get
            Return grpindex
        End Get
        Set(ByVal Value As Integer)
            grpindex = Value
            ' Changing the group after Init clears the grid and m_Initialized, so the new index
            ' only takes effect when Init runs again and recomputes dpindex.
            If m_Initialized Then
                Reset()
            End If
        End Set
    End Property
    ''' <summary>
    ''' The mode picks both the TtuMap layout and which element of the datapoint array
    ''' RefreshFromArray reads the pointer value from: element 1 for E1, 0 for TIE, 5 for T1E1.
    ''' </summary>
    Enum TifModes
        E1
        TIE
        T1E1
    End Enum
    <System.ComponentModel.Description("The name of the Tif level unit that this control is associated with"), System.ComponentModel.Category("_VistaNET")> _
    Public Property valrevexTifMode() As TifModes
        Get
            Return TifMode
        End Get
        Set(ByVal Value As TifModes)
            TifMode = Value
            ' TtuMap is rebuilt at once so the next refresh uses the new cell-to-byte layout.
            Select Case Value
                Case TifModes.E1
                    MakeE1()
                Case TifModes.TIE
                    MakeTie()
                Case TifModes.T1E1
                    MakeT1E1()
            End Select
            If m_Initialized Then
                Reset()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Custom TU map used when valrevexTifMode property = Custom
    ''' </summary>
    <System.ComponentModel.Description("Custom TU map used when valrevexTifMode property = Custom"), System.ComponentModel.Category("_VistaNET")> _
    Public Property valrevexCustomMap() As Object
        Get
            Return CustomMap
        End Get
        Set(ByVal Value As Object)
            CustomMap = Value
        End Set
    End Property

    ''' <summary>
    ''' Color for V1 Byte
    ''' </summary>
    <System.ComponentModel.Description("Color for V1 Byte"), System.ComponentModel.Category("_VistaNET")> _
    Public Property valrevexV1Color() As Color
        Get
            Return V1Color
        End Get
        Set(ByVal value As Color)
            V1Color = value
        End Set
    End Property
    ''' <summary>
    ''' Color for V2 Byte
    ''' </summary>
    <System.ComponentModel.Description("Color for V2 Byte"), System.ComponentModel.Category("_VistaNET")> _
    Public Property valrevexV2Color() As Color
        Get
            Return V2Color
        End Get
        Set(ByVal value As Color)
            V2Color = value
        End Set
    End Property
    ''' <summary>
    ''' Color for V5 Byte
    ''' </summary>
    <System.ComponentModel.Description("Color for V5 Byte"), System.ComponentModel.Category("_VistaNET")> _
    Public Property valrevexV5Color() As Color
        Get
            Return V5Color
        End Get
        Set(ByVal value As Color)
            V5Color = value
        End Set
    End Property
    ''' <summary>
    ''' Color for V1 Byte
    ''' </summary>
    <System.ComponentModel.Description("Color for V1 Byte"), System.ComponentModel.Category("_VistaNET")> _
    Public Property valrevexPsfrColor() As Color
        Get
            Return PsfrColor
        End Get
        Set(ByVal value As Color)
            PsfrColor = value
        End Set
    End Property
    ''' <summary>
    ''' Color for Chan 1 Byte
    ''' </summary>
    <System.ComponentModel.Description("Color for Chan 1 Byte"), System.ComponentModel.Category("_VistaNET")> _
Public Property valrevexCh1Color() As Color
        Get
            Return Ch1Color
        End Get
        Set(ByVal value As Color)
            Ch1Color = value
        End Set
    End Property

    ''' <summary>
    ''' These and the interface members below hand back Nothing, zero or False, matching the
    ''' ReadOnly access this control reports.
    ''' </summary>
    Public Sub GetValueArray(ByRef Values As Array)
        Values = Nothing
    End Sub
    Public Sub GetIndicesArray(ByRef ArrayIndices As Array)
        ArrayIndices = Nothing
    End Sub
    Private Event OnValueChange As ValueChangeHandler Implements DatapointCustomControl.OnValueChanged
    Public Event OnHelpDescriptionChange As HelpChangeHandler Implements valrevexCustomControl.OnHelpDescriptionChange
    Private Event PassError As PassErrorHandler Implements valrevexCustomControl.OnError
    Private ReadOnly Property ControlType() As DatapointCustomControlTypes Implements valrevexCustomControl.ControlType
        Get
            Return DatapointCustomControlTypes.TUData
        End Get
    End Property
    Private ReadOnly Property GroupIndex() As Integer Implements DatapointCustomControl.GroupIndex
        Get
            Return grpindex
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
    Private ReadOnly Property DatapointAndArrayIndices() As Array Implements DatapointCustomControl.DatapointAndArrayIndices
        Get
            Return Nothing
        End Get
    End Property
    Function ValueTag(ByVal Val As Object) As Byte
        Return 0
    End Function
    Private ReadOnly Property Access() As DatapointAccess Implements DatapointCustomControl.Access
        Get
            Return DatapointAccess.ReadOnly
        End Get
    End Property
    Private Sub Init(ByVal Obj As Object, ByVal Data As Array) Implements valrevexCustomControl.Init
        Try
            ' CType throws if Obj is neither Nothing nor an IUnit; the Catch then disables the
            ' control, and RefreshFromArray does nothing while it is disabled.
            Dim Un As IUnit = CType(Obj, IUnit)
            If Un Is Nothing Then
                Reset()
                Exit Sub
            End If
            ' grpindex is passed to the lookup less one, and dpindex is stored one higher than the
            ' lookup result, so RefreshFromArray subtracts one again.
            dpindex = Un.DatapointIndexByName(grpindex - 1, dpname) + 1
            ' TtuMap is rebuilt here too, so it matches TifMode whatever order the properties were
            ' set in.
            Select Case TifMode
                Case TifModes.E1
                    MakeE1()
                Case TifModes.TIE
                    MakeTie()
                Case TifModes.T1E1
                    MakeT1E1()
            End Select
            If Not Data Is Nothing Then
                RefreshFromArray(Data)
            End If
            ' Set only after every step succeeds, so after a failed Init the property setters do
            ' not call Reset.
            m_Initialized = True
        Catch ex As Exception
            Me.Enabled = False
            RaiseEvent PassError(ex, Me.Name & ".Init")
        End Try
    End Sub
    Private Sub Cancel() Implements DatapointCustomControl.Cancel
    End Sub
    Private Sub Configure(ByVal BothSides As Boolean, ByRef ConfigValues As Array, ByRef ConfigIndices As Array) Implements DatapointCustomControl.Configure
        ConfigValues = Nothing
        ConfigIndices = Nothing
    End Sub
    Private Sub Undo(ByRef Values As Array, ByRef ArrayIndices As Array) Implements DatapointCustomControl.Undo
        Values = Nothing
        ArrayIndices = Nothing
    End Sub
    Private Sub RefreshFromArray(ByVal GroupData As Array) Implements DatapointCustomControl.RefreshFromArray
        Try
            If GroupData Is Nothing Then Exit Sub
            If Me.Enabled Then
                Dim LatData As Array
                Dim LatV5 As Integer
                Dim V5 As Integer = 0
                ' Each element of GroupData is itself an array of byte values for one datapoint.
                LatData = CType(GroupData.GetValue(dpindex - 1), Array)
                ' Any mode other than TIE and T1E1 falls back to element 1, the same as E1.
                Select Case TifMode
                    Case TifModes.E1
                        V5 = V2ToV5(CInt(LatData.GetValue(1)))
                    Case TifModes.TIE          'PRT workaround
                        V5 = V2ToV5(CInt(LatData.GetValue(0)))
                    Case TifModes.T1E1
                        V5 = V2ToV5(CInt(LatData.GetValue(5)))
                    Case Else
                        V5 = V2ToV5(CInt(LatData.GetValue(1)))
                End Select
                ' GetV5 also stores curJ2, curN2 and curK4, which GetChan reads, so on the first
                ' refresh the positions are worked out before any label is tagged.
                If FirstTime Then
                    curV5 = GetV5(V5)
                    GetPsfr(curV5)
                End If
                ' Every control in pnlJvtData must be a Label, or the cast throws and the outer
                ' Catch reports it through PassError. Application.DoEvents lets queued window
                ' messages run between labels.
                For Each Ctrl As Label In pnlJvtData.Controls
                    Application.DoEvents()
                    Dim i As Integer = Ctrl.TabIndex
                    ' Only TabIndex 1 to 144 are data cells; label i shows LatData(TtuMap(i - 1))
                    ' as uppercase hex without leading zeros. A failure on one label, such as
                    ' TabIndex 0 or a LatData that is too short, is swallowed and the loop goes
                    ' on.
                    If i < 145 Then
                        Try
                            Ctrl.Tag = GetChan(i)
                            Ctrl.Text = Hex(LatData.GetValue(TtuMap(i - 1)))
                        Catch
                        End Try
                    End If
                Next
                LatV5 = GetV5(V5)
                ' The old V5 and PSFR cells are set back to black regular text before curV5 and
                ' curPsfr are overwritten; otherwise their highlights would stay. The V5 label is
                ' TabIndex curV5 + 1 because curV5 is a 0-based cell index, while curPsfr already
                ' holds TabIndex values.
                If LatV5 <> curV5 Or FirstTime Then
                    FirstTime = False
                    'reset font and color for old v5
                    For Each Ctrl As Label In Me.pnlJvtData.Controls
                        Application.DoEvents()
                        Select Case Ctrl.TabIndex
                            Case curV5 + 1
                                Ctrl.ForeColor = Color.Black
                                Ctrl.Font = New _
                                  Font(Ctrl.Font, Ctrl.Font.Style And Not FontStyle.Bold)
                            Case curPsfr(1), curPsfr(2), curPsfr(3), curPsfr(4)
                                Ctrl.ForeColor = Color.Black
                                Ctrl.Font = New _
                                  Font(Ctrl.Font, Ctrl.Font.Style And Not FontStyle.Bold)
                        End Select
                    Next
                    curV5 = LatV5
                    GetPsfr(curV5)
                    'set color and font for V5
                    For Each Ctrl As Label In Me.pnlJvtData.Controls
                        Application.DoEvents()
                        If Ctrl.TabIndex = curV5 + 1 Then
                            Ctrl.ForeColor = V5Color
                            Ctrl.Font = New _
                              Font(Ctrl.Font, Ctrl.Font.Style Or FontStyle.Bold)
                        End If
                    Next
                End If
                ' These two labels are recoloured on every refresh; the Bold check keeps a new
                ' Font from being created each time once they are bold.
                B1F1R1.ForeColor = V1Color
                If Not B1F1R1.Font.Bold Then B1F1R1.Font = New Font(B1F1R1.Font, B1F1R1.Font.Style Or FontStyle.Bold)
                B1F2R1.ForeColor = V2Color
                If Not B1F2R1.Font.Bold Then B1F2R1.Font = New Font(B1F2R1.Font, B1F2R1.Font.Style Or FontStyle.Bold)
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, "TU Data")
        End Try

    End Sub
    Private Sub ConfigureDone(ByVal Result As ConfigureResult) Implements DatapointCustomControl.ConfigureDone
    End Sub

    Public Sub SetValue(ByVal DatapointIndex As Short, ByVal ArrayIndex As Short, ByVal Value As Object)
    End Sub
    'resets text in this control
    Public Sub Reset()
        ' Clears only the data cells; Finally clears m_Initialized even when a cast fails, so Init
        ' must run again before the setters reset the grid.
        Try
            For Each ctrl As Label In pnlJvtData.Controls
                If ctrl.TabIndex < 145 Then
                    ctrl.Text = ""
                End If
            Next
        Catch
        Finally
            m_Initialized = False
        End Try
    End Sub
    'resets text in this control
    Public Sub ResetData()
        ' Same clearing as Reset, but m_Initialized is left as it is.
        Try
            For Each ctrl As Label In pnlJvtData.Controls
                If ctrl.TabIndex < 145 Then
                    ctrl.Text = ""
                End If
            Next
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Nine rows of 16 cells fill all 144 TtuMap entries, and E12Offset uses the same formula as
    ''' the index, so cell k shows byte k.
    ''' </summary>
    Private Sub MakeE1()
        Try
            'E1 mapping, only used to set colors
            For Row As Integer = 0 To 8
                For Block As Integer = 0 To 3
                    For Frame As Integer = 0 To 3
                        TtuMap(16 * Row + 4 * Block + Frame) = _
                            E12Offset(Row, Block, Frame)
                    Next
                Next
            Next
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Shifts the layout by four: cells 0 to 139 show bytes 4 to 143, and the last four cells show
    ''' bytes 0 to 3.
    ''' </summary>
    Private Sub MakeT1E1()
        Try
            Dim Offset As Integer = 4

            'T1E1 mapping, only used to set colors
            For Block As Integer = 0 To 7
                For Row As Integer = 0 To 3
                    For Frame As Integer = 0 To 3
                        TtuMap(16 * Block + 4 * Row + Frame) =
                          16 * Block + 4 * Row + Frame + Offset
                    Next
                Next
            Next
            For Block As Integer = 8 To 8
                For Row As Integer = 0 To 2
                    For Frame As Integer = 0 To 3
                        TtuMap(16 * Block + 4 * Row + Frame) =
                            16 * Block + 4 * Row + Frame + Offset
                    Next
                Next
                For Row As Integer = 3 To 3
                    For Frame As Integer = 0 To 3
                        ' Row 3 of block 8 is cells 140 to 143; mapping them to Frame (0 to 3)
                        ' wraps the shift around to the start of the data.
                        TtuMap(16 * Block + 4 * Row + Frame) = Frame
                    Next
                Next
            Next
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' For example cell 0 (row 0, block 0, frame 0) shows byte 108, and cell 1 (frame 1) shows byte
    ''' 0.
    ''' </summary>
    Private Sub MakeTie()
        Try
            'Tie2 mapping, only used to set colors
            For Row As Integer = 0 To 8
                For Block As Integer = 0 To 3
                    For Frame As Integer = 0 To 3
                        TtuMap(16 * Row + 4 * Block + Frame) = _
                            Tie2Offset(Row, Block, Frame)
                    Next
                Next
            Next
        Catch
        End Try
    End Sub

    'Determines which byte index to set based on Block, Row, and Frame value.
    Private Function Tie2Offset(ByVal Row As Integer, _
      ByVal Block As Integer, ByVal Frame As Integer) As Integer
        ' Each frame owns a run of 36 bytes, rotated so frame 1 starts at 0 and frame 0 at 108;
        ' inside a run rows step by 4 and blocks by 1. Row 8, block 3, frame 3 gives 72 + 32 + 3 =
        ' 107.
        Try
            Dim BlockOffset As Integer ' Block offset
            Dim FrameOffset As Integer 'Frame offset

            BlockOffset = 36 * ((3 + Frame) Mod 4)
            FrameOffset = 4 * Row
            Return BlockOffset + FrameOffset + Block
        Catch
            Tie2Offset = 0
        End Try
    End Function
    Private Function E12Offset(ByVal Row As Integer, _
    ByVal Block As Integer, ByVal Frame As Integer) As Integer
        Try
            Return (16 * Row + 4 * Block + Frame)
        Catch
            E12Offset = 0
        End Try
    End Function
    Private Function GetV5(ByVal H7Index As Integer) As Integer
        Try
            Dim V5 As Integer
            Dim V5Pos As Integer
            Dim V5Frame As Integer
            Dim V5Row As Integer
            Dim V5Block As Integer
            Dim V5Return As Integer
            Dim J2 As Integer
            Dim N2 As Integer
            Dim K4 As Integer

            ' H7Index packs the block in bits 0 to 1, the row in bits 2 to 5 and the frame in bits
            ' 6 to 7, as V2ToV5 builds it. Rows 0 and 1 become 7 and 8 and the rest move down two,
            ' undoing the row shift in V2ToV5.
            V5Block = H7Index And &H3
            V5Row = (H7Index And &H3C) \ 4
            If V5Row < 2 Then
                V5Row = V5Row + 7
            Else
                V5Row = V5Row - 2
            End If
            ' And binds loosest, so this is (H7Index \ 64 - 1) And 3, which turns frame bits 0
            ' into 3; rows 7 and 8 step back one frame more.
            V5Frame = H7Index \ 64 - 1 And &H3
            If V5Row >= 7 Then
                V5Frame = V5Frame - 1 And &H3
            End If
            V5Return = 16 * V5Row + 4 * V5Block + V5Frame
            ' The result is a 0-based cell index. J2, N2 and K4 are the other three cells of V5's
            ' group of four, taken in turn: H7Index 0 gives V5 at 114, then J2 115, N2 112 and K4
            ' 113.
            V5Pos = V5Return Mod 4
            V5 = V5Return - V5Pos
            J2 = V5 + (V5Pos + 1) Mod 4
            N2 = V5 + (V5Pos + 2) Mod 4
            K4 = V5 + (V5Pos + 3) Mod 4
            curJ2 = J2
            curN2 = N2
            curK4 = K4
            Return V5Return
        Catch
            ' On an exception the cell is 0, and curJ2, curN2 and curK4 keep their old values.
            Return 0
        End Try
    End Function
    Private Sub GetPsfr(ByVal V5Loc As Integer)
        Try
            Dim V5Block As Integer
            Dim V5Row As Integer
            Dim i As Integer
            V5Block = V5Loc Mod 16
            ' V5Row here is the distance to the next group of four, so the PSFR cells are the
            ' TabIndex values of the group after V5's: V5Loc 5 gives 9 to 12, and Ch1 gives 13 to
            ' 16. Values above 143 wrap past cells 1 to 4, so V5Loc 141 gives PSFR 5 to 8 and Ch1
            ' 9 to 12.
            V5Row = 4 - V5Loc Mod 4
            For i = 1 To 4
                '1st Psfr location
                curPsfr(i) = V5Loc + V5Row + i
                If curPsfr(i) > 143 Then curPsfr(i) = curPsfr(i) Mod 143 + 3
                '1st Chan 1 location
                curCh1(i) = curPsfr(i) + 4
                If curCh1(i) > 143 Then curCh1(i) = curCh1(i) Mod 143 + 3
            Next
        Catch
        End Try
    End Sub
    Private Function GetChan(ByVal index As Integer) As String
        Try
            Dim Ch As String = ""
            Dim Val As Integer

            ' index is a TabIndex, while curV5, curJ2, curN2 and curK4 are 0-based cells, hence
            ' index - 1. The checks run in order, so V1 to V4 and the V5 group come before PSFR
            ' and channel numbers.
            If index = 1 Then
                Ch = "V1 Byte"
            ElseIf index = 2 Then
                Ch = "V2 Byte"
            ElseIf index = 3 Then
                Ch = "V3 Byte"
            ElseIf index = 4 Then
                Ch = "V4 Byte"
            ElseIf index - 1 = curV5 Then
                Ch = "V5 Byte: Index = " & curV5
            ElseIf index - 1 = curJ2 Then
                Ch = "J2 Byte"
            ElseIf index - 1 = curN2 Then
                Ch = "N2 Byte"
            ElseIf index - 1 = curK4 Then
                Ch = "K4 Byte"
            ElseIf index >= curPsfr(1) And index <= curPsfr(4) Then
                Ch = "PSFR Byte"
            ElseIf index > curPsfr(4) Then
                ' Cells after the PSFR count channels in groups of four from curCh1(1): with
                ' curCh1(1) 13, cells 13 to 16 are Chan 1 and cell 17 is Chan 2.
                Val = (index - curCh1(1)) \ 4 + 1
                Ch = "Chan: " & CStr(Val)
            Else
                ' Cells before the PSFR carry the count on past the end of the grid, skipping
                ' cells 1 to 4: with curCh1(1) 137, cells 137 to 140 are Chan 1, 141 to 144 are
                ' Chan 2, and cell 5 gives (8 + 1) \ 4 + 1 = 3.
                Val = (145 - curCh1(1) + (index - 4)) \ 4 + 1
                Ch = "Chan: " & CStr(Val)
            End If

            Return Ch
        Catch
            Return ""
        End Try
    End Function
    Public Function V2ToV5(ByVal V2 As Integer) As Integer
        Try
            ' Packs the position as 64 * frame + 4 * row + block for GetV5. Passed through both,
            ' V2 ends at cell 16 * ((V2 Mod 35 + 1) \ 4) + 4 * block + (V2 \ 35 + 1) Mod 4: V2 0
            ' gives 137 here and cell 5 from GetV5, and V2 34 gives 199 and cell 141.
            Dim V5Frame As Integer = (V2 \ 35 + 1) Mod 4
            Dim V5Row As Integer = (V2 Mod 35 + 1) \ 4
            Dim V5Block As Integer = ((V2 Mod 35) Mod 4 + 1) Mod 4
            ' Rows 7 and 8 become 0 and 1 with one extra frame step, and the other rows move up
            ' two; GetV5 reverses both.
            If V5Row >= 7 Then
                V5Frame = (V5Frame + 1) Mod 4
            End If
            V5Frame = (V5Frame + 1) Mod 4
            If V5Row >= 7 Then
                V5Row = V5Row - 7
            Else
                V5Row = V5Row + 2
            End If
            Return 64 * V5Frame + 4 * V5Row + V5Block
        Catch
            Return 0
        End Try
    End Function
    Private Sub CellEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Dim lbl As Label
            Dim Ctr As Integer
            lbl = CType(sender, Label)
            Ctr = lbl.TabIndex
            ' Only the highlighted kinds of cell react: the PSFR cells, the V5 cell at TabIndex
            ' curV5 + 1, and V1 to V4 at TabIndex 1 to 4. The tag set by RefreshFromArray becomes
            ' the help text.
            If Ctr = curPsfr(1) OrElse Ctr = curPsfr(2) OrElse Ctr = curPsfr(3) _
            OrElse Ctr = curPsfr(4) OrElse Ctr = curV5 + 1 OrElse Ctr = 1 OrElse Ctr = 2 OrElse Ctr = 3 OrElse Ctr = 4 Then
                If Not lbl.Tag Is Nothing Then
                    RaiseEvent OnHelpDescriptionChange(lbl.Tag.ToString())
                End If
                lbl.BackColor = Color.LightYellow
            End If
        Catch
        End Try
    End Sub
    Private Sub CellLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Dim lbl As Label
            Dim Ctr As Integer
            lbl = CType(sender, Label)
            Ctr = lbl.TabIndex
            ' Mirrors CellEnter for the same cells, clearing the help text and restoring the
            ' Gainsboro background.
            If Ctr = curPsfr(1) OrElse Ctr = curPsfr(2) OrElse Ctr = curPsfr(3) _
            OrElse Ctr = curPsfr(4) OrElse Ctr = curV5 + 1 OrElse Ctr = 1 OrElse Ctr = 2 _
            OrElse Ctr = 3 OrElse Ctr = 4 Then
                RaiseEvent OnHelpDescriptionChange("")
                lbl.BackColor = Color.Gainsboro
            End If
        Catch
        End Try
    End Sub


End Class
Public Delegate Sub ValueAlert(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
