' Holds the designer-declared controls and the working state of a Windows Forms user control that
' implements DatapointCustomControl. Its surface is made of two classic context menus, cmSPE and
' cmSlot, a set of numbered menu items, six combo boxes cbwA to cbwF, and rows of labels whose
' numeric suffixes run up to 28, the value of NumOfVTs. Every control field is Friend WithEvents,
' so handler methods in the class can bind to them with Handles clauses, and a binding follows
' whatever object is assigned to the field. The other fields have no initializers, so each starts
' at its type's default value until assigned.
Partial Public Class valrevexTsiOC12
    Inherits System.Windows.Forms.UserControl
    Implements DatapointCustomControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Sixteen menu items, vp13 through vp28, whose numbering stops at 28, the same value as
    ''' NumOfVTs. Because they are WithEvents, assigning a new MenuItem to one of these fields moves
    ''' any Handles-bound Click handler onto the new instance and off the old one.
    ''' </summary>
    Friend WithEvents vp13 As System.Windows.Forms.MenuItem
    Friend WithEvents vp14 As System.Windows.Forms.MenuItem
    Friend WithEvents vp15 As System.Windows.Forms.MenuItem
    Friend WithEvents vp16 As System.Windows.Forms.MenuItem
    Friend WithEvents vp17 As System.Windows.Forms.MenuItem
    Friend WithEvents vp18 As System.Windows.Forms.MenuItem
    Friend WithEvents vp19 As System.Windows.Forms.MenuItem
    Friend WithEvents vp20 As System.Windows.Forms.MenuItem
    Friend WithEvents vp21 As System.Windows.Forms.MenuItem
    Friend WithEvents vp22 As System.Windows.Forms.MenuItem
    Friend WithEvents vp23 As System.Windows.Forms.MenuItem
    Friend WithEvents vp24 As System.Windows.Forms.MenuItem
    Friend WithEvents vp25 As System.Windows.Forms.MenuItem
    Friend WithEvents vp26 As System.Windows.Forms.MenuItem
    Friend WithEvents vp27 As System.Windows.Forms.MenuItem
    Friend WithEvents vp28 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' A ContextMenu, not a ContextMenuStrip, so its entries are MenuItem objects, the same type as
    ''' spe1 to spe12 declared below. It appears when assigned to a control's ContextMenu property
    ''' or when its Show method is called.
    ''' </summary>
    Friend WithEvents cmSPE As System.Windows.Forms.ContextMenu
    ''' <summary>
    ''' Twelve items, spe1 to spe12. spe3 is declared after spe12, so field order here is not
    ''' numeric order, and code should refer to each item by name.
    ''' </summary>
    Friend WithEvents spe1 As System.Windows.Forms.MenuItem
    Friend WithEvents spe2 As System.Windows.Forms.MenuItem
    Friend WithEvents spe4 As System.Windows.Forms.MenuItem
    Friend WithEvents spe5 As System.Windows.Forms.MenuItem
    Friend WithEvents spe6 As System.Windows.Forms.MenuItem
    Friend WithEvents spe7 As System.Windows.Forms.MenuItem
    Friend WithEvents spe8 As System.Windows.Forms.MenuItem
    Friend WithEvents spe9 As System.Windows.Forms.MenuItem
    Friend WithEvents spe10 As System.Windows.Forms.MenuItem
    Friend WithEvents spe11 As System.Windows.Forms.MenuItem
    Friend WithEvents spe12 As System.Windows.Forms.MenuItem
    Friend WithEvents spe3 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents SpeClear As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' A second ContextMenu. The MenuItem fields slot1 to slot12, slotvt, slotClear, MenuItem2 and
    ''' slotportclear follow it.
    ''' </summary>
    Friend WithEvents cmSlot As System.Windows.Forms.ContextMenu
    Friend WithEvents slot1 As System.Windows.Forms.MenuItem
    Friend WithEvents slot2 As System.Windows.Forms.MenuItem
    Friend WithEvents slot3 As System.Windows.Forms.MenuItem
    Friend WithEvents slot4 As System.Windows.Forms.MenuItem
    Friend WithEvents slot5 As System.Windows.Forms.MenuItem
    Friend WithEvents slot6 As System.Windows.Forms.MenuItem
    Friend WithEvents slot7 As System.Windows.Forms.MenuItem
    Friend WithEvents slot8 As System.Windows.Forms.MenuItem
    Friend WithEvents slot9 As System.Windows.Forms.MenuItem
    Friend WithEvents slot10 As System.Windows.Forms.MenuItem
    Friend WithEvents slot11 As System.Windows.Forms.MenuItem
    Friend WithEvents slot12 As System.Windows.Forms.MenuItem
    Friend WithEvents slotvt As System.Windows.Forms.MenuItem
    Friend WithEvents slotClear As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents slotportclear As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' Six combo boxes declared in the order B, A, C, D, E, F. Several of these names are also the
    ''' prefix of a numbered label set below, such as cbwA1 to cbwA28. A combo box field and its
    ''' labels share that prefix but differ in type, so a lookup by name prefix alone can match
    ''' both.
    ''' </summary>
    Friend WithEvents cbwB As System.Windows.Forms.ComboBox
    Friend WithEvents cbwA As System.Windows.Forms.ComboBox
    Friend WithEvents cbwC As System.Windows.Forms.ComboBox
    Friend WithEvents cbwD As System.Windows.Forms.ComboBox
    Friend WithEvents cbwE As System.Windows.Forms.ComboBox
    Friend WithEvents cbwF As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' PortX1 to PortX28, one label for each number from 1 to NumOfVTs. They are declared from 28
    ''' downward in small groups (28, 27, 26, then 23, 24, 25, and so on), so field order does not
    ''' follow the numbers.
    ''' </summary>
    Friend WithEvents PortX28 As System.Windows.Forms.Label
    Friend WithEvents PortX27 As System.Windows.Forms.Label
    Friend WithEvents PortX26 As System.Windows.Forms.Label
    Friend WithEvents PortX23 As System.Windows.Forms.Label
    Friend WithEvents PortX24 As System.Windows.Forms.Label
    Friend WithEvents PortX25 As System.Windows.Forms.Label
    Friend WithEvents PortX22 As System.Windows.Forms.Label
    Friend WithEvents PortX21 As System.Windows.Forms.Label
    Friend WithEvents PortX18 As System.Windows.Forms.Label
    Friend WithEvents PortX19 As System.Windows.Forms.Label
    Friend WithEvents PortX20 As System.Windows.Forms.Label
    Friend WithEvents PortX17 As System.Windows.Forms.Label
    Friend WithEvents PortX16 As System.Windows.Forms.Label
    Friend WithEvents PortX13 As System.Windows.Forms.Label
    Friend WithEvents PortX14 As System.Windows.Forms.Label
    Friend WithEvents PortX15 As System.Windows.Forms.Label
    Friend WithEvents PortX12 As System.Windows.Forms.Label
    Friend WithEvents PortX11 As System.Windows.Forms.Label
    Friend WithEvents PortX8 As System.Windows.Forms.Label
    Friend WithEvents PortX9 As System.Windows.Forms.Label
    Friend WithEvents PortX10 As System.Windows.Forms.Label
    Friend WithEvents PortX7 As System.Windows.Forms.Label
    Friend WithEvents PortX6 As System.Windows.Forms.Label
    Friend WithEvents PortX3 As System.Windows.Forms.Label
    Friend WithEvents PortX4 As System.Windows.Forms.Label
    Friend WithEvents PortX5 As System.Windows.Forms.Label
    Friend WithEvents PortX2 As System.Windows.Forms.Label
    Friend WithEvents PortX1 As System.Windows.Forms.Label
    ''' <summary>
    ''' cbwB1 to cbwB28, one label for each number up to NumOfVTs, in the same descending grouped
    ''' order as the PortX labels.
    ''' </summary>
    Friend WithEvents cbwB28 As System.Windows.Forms.Label
    Friend WithEvents cbwB27 As System.Windows.Forms.Label
    Friend WithEvents cbwB26 As System.Windows.Forms.Label
    Friend WithEvents cbwB23 As System.Windows.Forms.Label
    Friend WithEvents cbwB24 As System.Windows.Forms.Label
    Friend WithEvents cbwB25 As System.Windows.Forms.Label
    Friend WithEvents cbwB22 As System.Windows.Forms.Label
    Friend WithEvents cbwB21 As System.Windows.Forms.Label
    Friend WithEvents cbwB18 As System.Windows.Forms.Label
    Friend WithEvents cbwB19 As System.Windows.Forms.Label
    Friend WithEvents cbwB20 As System.Windows.Forms.Label
    Friend WithEvents cbwB17 As System.Windows.Forms.Label
    Friend WithEvents cbwB16 As System.Windows.Forms.Label
    Friend WithEvents cbwB13 As System.Windows.Forms.Label
    Friend WithEvents cbwB14 As System.Windows.Forms.Label
    Friend WithEvents cbwB15 As System.Windows.Forms.Label
    Friend WithEvents cbwB12 As System.Windows.Forms.Label
    Friend WithEvents cbwB11 As System.Windows.Forms.Label
    Friend WithEvents cbwB8 As System.Windows.Forms.Label
    Friend WithEvents cbwB9 As System.Windows.Forms.Label
    Friend WithEvents cbwB10 As System.Windows.Forms.Label
    Friend WithEvents cbwB7 As System.Windows.Forms.Label
    Friend WithEvents cbwB6 As System.Windows.Forms.Label
    Friend WithEvents cbwB3 As System.Windows.Forms.Label
    Friend WithEvents cbwB4 As System.Windows.Forms.Label
    Friend WithEvents cbwB5 As System.Windows.Forms.Label
    Friend WithEvents cbwB2 As System.Windows.Forms.Label
    Friend WithEvents cbwB1 As System.Windows.Forms.Label
    ''' <summary>
    ''' cbwA1 to cbwA28 use the same numbering and the same grouped declaration order as the PortX
    ''' and cbwB labels.
    ''' </summary>
    Friend WithEvents cbwA28 As System.Windows.Forms.Label
    Friend WithEvents cbwA27 As System.Windows.Forms.Label
    Friend WithEvents cbwA26 As System.Windows.Forms.Label
    Friend WithEvents cbwA23 As System.Windows.Forms.Label
    Friend WithEvents cbwA24 As System.Windows.Forms.Label
    Friend WithEvents cbwA25 As System.Windows.Forms.Label
    Friend WithEvents cbwA22 As System.Windows.Forms.Label
    Friend WithEvents cbwA21 As System.Windows.Forms.Label
    Friend WithEvents cbwA18 As System.Windows.Forms.Label
    Friend WithEvents cbwA19 As System.Windows.Forms.Label
    Friend WithEvents cbwA20 As System.Windows.Forms.Label
    Friend WithEvents cbwA17 As System.Windows.Forms.Label
    Friend WithEvents cbwA16 As System.Windows.Forms.Label
    Friend WithEvents cbwA13 As System.Windows.Forms.Label
    Friend WithEvents cbwA14 As System.Windows.Forms.Label
    Friend WithEvents cbwA15 As System.Windows.Forms.Label
    Friend WithEvents cbwA12 As System.Windows.Forms.Label
    Friend WithEvents cbwA11 As System.Windows.Forms.Label
    Friend WithEvents cbwA8 As System.Windows.Forms.Label
    Friend WithEvents cbwA9 As System.Windows.Forms.Label
    Friend WithEvents cbwA10 As System.Windows.Forms.Label
    Friend WithEvents cbwA7 As System.Windows.Forms.Label
    Friend WithEvents cbwA6 As System.Windows.Forms.Label
    Friend WithEvents cbwA3 As System.Windows.Forms.Label
    Friend WithEvents cbwA4 As System.Windows.Forms.Label
    Friend WithEvents cbwA5 As System.Windows.Forms.Label
    Friend WithEvents cbwA2 As System.Windows.Forms.Label
    Friend WithEvents cbwA1 As System.Windows.Forms.Label
    ''' <summary>
    ''' cbwF1 to cbwF28 repeat the same 28-label pattern, declared in the same descending groups.
    ''' </summary>
    Friend WithEvents cbwF28 As System.Windows.Forms.Label
    Friend WithEvents cbwF27 As System.Windows.Forms.Label
    Friend WithEvents cbwF26 As System.Windows.Forms.Label
    Friend WithEvents cbwF23 As System.Windows.Forms.Label
    Friend WithEvents cbwF24 As System.Windows.Forms.Label
    Friend WithEvents cbwF25 As System.Windows.Forms.Label
    Friend WithEvents cbwF22 As System.Windows.Forms.Label
    Friend WithEvents cbwF21 As System.Windows.Forms.Label
    Friend WithEvents cbwF18 As System.Windows.Forms.Label
    Friend WithEvents cbwF19 As System.Windows.Forms.Label
    Friend WithEvents cbwF20 As System.Windows.Forms.Label
    Friend WithEvents cbwF17 As System.Windows.Forms.Label
    Friend WithEvents cbwF16 As System.Windows.Forms.Label
    Friend WithEvents cbwF13 As System.Windows.Forms.Label
    Friend WithEvents cbwF14 As System.Windows.Forms.Label
    Friend WithEvents cbwF15 As System.Windows.Forms.Label
    Friend WithEvents cbwF12 As System.Windows.Forms.Label
    Friend WithEvents cbwF11 As System.Windows.Forms.Label
    Friend WithEvents cbwF8 As System.Windows.Forms.Label
    Friend WithEvents cbwF9 As System.Windows.Forms.Label
    Friend WithEvents cbwF10 As System.Windows.Forms.Label
    Friend WithEvents cbwF7 As System.Windows.Forms.Label
    Friend WithEvents cbwF6 As System.Windows.Forms.Label
    Friend WithEvents cbwF3 As System.Windows.Forms.Label
    Friend WithEvents cbwF4 As System.Windows.Forms.Label
    Friend WithEvents cbwF5 As System.Windows.Forms.Label
    Friend WithEvents cbwF2 As System.Windows.Forms.Label
    Friend WithEvents cbwF1 As System.Windows.Forms.Label
    ''' <summary>
    ''' The cbwE labels follow the same descending grouped order, here running from cbwE28 down to
    ''' cbwE6.
    ''' </summary>
    Friend WithEvents cbwE28 As System.Windows.Forms.Label
    Friend WithEvents cbwE27 As System.Windows.Forms.Label
    Friend WithEvents cbwE26 As System.Windows.Forms.Label
    Friend WithEvents cbwE23 As System.Windows.Forms.Label
    Friend WithEvents cbwE24 As System.Windows.Forms.Label
    Friend WithEvents cbwE25 As System.Windows.Forms.Label
    Friend WithEvents cbwE22 As System.Windows.Forms.Label
    Friend WithEvents cbwE21 As System.Windows.Forms.Label
    Friend WithEvents cbwE18 As System.Windows.Forms.Label
    Friend WithEvents cbwE19 As System.Windows.Forms.Label
    Friend WithEvents cbwE20 As System.Windows.Forms.Label
    Friend WithEvents cbwE17 As System.Windows.Forms.Label
    Friend WithEvents cbwE16 As System.Windows.Forms.Label
    Friend WithEvents cbwE13 As System.Windows.Forms.Label
    Friend WithEvents cbwE14 As System.Windows.Forms.Label
    Friend WithEvents cbwE15 As System.Windows.Forms.Label
    Friend WithEvents cbwE12 As System.Windows.Forms.Label
    Friend WithEvents cbwE11 As System.Windows.Forms.Label
    Friend WithEvents cbwE8 As System.Windows.Forms.Label
    Friend WithEvents cbwE9 As System.Windows.Forms.Label
    Friend WithEvents cbwE10 As System.Windows.Forms.Label
    Friend WithEvents cbwE7 As System.Windows.Forms.Label
    Friend WithEvents cbwE6 As System.Windows.Forms.Label

    ''' <summary>
    ''' Set to 28, which matches the highest suffix in the PortX and cbw label sets. As a Const it
    ''' is fixed when the code is compiled, so it can size arrays or bound loops without being read
    ''' at run time.
    ''' </summary>
    Private Const NumOfVTs As Integer = 28

    ''' <summary>
    ''' A public String with no initializer, so it holds Nothing until assigned. Calling an instance
    ''' method on it before then throws NullReferenceException.
    ''' </summary>
    Public dpname As String

    ''' <summary>
    ''' grpindex and dpindex are public Integer fields, so a host can set them directly and nothing
    ''' checks the value. Both start at 0, which cannot be told apart from an index that was
    ''' deliberately set to 0.
    ''' </summary>
    Public grpindex As Integer
    Public dpindex As Integer
    ''' <summary>
    ''' Private and separate from the public dpindex, so outside code can change dpindex without
    ''' affecting it. It starts at 0.
    ''' </summary>
    Private initdpindex As Integer

    ''' <summary>
    ''' SpePortIndex and CbwSlotIndex are private Integers that start at 0. Because 0 is also the
    ''' default, a selection that was never made reads the same as a selection of 0.
    ''' </summary>
    Private SpePortIndex As Integer
    Private CbwSlotIndex As Integer

    ''' <summary>
    ''' Starts False and stays False until code in the class assigns it.
    ''' </summary>
    Private DisableTable As Boolean

    ''' <summary>
    ''' Typed Object, so any value can be stored in it. Member calls on it are late-bound, which
    ''' compiles only under Option Strict Off and fails at run time if the member does not exist. It
    ''' starts as Nothing.
    ''' </summary>
    Private SpePort As Object

    ''' <summary>
    ''' A Color field with no initializer equals Color.Empty. Its IsEmpty property is True and it is
    ''' not equal to Color.Black, so a check for an unset color should test IsEmpty instead of
    ''' comparing to black.
    ''' </summary>
    Private bulkcolor As System.Drawing.Color

    ''' <summary>
    ''' Starts False, so a newly created control counts as unedited until code sets this field.
    ''' </summary>
    Private m_IsEdited As Boolean

    ''' <summary>
    ''' RaiseEvent on these does nothing when no handler is attached, so the control runs even when
    ''' no host is listening.
    ''' </summary>
    ' repeated on another piece of this class: Event OnValueChange As ValueChangeHandler Implements DatapointCustomControl.OnValueChanged
    ' repeated on another piece of this class: Event OnHelpDescriptionChange As HelpChangeHandler Implements valrevexCustomControl.OnHelpDescriptionChange
    ' repeated on another piece of this class: Event PassError As PassErrorHandler Implements valrevexCustomControl.OnError

End Class
