' Builds a tabbed screen whose controls are registered as data points in per-tab collections, plus
' twelve slot-assignment alerts that all report to OnSlotAssignedAlert. The constructor must run
' InitializeComponent first, because the arrays and registrations below read designer-created
' controls. It then sizes the collections to the tab count and registers the alerts. Next it walks
' the tab pages in order and registers each page's controls under that page's index. The slot
' arrays, checked index and assigned flags are shared state kept here for the alert and tab-change
' handlers.
Imports Defs
Imports System.Windows.Forms
Imports System.ComponentModel
Partial Public Class DS1Q
    Inherits UnitBaseControl

    ''' <summary>
    ''' Eight display strings: index 0 holds "-" and indexes 1 to 7 hold "Slot #1" to "Slot #7", so
    ''' an index maps straight to its slot text.
    ''' </summary>
    Private ValidSlotsArray(7) As String
    ''' <summary>
    ''' Kept in the order S, R, Q, P, so index 0 is SlotS and index 3 is SlotP; VTSlotRadioButtons
    ''' uses the same order.
    ''' </summary>
    Private SlotComboboxesArray(3) As valrevexControls.valrevexComboBox
    ''' <summary>
    ''' Filled only when the page loop reaches tab index 2, so its entries stay Nothing if the
    ''' control has fewer than three tab pages.
    ''' </summary>
    Private VTSlotRadioButtons(3) As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' -1 means no radio index is recorded; a recorded value would fall in 0 to 3, the range of
    ''' VTSlotRadioButtons.
    ''' </summary>
    Private m_VTSlotCheckedIndex As Integer = -1
    ''' <summary>
    ''' Four flags, one per index 0 to 3, all starting False.
    ''' </summary>
    Private m_AssignedSlots(3) As Boolean

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        ValidSlotsArray(0) = "-"
        ' For example, i = 3 stores "Slot #3" at index 3.
        For i As Integer = 1 To 7
            ValidSlotsArray(i) = "Slot #" & i
        Next
        ' These assignments read fields set by InitializeComponent, so moving them above that call
        ' would store Nothing.
        SlotComboboxesArray(0) = SlotS
        SlotComboboxesArray(1) = SlotR
        SlotComboboxesArray(2) = SlotQ
        SlotComboboxesArray(3) = SlotP
        ' Creates one collection per tab page, with indexes 0 to Count - 1. The alerts below
        ' target collections 0, 1 and 2, so at least three pages are needed.
        SetCollectionsNumber(MainTabControl.TabPages.Count)
        ' This registers twelve alerts: for each index 0 to 3, one from each of groups 1, 2 and 6.
        ' Each port's alerts go to its own collection, and all of them call OnSlotAssignedAlert.
        For i As Integer = 0 To 3

            ' Each registration creates its own delegate, and every one points at the same handler
            ' method.
            Me.AddDpControl(New valrevexAlert(1, "JvtSlotAssigned", i, New ValueAlert(AddressOf OnSlotAssignedAlert)), 0)
            Me.AddDpControl(New valrevexAlert(2, "JvtSlotAssigned", i, New ValueAlert(AddressOf OnSlotAssignedAlert)), 1)
            Me.AddDpControl(New valrevexAlert(6, "JvtSlotAssigned", i, New ValueAlert(AddressOf OnSlotAssignedAlert)), 2)
        Next
        ' p follows the TabPages order and serves as the collection index for that page's
        ' controls.
        Dim p As Integer = 0
        For Each pg As TabPage In Me.MainTabControl.TabPages
            If p = 0 Then
                ' Only two levels are walked. Controls placed directly on the page are not
                ' registered, only their children, and anything nested deeper is skipped.
                For Each ctl As Control In pg.Controls
                    For Each ctls As Control In ctl.Controls
                        AddDpControl(ctls, p)
                    Next
                Next
            End If
            ' Tab 1 uses the same two-level walk as tab 0, into collection 1.
            If p = 1 Then
                For Each ctl As Control In pg.Controls
                    For Each ctls As Control In ctl.Controls
                        AddDpControl(ctls, p)
                    Next
                Next
            End If
            ' On tab 2 only jvtDataTable itself is registered, not its child controls.
            If p = 2 Then
                Me.AddDpControl(Me.jvtDataTable, p)

                ' The radio order S, R, Q, P matches SlotComboboxesArray, so the same index refers
                ' to the same letter in both arrays.
                Me.VTSlotRadioButtons(0) = Me.JvtS
                Me.VTSlotRadioButtons(1) = Me.JvtR
                Me.VTSlotRadioButtons(2) = Me.JvtQ
                Me.VTSlotRadioButtons(3) = Me.JvtP


            End If
            ' p advances for every page, so pages after index 2 are counted but register nothing.
            p += 1
        Next
        ' The handler is attached last, so tab selection changes made earlier, including any
        ' during InitializeComponent, do not reach it through this subscription.
        AddHandler MainTabControl.SelectedIndexChanged, AddressOf MainTabControl_SelectedIndexChanged
    End Sub

    ''' <summary>
    ''' The components container is disposed only on an explicit dispose with a container present,
    ''' while the base Dispose runs in every case.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' Designer-declared controls follow a pattern: the trailing letter S, R, Q or P marks one of
    ''' four parallel rows of per-letter fields, and the lbl-prefixed fields are headers and
    ''' captions.
    ''' </summary>
    Friend WithEvents MainTabControl As System.Windows.Forms.TabControl
    Friend WithEvents TabJvtStatus As System.Windows.Forms.TabPage
    Friend WithEvents TabDS1Status As System.Windows.Forms.TabPage
    Friend WithEvents lblPriority As valrevexControls.valrevexHeader
    Friend WithEvents lblOutput As valrevexControls.valrevexHeader
    Friend WithEvents lblStatus As valrevexControls.valrevexHeader
    Friend WithEvents lblLocBer As valrevexControls.valrevexHeader
    Friend WithEvents lblThreshold As valrevexControls.valrevexHeader
    Friend WithEvents PriorityS As valrevexControls.valrevexComboBox
    Friend WithEvents OutputS As valrevexControls.valrevexLabel
    Friend WithEvents StatusS As valrevexControls.valrevexLabel
    Friend WithEvents LocBerS As valrevexControls.valrevexLabel
    Friend WithEvents LocCntS As valrevexControls.valrevexLabel
    Friend WithEvents ThreshS As valrevexControls.valrevexComboBox
    Friend WithEvents grbJvtS As System.Windows.Forms.GroupBox
    Friend WithEvents lblDs1S As System.Windows.Forms.Label
    Friend WithEvents lblLineCode As valrevexControls.valrevexHeader
    Friend WithEvents lblLbo As valrevexControls.valrevexHeader
    Friend WithEvents lblLbo1 As valrevexControls.valrevexHeader
    Friend WithEvents LineCodeS As valrevexControls.valrevexComboBox
    Friend WithEvents LboS As valrevexControls.valrevexComboBox
    Friend WithEvents VtS As valrevexControls.valrevexLabel
    Friend WithEvents grbDs1X As System.Windows.Forms.GroupBox
    Friend WithEvents LboR As valrevexControls.valrevexComboBox
    Friend WithEvents LineCodeR As valrevexControls.valrevexComboBox
    Friend WithEvents lblDs1R As System.Windows.Forms.Label
    Friend WithEvents LboQ As valrevexControls.valrevexComboBox
    Friend WithEvents LineCodeQ As valrevexControls.valrevexComboBox
    Friend WithEvents lblDs1Q As System.Windows.Forms.Label
    Friend WithEvents LboP As valrevexControls.valrevexComboBox
    Friend WithEvents LineCodeP As valrevexControls.valrevexComboBox
    Friend WithEvents lblDS1P As System.Windows.Forms.Label
    Friend WithEvents lblJvtSlot As valrevexControls.valrevexHeader
    Friend WithEvents lblForce As valrevexControls.valrevexHeader
    Friend WithEvents VtR As valrevexControls.valrevexLabel
    Friend WithEvents ThreshR As valrevexControls.valrevexComboBox
    Friend WithEvents LocCntR As valrevexControls.valrevexLabel
    Friend WithEvents LocBerR As valrevexControls.valrevexLabel
    Friend WithEvents StatusR As valrevexControls.valrevexLabel
    Friend WithEvents OutputR As valrevexControls.valrevexLabel
    Friend WithEvents PriorityR As valrevexControls.valrevexComboBox
    Friend WithEvents VtQ As valrevexControls.valrevexLabel
    Friend WithEvents ThreshQ As valrevexControls.valrevexComboBox
    Friend WithEvents LocCntQ As valrevexControls.valrevexLabel
    Friend WithEvents LocBerQ As valrevexControls.valrevexLabel
    Friend WithEvents StatusQ As valrevexControls.valrevexLabel
    Friend WithEvents OutputQ As valrevexControls.valrevexLabel
    Friend WithEvents PriorityQ As valrevexControls.valrevexComboBox
    Friend WithEvents VtP As valrevexControls.valrevexLabel
    Friend WithEvents ThreshP As valrevexControls.valrevexComboBox
    Friend WithEvents LocCntP As valrevexControls.valrevexLabel
    Friend WithEvents LocBerP As valrevexControls.valrevexLabel
    Friend WithEvents StatusP As valrevexControls.valrevexLabel
    Friend WithEvents OutputP As valrevexControls.valrevexLabel
    Friend WithEvents PriorityP As valrevexControls.valrevexComboBox
    Friend WithEvents lblJvtS As System.Windows.Forms.Label
    Friend WithEvents lblJvtR As System.Windows.Forms.Label
    Friend WithEvents lblJvtQ As System.Windows.Forms.Label
    Friend WithEvents lblJvtP As System.Windows.Forms.Label
    Friend WithEvents ForceS As valrevexControls.valrevexComboBox
    Friend WithEvents ForceR As valrevexControls.valrevexComboBox
    Friend WithEvents ForceQ As valrevexControls.valrevexComboBox
    Friend WithEvents ForceP As valrevexControls.valrevexComboBox
    Friend WithEvents lblVt As valrevexControls.valrevexHeader
    Friend WithEvents lblSoy As valrevexControls.valrevexHeader
    Friend WithEvents SoyS As valrevexControls.valrevexComboBox
    Friend WithEvents SoyR As valrevexControls.valrevexComboBox
    Friend WithEvents SoyQ As valrevexControls.valrevexComboBox
    Friend WithEvents SoyP As valrevexControls.valrevexComboBox
    Friend WithEvents lblXTest As valrevexControls.valrevexHeader
    Friend WithEvents lblRTest As valrevexControls.valrevexHeader
    Friend WithEvents FarBerP As valrevexControls.valrevexLabel
    Friend WithEvents FarBerQ As valrevexControls.valrevexLabel
    Friend WithEvents FarBerR As valrevexControls.valrevexLabel
    Friend WithEvents FarBerS As valrevexControls.valrevexLabel
    Friend WithEvents lblFarBer As valrevexControls.valrevexHeader
    Friend WithEvents FarCntP As valrevexControls.valrevexLabel
    Friend WithEvents FarCntQ As valrevexControls.valrevexLabel
    Friend WithEvents FarCntR As valrevexControls.valrevexLabel
    Friend WithEvents FarCntS As valrevexControls.valrevexLabel
    ''' <summary>
    ''' XmtS has no R, Q or P counterpart declared here.
    ''' </summary>
    Friend WithEvents XmtS As valrevexControls.valrevexComboBox


End Class
