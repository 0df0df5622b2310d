Imports VALREVEX.Defs
Imports VALREVEX.Objects
Partial Public Class valrevexTsiStm4
    Inherits System.Windows.Forms.UserControl
    Implements DatapointCustomControl

    ' Group indices are used to modify a sequential group of datapoints, e.g. a set of datapoints for VT4 within a group, using bgc.
    Private grpindex As Integer = 0        ' the datapointgroup (bgc) array
    Private dparrayindex As Integer = 0
    Private initdpindex As Integer = 0  'index for the for loops used to (re)set datapoints on a command received.

    ''' <summary>
    ''' VB array bounds are upper limits, so (5) holds six entries, 0 to 5.
    ''' </summary>
    Private dpPortIndices(5) As Integer  ' index of Port NOW and Port *Val datapoints
    Private dpSlotIndices(5) As Integer
    ' *Now equal to the Port status, These arrays are passed to the receiving set method, typically an ISetSpePort method.
    ' stored in a bulk group
    Private VtNow(5, 20) As Integer  ' vcNow values by slot and
    ''' <summary>
    ''' Each of the six slot rows holds 21 entries, 0 to 20. It has the same shape as VtNow, so a
    ''' requested value and its current value share an index.
    ''' </summary>
    Private VtVal(5, 20) As Integer  ' vcdpVal values by slot and  count
    ''' <summary>
    ''' Five entries, 0 to 4, one per port A to E, the same order as CbwCombos.
    ''' </summary>
    Private CbwPortNow(4) As Integer    ' A, B, C, D, E
    Private CbwPortVal(4) As Integer
    Private SlotsANow(11) As Integer ' twelve port A values (10 VT4 ports, one ADM1 and one loop spe port) x 2 groups of 6
    Private SlotsAVal(11) As Integer
    Private SlotsBNow(11) As Integer ' 12 port B values (1 alm card 5 ADM1 card, each with two Spe ports) x 2 groups of 6
    Private SlotsBVal(11) As Integer
    ' 6 port C values (Wideband card with 6 ports) x 1 group of 6
    Private SlotsCNow(5) As Integer
    Private SlotsCVal(5) As Integer
    ' c. 6 port D values (Wideband card with 6 ports) x 1 group of 6
    Private SlotsDNow(5) As Integer
    Private SlotsDVal(5) As Integer
    ' c. 6 port E addresses (Wideband card with 6 ports) x 1 group of 6
    Private SlotsENow(5) As Integer
    Private SlotsEVal(5) As Integer
    ''' <summary>
    ''' Three entries, 0 to 2.
    ''' </summary>
    Private TugTypeNow(2) As Integer        ' Tug type saved for each single attached Vc4 or Cbw spe port
    Private TugTypeVal(2) As Integer
    ''' <summary>
    ''' Four entries, 0 to 3.
    ''' </summary>
    Private Vc4BypassNow(3) As String       ' Vc4 bypass values
    Private Vc4BypassVal(3) As String
    Private BulkVtConfig(5) As Integer ' indicates that any VT in port is configured.
    Private BulkVtUndo(5) As Integer   ' count of deleted VTs for potential undo.
    ' To preserve a vc4 Tug1 for inclusion in a table or card
    Private PreserveTu21(5) As Boolean  ' grid is in Vc4Mode, show tug=tu21.
    Private PreserveSlot1(5) As Boolean 'Slot(1) is preserved when deleting Slot A or Slot A1
    Private CbwValLast(5) As Integer    'saved spe value for testing as reset if loss of vt in display.

    ' Changing VT4 to/from PoPa /wo Vc4, from/to Tug1 and Tug2, within existing slots
    ' write "undo" information to these collections, mirroring the UsersVals changes as per HpPort_Popup
    Private UndoIndicesCollection As New Collection
    ''' <summary>
    ''' Microsoft.VisualBasic.Collection indexes start at 1, not 0.
    ''' </summary>
    Private UndoValuesCollection As New Collection

    Private CbwCombos(4) As ComboBox  ' index corresponds to the Spe array, not the CBWs.
    ' arrays to hold the data grid columns of slot and VTports, and access them by their slot index.
    ' Not in the designer, designed in code only.
    Private SlotPortsArray(4) As GridColumn
    Private VtPortsArray(5) As GridColumn

    ' first click on a cbw combobox Disables editing to prevent the combobox from opening without selection.
    ' click anywhere using the picturebox's MouseUp Event to open the combobox after enabling editing.
    Private DisableCbwEdit(5) As Integer

    Public Sub New()
        MyBase.New()
        InitializeComponent()

        ' wire the hairpin menu items of the spe menu
        For Each speItem As MenuItem In HpSpe.MenuItems
            If speItem.IsParent Then
                ' Only two menu levels are wired. Children of a submenu item go to the slot
                ' handler, and items with no submenu go to the port handler. A grandchild item
                ' gets no handler.
                For slotIndex As Integer = 0 To speItem.MenuItems.Count - 1
                    AddHandler speItem.MenuItems(slotIndex).Click, AddressOf SpeHairpinSlot_Click
                Next
            Else
                AddHandler speItem.Click, AddressOf SpeHairpinPort_Click
            End If
        Next

        ' wire the hairpin menu items of the cbw slot menu
        For Each cbwItem As MenuItem In HpCbwSlot.MenuItems
            If cbwItem.IsParent Then
                For slotIndex As Integer = 0 To cbwItem.MenuItems.Count - 1
                    AddHandler cbwItem.MenuItems(slotIndex).Click, AddressOf CbwHairpinSlot_Click
                Next
            Else
                AddHandler cbwItem.Click, AddressOf CbwHairpinPort_Click
            End If
        Next

        SlotPortsArray(0) = BulkA
        SlotPortsArray(1) = BulkB
        SlotPortsArray(2) = BulkC
        SlotPortsArray(3) = BulkD
        SlotPortsArray(4) = BulkE
        ' CbwCombos shares SlotPortsArray's indexing, from 0 = A through 4 = E.
        CbwCombos(0) = cbwA
        CbwCombos(1) = cbwB
        CbwCombos(2) = cbwC
        CbwCombos(3) = cbwD
        CbwCombos(4) = cbwE
        ' VtPortsArray is offset by one from SlotPortsArray and CbwCombos. PortX takes index 0, so
        ' port A is index 1 here but index 0 in those arrays.
        VtPortsArray(0) = PortX
        VtPortsArray(1) = PortA
        VtPortsArray(2) = PortB
        VtPortsArray(3) = PortC
        VtPortsArray(4) = PortD
        VtPortsArray(5) = PortE

        ' These loops must stay after the array fills above, because an unassigned (Nothing) entry
        ' would throw here.
        For Each slotColumn As GridColumn In SlotPortsArray
            slotColumn.ContextMenu = cmSpeConfig
        Next
        For Each portColumn As GridColumn In VtPortsArray
            portColumn.ContextMenu = cmVtConfig
        Next
    End Sub

#Region " component overrides to add a context menu "
    '''<summary> Clean up any resources being used.</summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If

            ' Each context menu is set to Nothing after disposal, so a second Dispose call skips
            ' it instead of disposing it again.
            If Not (cmVtConfig Is Nothing) Then
                cmVtConfig.Dispose()
                cmVtConfig = Nothing
            End If
            If Not (cmSpeConfig Is Nothing) Then
                cmSpeConfig.Dispose()
                cmSpeConfig = Nothing
            End If
            If Not (cmSlotConfig Is Nothing) Then
                cmSlotConfig.Dispose()
                cmSlotConfig = Nothing
            End If
        End If
        ' This runs whether disposing is True or False, so the base control always gets to release
        ' its own resources.
        MyBase.Dispose(disposing)
    End Sub
#End Region


#Region " Hairpin Connection situations for context menus "
    ' object menu events and popups for PortX and Cbwslot

    ' Cbw combos & the cbw config context menu related
#End Region


End Class
