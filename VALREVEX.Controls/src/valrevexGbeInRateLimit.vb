' Provides a Windows Forms user control, usable wherever a DatapointCustomControl is expected,
' that edits inbound rate-limit settings across three rows of unicast, multicast and broadcast
' checkboxes, three rate dropdowns and twelve queue checkboxes. The constructor connects all of
' these controls, plus twelve hover-only labels, to a small set of shared handlers. Because the
' handlers are shared, they receive every row's controls and can tell them apart only by the
' sender. The datapoint references, index fields and paired start-state and exit-state string
' arrays are instance state shared by the members of this class. The references all begin as
' Nothing and must be assigned before they are dereferenced.
Option Explicit On

Imports VALREVEX.Service.Data
Imports VALREVEX.Service.Helpers
Imports VALREVEX.Service.Metadata

Partial Public Class valrevexGbeInRateLimit
    Inherits UserControl
    Implements DatapointCustomControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Of the labels declared here, the constructor gives handlers only to lbl01a through lbl67c,
    ''' and only for mouse enter and leave.
    ''' </summary>
    Friend WithEvents lblRule3 As System.Windows.Forms.Label
    Friend WithEvents lblRule1 As System.Windows.Forms.Label
    Friend WithEvents lblRule2 As System.Windows.Forms.Label
    Friend WithEvents lblInLimit As System.Windows.Forms.Label
    ''' <summary>
    ''' The constructor wires these dropdowns for hover and for SelectedValueChanged. ComboBox
    ''' raises that event when the selection is changed from code as well as by the user.
    ''' </summary>
    Friend WithEvents InRateLimit1 As System.Windows.Forms.ComboBox
    Friend WithEvents InRateLimit2 As System.Windows.Forms.ComboBox
    Friend WithEvents InRateLimit3 As System.Windows.Forms.ComboBox
    Friend WithEvents lblPriQueue As System.Windows.Forms.Label
    Friend WithEvents lblFrameType As System.Windows.Forms.Label
    Friend WithEvents lbl01a As System.Windows.Forms.Label
    Friend WithEvents lbl67a As System.Windows.Forms.Label
    Friend WithEvents lbl45a As System.Windows.Forms.Label
    Friend WithEvents lbl23a As System.Windows.Forms.Label
    Friend WithEvents lbl23b As System.Windows.Forms.Label
    Friend WithEvents lbl45b As System.Windows.Forms.Label
    Friend WithEvents lbl67b As System.Windows.Forms.Label
    Friend WithEvents lbl01b As System.Windows.Forms.Label
    Friend WithEvents lbl23c As System.Windows.Forms.Label
    Friend WithEvents lbl45c As System.Windows.Forms.Label
    Friend WithEvents lbl67c As System.Windows.Forms.Label
    Friend WithEvents lbl01c As System.Windows.Forms.Label
    Friend WithEvents lbl99 As System.Windows.Forms.Label

    Public grpindex As Short = 0 ' to be used as an offset within grpDevIndex/GrpBusIndex 

    ' For each card, the names/indexes of the 5 datapoints
    Dim dpLimitUni1 As IDatapoint = Nothing
    Dim dpLimitUni2 As IDatapoint = Nothing
    Dim dpLimitUni3 As IDatapoint = Nothing
    Dim dpLimitMulti1 As IDatapoint = Nothing
    Dim dpLimitMulti2 As IDatapoint = Nothing
    Dim dpLimitMulti3 As IDatapoint = Nothing
    Dim dpLimitBroad1 As IDatapoint = Nothing
    Dim dpLimitBroad2 As IDatapoint = Nothing
    Dim dpLimitBroad3 As IDatapoint = Nothing
    Dim dpInRateLimit1 As IDatapoint = Nothing
    Dim dpInRateLimit2 As IDatapoint = Nothing
    Dim dpInRateLimit3 As IDatapoint = Nothing
    ''' <summary>
    ''' The twelve dpLimit fields use a first digit of 1 to 3 and a second digit of 0 to 3. They sit
    ''' beside the groups of three for unicast, multicast, broadcast and rate above. All twenty-five
    ''' references start as Nothing, so code that reads one must assign or check it first.
    ''' </summary>
    Dim dpLimit10 As IDatapoint = Nothing
    Dim dpLimit11 As IDatapoint = Nothing
    Dim dpLimit12 As IDatapoint = Nothing
    Dim dpLimit13 As IDatapoint = Nothing
    Dim dpLimit20 As IDatapoint = Nothing
    Dim dpLimit21 As IDatapoint = Nothing
    Dim dpLimit22 As IDatapoint = Nothing
    Dim dpLimit23 As IDatapoint = Nothing
    Dim dpLimit30 As IDatapoint = Nothing
    Dim dpLimit31 As IDatapoint = Nothing
    Dim dpLimit32 As IDatapoint = Nothing
    Dim dpLimit33 As IDatapoint = Nothing
    Dim dpEtherType As IDatapoint = Nothing

    ' For each card, the Datapoint indices we have found
    ''' <summary>
    ''' These Short fields are not initialised here, so each reads 0 until code assigns it.
    ''' </summary>
    Dim EtherTypeIndex As Short
    Dim EtherTypeOverrideIndex As Short

    ' Index0/1/2 is the s1/s2/s3 entry   index2 is P00/P01/P10/P11   
    Dim LimitUniNow(3, 8) As String ' unicast checkbox state on starting the form
    ''' <summary>
    ''' Visual Basic array sizes are upper bounds, so each of these two-dimensional arrays holds 4
    ''' by 9 strings, indexed 0 to 3 and 0 to 8. Every element is Nothing until assigned.
    ''' </summary>
    Dim LimitUniVal(3, 8) As String ' unicast checkbox state on exit
    Dim LimitMultiNow(3, 8) As String ' multicast checkbox state on starting the form
    Dim LimitMultiVal(3, 8) As String ' multicast checkbox state on exit
    Dim LimitBroadNow(3, 8) As String ' broadcast checkbox state on starting the form
    Dim LimitBroadVal(3, 8) As String ' broadcast checkbox state on exit
    Dim InRateLimitNow(3, 8) As String ' inbound rate limit dropdown state on starting form
    Dim InRateLimitVal(3, 8) As String ' inbound rate limit dropdown state on exit

    ''' <summary>
    ''' The queue arrays add a middle dimension with bounds 0 to 4, giving 4 by 5 by 9 elements. As
    ''' with the arrays above, each Now array has a Val twin of identical shape, so the same indices
    ''' address matching entries in both.
    ''' </summary>
    Dim LimitQueueNow(3, 4, 8) As String ' priority queue checkbox state on starting the form
    Dim LimitQueueVal(3, 4, 8) As String ' priority queue checkbox state on exist

    ''' <summary>
    ''' Holds ten strings, indices 0 to 9, each Nothing until assigned.
    ''' </summary>
    Dim EtherTypeVal(9) As String

    ''' <summary>
    ''' Both are Microsoft.VisualBasic.Collection objects, created empty with the control. Their
    ''' items are numbered from 1, not 0.
    ''' </summary>
    Dim UndoIndicesCollection As New Collection()
    Dim UndoValuesCollection As New Collection()

    ''' <summary>
    ''' m_Port has no initializer and so reads 0 until set. The firmware and unit option fields also
    ''' start at 0, through their explicit initializers.
    ''' </summary>
    Private m_Port As Integer
    Private m_inhibit As Boolean = True
    Private IsNotActive As Boolean = False
    Private m_FirmwareVersion As Integer = 0
    Private m_UnitOption As Integer = 0


    ''' <summary>
    ''' Builds the controls and attaches handlers but assigns none of the datapoint fields or state
    ''' arrays. Handlers are attached only after InitializeComponent. Any Checked or selection
    ''' values applied during InitializeComponent therefore do not reach these handlers through the
    ''' subscriptions below.
    ''' </summary>
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        'Add any initialization after the InitializeComponent() call.
        ' adding ChkEnter for mouse enter
        AddHandler Unicast1.MouseEnter, AddressOf ChkEnter
        AddHandler Unicast2.MouseEnter, AddressOf ChkEnter
        AddHandler Unicast3.MouseEnter, AddressOf ChkEnter

        AddHandler Multicast1.MouseEnter, AddressOf ChkEnter
        AddHandler Multicast2.MouseEnter, AddressOf ChkEnter
        AddHandler Multicast3.MouseEnter, AddressOf ChkEnter

        AddHandler Broadcast1.MouseEnter, AddressOf ChkEnter
        AddHandler Broadcast2.MouseEnter, AddressOf ChkEnter
        AddHandler Broadcast3.MouseEnter, AddressOf ChkEnter

        ' Dropdowns use CboEnter instead of ChkEnter for mouse enter. For mouse leave they share
        ' CellLeave with the checkboxes and labels, so CellLeave receives senders of all three
        ' control types.
        AddHandler InRateLimit1.MouseEnter, AddressOf CboEnter
        AddHandler InRateLimit2.MouseEnter, AddressOf CboEnter
        AddHandler InRateLimit3.MouseEnter, AddressOf CboEnter

        ' adding CellLeave for MouseLeave
        AddHandler Unicast1.MouseLeave, AddressOf CellLeave
        AddHandler Unicast2.MouseLeave, AddressOf CellLeave
        AddHandler Unicast3.MouseLeave, AddressOf CellLeave

        AddHandler Multicast1.MouseLeave, AddressOf CellLeave
        AddHandler Multicast2.MouseLeave, AddressOf CellLeave
        AddHandler Multicast3.MouseLeave, AddressOf CellLeave

        AddHandler Broadcast1.MouseLeave, AddressOf CellLeave
        AddHandler Broadcast2.MouseLeave, AddressOf CellLeave
        AddHandler Broadcast3.MouseLeave, AddressOf CellLeave

        AddHandler InRateLimit1.MouseLeave, AddressOf CellLeave
        AddHandler InRateLimit2.MouseLeave, AddressOf CellLeave
        AddHandler InRateLimit3.MouseLeave, AddressOf CellLeave


        ' CheckedChanged fires on every change of Checked, whether from a click or from code, and
        ' fires on unchecking as well as checking. Each kind of checkbox shares one handler across
        ' all three rows.
        AddHandler Unicast1.CheckedChanged, AddressOf LimitUni_CheckedChanged
        AddHandler Unicast2.CheckedChanged, AddressOf LimitUni_CheckedChanged
        AddHandler Unicast3.CheckedChanged, AddressOf LimitUni_CheckedChanged

        AddHandler Multicast1.CheckedChanged, AddressOf LimitMulti_CheckedChanged
        AddHandler Multicast2.CheckedChanged, AddressOf LimitMulti_CheckedChanged
        AddHandler Multicast3.CheckedChanged, AddressOf LimitMulti_CheckedChanged

        AddHandler Broadcast1.CheckedChanged, AddressOf LimitBroad_CheckedChanged
        AddHandler Broadcast2.CheckedChanged, AddressOf LimitBroad_CheckedChanged
        AddHandler Broadcast3.CheckedChanged, AddressOf LimitBroad_CheckedChanged

        ' All three dropdowns feed one handler, so any difference between rows has to come from
        ' the sender it receives.
        AddHandler InRateLimit1.SelectedValueChanged, AddressOf InRateLimit_SelectedValueChanged
        AddHandler InRateLimit2.SelectedValueChanged, AddressOf InRateLimit_SelectedValueChanged
        AddHandler InRateLimit3.SelectedValueChanged, AddressOf InRateLimit_SelectedValueChanged


        ' adding ChkEnter for mouse enter
        AddHandler PQ0_1.MouseEnter, AddressOf ChkEnter
        ' The queue checkboxes use the same enter and leave handlers as the unicast, multicast and
        ' broadcast boxes. ChkEnter and CellLeave therefore see senders from both groups.
        AddHandler PQ1_1.MouseEnter, AddressOf ChkEnter
        AddHandler PQ2_1.MouseEnter, AddressOf ChkEnter
        AddHandler PQ3_1.MouseEnter, AddressOf ChkEnter
        AddHandler PQ0_2.MouseEnter, AddressOf ChkEnter
        AddHandler PQ1_2.MouseEnter, AddressOf ChkEnter
        AddHandler PQ2_2.MouseEnter, AddressOf ChkEnter
        AddHandler PQ3_2.MouseEnter, AddressOf ChkEnter
        AddHandler PQ0_3.MouseEnter, AddressOf ChkEnter
        AddHandler PQ1_3.MouseEnter, AddressOf ChkEnter
        AddHandler PQ2_3.MouseEnter, AddressOf ChkEnter
        AddHandler PQ3_3.MouseEnter, AddressOf ChkEnter

        ' adding CellLeave for MouseLeave
        AddHandler PQ0_1.MouseLeave, AddressOf CellLeave
        AddHandler PQ1_1.MouseLeave, AddressOf CellLeave
        AddHandler PQ2_1.MouseLeave, AddressOf CellLeave
        AddHandler PQ3_1.MouseLeave, AddressOf CellLeave
        AddHandler PQ0_2.MouseLeave, AddressOf CellLeave
        AddHandler PQ1_2.MouseLeave, AddressOf CellLeave
        AddHandler PQ2_2.MouseLeave, AddressOf CellLeave
        AddHandler PQ3_2.MouseLeave, AddressOf CellLeave
        AddHandler PQ0_3.MouseLeave, AddressOf CellLeave
        AddHandler PQ1_3.MouseLeave, AddressOf CellLeave
        AddHandler PQ2_3.MouseLeave, AddressOf CellLeave
        AddHandler PQ3_3.MouseLeave, AddressOf CellLeave


        ' All twelve queue checkboxes feed the single LimitQueue_CheckedChanged. Any row or queue
        ' distinction has to come from its sender, and it fires for changes made in code too.
        AddHandler PQ0_1.CheckedChanged, AddressOf LimitQueue_CheckedChanged
        AddHandler PQ1_1.CheckedChanged, AddressOf LimitQueue_CheckedChanged
        AddHandler PQ2_1.CheckedChanged, AddressOf LimitQueue_CheckedChanged
        AddHandler PQ3_1.CheckedChanged, AddressOf LimitQueue_CheckedChanged

        AddHandler PQ0_2.CheckedChanged, AddressOf LimitQueue_CheckedChanged
        AddHandler PQ1_2.CheckedChanged, AddressOf LimitQueue_CheckedChanged
        AddHandler PQ2_2.CheckedChanged, AddressOf LimitQueue_CheckedChanged
        AddHandler PQ3_2.CheckedChanged, AddressOf LimitQueue_CheckedChanged

        AddHandler PQ0_3.CheckedChanged, AddressOf LimitQueue_CheckedChanged
        AddHandler PQ1_3.CheckedChanged, AddressOf LimitQueue_CheckedChanged
        AddHandler PQ2_3.CheckedChanged, AddressOf LimitQueue_CheckedChanged
        AddHandler PQ3_3.CheckedChanged, AddressOf LimitQueue_CheckedChanged

        ' adding lblEnter for mouse enter
        AddHandler lbl01a.MouseEnter, AddressOf lblEnter
        ' These labels receive only hover handlers; no change handler is attached to them.
        AddHandler lbl01b.MouseEnter, AddressOf lblEnter
        AddHandler lbl01c.MouseEnter, AddressOf lblEnter
        AddHandler lbl23a.MouseEnter, AddressOf lblEnter
        AddHandler lbl23b.MouseEnter, AddressOf lblEnter
        AddHandler lbl23c.MouseEnter, AddressOf lblEnter
        AddHandler lbl45a.MouseEnter, AddressOf lblEnter
        AddHandler lbl45b.MouseEnter, AddressOf lblEnter
        AddHandler lbl45c.MouseEnter, AddressOf lblEnter
        AddHandler lbl67a.MouseEnter, AddressOf lblEnter
        AddHandler lbl67b.MouseEnter, AddressOf lblEnter
        AddHandler lbl67c.MouseEnter, AddressOf lblEnter

        ' adding CellLeave for MouseLeave
        AddHandler lbl01a.MouseLeave, AddressOf CellLeave
        AddHandler lbl01b.MouseLeave, AddressOf CellLeave
        AddHandler lbl01c.MouseLeave, AddressOf CellLeave
        AddHandler lbl23a.MouseLeave, AddressOf CellLeave
        AddHandler lbl23b.MouseLeave, AddressOf CellLeave
        AddHandler lbl23c.MouseLeave, AddressOf CellLeave
        AddHandler lbl45a.MouseLeave, AddressOf CellLeave
        AddHandler lbl45b.MouseLeave, AddressOf CellLeave
        AddHandler lbl45c.MouseLeave, AddressOf CellLeave
        AddHandler lbl67a.MouseLeave, AddressOf CellLeave
        AddHandler lbl67b.MouseLeave, AddressOf CellLeave
        AddHandler lbl67c.MouseLeave, AddressOf CellLeave
    End Sub
#Region " Disposal "

    'UserControl overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are disposed only on an explicit Dispose, where disposing is True, and only
        ' if the container was created. On a finalizer call, other managed objects may already be
        ' finalized, so they are left alone.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs in every case, so the UserControl can release its own window handle
        ' and child controls.
        MyBase.Dispose(disposing)
    End Sub


#End Region

End Class
