' Lays out a user control of sixty numbered VID labels, each paired by position with an include
' check box, under four header labels. The constructor builds the designer controls, then copies
' the labels and check boxes into parallel sixty-slot arrays, so slot i always refers to Vid(i+1)
' and Include(i+1). It also sends every check box's CheckedChanged event to the single
' Include_CheckedChanged handler. A third parallel array keeps one conflict flag per slot. The
' control owns a bold and a regular Tahoma font, which Dispose releases along with the designer
' components.
Option Explicit On

Imports ValrevexObjects


Partial Public Class GbePvLanMembers

    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Container for designer-created components; Dispose releases it only when InitializeComponent
    ''' has assigned it, since it can still be Nothing.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Four header labels, kept apart from the sixty VID labels and never placed in the slot
    ''' arrays.
    ''' </summary>
    Friend WithEvents lblQVid4 As valrevexHeader
    Friend WithEvents lblQVid3 As valrevexHeader
    Friend WithEvents lblQVid2 As valrevexHeader
    Friend WithEvents lblQVid1 As valrevexHeader
    ''' <summary>
    ''' The VID labels are declared out of numeric order. That order has no effect on behaviour,
    ''' because the constructor stores each label in the array by its number.
    ''' </summary>
    Friend WithEvents Vid15 As valrevexLabel
    Friend WithEvents Vid12 As valrevexLabel
    Friend WithEvents Vid6 As valrevexLabel
    Friend WithEvents Vid14 As valrevexLabel
    Friend WithEvents Vid11 As valrevexLabel
    Friend WithEvents Vid5 As valrevexLabel
    Friend WithEvents Vid9 As valrevexLabel
    Friend WithEvents Vid3 As valrevexLabel
    Friend WithEvents Vid13 As valrevexLabel
    Friend WithEvents Vid10 As valrevexLabel
    Friend WithEvents Vid4 As valrevexLabel
    Friend WithEvents Vid8 As valrevexLabel
    Friend WithEvents Vid2 As valrevexLabel
    Friend WithEvents Vid7 As valrevexLabel
    Friend WithEvents Vid1 As valrevexLabel
    Friend WithEvents Vid30 As valrevexLabel
    Friend WithEvents Vid27 As valrevexLabel
    Friend WithEvents Vid21 As valrevexLabel
    Friend WithEvents Vid29 As valrevexLabel
    Friend WithEvents Vid26 As valrevexLabel
    Friend WithEvents Vid20 As valrevexLabel
    Friend WithEvents Vid24 As valrevexLabel
    Friend WithEvents Vid18 As valrevexLabel
    Friend WithEvents Vid28 As valrevexLabel
    Friend WithEvents Vid25 As valrevexLabel
    Friend WithEvents Vid19 As valrevexLabel
    Friend WithEvents Vid23 As valrevexLabel
    Friend WithEvents Vid17 As valrevexLabel
    Friend WithEvents Vid22 As valrevexLabel
    Friend WithEvents Vid16 As valrevexLabel
    Friend WithEvents Vid45 As valrevexLabel
    Friend WithEvents Vid42 As valrevexLabel
    Friend WithEvents Vid36 As valrevexLabel
    Friend WithEvents Vid44 As valrevexLabel
    Friend WithEvents Vid41 As valrevexLabel
    Friend WithEvents Vid35 As valrevexLabel
    Friend WithEvents Vid39 As valrevexLabel
    Friend WithEvents Vid33 As valrevexLabel
    Friend WithEvents Vid43 As valrevexLabel
    Friend WithEvents Vid40 As valrevexLabel
    Friend WithEvents Vid34 As valrevexLabel
    Friend WithEvents Vid38 As valrevexLabel
    Friend WithEvents Vid32 As valrevexLabel
    Friend WithEvents Vid37 As valrevexLabel
    Friend WithEvents Vid31 As valrevexLabel
    Friend WithEvents Vid60 As valrevexLabel
    Friend WithEvents Vid57 As valrevexLabel
    Friend WithEvents Vid51 As valrevexLabel
    Friend WithEvents Vid59 As valrevexLabel
    Friend WithEvents Vid56 As valrevexLabel
    Friend WithEvents Vid50 As valrevexLabel
    Friend WithEvents Vid54 As valrevexLabel
    Friend WithEvents Vid48 As valrevexLabel
    Friend WithEvents Vid58 As valrevexLabel
    Friend WithEvents Vid55 As valrevexLabel
    Friend WithEvents Vid49 As valrevexLabel
    Friend WithEvents Vid53 As valrevexLabel
    Friend WithEvents Vid47 As valrevexLabel
    Friend WithEvents Vid52 As valrevexLabel
    Friend WithEvents Vid46 As valrevexLabel


    ''' <summary>
    ''' InitializeComponent must run first: until it does, every Vid and Include field is Nothing,
    ''' and the arrays would be filled with Nothing. The arrays already exist at this point, because
    ''' VB runs field initializers before the rest of the constructor body.
    ''' </summary>
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        m_VidNamesArray(0) = Vid1
        m_VidNamesArray(1) = Vid2
        m_VidNamesArray(2) = Vid3
        m_VidNamesArray(3) = Vid4
        m_VidNamesArray(4) = Vid5
        m_VidNamesArray(5) = Vid6
        m_VidNamesArray(6) = Vid7
        m_VidNamesArray(7) = Vid8
        m_VidNamesArray(8) = Vid9
        m_VidNamesArray(9) = Vid10
        m_VidNamesArray(10) = Vid11
        m_VidNamesArray(11) = Vid12
        m_VidNamesArray(12) = Vid13
        m_VidNamesArray(13) = Vid14
        m_VidNamesArray(14) = Vid15
        m_VidNamesArray(15) = Vid16
        m_VidNamesArray(16) = Vid17
        m_VidNamesArray(17) = Vid18
        m_VidNamesArray(18) = Vid19
        m_VidNamesArray(19) = Vid20
        m_VidNamesArray(20) = Vid21
        m_VidNamesArray(21) = Vid22
        m_VidNamesArray(22) = Vid23
        m_VidNamesArray(23) = Vid24
        m_VidNamesArray(24) = Vid25
        m_VidNamesArray(25) = Vid26
        m_VidNamesArray(26) = Vid27
        m_VidNamesArray(27) = Vid28
        m_VidNamesArray(28) = Vid29
        m_VidNamesArray(29) = Vid30
        m_VidNamesArray(30) = Vid31
        m_VidNamesArray(31) = Vid32
        m_VidNamesArray(32) = Vid33
        m_VidNamesArray(33) = Vid34
        m_VidNamesArray(34) = Vid35
        m_VidNamesArray(35) = Vid36
        m_VidNamesArray(36) = Vid37
        m_VidNamesArray(37) = Vid38
        m_VidNamesArray(38) = Vid39
        m_VidNamesArray(39) = Vid40
        m_VidNamesArray(40) = Vid41
        m_VidNamesArray(41) = Vid42
        m_VidNamesArray(42) = Vid43
        m_VidNamesArray(43) = Vid44
        m_VidNamesArray(44) = Vid45
        m_VidNamesArray(45) = Vid46
        m_VidNamesArray(46) = Vid47
        m_VidNamesArray(47) = Vid48
        m_VidNamesArray(48) = Vid49
        m_VidNamesArray(49) = Vid50
        m_VidNamesArray(50) = Vid51
        m_VidNamesArray(51) = Vid52
        m_VidNamesArray(52) = Vid53
        m_VidNamesArray(53) = Vid54
        m_VidNamesArray(54) = Vid55
        m_VidNamesArray(55) = Vid56
        m_VidNamesArray(56) = Vid57
        m_VidNamesArray(57) = Vid58
        m_VidNamesArray(58) = Vid59
        ' Index 59 is the last slot, matching the upper bound of 59 in the array declaration.
        ' Adding a sixty-first label would need a larger array as well.
        m_VidNamesArray(59) = Vid60

        ' Check boxes use the same index as their labels. For example, Include7 goes to index 6,
        ' alongside Vid7 at index 6, so code can walk both arrays with one index.
        m_IncludeChecksArray(0) = Include1
        m_IncludeChecksArray(1) = Include2
        m_IncludeChecksArray(2) = Include3
        m_IncludeChecksArray(3) = Include4
        m_IncludeChecksArray(4) = Include5
        m_IncludeChecksArray(5) = Include6
        m_IncludeChecksArray(6) = Include7
        m_IncludeChecksArray(7) = Include8
        m_IncludeChecksArray(8) = Include9
        m_IncludeChecksArray(9) = Include10
        m_IncludeChecksArray(10) = Include11
        m_IncludeChecksArray(11) = Include12
        m_IncludeChecksArray(12) = Include13
        m_IncludeChecksArray(13) = Include14
        m_IncludeChecksArray(14) = Include15
        m_IncludeChecksArray(15) = Include16
        m_IncludeChecksArray(16) = Include17
        m_IncludeChecksArray(17) = Include18
        m_IncludeChecksArray(18) = Include19
        m_IncludeChecksArray(19) = Include20
        m_IncludeChecksArray(20) = Include21
        m_IncludeChecksArray(21) = Include22
        m_IncludeChecksArray(22) = Include23
        m_IncludeChecksArray(23) = Include24
        m_IncludeChecksArray(24) = Include25
        m_IncludeChecksArray(25) = Include26
        m_IncludeChecksArray(26) = Include27
        m_IncludeChecksArray(27) = Include28
        m_IncludeChecksArray(28) = Include29
        m_IncludeChecksArray(29) = Include30
        m_IncludeChecksArray(30) = Include31
        m_IncludeChecksArray(31) = Include32
        m_IncludeChecksArray(32) = Include33
        m_IncludeChecksArray(33) = Include34
        m_IncludeChecksArray(34) = Include35
        m_IncludeChecksArray(35) = Include36
        m_IncludeChecksArray(36) = Include37
        m_IncludeChecksArray(37) = Include38
        m_IncludeChecksArray(38) = Include39
        m_IncludeChecksArray(39) = Include40
        m_IncludeChecksArray(40) = Include41
        m_IncludeChecksArray(41) = Include42
        m_IncludeChecksArray(42) = Include43
        m_IncludeChecksArray(43) = Include44
        m_IncludeChecksArray(44) = Include45
        m_IncludeChecksArray(45) = Include46
        m_IncludeChecksArray(46) = Include47
        m_IncludeChecksArray(47) = Include48
        m_IncludeChecksArray(48) = Include49
        m_IncludeChecksArray(49) = Include50
        m_IncludeChecksArray(50) = Include51
        m_IncludeChecksArray(51) = Include52
        m_IncludeChecksArray(52) = Include53
        m_IncludeChecksArray(53) = Include54
        m_IncludeChecksArray(54) = Include55
        m_IncludeChecksArray(55) = Include56
        m_IncludeChecksArray(56) = Include57
        m_IncludeChecksArray(57) = Include58
        m_IncludeChecksArray(58) = Include59
        m_IncludeChecksArray(59) = Include60


        ' One handler is attached to all sixty check boxes here, after the array is complete. A
        ' check box left out of the array would therefore never reach Include_CheckedChanged.
        For Each VinclCheck As valrevexCheckBox In m_IncludeChecksArray
            AddHandler VinclCheck.CheckedChanged, AddressOf Include_CheckedChanged
        Next

        For Each Vconflict As Boolean In m_VidConflictExists
            Vconflict = False
        Next
    End Sub

    ''' <summary>
    ''' Releases the designer components and the two fonts this control created. The Try/Finally
    ''' makes sure the base class disposal runs even if one of these calls throws.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
            ' The fonts are freed only on an explicit Dispose (disposing is True), not from a
            ' finalizer path, where other managed objects may already be gone.
            If disposing Then
                BoldFont.Dispose()
                NormalFont.Dispose()
            End If
        Finally
            ' The base UserControl disposes its child controls and window handle here.
            MyBase.Dispose(disposing)
        End Try
    End Sub


    ''' <summary>
    ''' An upper bound of 59 gives sixty elements, indexed 0 through 59. Slot n-1 holds the label
    ''' numbered n.
    ''' </summary>
    Private m_VidNamesArray(59) As valrevexLabel
    ''' <summary>
    ''' Parallel to m_VidNamesArray, with the same indexing, holding the include check boxes.
    ''' </summary>
    Private m_IncludeChecksArray(59) As valrevexCheckBox
    ''' <summary>
    ''' One Boolean per slot, at the same index as the label and check box arrays. New Boolean array
    ''' elements start as False.
    ''' </summary>
    Private m_VidConflictExists(59) As Boolean
    ''' <summary>
    ''' Both integer settings start at zero until assigned.
    ''' </summary>
    Private m_FirmwareVersion As Integer = 0
    Private m_UnitOption As Integer = 0
    ''' <summary>
    ''' Public event of delegate type PassErrorEventHandler that a hosting form can subscribe to.
    ''' </summary>
    Public Event PassError As PassErrorEventHandler
    ''' <summary>
    ''' Both fonts are 8.25 point Tahoma with character set 0, in bold and regular. Each control
    ''' instance creates its own pair, so disposing one control never frees fonts another control is
    ''' still using.
    ''' </summary>
    Private BoldFont As New Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Private NormalFont As New Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))

End Class
