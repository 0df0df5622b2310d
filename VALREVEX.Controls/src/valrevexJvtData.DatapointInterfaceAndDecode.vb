' Shows one datapoint's byte array as a read-only grid of hex labels, reorders the bytes according
' to the selected mode and colours the V5, PSFR and channel-1 cells. Init resolves the datapoint
' positions from an IUnit, builds JvtMap (label index to array element) for the current JifMode,
' and optionally refreshes at once. RefreshFromArray finds the raw V5 value for the mode, turns it
' into a cell index through V2ToV5 and GetV5, derives the other pointer cells in
' RefreshVtPointers, then writes each label's text and colour. JvtMap, curV5, curPsfr, curCh1 and
' m_Initialized are shared by these steps, and Reset clears m_Initialized so Init must run again.
' Failures are reported through PassError, and the write-side interface members hand back Nothing
' or zero.
Imports System.ComponentModel
Imports VALREVEX.Service.Data
Imports VALREVEX.Service.Extensions

Imports VALREVEX.Service


Partial Public Class valrevexJvtData
    Inherits UserControl
    Implements DatapointCustomControl

#Region "Privates"
#End Region

#Region "Controls"
#End Region

#Region "Custom Events"
    Private Event OnValueChange As ValueChangeHandler Implements DatapointCustomControl.OnValueChanged
    ''' <summary>
    ''' Raised from the catch blocks of Init, RefreshFromArray and RefreshVtPointers, carrying the
    ''' exception and a "Name.Method" tag.
    ''' </summary>
    Private Event PassError As PassErrorHandler Implements valrevexCustomControl.OnError
#End Region

#Region "Properties"

    ''' <summary>
    ''' Read only by Init, and setting it does not Reset, so a new name takes effect at the next
    ''' Init.
    ''' </summary>
    <Category("_VistaNET"), Description("The datapoint name from units.xml this control binds to")>
    Public Property valrevexDpName() As String
        Get
            Return dpname
        End Get
        Set(ByVal value As String)
            dpname = value
        End Set
    End Property

    ''' <summary>
    ''' Init passes grpindex - 1 to DatapointIndexByName. Changing the index after Init blanks the
    ''' cells and clears m_Initialized, so the control shows nothing new until Init runs again.
    ''' </summary>
    <DefaultValue(0), Description("The subscription group index for this datapoint"), Category("_VistaNET")>
    Public Property valrevexGrpIndex() As Integer
        Get
            Return grpindex
        End Get
        Set(ByVal value As Integer)
            grpindex = value
            If m_Initialized Then Reset()
        End Set
    End Property

    ''' <summary>
    ''' Consulted only by the Case Else branch of RefreshFromArray (JIF, JIFSHARE, TIE, DS1 and any
    ''' unlisted mode). An empty name makes Init store -1, which leaves the raw V5 value at 0.
    ''' </summary>
    <Category("_VistaNET"), Description("The datapoint name for the V5 location")>
    Public Property valrevexDpV5Location() As String
        Get
            Return dpV5Loc
        End Get
        Set(ByVal value As String)
            dpV5Loc = value
        End Set
    End Property

    <Description("The name of the Jif level unit that this control is associated with"), Category("_VistaNET")>
    Public Property valrevexJifMode() As JifModes
        Get
            Return JifMode
        End Get
        Set(ByVal value As JifModes)
            JifMode = value
            ' Rebuilds JvtMap immediately so the cell mapping follows the mode even before Init.
            ' Init repeats the same Select, so the two lists of modes are kept alike.
            Select Case value
                Case JifModes.JIF, JifModes.JIFSHARE, JifModes.TIE, JifModes.DS1
                    MakeJif()
                Case JifModes.DS1Q
                    MakeDS1Q()
                Case JifModes.JIFETHER, JifModes.E1
                    MakeEther()
                Case JifModes.VM10
                    MakeVM10()
                Case JifModes.FDM
                    MakeFDM()
                Case JifModes.ETH10
                    MakeEth10()
                Case JifModes.CDAX
                    MakeCDAX()
                Case JifModes.T1E1
                    MakeT1E1()
            End Select
            ' After a mode change on a bound control, the cells are blanked until Init rebinds and
            ' refills them.
            If m_Initialized Then Reset()
        End Set
    End Property

    ''' <summary>
    ''' None of the colour setters repaints; new colours show on the next RefreshFromArray.
    ''' </summary>
    <Category("_VistaNET"), Description("Color for V1 Byte")>
    Public Property valrevexV1Color() As System.Drawing.Color
        Get
            Return V1Color
        End Get
        Set(ByVal value As System.Drawing.Color)
            V1Color = value
        End Set
    End Property

    <Category("_VistaNET"), Description("Color for V2 Byte")>
    Public Property valrevexV2Color() As System.Drawing.Color
        Get
            Return V2Color
        End Get
        Set(ByVal value As System.Drawing.Color)
            V2Color = value
        End Set
    End Property

    <Category("_VistaNET"), Description("Color for V5 Byte")>
    Public Property valrevexV5Color() As System.Drawing.Color
        Get
            Return V5Color
        End Get
        Set(ByVal value As System.Drawing.Color)
            V5Color = value
        End Set
    End Property

    <Category("_VistaNET"), Description("Color for V1 Byte")>
    Public Property valrevexPsfrColor() As System.Drawing.Color
        Get
            Return PsfrColor
        End Get
        Set(ByVal value As System.Drawing.Color)
            PsfrColor = value
        End Set
    End Property

    <Category("_VistaNET"), Description("Color for Chan 1 Byte")>
    Public Property valrevexCh1Color() As System.Drawing.Color
        Get
            Return Ch1Color
        End Get
        Set(ByVal value As System.Drawing.Color)
            Ch1Color = value
        End Set
    End Property

    Private ReadOnly Property ControlType() As DatapointCustomControlTypes Implements valrevexCustomControl.ControlType
        Get
            ' Reported to the host through valrevexCustomControl.ControlType to identify the kind
            ' of control.
            Return DatapointCustomControlTypes.tyvciJvtData
        End Get
    End Property

    Private ReadOnly Property GroupIndex() As Integer Implements DatapointCustomControl.GroupIndex
        Get
            Return grpindex
        End Get

    End Property
    ''' <summary>
    ''' This member and the ones below report zero counts, no edits, no indices and Read access,
    ''' matching a control that only displays data.
    ''' </summary>
    Private Function ConfigureCount(ByVal BothSides As Boolean) As Short Implements DatapointCustomControl.ConfigureCount
        Return 0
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

    ''' <summary>
    ''' Returns 0 whatever value is passed.
    ''' </summary>
    Public Function ValueTag(ByVal Val As Object) As Byte
        Return &H0
    End Function
    Private ReadOnly Property Access() As DatapointAccess Implements DatapointCustomControl.Access
        Get
            Return DatapointAccess.Read
        End Get
    End Property

#End Region
    ''' <summary>
    ''' Binds the control. A Nothing unit only resets it, while a successful pass builds the map,
    ''' draws Data if given and sets m_Initialized.
    ''' </summary>
    Private Sub Init(ByVal Obj As Object, ByVal Data As System.Array) Implements valrevexCustomControl.Init

        Try
            ' A non-Nothing object that is not an IUnit throws InvalidCastException here, which
            ' the catch below turns into a disabled control.
            Dim unit As IUnit = CType(Obj, IUnit)

            If unit Is Nothing Then
                Me.Reset()
                Exit Sub
            End If

            ' Stored one higher than the lookup result; RefreshFromArray subtracts 1 again before
            ' indexing GroupData.
            dpindex = unit.DatapointIndexByName(grpindex - 1, dpname) + 1

            If dpV5Loc <> "" Then
                ' Kept zero-based, unlike dpindex, and passed straight to GroupData.GetValue.
                V5LocIndex = unit.DatapointIndexByName(grpindex - 1, dpV5Loc)
            Else
                V5LocIndex = -1
            End If

            'Build the Jif Map
            Select Case JifMode
                ' Same mapping choice as the valrevexJifMode setter, so a JifMode assigned without
                ' the setter still gets its map here.
                Case JifModes.JIF, JifModes.JIFSHARE, JifModes.TIE, JifModes.DS1
                    MakeJif()
                Case JifModes.DS1Q
                    MakeDS1Q()
                Case JifModes.JIFETHER, JifModes.E1
                    MakeEther()
                Case JifModes.VM10
                    MakeVM10()
                Case JifModes.FDM
                    MakeFDM()
                Case JifModes.ETH10
                    MakeEth10()
                Case JifModes.CDAX
                    MakeCDAX()
                ' T1E1 has its own map.
                Case JifModes.T1E1
                    MakeT1E1()
            End Select

            ' Without Data the cells keep their current text until the host calls
            ' RefreshFromArray.
            If Not (Data Is Nothing) Then RefreshFromArray(Data)
            ' Set only after every step above succeeds; the group and mode setters test it to
            ' decide whether to Reset.
            m_Initialized = True


        Catch ex As System.Exception
            ' Disabling turns every later RefreshFromArray into a no-op until Enabled is set
            ' again.
            Me.Enabled = False
            RaiseEvent PassError(ex, Me.Name & ".Init")
        End Try
    End Sub

    ''' <summary>
    ''' Redraws all data cells from one group snapshot. A disabled control or a Nothing array
    ''' changes nothing.
    ''' </summary>
    Private Sub RefreshFromArray(ByVal GroupData As System.Array) Implements DatapointCustomControl.RefreshFromArray
        Try
            If Me.Enabled Then
                If GroupData Is Nothing Then Exit Sub

                Dim GrpArr As System.Array
                Dim V5Arr As System.Array
                Dim V5 As Integer = 0
                ' GroupData holds one array per datapoint; this control's bytes are the element at
                ' dpindex - 1.
                GrpArr = GroupData.GetValue(dpindex - 1)

                ' Picks where the raw V5 value comes from. DS1Q, CDAX/T1E1 and the ether-style
                ' modes read elements 1, 5 and 55 of the control's own array and convert them with
                ' V2ToV5. The other modes read element 0 of the separate V5 datapoint and use it
                ' unconverted.
                Select Case JifMode
                    Case JifModes.DS1Q  'DS1Q
                        V5 = V2ToV5(CInt(GrpArr.GetValue(1)))
                    Case JifModes.CDAX, JifModes.T1E1
                        V5 = V2ToV5(CInt(GrpArr.GetValue(5)))
                    Case JifModes.JIFETHER, JifModes.E1, JifModes.VM10, JifModes.FDM, JifModes.ETH10
                        V5 = V2ToV5(CInt(GrpArr.GetValue(55)))
                    Case Else
                        ' With no V5 datapoint, V5 stays 0. GetV5(0) then gives V5Offset 7 and
                        ' V2High 2, so curV5 = 84 + 0 + 2 = 86 (label TabIndex 87).
                        If V5LocIndex >= 0 Then
                            V5Arr = GroupData.GetValue(V5LocIndex)
                            V5 = CInt(V5Arr.GetValue(0))
                        End If
                End Select

                ' curV5 is a zero-based cell index, so its label has TabIndex curV5 + 1. Example:
                ' a stored V2 of 0 gives V2ToV5 = 137, and GetV5(137) = 5, so label 6 is coloured
                ' V5.
                curV5 = GetV5(V5)
                ' Only JIF, JIFSHARE, CDAX and T1E1 get PSFR and channel-1 highlighting. Every
                ' other mode takes the plain branch, where only the V5 cell is coloured.
                If JifMode = JifModes.JIF Or JifMode = JifModes.JIFSHARE Or JifMode = JifModes.CDAX Or JifMode = JifModes.T1E1 Then
                    RefreshVtPointers()
                    ' The loop variable is typed Label, so any other kind of child in pnlJvtData
                    ' throws, which the outer catch reports and which ends the refresh.
                    For Each uCell As Label In pnlJvtData.Controls

                        ' Labels with TabIndex below 109 are the data cells. Label N shows element
                        ' JvtMap(N - 1) of the group array in hex.
                        If uCell.TabIndex < 109 Then
                            ' A bad map entry or a missing element only leaves that one cell
                            ' unchanged; the loop carries on with the next label.
                            Try
                                uCell.Text = Hex(GrpArr.GetValue(JvtMap(uCell.TabIndex - 1)))
                                ' Select Case takes the first match, so where pointers overlap, V5
                                ' wins over PSFR and PSFR wins over channel 1. PSFR and channel-1
                                ' cells are bold, while the V5 cell is not.
                                Select Case uCell.TabIndex
                                    Case curV5 + 1
                                        uCell.ForeColor = V5Color
                                        SetCellBold(uCell, False)
                                    Case curPsfr(1), curPsfr(2), curPsfr(3), curPsfr(4)
                                        uCell.ForeColor = PsfrColor
                                        SetCellBold(uCell, True)
                                    Case curCh1(1), curCh1(2), curCh1(3), curCh1(4)
                                        uCell.ForeColor = Ch1Color
                                        SetCellBold(uCell, True)
                                    Case Else
                                        uCell.ForeColor = Color.Black
                                        SetCellBold(uCell, False)
                                End Select
                                ' For the cell that isMouseOver flags, CellEnter is called again
                                ' with Nothing as its event arguments once the new text and colour
                                ' are in place.
                                If isMouseOver(uCell.TabIndex) = True Then
                                    CellEnter(uCell, Nothing)
                                End If

                            Catch

                            End Try
                        End If
                    Next
                Else
                    ' Same text update as above, but without pointer tracking; every cell except
                    ' V5 is reset to black and regular weight.
                    For Each uCell As Label In pnlJvtData.Controls

                        If uCell.TabIndex < 109 Then
                            Try
                                uCell.Text = Hex(GrpArr.GetValue(JvtMap(uCell.TabIndex - 1)))
                                Select Case uCell.TabIndex
                                    Case curV5 + 1
                                        uCell.ForeColor = V5Color
                                        SetCellBold(uCell, False)
                                    Case Else
                                        uCell.ForeColor = Color.Black
                                        SetCellBold(uCell, False)
                                End Select

                            Catch

                            End Try
                        End If
                    Next
                End If

                ' Runs after the loop, so these two labels end with the V1 and V2 colours in bold
                ' whatever the loop gave them.
                B1F1R1.ForeColor = V1Color
                SetCellBold(B1F1R1, True)
                B1F2R1.ForeColor = V2Color
                SetCellBold(B1F2R1, True)

            End If

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".RefreshFromArray")
        End Try
    End Sub

    ''' <summary>
    ''' Turns only the Bold bit on or off and keeps any other style bits of the label's font.
    ''' </summary>
    Private Sub SetCellBold(ByVal cell As Label, ByVal bold As Boolean)
        Dim style As FontStyle = cell.Font.Style And (Not FontStyle.Bold)
        If bold Then style = style Or FontStyle.Bold
        ' A new Font, with the same family and size, is created only when the style actually
        ' changes, so repeated refreshes do not allocate fonts for unchanged cells.
        If cell.Font.Style <> style Then cell.Font = New Font(cell.Font, style)
    End Sub


#Region "Unsupported Data Interface Methods - GET OUT!"
    ''' <summary>
    ''' Every member in this region hands back Nothing or does nothing, in line with Access
    ''' reporting Read.
    ''' </summary>
    Public Sub GetValueArray(ByRef Values As System.Array)
        Values = Nothing
    End Sub

    Public Sub GetIndicesArray(ByRef ArrayIndices As System.Array)
        ArrayIndices = Nothing
    End Sub

    Private Sub Cancel() Implements DatapointCustomControl.Cancel
    End Sub

    Private Sub Configure(ByVal BothSides As Boolean, ByRef ConfigValues As System.Array, ByRef ConfigIndices As System.Array) Implements DatapointCustomControl.Configure
        ConfigValues = Nothing
        ConfigIndices = Nothing
    End Sub

    Private Sub Undo(ByRef Values As System.Array, ByRef ArrayIndices As System.Array) Implements DatapointCustomControl.Undo
        Values = Nothing
        ArrayIndices = Nothing
    End Sub

    Private Sub ConfigureDone(ByVal Result As ConfigureResult) Implements DatapointCustomControl.ConfigureDone
    End Sub

    Private Sub SetValue(ByVal DatapointIndex As Short, ByVal ArrayIndex As Short, ByVal Value As Object)
    End Sub

#End Region

    ''' <summary>
    ''' Clears the data cells and marks the control unbound. valrevexGrpIndex and valrevexJifMode then
    ''' skip their own Reset until Init runs again.
    ''' </summary>
    Private Sub Reset()
        Dim ctrl As Label

        Try

            ' An exception here stops the loop early, but the Finally below still clears
            ' m_Initialized.
            For Each ctrl In pnlJvtData.Controls
                If ctrl.TabIndex < 109 Then ctrl.Text = ""
            Next

        Catch
        Finally

            m_Initialized = False

        End Try


    End Sub

    ''' <summary>
    ''' Blanks the same cells as Reset but leaves m_Initialized alone, so the setters still treat
    ''' the control as bound.
    ''' </summary>
    Private Sub ResetData()
        Dim ctrl As Label

        Try
            For Each ctrl In pnlJvtData.Controls
                If ctrl.TabIndex < 109 Then ctrl.Text = ""
            Next
        Catch
        End Try

    End Sub

#Region "Jvt Bits Decode"

    ''' <summary>
    ''' Fills all 108 map entries, 0 to 107, as 9 rows of 3 blocks of 4 frames. The entry index is
    ''' 12 * row + 4 * block + frame, matching label TabIndex minus 1.
    ''' </summary>
    Private Sub MakeJif()
        Try
            For r As Integer = 0 To 8
                For i As Integer = 0 To 2
                    For j As Integer = 0 To 3
                        ' Example: row 0, block 0, frame 0 maps entry 0 to Jif2Offset(0, 0, 0) =
                        ' 33.
                        JvtMap(12 * r + 4 * i + j) = Jif2Offset(r, i, j)

                    Next
                Next
            Next

        Catch

        End Try
    End Sub
    ''' <summary>
    ''' Shifts row i by 4 * (i + 1), so row i reads elements 16i + 4 to 16i + 15 and skips the first
    ''' four of each 16. Example: entry 13 (row 1) maps to 13 + 8 = 21, and row 8 reads 132 to 143.
    ''' </summary>
    Private Sub MakeT1E1()
        Dim b As Integer = 0
        Try
            For i As Integer = 0 To 8
                b = 4 * (i + 1)
                For j As Integer = 0 To 2
                    For k As Integer = 0 To 3
                        JvtMap(12 * i + 4 * j + k) = 12 * i + 4 * j + k + b
                    Next
                Next
            Next
        Catch

        End Try
    End Sub
    ''' <summary>
    ''' Identity map: label N shows element N - 1.
    ''' </summary>
    Private Sub MakeDS1Q()
        Try
            For r As Integer = 0 To 8
                For i As Integer = 0 To 2
                    For j As Integer = 0 To 3
                        JvtMap(12 * r + 4 * i + j) = 12 * r + 4 * i + j

                    Next
                Next
            Next

        Catch

        End Try
    End Sub
    ''' <summary>
    ''' Rotates by four. Entries 0 to 103 read elements 4 to 107, and the last four entries (row 8,
    ''' block 2) wrap to elements 0 to 3.
    ''' </summary>
    Private Sub MakeCDAX()
        Dim b As Integer = 4
        Dim i As Integer = 0
        Dim j As Integer = 0
        Dim k As Integer = 0

        Try
            For i = 0 To 7
                For j = 0 To 2
                    For k = 0 To 3

                        JvtMap(12 * i + 4 * j + k) = 12 * i + 4 * j + k + b

                    Next
                Next
            Next

            For i = 8 To 8
                For j = 0 To 2
                    If j < 2 Then
                        For k = 0 To 3

                            JvtMap(12 * i + 4 * j + k) = 12 * i + 4 * j + k + b

                        Next
                    Else
                        For k = 0 To 3
                            JvtMap(12 * i + 4 * j + k) = k
                        Next
                    End If
                Next
            Next

        Catch

        End Try
    End Sub
    ''' <summary>
    ''' Ether2Offset, VM2Offset and Eth2Offset compute the same values, so MakeEther, MakeVM10 and
    ''' MakeEth10 build identical maps.
    ''' </summary>
    Private Sub MakeEther()
        Try
            For r As Integer = 0 To 8
                For i As Integer = 0 To 2
                    For j As Integer = 0 To 3
                        JvtMap(12 * r + 4 * i + j) = Ether2Offset(r, i, j)

                    Next
                Next
            Next

        Catch

        End Try
    End Sub
    Private Sub MakeVM10()
        Try
            For r As Integer = 0 To 8
                For i As Integer = 0 To 2
                    For j As Integer = 0 To 3
                        JvtMap(12 * r + 4 * i + j) = VM2Offset(r, i, j)

                    Next
                Next
            Next

        Catch

        End Try
    End Sub
    ''' <summary>
    ''' Same frame and row layout as the ether map, but with the per-row skips that Fdm2Offset
    ''' applies.
    ''' </summary>
    Private Sub MakeFDM()
        Try
            For r As Integer = 0 To 8
                For i As Integer = 0 To 2
                    For j As Integer = 0 To 3
                        JvtMap(12 * r + 4 * i + j) = Fdm2Offset(r, i, j)

                    Next
                Next
            Next

        Catch

        End Try
    End Sub
    Private Sub MakeEth10()
        Try
            For i As Integer = 0 To 8
                For j As Integer = 0 To 2
                    For k As Integer = 0 To 3
                        JvtMap(12 * i + 4 * j + k) = Eth2Offset(i, j, k)
                    Next
                Next
            Next

        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Layout: each row occupies 16 elements and each block 4, with frames wrapping back before the
    ''' block base. Rows 0 to 6 start at 16 * (Row + 2) + 1, and rows 7 and 8 at 2 and 18.
    ''' </summary>
    Private Function Jif2Offset(ByVal Row As Integer, ByVal Block As Integer, ByVal Frame As Integer) As Integer
        'This function returns the offset into the jif map based on row, block and frame
        'numbers passed in.
        'Row = 0-8
        'Block = 0-3
        'Frame = 0-3
        Dim Offset As Integer = 0
        Dim RowOffset As Integer = 0
        Dim FrameOffset As Integer = 0

        Try

            'Find offset base on row and/or frame
            'the blocks number do not affect this calculation.
            Select Case Row + 1
                ' The Case Else covers Row 7 and Row 8 (Row + 1 = 8 and 9), giving RowOffset 2 and
                ' 18.
                Case Is < 8
                    'Rows 1-7
                    RowOffset = 16 * (Row + 2) + 1
                Case Else
                    'Row 8
                    RowOffset = 16 * (Row - 7) + 2
            End Select
            'Find offset based on block
            Dim blockOffset As Integer = 4 * Block

            ' Frame 3 in rows 0 to 6 becomes -1, and frames 2 and 3 in rows 7 and 8 become -2 and
            ' -1, so those frames read just below the block base.
            Select Case Row + 1
                Case Is < 8
                    'Rows 1-7
                    If Frame > 2 Then FrameOffset = Frame - 4 Else FrameOffset = Frame
                Case Else
                    'Row 8
                    If Frame > 1 Then FrameOffset = Frame - 4 Else FrameOffset = Frame
            End Select

            ' Example: Row 2, Block 1, Frame 3 gives 65 + 4 - 1 = 68. Row 7, Block 0, Frame 2
            ' gives 2 + 0 - 2 = 0.
            Offset = RowOffset + blockOffset + FrameOffset

        Catch
            Offset = 0
        End Try
        Return Offset
    End Function
    ''' <summary>
    ''' Frames 3, 0, 1 and 2 occupy elements 1-27, 28-54, 55-81 and 82-108, with three elements per
    ''' row and one per block. Example: Row 2, Block 1, Frame 0 gives 28 + 6 + 1 = 35.
    ''' </summary>
    Private Function Ether2Offset(ByVal Row As Integer, ByVal Block As Integer, ByVal Frame As Integer) As Integer
        'This function returns the offset into the ether map based on row, block and frame
        'numbers passed in.  Ethernet and VideoXP are the same.
        'Row = 0-8
        'Block = 0-2
        'Frame = 0-3
        Dim Offset As Integer = 0
        Dim FrameOffset As Integer = 0
        Dim BlockOffset As Integer = 0

        Try
            'Find offset based on frame;
            Select Case Frame + 1
                Case 1
                    FrameOffset = 28
                Case 2
                    FrameOffset = 55
                Case 3
                    FrameOffset = 82
                Case 4
                    FrameOffset = 1
            End Select
            'Find offset based on Row;
            Dim RowOffset As Integer = 3 * Row
            ' Cancels both offsets, so this one cell (normally 82 + 24 + 2 = 108) reads element 0
            ' instead.
            If Row = 8 And Block = 2 And Frame = 2 Then '27 Offset for unmapped DS1
                BlockOffset = -(FrameOffset + RowOffset)
            Else
                BlockOffset = Block
            End If

            Offset = FrameOffset + RowOffset + BlockOffset

        Catch
            Offset = 0
        End Try

        Return Offset

    End Function
    ''' <summary>
    ''' Same arithmetic as Ether2Offset, including the row 8, block 2, frame 2 cell mapping to
    ''' element 0.
    ''' </summary>
    Private Function VM2Offset(ByVal Row As Integer, ByVal Block As Integer, ByVal Frame As Integer) As Integer
        'This function returns the offset into the voice map based on row, block and frame
        'numbers passed in.
        'Row = 0-8
        'Block = 0-2
        'Frame = 0-3
        Dim Offset As Integer = 0
        Dim FrameOffset As Integer = 0
        Dim BlockOffset As Integer = 0

        Try
            'Find offset based on frame;
            Select Case Frame + 1
                Case 1
                    FrameOffset = 28
                Case 2
                    FrameOffset = 55
                Case 3
                    FrameOffset = 82
                Case 4
                    FrameOffset = 1
            End Select
            'Find offset based on Row;
            Dim RowOffset As Integer = 3 * Row
            If Row = 8 And Block = 2 And Frame = 2 Then '27 Offset for unmapped DS1
                BlockOffset = -(FrameOffset + RowOffset)
            Else
                BlockOffset = Block
            End If

            Offset = FrameOffset + RowOffset + BlockOffset

        Catch
            Offset = 0
        End Try

        Return Offset
    End Function

    ''' <summary>
    ''' Takes Frame directly rather than Frame + 1 but uses the same bases, 28, 55, 82 and 1, before
    ''' the per-row adjustments below.
    ''' </summary>
    Private Function Fdm2Offset(ByVal Row As Integer, ByVal Block As Integer, ByVal Frame As Integer) As Integer
        'This function returns the offset into the fdm map based on row, block and frame
        'numbers passed in.
        'Row = 0-8
        'Block = 0-2
        'Frame = 0-3
        Dim Offset As Integer = 0
        Dim FrameOffset As Integer = 0
        Dim BlockOffset As Integer = 0

        Try
            'Find offset based on frame;
            Select Case Frame
                Case 0
                    FrameOffset = 28
                Case 1
                    FrameOffset = 55
                Case 2
                    FrameOffset = 82
                Case 3
                    FrameOffset = 1
            End Select
            'Find offset based on Row;
            Dim RowOffset As Integer = Row * 3
            'Find Block Offset
            BlockOffset = Block

            ' Each adjustment moves some cells of one row up by one element. Example: frame 0, row
            ' 4 reads 40, 42, 43, skipping 41. Frame 1 row 1 skips 60, frame 2 row 6 reads 101 to
            ' 103, and frame 3 row 6 skips 20.
            If Frame = 0 And Row = 4 And Block > 0 Then
                BlockOffset += 1
            End If
            If Frame = 1 And Row = 1 And Block > 1 Then
                BlockOffset += 1
            End If
            If Frame = 2 And Row = 6 Then
                BlockOffset += 1
            End If
            If Frame = 3 And Row = 6 And Block > 0 Then
                BlockOffset += 1
            End If
            ' Checked last, so it overrides everything above: this cell always reads element 2.
            If Frame = 2 And Row = 8 And Block = 2 Then
                FrameOffset = 0
                RowOffset = 0
                BlockOffset = 2 'This is the DS1 Unmapped
            End If

            Offset = FrameOffset + RowOffset + BlockOffset

        Catch
            Offset = 0
        End Try

        Return Offset
    End Function
    ''' <summary>
    ''' Same results as Ether2Offset for every input.
    ''' </summary>
    Private Function Eth2Offset(ByVal Row As Integer, ByVal Block As Integer, ByVal Frame As Integer) As Integer
        'This function returns the offset into the ether map based on row, block and frame
        'numbers passed in.
        'Row = 0-8
        'Block = 0-2
        'Frame = 0-3
        Dim Offset As Integer = 0
        Dim FrameOffset As Integer = 0
        Dim BlockOffset As Integer = 0

        Try
            'Find offset based on frame;
            Select Case Frame + 1
                Case 1
                    FrameOffset = 28
                Case 2
                    FrameOffset = 55
                Case 3
                    FrameOffset = 82
                Case 4
                    FrameOffset = 1
            End Select
            'Find offset based on Row;
            Dim RowOffset As Integer = 3 * Row
            If Row = 8 And Block = 2 And Frame = 2 Then '27 Offset for unmapped DS1
                BlockOffset = -(FrameOffset + RowOffset)
            Else
                BlockOffset = Block
            End If

            Offset = FrameOffset + RowOffset + BlockOffset

        Catch
            Offset = 0
        End Try
        Return Offset
    End Function

    ''' <summary>
    ''' Works in label TabIndex terms. J2, N2 and K4 are the other three cells of V5's aligned group
    ''' of four, and PSFR is the next group of four, followed by channel 1. Example: curV5 13 gives
    ''' J2 14, N2 15, K4 12, PSFR labels 17 to 20 and Ch1 labels 21 to 24.
    ''' </summary>
    Private Sub RefreshVtPointers()
        Dim Blk As Integer
        Dim V5Base As Integer

        Try
            Blk = curV5 Mod 4
            V5Base = curV5 - Blk
            curJ2 = V5Base + (Blk + 1) Mod 4
            curN2 = V5Base + (Blk + 2) Mod 4
            curK4 = V5Base + (Blk + 3) Mod 4

            Blk = 4 - (curV5 Mod 4)
            For Index As Integer = 1 To 4
                curPsfr(Index) = curV5 + Blk + Index
                ' Values past 108 wrap to label 5 onward, past the first four labels that GetChan
                ' names V1 to V4. Example: curV5 107 gives PSFR 109 to 112, which wrap to 5 to 8,
                ' so Ch1 is 9 to 12.
                If curPsfr(Index) > 108 Then curPsfr(Index) = (curPsfr(Index) Mod 107) + 3
                curCh1(Index) = curPsfr(Index) + 4
                If curCh1(Index) > 108 Then curCh1(Index) = (curCh1(Index) Mod 107) + 3
            Next

        Catch ex As System.Exception
            RaiseEvent PassError(ex, Me.Name & ".UpdateVtPointers")
        End Try
    End Sub

    ''' <summary>
    ''' Unpacks the value built by V2ToV5. Bits 0-1 select the block, bits 2-5 the row (rotated by
    ''' 2), and bits 6-7 the frame (less 1, and less 2 for rotated rows). Example: 77 gives V2Low 1,
    ''' row field 3 becoming row 1, and V2High 0, so the offset is 12 + 4 + 0 = 16.
    ''' </summary>
    Private Function GetV5(ByVal H7Index As Integer) As Integer
        Dim V2Low As Integer
        Dim V2High As Integer
        Dim V5Offset As Integer
        Dim Offset As Integer

        Try
            V2Low = H7Index And 3
            V5Offset = (H7Index And 60) \ 4
            If V5Offset < 2 Then
                V5Offset = V5Offset + 7
            Else
                V5Offset = V5Offset - 2
            End If

            V2High = H7Index \ 64
            V2High = (V2High - 1) And 3
            ' Rows produced by the wrap in the step above (row field 0 or 1, becoming 7 or 8) drop
            ' one more frame.
            If V5Offset >= 7 Then V2High = (V2High - 1) And 3

            'Jif Map always starts on B-1 of Row-1 #0
            Offset = 12 * V5Offset + 4 * V2Low + V2High

        Catch
            Offset = 0
        End Try
        Return Offset
    End Function
    ''' <summary>
    ''' Names the byte for a label TabIndex. Labels 1 to 4 are V1 to V4, then the V5 group pointers
    ''' and PSFR, and the remaining cells are counted in fours from Ch1.
    ''' </summary>
    Private Function GetChan(ByVal index As Integer) As String
        Dim strData As String
        Dim Chan As Integer

        Try
            strData = ""

            Select Case index
                Case 1 : strData = "V1 Byte"
                Case 2 : strData = "V2 Byte"
                Case 3 : strData = "V3 Byte"
                Case 4 : strData = "V4 Byte"
                Case (curV5 + 1) : strData = "V5 Byte: Index = " & curV5
                Case (curJ2 + 1) : strData = "J2 Byte"
                Case (curN2 + 1) : strData = "N2 Byte"
                Case (curK4 + 1) : strData = "K4 Byte"
                ' The four PSFR values start on an aligned group of four and wrap together, so
                ' this range is always contiguous.
                Case curPsfr(1) To curPsfr(4) : strData = "PSFR Byte"
                Case curCh1(1) To curCh1(4)
                    Chan = ((index - curCh1(1)) \ 4) + 1
                    strData = "Chan: " & Chan
                ' This range is non-empty only when Ch1 has wrapped below PSFR; cells between them
                ' count up from Ch1.
                Case curCh1(4) + 1 To curPsfr(4) - 1
                    Chan = ((index - curCh1(1)) \ 4) + 1
                    strData = "Chan: " & Chan
                Case Is > curPsfr(4)
                    Chan = ((index - curCh1(1)) \ 4) + 1
                    strData = "Chan: " & Chan
                Case Else
                    ' Covers cells before Ch1 by counting through label 108 and back past the V1
                    ' to V4 labels. Example: with Ch1 at 21, label 10 gives (87 + 6) \ 4 + 1 = 24,
                    ' while label 30 (handled above) gives channel 3.
                    Chan = (108 - curCh1(1) + (index - 4)) \ 4 + 1
                    strData = "Chan: " & Chan
            End Select

            Return strData

        Catch
            Return ""
        End Try

    End Function

    ''' <summary>
    ''' Packs a V2 value (element position) into the frame, row and block bit fields that GetV5
    ''' decodes. Example: V2 0 gives J 2, K 2 and D 1, so the result is 128 + 8 + 1 = 137.
    ''' </summary>
    Public Function V2ToV5(ByVal V2 As Integer) As Integer
        '/* Convert V2 to V5 */
        Dim Offset As Integer

        Dim J As Integer
        Dim K As Integer
        Dim D As Integer

        Try
            J = ((V2 \ 26) + 1) Mod 4
            K = ((V2 Mod 26) + 1) \ 3
            D = ((V2 Mod 26) Mod 3 + 1) Mod 3

            ' K of 7 or more wraps to the rows 0 to 1 range and advances J one extra frame; other
            ' rows move up by 2.
            If K >= 7 Then J = (J + 1) Mod 4
            J = (J + 1) Mod 4
            If K >= 7 Then
                K = K - 7
            Else
                K = K + 2
            End If

            Offset = 64 * J + 4 * K + D

        Catch
            Offset = 0
        End Try
        Return Offset

    End Function

#End Region


End Class
