' Declares, as WithEvents fields of the partial Evolution class, the form controls for a second
' LAN port's rate, status and enable setting, and the version, status, boot and reboot boxes of
' two firmware packages. It also declares VLAN ID spin boxes, left and right test and status
' panels, local and remote MAC address fields, and a rack, shelf and slot address. Because each
' field is WithEvents, methods of the class can handle its control's events through Handles
' clauses, and assigning a new control to a field moves those handlers to it.
Imports Defs
Imports valrevexObjects
Imports valrevexControls
Imports System.Math

Partial Public Class Evolution
    Inherits UnitBaseControl
    ''' <summary>
    ''' Plain Windows Forms labels, unlike most fields here, which use valrevexControls types.
    ''' </summary>
    Friend WithEvents Label162 As System.Windows.Forms.Label
    Friend WithEvents Label163 As System.Windows.Forms.Label
    Friend WithEvents LanRateInUse2 As valrevexControls.valrevexLabel
    Friend WithEvents lblLanRateSet2 As valrevexControls.valrevexHeader
    Friend WithEvents LanPortEnableLan2 As valrevexControls.valrevexCheckBox
    Friend WithEvents LanPortStatusLan2 As valrevexControls.valrevexLabel
    Friend WithEvents lblLanPortStatusLan2 As valrevexControls.valrevexHeader
    Friend WithEvents lblLanPortEnableLan2 As valrevexControls.valrevexHeader
    ''' <summary>
    ''' grbFirmware, grbPackage2 and grbPackage1 are plain GroupBox containers, and each package has
    ''' a matching set of boot, reboot, status and version fields.
    ''' </summary>
    Friend WithEvents grbFirmware As System.Windows.Forms.GroupBox
    Friend WithEvents grbPackage2 As System.Windows.Forms.GroupBox
    Friend WithEvents BootPackage2 As valrevexControls.valrevexCheckBox
    Friend WithEvents Reboot2 As valrevexControls.valrevexCheckBox
    Friend WithEvents Package2Status As valrevexControls.valrevexLabel
    Friend WithEvents lblPackage2Status As valrevexControls.valrevexHeader
    Friend WithEvents Package2Version As valrevexControls.valrevexLabel
    Friend WithEvents lblPackage2Version As valrevexControls.valrevexHeader
    Friend WithEvents grbPackage1 As System.Windows.Forms.GroupBox
    Friend WithEvents BootPackage1 As valrevexControls.valrevexCheckBox
    Friend WithEvents Reboot1 As valrevexControls.valrevexCheckBox
    Friend WithEvents Package1Status As valrevexControls.valrevexLabel
    Friend WithEvents lblPackage1Status As valrevexControls.valrevexHeader
    Friend WithEvents Package1Version As valrevexControls.valrevexLabel
    Friend WithEvents lblPackage1Version As valrevexControls.valrevexHeader
    ''' <summary>
    ''' Integer spin boxes, with one default VLAN ID per LAN port and VLanId as a separate value.
    ''' </summary>
    Friend WithEvents LanDefaultVlanID1 As valrevexControls.valrevexSpinBoxInt
    Friend WithEvents LanDefaultVlanID2 As valrevexControls.valrevexSpinBoxInt
    Friend WithEvents VLanId As valrevexControls.valrevexSpinBoxInt
    Friend WithEvents pnlTestLeft As System.Windows.Forms.Panel
    Friend WithEvents pnlTestRight As System.Windows.Forms.Panel
    Friend WithEvents pnlStatusLeft As System.Windows.Forms.Panel
    Friend WithEvents lblCbwRPortDisabledStatus As System.Windows.Forms.Label
    Friend WithEvents lblCbwLPortDisabledStatus As System.Windows.Forms.Label
    Friend WithEvents pnlStatusRight As System.Windows.Forms.Panel
    Friend WithEvents lblCbwRPortDisabledTest As System.Windows.Forms.Label
    Friend WithEvents lblCbwLPortDisabledTest As System.Windows.Forms.Label
    Friend WithEvents LanInputTaggingLan1 As valrevexControls.valrevexLabel
    Friend WithEvents LanInputTaggingLan2 As valrevexControls.valrevexLabel
    Friend WithEvents ESC1SB1 As valrevexControls.valrevexSpinBoxInt
    ''' <summary>
    ''' Local and remote MAC addresses use the valrevexMAC control rather than a plain text field.
    ''' </summary>
    Friend WithEvents LocalEuMacAddress As valrevexControls.valrevexMAC
    Friend WithEvents RemoteEuMacAddress As valrevexControls.valrevexMAC
    Friend WithEvents ValrevexCheckBox1 As valrevexControls.valrevexCheckBox
    Friend WithEvents ValrevexCheckBox2 As valrevexControls.valrevexCheckBox
    Friend WithEvents grbAddress As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Rack, shelf and slot each pair an integer spin box with a valrevexHeader caption declared
    ''' below.
    ''' </summary>
    Friend WithEvents Slot As valrevexControls.valrevexSpinBoxInt
    Friend WithEvents Shelf As valrevexControls.valrevexSpinBoxInt
    Friend WithEvents Rack As valrevexControls.valrevexSpinBoxInt
    Friend WithEvents lblSlot As valrevexControls.valrevexHeader
    Friend WithEvents lblShelf As valrevexControls.valrevexHeader
    Friend WithEvents lblRack As valrevexControls.valrevexHeader

End Class
