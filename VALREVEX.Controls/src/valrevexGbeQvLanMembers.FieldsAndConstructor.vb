' A user control lays out fifty rows, each pairing a DomainUpDown number picker with a ComboBox
' offering "-", "Untag" and "Tag". The constructor gathers the designer-created controls into two
' zero-based arrays, so that row i is DomainUpDownArray(i) and ComboboxesArray(i). It then fills
' every control's items and attaches one shared set of handlers to all the rows. Per-row values
' live in parallel arrays alongside them. The hover handlers and Cell_MouseLeave are also attached
' to DefaultQvid. Dispose releases the designer components and the control's own two fonts.
Partial Public Class valrevexGbeQvLanMembers
    Inherits System.Windows.Forms.UserControl
    Implements DatapointCustomControl

    Private grpindex As Integer = 0
    Private dparrayindex As Integer = 0

    Dim QVLanName As String = "QVLan"
    Dim EModeName As String = "EgressMode"
    Dim ConflictName As String = "VidConflict"
    ''' <summary>
    ''' Declared with an upper bound of 50, these arrays hold 51 elements, indices 0 to 50. The
    ''' control arrays below hold 50, indices 0 to 49.
    ''' </summary>
    Dim QVLanNow(50) As Integer
    Dim QVLanVal(50) As Integer
    Dim EModeNow(50) As String
    Dim EModeVal(50) As String
    Dim ConflictVal(50) As String
    ''' <summary>
    ''' Starts at -1, which lies outside the 0 to 49 range of the control arrays.
    ''' </summary>
    Dim OverLabel As Integer = -1
    Dim OverCell As Integer = -1

    Dim m_DefaultId As Integer = &H10001

    ''' <summary>
    ''' Microsoft.VisualBasic.Collection indexes from 1, unlike the zero-based arrays in this class.
    ''' </summary>
    Dim UndoIndicesCollection As New Microsoft.VisualBasic.Collection
    Dim UndoValuesCollection As New Microsoft.VisualBasic.Collection

    Dim isNotActive As Boolean = False
    Dim DoneOne As Boolean = False

    Dim blanked As Boolean = False
    Dim m_TieMode As Boolean = False
    Dim m_FirmwareVersion As Integer = -1
    Dim m_UnitOption As Integer = 0
    Dim m_PortMode As String = String.Empty
    Private m_AllowTag As Boolean = True
    Private m_AllowUntag As Boolean = True

    ''' <summary>
    ''' Each instance creates its own two fonts and disposes them in Dispose.
    ''' </summary>
    Dim BoldFont As New Font("Tahoma", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
    Dim NormalFont As New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))

    Dim temptext As String = ""

    ''' <summary>
    ''' An upper bound of 49 gives exactly fifty slots, one per row, all filled in the constructor.
    ''' </summary>
    Dim ComboboxesArray(49) As ComboBox
    Dim DomainUpDownArray(49) As DomainUpDown

    Public Sub New()
        InitializeComponent()

        ' Slot i holds the control whose name ends in i + 1, so Qvlan1 is row 0.
        DomainUpDownArray(0) = Qvlan1
        DomainUpDownArray(1) = Qvlan2
        DomainUpDownArray(2) = Qvlan3
        DomainUpDownArray(3) = Qvlan4
        DomainUpDownArray(4) = Qvlan5
        DomainUpDownArray(5) = Qvlan6
        DomainUpDownArray(6) = Qvlan7
        DomainUpDownArray(7) = Qvlan8
        DomainUpDownArray(8) = Qvlan9
        DomainUpDownArray(9) = Qvlan10
        DomainUpDownArray(10) = Qvlan11
        DomainUpDownArray(11) = Qvlan12
        DomainUpDownArray(12) = Qvlan13
        DomainUpDownArray(13) = Qvlan14
        DomainUpDownArray(14) = Qvlan15
        DomainUpDownArray(15) = Qvlan16
        DomainUpDownArray(16) = Qvlan17
        DomainUpDownArray(17) = Qvlan18
        DomainUpDownArray(18) = Qvlan19
        DomainUpDownArray(19) = Qvlan20
        DomainUpDownArray(20) = Qvlan21
        DomainUpDownArray(21) = Qvlan22
        DomainUpDownArray(22) = Qvlan23
        DomainUpDownArray(23) = Qvlan24
        DomainUpDownArray(24) = Qvlan25
        DomainUpDownArray(25) = Qvlan26
        DomainUpDownArray(26) = Qvlan27
        DomainUpDownArray(27) = Qvlan28
        DomainUpDownArray(28) = Qvlan29
        DomainUpDownArray(29) = Qvlan30
        DomainUpDownArray(30) = Qvlan31
        DomainUpDownArray(31) = Qvlan32
        DomainUpDownArray(32) = Qvlan33
        DomainUpDownArray(33) = Qvlan34
        DomainUpDownArray(34) = Qvlan35
        DomainUpDownArray(35) = Qvlan36
        DomainUpDownArray(36) = Qvlan37
        DomainUpDownArray(37) = Qvlan38
        DomainUpDownArray(38) = Qvlan39
        DomainUpDownArray(39) = Qvlan40
        DomainUpDownArray(40) = Qvlan41
        DomainUpDownArray(41) = Qvlan42
        DomainUpDownArray(42) = Qvlan43
        DomainUpDownArray(43) = Qvlan44
        DomainUpDownArray(44) = Qvlan45
        DomainUpDownArray(45) = Qvlan46
        DomainUpDownArray(46) = Qvlan47
        DomainUpDownArray(47) = Qvlan48
        DomainUpDownArray(48) = Qvlan49
        DomainUpDownArray(49) = Qvlan50

        Dim upDown As DomainUpDown
        Dim qvid As Integer
        Dim combo As ComboBox

        ' For Each walks the array in index order, so the constructor needs every slot filled
        ' first or it would meet Nothing.
        For Each upDown In DomainUpDownArray
            qvid = TotalNumberOfQvids
            ' Do...Loop While runs the body before testing, so at least one number is added even
            ' when TotalNumberOfQvids is 0 or negative. With TotalNumberOfQvids = 3, the items are
            ' 3, 2, 1 and then "-".
            Do
                upDown.Items.Add(qvid)
                qvid = qvid - 1
            Loop While qvid >= 1
            upDown.Items.Add("-")
            ' The text is set before any handler is attached, so this initial "-" does not reach
            ' SelectedItemChanged.
            upDown.Text = "-"
            ' The same handler methods are attached to all fifty pickers, so the sender argument
            ' is what tells the rows apart.
            AddHandler upDown.SelectedItemChanged, AddressOf SelectedItemChanged
            AddHandler upDown.MouseEnter, AddressOf QVlan_MouseEnter
            ' Move uses the same handler as MouseEnter, so the hover feedback is also refreshed
            ' when the picker is repositioned under the pointer.
            AddHandler upDown.Move, Sub(s As Object, e As EventArgs)
                                        ' MousePosition is in screen coordinates. PointToClient
                                        ' converts it before the bounds test, and the hover
                                        ' handler runs only if the pointer really lies over the
                                        ' moved picker.
                                        Dim picker As Control = CType(s, Control)
                                        If picker.ClientRectangle.Contains(picker.PointToClient(MousePosition)) Then
                                            QVlan_MouseEnter(s, e)
                                        End If
                                    End Sub
            ' Cell_MouseLeave is shared by the pickers, the combo boxes and DefaultQvid.
            AddHandler upDown.MouseLeave, AddressOf Cell_MouseLeave
        Next

        ' Same mapping as the pickers: OutputTagging1 is row 0.
        ComboboxesArray(0) = OutputTagging1
        ComboboxesArray(1) = OutputTagging2
        ComboboxesArray(2) = OutputTagging3
        ComboboxesArray(3) = OutputTagging4
        ComboboxesArray(4) = OutputTagging5
        ComboboxesArray(5) = OutputTagging6
        ComboboxesArray(6) = OutputTagging7
        ComboboxesArray(7) = OutputTagging8
        ComboboxesArray(8) = OutputTagging9
        ComboboxesArray(9) = OutputTagging10
        ComboboxesArray(10) = OutputTagging11
        ComboboxesArray(11) = OutputTagging12
        ComboboxesArray(12) = OutputTagging13
        ComboboxesArray(13) = OutputTagging14
        ComboboxesArray(14) = OutputTagging15
        ComboboxesArray(15) = OutputTagging16
        ComboboxesArray(16) = OutputTagging17
        ComboboxesArray(17) = OutputTagging18
        ComboboxesArray(18) = OutputTagging19
        ComboboxesArray(19) = OutputTagging20
        ComboboxesArray(20) = OutputTagging21
        ComboboxesArray(21) = OutputTagging22
        ComboboxesArray(22) = OutputTagging23
        ComboboxesArray(23) = OutputTagging24
        ComboboxesArray(24) = OutputTagging25
        ComboboxesArray(25) = OutputTagging26
        ComboboxesArray(26) = OutputTagging27
        ComboboxesArray(27) = OutputTagging28
        ComboboxesArray(28) = OutputTagging29
        ComboboxesArray(29) = OutputTagging30
        ComboboxesArray(30) = OutputTagging31
        ComboboxesArray(31) = OutputTagging32
        ComboboxesArray(32) = OutputTagging33
        ComboboxesArray(33) = OutputTagging34
        ComboboxesArray(34) = OutputTagging35
        ComboboxesArray(35) = OutputTagging36
        ComboboxesArray(36) = OutputTagging37
        ComboboxesArray(37) = OutputTagging38
        ComboboxesArray(38) = OutputTagging39
        ComboboxesArray(39) = OutputTagging40
        ComboboxesArray(40) = OutputTagging41
        ComboboxesArray(41) = OutputTagging42
        ComboboxesArray(42) = OutputTagging43
        ComboboxesArray(43) = OutputTagging44
        ComboboxesArray(44) = OutputTagging45
        ComboboxesArray(45) = OutputTagging46
        ComboboxesArray(46) = OutputTagging47
        ComboboxesArray(47) = OutputTagging48
        ComboboxesArray(48) = OutputTagging49
        ComboboxesArray(49) = OutputTagging50

        For Each combo In ComboboxesArray
            ' Simple style keeps the list part always shown with an editable text part, and has no
            ' drop-down button.
            combo.DropDownStyle = ComboBoxStyle.Simple
            ' Insertion order fixes the indices: 0 is "-", 1 is "Untag", 2 is "Tag".
            combo.Items.Add("-")
            combo.Items.Add("Untag")
            combo.Items.Add("Tag")
            ' Index 0 is selected before CellIndexChanged is attached, so this selection does not
            ' run the handler.
            combo.SelectedIndex = 0
            AddHandler combo.SelectedIndexChanged, AddressOf CellIndexChanged
            AddHandler combo.KeyPress, AddressOf EMode_Keypress
            AddHandler combo.MouseEnter, AddressOf OutputTagging_MouseEnter
            AddHandler combo.MouseLeave, AddressOf Cell_MouseLeave
        Next

        AddHandler DefaultQvid.MouseEnter, AddressOf DefaultQvid_MouseEnter
        AddHandler DefaultQvid.MouseLeave, AddressOf Cell_MouseLeave
        ' Raises DefaultQvid in the z-order so that it draws above any row control it overlaps.
        DefaultQvid.BringToFront()
    End Sub

    'UserControl overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The designer's component container and the two fonts are released here. The base class
        ' handles the rest.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
        ' The fonts are disposed only on an explicit Dispose call, not on a finalizer call, where
        ' disposing is False.
        If disposing Then
            BoldFont.Dispose()
            NormalFont.Dispose()
        End If
    End Sub

End Class
