<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class JFdm
    Inherits UnitBaseControl

    'Control overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Control Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents UnitTemperature As valrevexLabel
    Friend WithEvents lblUnitTemperature As valrevexHeader
    Friend WithEvents MainTabControl As System.Windows.Forms.TabControl
    Friend WithEvents lblPriority As valrevexHeader
    Friend WithEvents TabJvtData As System.Windows.Forms.TabPage
    Friend WithEvents grbJvtSel As System.Windows.Forms.GroupBox
    Friend WithEvents grbJvtData As System.Windows.Forms.GroupBox
    Friend WithEvents pnlLegend As System.Windows.Forms.Panel
    Friend WithEvents lblV5 As System.Windows.Forms.Label
    Friend WithEvents lblV2 As System.Windows.Forms.Label
    Friend WithEvents lblV1 As System.Windows.Forms.Label
    Friend WithEvents lblForce As valrevexHeader
    Friend WithEvents lblSoy As valrevexHeader
    Friend WithEvents lblSlot As valrevexHeader
    Friend WithEvents lblShelf As valrevexHeader
    Friend WithEvents lblRack As valrevexHeader
    Friend WithEvents Slot As valrevexSpinBoxInt
    Friend WithEvents Shelf As valrevexSpinBoxInt
    Friend WithEvents Rack As valrevexSpinBoxInt
    Friend WithEvents TabFdmStatus As System.Windows.Forms.TabPage
    Friend WithEvents TabJvtStatus As System.Windows.Forms.TabPage
    Friend WithEvents grbSlotData As System.Windows.Forms.GroupBox
    Friend WithEvents FarCount7 As valrevexLabel
    Friend WithEvents FarCount6 As valrevexLabel
    Friend WithEvents FarCount5 As valrevexLabel
    Friend WithEvents FarCount4 As valrevexLabel
    Friend WithEvents FarBer7 As valrevexLabel
    Friend WithEvents FarBer6 As valrevexLabel
    Friend WithEvents FarBer5 As valrevexLabel
    Friend WithEvents FarBer4 As valrevexLabel
    Friend WithEvents lblFarCount As valrevexHeader
    Friend WithEvents LocCount7 As valrevexLabel
    Friend WithEvents LocCount6 As valrevexLabel
    Friend WithEvents LocCount5 As valrevexLabel
    Friend WithEvents LocCount4 As valrevexLabel
    Friend WithEvents LocBer7 As valrevexLabel
    Friend WithEvents LocBer6 As valrevexLabel
    Friend WithEvents LocBer5 As valrevexLabel
    Friend WithEvents LocBer4 As valrevexLabel
    Friend WithEvents lblLCount As valrevexHeader
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents RcvByte7 As valrevexLabel
    Friend WithEvents RcvByte6 As valrevexLabel
    Friend WithEvents RcvByte5 As valrevexLabel
    Friend WithEvents RcvByte4 As valrevexLabel
    Friend WithEvents RcvByte3 As valrevexLabel
    Friend WithEvents RcvByte2 As valrevexLabel
    Friend WithEvents RcvByte1 As valrevexLabel
    Friend WithEvents XmtByte7 As valrevexEnableCombo
    Friend WithEvents XmtByte6 As valrevexEnableCombo
    Friend WithEvents XmtByte5 As valrevexEnableCombo
    Friend WithEvents XmtByte4 As valrevexEnableCombo
    Friend WithEvents XmtByte3 As valrevexEnableCombo
    Friend WithEvents XmtByte2 As valrevexEnableCombo
    Friend WithEvents XmtByte1 As valrevexEnableCombo
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents VtStatus7 As valrevexLabel
    Friend WithEvents VtStatus6 As valrevexLabel
    Friend WithEvents VtStatus5 As valrevexLabel
    Friend WithEvents VtStatus4 As valrevexLabel
    Friend WithEvents VtStatus3 As valrevexLabel
    Friend WithEvents VtStatus2 As valrevexLabel
    Friend WithEvents VtStatus1 As valrevexLabel
    Friend WithEvents Vt7 As valrevexLabel
    Friend WithEvents Vt6 As valrevexLabel
    Friend WithEvents Vt5 As valrevexLabel
    Friend WithEvents Vt4 As valrevexLabel
    Friend WithEvents Vt3 As valrevexLabel
    Friend WithEvents Vt2 As valrevexLabel
    Friend WithEvents Vt1 As valrevexLabel
    Friend WithEvents lblSLot7 As System.Windows.Forms.Label
    Friend WithEvents lblSlot6 As System.Windows.Forms.Label
    Friend WithEvents lblSLot5 As System.Windows.Forms.Label
    Friend WithEvents lblSlot4 As System.Windows.Forms.Label
    Friend WithEvents lblSlot3 As System.Windows.Forms.Label
    Friend WithEvents lblSlot2 As System.Windows.Forms.Label
    Friend WithEvents FarCount3 As valrevexLabel
    Friend WithEvents FarBer3 As valrevexLabel
    Friend WithEvents FarCount2 As valrevexLabel
    Friend WithEvents FarBer2 As valrevexLabel
    Friend WithEvents FarCount1 As valrevexLabel
    Friend WithEvents FarBer1 As valrevexLabel
    Friend WithEvents lblRcvByte As valrevexHeader
    Friend WithEvents lblVt As valrevexHeader
    Friend WithEvents LocCount3 As valrevexLabel
    Friend WithEvents LocBer3 As valrevexLabel
    Friend WithEvents LocCount2 As valrevexLabel
    Friend WithEvents LocBer2 As valrevexLabel
    Friend WithEvents lblSlot1 As System.Windows.Forms.Label
    Friend WithEvents LocCount1 As valrevexLabel
    Friend WithEvents LocBer1 As valrevexLabel
    Friend WithEvents lblLBer As valrevexHeader
    Friend WithEvents lblStatusa As valrevexHeader
    Friend WithEvents lblXmtByte As valrevexHeader
    Friend WithEvents lblSlotX As System.Windows.Forms.Label
End Class
