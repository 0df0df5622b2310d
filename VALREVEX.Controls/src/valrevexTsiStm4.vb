' Declares the state of a Windows Forms user control that also implements DatapointCustomControl.
' It holds WithEvents fields for three context menus and their menu items, five combo boxes, one
' panel and eleven grid columns. It also holds a datapoint name, two private constants, three
' config-array index fields, two Boolean flags and a public config image. Every non-constant field
' starts at its type's default (Nothing, 0 or False) until other code assigns it. The declarations
' alone impose no call order.
Imports valrevexObjects
Imports VALREVEXDefs

Partial Public Class valrevexTsiStm4
    Inherits System.Windows.Forms.UserControl
    Implements DatapointCustomControl

#Region " Windows Form Designer generated code "


    ' Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because each of these fields is declared WithEvents, assigning a new instance moves any
    ''' Handles-bound event handlers from the old object to the new one. Assigning Nothing detaches
    ''' them, so a handler stops firing if its field is cleared.
    ''' </summary>
    Friend WithEvents ClearPort As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' A MenuItem only draws as a separator when its Text is a single hyphen; the field name alone
    ''' does not make it one.
    ''' </summary>
    Friend WithEvents sep1 As System.Windows.Forms.MenuItem
    Friend WithEvents sep2 As System.Windows.Forms.MenuItem
    Friend WithEvents ClearVt As System.Windows.Forms.MenuItem
    Friend WithEvents HpX As System.Windows.Forms.MenuItem
    Friend WithEvents ClearTable As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' The five combo boxes cbwA to cbwE are declared out of letter order. Field declaration order
    ''' has no effect on tab order or layout, which depend only on how the controls are added and
    ''' configured.
    ''' </summary>
    Friend WithEvents cbwB As System.Windows.Forms.ComboBox
    Friend WithEvents cbwA As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' These MenuItem and ContextMenu fields use the older Windows Forms menu classes, not
    ''' ToolStripMenuItem or ContextMenuStrip. Handlers written for them must use the MenuItem Click
    ''' event signature.
    ''' </summary>
    Friend WithEvents ConnectSpe As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' There are three context menus in total (cmVtConfig, cmSpeConfig and cmSlotConfig). Each is a
    ''' separate WithEvents object, so each needs its own Popup handling.
    ''' </summary>
    Friend WithEvents cmVtConfig As System.Windows.Forms.ContextMenu
    Friend WithEvents cmSpeConfig As System.Windows.Forms.ContextMenu
    Friend WithEvents cmSlotConfig As System.Windows.Forms.ContextMenu
    Friend WithEvents EditCbwSlot As System.Windows.Forms.MenuItem
    Friend WithEvents HpCbwSlot As System.Windows.Forms.MenuItem
    Friend WithEvents ClearCbwSlot As System.Windows.Forms.MenuItem
    Friend WithEvents ClearCbwPort As System.Windows.Forms.MenuItem
    Friend WithEvents HpSpe As System.Windows.Forms.MenuItem
    Friend WithEvents ClearSpe As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' AllowCbwSlot1 is a single item with no numbered siblings, unlike the SpeCbw and SlotCbw
    ''' families declared below.
    ''' </summary>
    Friend WithEvents AllowCbwSlot1 As System.Windows.Forms.MenuItem
    Friend WithEvents SpeCbwB As System.Windows.Forms.MenuItem
    Friend WithEvents sep3 As System.Windows.Forms.MenuItem
    Friend WithEvents sep4 As System.Windows.Forms.MenuItem
    Friend WithEvents SpePortA As System.Windows.Forms.MenuItem
    Friend WithEvents SpePortB As System.Windows.Forms.MenuItem
    Friend WithEvents SpeCbwA As System.Windows.Forms.MenuItem
    Friend WithEvents cbwE As System.Windows.Forms.ComboBox
    Friend WithEvents cbwD As System.Windows.Forms.ComboBox
    Friend WithEvents cbwC As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' vtVc41 and vtVc41Tug1 are declared with a lowercase "vt", while the 21 VtVc41Tug1Tu items
    ''' below start with an uppercase "V". VB identifiers are case-insensitive, so these names must
    ''' stay distinct in more than case.
    ''' </summary>
    Friend WithEvents vtVc41 As System.Windows.Forms.MenuItem
    Friend WithEvents vtVc41Tug1 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' Twenty-one fields, VtVc41Tug1Tu1 to VtVc41Tug1Tu21, are numbered from 1. Code that maps a
    ''' zero-based index to one of them must add 1, so index 0 corresponds to Tu1.
    ''' </summary>
    Friend WithEvents VtVc41Tug1Tu1 As System.Windows.Forms.MenuItem
    Friend WithEvents VtVc41Tug1Tu2 As System.Windows.Forms.MenuItem
    Friend WithEvents VtVc41Tug1Tu3 As System.Windows.Forms.MenuItem
    Friend WithEvents VtVc41Tug1Tu4 As System.Windows.Forms.MenuItem
    Friend WithEvents VtVc41Tug1Tu5 As System.Windows.Forms.MenuItem
    Friend WithEvents VtVc41Tug1Tu6 As System.Windows.Forms.MenuItem
    Friend WithEvents VtVc41Tug1Tu7 As System.Windows.Forms.MenuItem
    Friend WithEvents VtVc41Tug1Tu8 As System.Windows.Forms.MenuItem
    Friend WithEvents VtVc41Tug1Tu9 As System.Windows.Forms.MenuItem
    Friend WithEvents VtVc41Tug1Tu10 As System.Windows.Forms.MenuItem
    Friend WithEvents VtVc41Tug1Tu11 As System.Windows.Forms.MenuItem
    Friend WithEvents VtVc41Tug1Tu12 As System.Windows.Forms.MenuItem
    Friend WithEvents VtVc41Tug1Tu13 As System.Windows.Forms.MenuItem
    Friend WithEvents VtVc41Tug1Tu14 As System.Windows.Forms.MenuItem
    Friend WithEvents VtVc41Tug1Tu15 As System.Windows.Forms.MenuItem
    Friend WithEvents VtVc41Tug1Tu16 As System.Windows.Forms.MenuItem
    Friend WithEvents VtVc41Tug1Tu17 As System.Windows.Forms.MenuItem
    Friend WithEvents VtVc41Tug1Tu18 As System.Windows.Forms.MenuItem
    Friend WithEvents VtVc41Tug1Tu19 As System.Windows.Forms.MenuItem
    Friend WithEvents VtVc41Tug1Tu20 As System.Windows.Forms.MenuItem
    Friend WithEvents VtVc41Tug1Tu21 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' The 21 numbered items vtHpPortX1 to vtHpPortX21 run from 1 to 21, matching the range of the
    ''' VtVc41Tug1Tu family. The unnumbered vtHpPortX item is declared separately further down.
    ''' </summary>
    Friend WithEvents vtHpPortX1 As System.Windows.Forms.MenuItem
    Friend WithEvents vtHpPortX2 As System.Windows.Forms.MenuItem
    Friend WithEvents vtHpPortX3 As System.Windows.Forms.MenuItem
    Friend WithEvents vtHpPortX4 As System.Windows.Forms.MenuItem
    Friend WithEvents vtHpPortX5 As System.Windows.Forms.MenuItem
    Friend WithEvents vtHpPortX6 As System.Windows.Forms.MenuItem
    Friend WithEvents vtHpPortX7 As System.Windows.Forms.MenuItem
    Friend WithEvents vtHpPortX8 As System.Windows.Forms.MenuItem
    Friend WithEvents vtHpPortX9 As System.Windows.Forms.MenuItem
    Friend WithEvents vtHpPortX10 As System.Windows.Forms.MenuItem
    Friend WithEvents vtHpPortX11 As System.Windows.Forms.MenuItem
    Friend WithEvents vtHpPortX12 As System.Windows.Forms.MenuItem
    Friend WithEvents vtHpPortX13 As System.Windows.Forms.MenuItem
    Friend WithEvents vtHpPortX14 As System.Windows.Forms.MenuItem
    Friend WithEvents vtHpPortX15 As System.Windows.Forms.MenuItem
    Friend WithEvents vtHpPortX16 As System.Windows.Forms.MenuItem
    Friend WithEvents vtHpPortX17 As System.Windows.Forms.MenuItem
    Friend WithEvents vtHpPortX18 As System.Windows.Forms.MenuItem
    Friend WithEvents vtHpPortX19 As System.Windows.Forms.MenuItem
    Friend WithEvents vtHpPortX20 As System.Windows.Forms.MenuItem
    Friend WithEvents vtHpPortX21 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' The vp, spe and SlotCbw VC41 families each have exactly three Tug items, numbered 1 to 3.
    ''' </summary>
    Friend WithEvents vpVc41 As System.Windows.Forms.MenuItem
    Friend WithEvents vpVc41Tug1 As System.Windows.Forms.MenuItem
    Friend WithEvents vpVc41Tug2 As System.Windows.Forms.MenuItem
    Friend WithEvents vpVc41Tug3 As System.Windows.Forms.MenuItem
    Friend WithEvents speVc41 As System.Windows.Forms.MenuItem
    Friend WithEvents speVc41Tug1 As System.Windows.Forms.MenuItem
    Friend WithEvents speVc41Tug2 As System.Windows.Forms.MenuItem
    Friend WithEvents speVc41Tug3 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' The SpeCbw slot items are declared in two batches: slots 1 to 3 for ports A to D here, then
    ''' slots 4 to 6 and all of port E further down. Each of the five letters A to E ends up with
    ''' six slot items, 30 in all.
    ''' </summary>
    Friend WithEvents SpeCbwASlot1 As System.Windows.Forms.MenuItem
    Friend WithEvents SpeCbwASlot2 As System.Windows.Forms.MenuItem
    Friend WithEvents SpeCbwASlot3 As System.Windows.Forms.MenuItem
    Friend WithEvents SpeCbwBSlot1 As System.Windows.Forms.MenuItem
    Friend WithEvents SpePortC As System.Windows.Forms.MenuItem
    Friend WithEvents SpePortD As System.Windows.Forms.MenuItem
    Friend WithEvents SpeCbwBSlot2 As System.Windows.Forms.MenuItem
    Friend WithEvents SpeCbwBSlot3 As System.Windows.Forms.MenuItem
    Friend WithEvents SpeCbwC As System.Windows.Forms.MenuItem
    Friend WithEvents SpeCbwCSlot1 As System.Windows.Forms.MenuItem
    Friend WithEvents SpeCbwCSlot2 As System.Windows.Forms.MenuItem
    Friend WithEvents SpeCbwCSlot3 As System.Windows.Forms.MenuItem
    Friend WithEvents SpeCbwD As System.Windows.Forms.MenuItem
    Friend WithEvents SpeCbwDSlot1 As System.Windows.Forms.MenuItem
    Friend WithEvents SpeCbwDSlot2 As System.Windows.Forms.MenuItem
    Friend WithEvents SpeCbwDSlot3 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' There are five SlotPort items (A to E), each paired with a SlotCbw item of the same letter.
    ''' Port E and its CbwE item are declared after ports A to D.
    ''' </summary>
    Friend WithEvents SlotPortA As System.Windows.Forms.MenuItem
    Friend WithEvents SlotCbwA As System.Windows.Forms.MenuItem
    Friend WithEvents SlotPortB As System.Windows.Forms.MenuItem
    Friend WithEvents SlotCbwB As System.Windows.Forms.MenuItem
    Friend WithEvents SlotPortC As System.Windows.Forms.MenuItem
    Friend WithEvents SlotPortD As System.Windows.Forms.MenuItem
    Friend WithEvents SlotCbwC As System.Windows.Forms.MenuItem
    Friend WithEvents SlotCbwD As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' Like the SpeCbw items, the SlotCbw slot items are declared in two batches. Slots 1 to 3 for
    ''' A to D come first, then slots 4 to 6 and port E, giving six per letter and 30 in all.
    ''' </summary>
    Friend WithEvents SlotCbwASlot1 As System.Windows.Forms.MenuItem
    Friend WithEvents SlotCbwASlot2 As System.Windows.Forms.MenuItem
    Friend WithEvents SlotCbwASlot3 As System.Windows.Forms.MenuItem
    Friend WithEvents SlotCbwBSlot1 As System.Windows.Forms.MenuItem
    Friend WithEvents SlotCbwBSlot2 As System.Windows.Forms.MenuItem
    Friend WithEvents SlotCbwBSlot3 As System.Windows.Forms.MenuItem
    Friend WithEvents SlotCbwCSlot1 As System.Windows.Forms.MenuItem
    Friend WithEvents SlotCbwCSlot2 As System.Windows.Forms.MenuItem
    Friend WithEvents SlotCbwCSlot3 As System.Windows.Forms.MenuItem
    Friend WithEvents SlotCbwDSlot1 As System.Windows.Forms.MenuItem
    Friend WithEvents SlotCbwDSlot2 As System.Windows.Forms.MenuItem
    Friend WithEvents SlotCbwDSlot3 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' ConnectTu, HairpinTu, ConnectPort and HairpinPort are four standalone items with no numbered
    ''' variants.
    ''' </summary>
    Friend WithEvents ConnectTu As System.Windows.Forms.MenuItem
    Friend WithEvents HairpinTu As System.Windows.Forms.MenuItem
    Friend WithEvents ConnectPort As System.Windows.Forms.MenuItem
    Friend WithEvents HairpinPort As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' vtHpPortX has no number suffix and is distinct from the 21 numbered vtHpPortX items declared
    ''' above.
    ''' </summary>
    Friend WithEvents vtHpPortX As System.Windows.Forms.MenuItem
    Friend WithEvents SlotCbwVc41 As System.Windows.Forms.MenuItem
    Friend WithEvents SlotCbwVc41Tug1 As System.Windows.Forms.MenuItem
    Friend WithEvents SlotCbwVc41Tug2 As System.Windows.Forms.MenuItem
    Friend WithEvents SlotCbwVc41Tug3 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' pnlTsi is the only Panel field declared.
    ''' </summary>
    Friend WithEvents pnlTsi As System.Windows.Forms.Panel
    Friend WithEvents SlotCbwASlot4 As System.Windows.Forms.MenuItem
    Friend WithEvents SlotCbwASlot5 As System.Windows.Forms.MenuItem
    Friend WithEvents SlotCbwASlot6 As System.Windows.Forms.MenuItem
    Friend WithEvents SlotCbwBSlot4 As System.Windows.Forms.MenuItem
    Friend WithEvents SlotCbwBSlot5 As System.Windows.Forms.MenuItem
    Friend WithEvents SlotCbwBSlot6 As System.Windows.Forms.MenuItem
    Friend WithEvents SlotCbwCSlot4 As System.Windows.Forms.MenuItem
    Friend WithEvents SlotCbwCSlot5 As System.Windows.Forms.MenuItem
    Friend WithEvents SlotCbwCSlot6 As System.Windows.Forms.MenuItem
    Friend WithEvents SlotCbwDSlot4 As System.Windows.Forms.MenuItem
    Friend WithEvents SlotCbwDSlot5 As System.Windows.Forms.MenuItem
    Friend WithEvents SlotCbwDSlot6 As System.Windows.Forms.MenuItem
    Friend WithEvents SlotPortE As System.Windows.Forms.MenuItem
    Friend WithEvents SlotCbwE As System.Windows.Forms.MenuItem
    Friend WithEvents SlotCbwESlot1 As System.Windows.Forms.MenuItem
    Friend WithEvents SlotCbwESlot2 As System.Windows.Forms.MenuItem
    Friend WithEvents SlotCbwESlot3 As System.Windows.Forms.MenuItem
    Friend WithEvents SlotCbwESlot4 As System.Windows.Forms.MenuItem
    Friend WithEvents SlotCbwESlot5 As System.Windows.Forms.MenuItem
    Friend WithEvents SlotCbwESlot6 As System.Windows.Forms.MenuItem
    Friend WithEvents SpeCbwASlot4 As System.Windows.Forms.MenuItem
    Friend WithEvents SpeCbwASlot5 As System.Windows.Forms.MenuItem
    Friend WithEvents SpeCbwASlot6 As System.Windows.Forms.MenuItem
    Friend WithEvents SpeCbwBSlot4 As System.Windows.Forms.MenuItem
    Friend WithEvents SpeCbwBSlot5 As System.Windows.Forms.MenuItem
    Friend WithEvents SpeCbwBSlot6 As System.Windows.Forms.MenuItem
    Friend WithEvents SpeCbwCSlot4 As System.Windows.Forms.MenuItem
    Friend WithEvents SpeCbwCSlot5 As System.Windows.Forms.MenuItem
    Friend WithEvents SpeCbwCSlot6 As System.Windows.Forms.MenuItem
    Friend WithEvents SpeCbwDSlot4 As System.Windows.Forms.MenuItem
    Friend WithEvents SpeCbwDSlot5 As System.Windows.Forms.MenuItem
    Friend WithEvents SpeCbwDSlot6 As System.Windows.Forms.MenuItem
    Friend WithEvents SpePortE As System.Windows.Forms.MenuItem
    Friend WithEvents SpeCbwE As System.Windows.Forms.MenuItem
    Friend WithEvents SpeCbwESlot1 As System.Windows.Forms.MenuItem
    Friend WithEvents SpeCbwESlot2 As System.Windows.Forms.MenuItem
    Friend WithEvents SpeCbwESlot3 As System.Windows.Forms.MenuItem
    Friend WithEvents SpeCbwESlot4 As System.Windows.Forms.MenuItem
    Friend WithEvents SpeCbwESlot5 As System.Windows.Forms.MenuItem
    Friend WithEvents SpeCbwESlot6 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' The grid columns use a Global-qualified type name, so the type resolves from the root
    ''' namespace. This keeps it from binding to a nested VALREVEX namespace that might be in scope.
    ''' There are five Bulk columns (A to E).
    ''' </summary>
    Friend WithEvents BulkA As Global.VALREVEX.VALREVEX.GridColumn
    Friend WithEvents BulkC As Global.VALREVEX.VALREVEX.GridColumn
    Friend WithEvents BulkD As Global.VALREVEX.VALREVEX.GridColumn
    Friend WithEvents BulkE As Global.VALREVEX.VALREVEX.GridColumn
    Friend WithEvents BulkB As Global.VALREVEX.VALREVEX.GridColumn
    ''' <summary>
    ''' There are six Port columns: PortX plus PortA to PortE. Declaration order (X, A, C, D, B, E)
    ''' does not set column order in the grid.
    ''' </summary>
    Friend WithEvents PortX As Global.VALREVEX.VALREVEX.GridColumn
    Friend WithEvents PortA As Global.VALREVEX.VALREVEX.GridColumn
    Friend WithEvents PortC As Global.VALREVEX.VALREVEX.GridColumn
    Friend WithEvents PortD As Global.VALREVEX.VALREVEX.GridColumn
    Friend WithEvents PortB As Global.VALREVEX.VALREVEX.GridColumn
    Friend WithEvents PortE As Global.VALREVEX.VALREVEX.GridColumn

#End Region


#Region "Member variables"

    ''' <summary>
    ''' A Const declared in a class with no access modifier is Private. Its value is substituted at
    ''' compile time wherever it is used. Both constants here are 12.
    ''' </summary>
    Const m_MaxSlots As Integer = 12
    ''' <summary>
    ''' This constant's name is spelled "Hight". Any reference to it must use that exact spelling.
    ''' </summary>
    Const m_VtCellHight As Integer = 12
    ''' <summary>
    ''' As a public String field, dpname is Nothing until assigned. In VB the = operator treats
    ''' Nothing and "" as equal, but calling a method such as Length on it while it is still Nothing
    ''' throws NullReferenceException.
    ''' </summary>
    Public dpname As String   'datapoint name

    '----------------------------------------------
    'list of datapoint indices and numbers 
    '----------------------------------------------
    ''' <summary>
    ''' These single indices read 0 until assigned, so an unset index cannot be told apart from a
    ''' real index of 0.
    ''' </summary>
    Private CbwPortIndex As Integer         ' index in config array of port Cbw dps
    ''' <summary>
    ''' A single Integer holds only one position, even though the trailing comment speaks of
    ''' indices. Each of these three fields can refer to one config array entry at a time.
    ''' </summary>
    Private TugTypeIndex As Integer         ' holds indices of TugType dp in config array
    ''' <summary>
    ''' Vc4BypassIndex is a single Integer like TugTypeIndex. Its default of 0 points at the first
    ''' config array entry until it is assigned.
    ''' </summary>
    Private Vc4BypassIndex As Integer       ' holds indices of VC4 bypass dps in config array
    '----------------------------
    ' current and former values 
    '----------------------------

    '----------------------------
    ' Copy/Paste variables
    '----------------------------
    ''' <summary>
    ''' DisableTable and m_IsEdited start False until code sets them.
    ''' </summary>
    Private DisableTable As Boolean

    '----------------------------
    ' Update process locks
    '----------------------------

    '----------------------------
    '   variables to hold connection details after cbw update to avoid reconfiguring the cbw
    '----------------------------

    Public m_ConfigImage As valrevexVtPort.ConfigTabs
    ''' <summary>
    ''' m_IsEdited is Private, so only this class can change it. It also cannot be reset from
    ''' outside except through members of this class.
    ''' </summary>
    Private m_IsEdited As Boolean
    ' notify parent to re-raise this event to the base page

#End Region

End Class
