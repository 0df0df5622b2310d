Imports System.ComponentModel
Imports VSimDefs
Imports VSimFuncs
Imports VALREVEX.Service.Data
Partial Public Class valrevexGbeQvLanMembers
    Inherits System.Windows.Forms.UserControl
    Implements DatapointCustomControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The fifty port labels are declared out of order, and lblQvStatic33 is declared on its own at
    ''' the end. Only the numeric suffix links a label to its port, so never rely on declaration
    ''' order when pairing labels with ports.
    ''' </summary>
    Friend WithEvents lblQvStatic10 As System.Windows.Forms.Label
    Friend WithEvents lblQvStatic9 As System.Windows.Forms.Label
    Friend WithEvents lblQvStatic8 As System.Windows.Forms.Label
    Friend WithEvents lblQvStatic7 As System.Windows.Forms.Label
    Friend WithEvents lblQvStatic6 As System.Windows.Forms.Label
    Friend WithEvents lblQvStatic5 As System.Windows.Forms.Label
    Friend WithEvents lblQvStatic4 As System.Windows.Forms.Label
    Friend WithEvents lblQvStatic3 As System.Windows.Forms.Label
    Friend WithEvents lblQvStatic2 As System.Windows.Forms.Label
    Friend WithEvents lblQvStatic1 As System.Windows.Forms.Label
    Friend WithEvents lblQvStatic20 As System.Windows.Forms.Label
    Friend WithEvents lblQvStatic19 As System.Windows.Forms.Label
    Friend WithEvents lblQvStatic18 As System.Windows.Forms.Label
    Friend WithEvents lblQvStatic17 As System.Windows.Forms.Label
    Friend WithEvents lblQvStatic16 As System.Windows.Forms.Label
    Friend WithEvents lblQvStatic15 As System.Windows.Forms.Label
    Friend WithEvents lblQvStatic14 As System.Windows.Forms.Label
    Friend WithEvents lblQvStatic13 As System.Windows.Forms.Label
    Friend WithEvents lblQvStatic12 As System.Windows.Forms.Label
    Friend WithEvents lblQvStatic11 As System.Windows.Forms.Label
    Friend WithEvents lblQvStatic32 As System.Windows.Forms.Label
    Friend WithEvents lblQvStatic31 As System.Windows.Forms.Label
    Friend WithEvents lblQvStatic30 As System.Windows.Forms.Label
    Friend WithEvents lblQvStatic29 As System.Windows.Forms.Label
    Friend WithEvents lblQvStatic28 As System.Windows.Forms.Label
    Friend WithEvents lblQvStatic27 As System.Windows.Forms.Label
    Friend WithEvents lblQvStatic26 As System.Windows.Forms.Label
    Friend WithEvents lblQvStatic25 As System.Windows.Forms.Label
    Friend WithEvents lblQvStatic24 As System.Windows.Forms.Label
    Friend WithEvents lblQvStatic23 As System.Windows.Forms.Label
    Friend WithEvents lblQvStatic22 As System.Windows.Forms.Label
    Friend WithEvents lblQvStatic21 As System.Windows.Forms.Label
    Friend WithEvents lblQvStatic48 As System.Windows.Forms.Label
    Friend WithEvents lblQvStatic47 As System.Windows.Forms.Label
    Friend WithEvents lblQvStatic46 As System.Windows.Forms.Label
    Friend WithEvents lblQvStatic45 As System.Windows.Forms.Label
    Friend WithEvents lblQvStatic44 As System.Windows.Forms.Label
    Friend WithEvents lblQvStatic43 As System.Windows.Forms.Label
    Friend WithEvents lblQvStatic42 As System.Windows.Forms.Label
    Friend WithEvents lblQvStatic41 As System.Windows.Forms.Label
    Friend WithEvents lblQvStatic40 As System.Windows.Forms.Label
    Friend WithEvents lblQvStatic39 As System.Windows.Forms.Label
    Friend WithEvents lblQvStatic38 As System.Windows.Forms.Label
    Friend WithEvents lblQvStatic37 As System.Windows.Forms.Label
    Friend WithEvents lblQvStatic36 As System.Windows.Forms.Label
    Friend WithEvents lblQvStatic35 As System.Windows.Forms.Label
    Friend WithEvents lblQvStatic34 As System.Windows.Forms.Label
    Friend WithEvents lblQvStatic49 As System.Windows.Forms.Label
    Friend WithEvents lblQvStatic50 As System.Windows.Forms.Label
    Friend WithEvents cmdCopyOutputTags As System.Windows.Forms.Button
    Friend WithEvents DefaultQvid As System.Windows.Forms.Label
    ''' <summary>
    ''' There is one DomainUpDown per port, declared out of order. DomainUpDown holds text items, so
    ''' any VLAN id read from it arrives as a string and must be converted before it is compared or
    ''' stored as an Integer.
    ''' </summary>
    Friend WithEvents Qvlan1 As System.Windows.Forms.DomainUpDown
    Friend WithEvents Qvlan2 As System.Windows.Forms.DomainUpDown
    Friend WithEvents Qvlan4 As System.Windows.Forms.DomainUpDown
    Friend WithEvents Qvlan3 As System.Windows.Forms.DomainUpDown
    Friend WithEvents Qvlan6 As System.Windows.Forms.DomainUpDown
    Friend WithEvents Qvlan5 As System.Windows.Forms.DomainUpDown
    Friend WithEvents Qvlan7 As System.Windows.Forms.DomainUpDown
    Friend WithEvents Qvlan8 As System.Windows.Forms.DomainUpDown
    Friend WithEvents Qvlan9 As System.Windows.Forms.DomainUpDown
    Friend WithEvents Qvlan10 As System.Windows.Forms.DomainUpDown
    Friend WithEvents Qvlan11 As System.Windows.Forms.DomainUpDown
    Friend WithEvents Qvlan13 As System.Windows.Forms.DomainUpDown
    Friend WithEvents Qvlan14 As System.Windows.Forms.DomainUpDown
    Friend WithEvents Qvlan15 As System.Windows.Forms.DomainUpDown
    Friend WithEvents Qvlan16 As System.Windows.Forms.DomainUpDown
    Friend WithEvents Qvlan12 As System.Windows.Forms.DomainUpDown
    Friend WithEvents Qvlan17 As System.Windows.Forms.DomainUpDown
    Friend WithEvents Qvlan18 As System.Windows.Forms.DomainUpDown
    Friend WithEvents Qvlan19 As System.Windows.Forms.DomainUpDown
    Friend WithEvents Qvlan20 As System.Windows.Forms.DomainUpDown
    Friend WithEvents Qvlan24 As System.Windows.Forms.DomainUpDown
    Friend WithEvents Qvlan21 As System.Windows.Forms.DomainUpDown

#Region "Public Variables"
#End Region

#Region "Private Variables"
    Private QVIndex As Integer
    Private EModeIndex As Integer
    Private ConflictIndex As Integer
    ''' <summary>
    ''' Both datapoints are Nothing until assigned, so any member that dereferences them must run
    ''' only after assignment.
    ''' </summary>
    Private dpQVLan As IDatapoint
    Private dpEMode As IDatapoint
    Private myUnit As IUnit

    ''' <summary>
    ''' This is a public field, so setting it raises no event and does not by itself refresh any
    ''' control.
    ''' </summary>
    Public IsReadOnly As Boolean
    ''' <summary>
    ''' Every Boolean flag here starts as False when the control is created.
    ''' </summary>
    Private m_IsEdited As Boolean

    'These procedures were used for the Unit display options


    'The following variables are for display labels
#End Region

    'This constant stores the number of vlans, not the largest vlan number
    Private Const TotalNumberOfQvids As Integer = 4000
    'This constant stores the total number of vlans, not the highest possible vlan number
    Private Const MaxNumberOfQvids As Integer = 4060

#Region "Events"
    ''' <summary>
    ''' These events implement the interface members but are declared Private. A host can subscribe
    ''' only through a DatapointCustomControl reference, not through the concrete class type. Inside
    ''' the class they are raised with RaiseEvent as usual.
    ''' </summary>
    ' repeated on another piece of this class: Private Event OnValueChange As ValueChangeHandler Implements DatapointCustomControl.OnValueChanged
    ' repeated on another piece of this class: Private Event OnHelpDescriptionChange As HelpChangeHandler Implements valrevexCustomControl.OnHelpDescriptionChange
    ' repeated on another piece of this class: Private Event PassError As PassErrorHandler Implements valrevexCustomControl.OnError
#End Region
End Class
