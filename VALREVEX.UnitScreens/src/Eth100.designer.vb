Partial Class Eth100
    Inherits UnitBaseControl

    'UserControl overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents MainTabControl As System.Windows.Forms.TabControl
    Friend WithEvents Rtype As valrevexLabel
    Friend WithEvents Rnode As valrevexLabel
    Friend WithEvents Rring As valrevexLabel
    Friend WithEvents Rber As valrevexLabel
    Friend WithEvents Rcnt As valrevexLabel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Ltype As valrevexLabel
    Friend WithEvents Lnode As valrevexLabel
    Friend WithEvents Lring As valrevexLabel
    Friend WithEvents Lber As valrevexLabel
    Friend WithEvents Lcnt As valrevexLabel
    Friend WithEvents grbSetup As System.Windows.Forms.GroupBox
    Friend WithEvents Slot As valrevexSpinBoxInt
    Friend WithEvents Rack As valrevexSpinBoxInt
    Friend WithEvents Shelf As valrevexSpinBoxInt
    Friend WithEvents lblRack As valrevexHeader
    Friend WithEvents lblShelf As valrevexHeader
    Friend WithEvents lblSlot As valrevexHeader
    Friend WithEvents TabEt100Main As System.Windows.Forms.TabPage
    Friend WithEvents TabLine As System.Windows.Forms.TabPage
    Friend WithEvents TabMacTable As System.Windows.Forms.TabPage
    Friend WithEvents TabEther As System.Windows.Forms.TabPage
    Friend WithEvents TabDetails As System.Windows.Forms.TabPage
    Friend WithEvents TabPortStats As System.Windows.Forms.TabPage
    Friend WithEvents TabTraffPass As System.Windows.Forms.TabPage
    Friend WithEvents TabTraffLost As System.Windows.Forms.TabPage
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents BerThresh As valrevexComboBox
    Friend WithEvents lblBerThresh As valrevexHeader
    Friend WithEvents lblPaddleboard As valrevexHeader
    Friend WithEvents Paddleboard As valrevexLabel
    Friend WithEvents RUseOutAv As valrevexLabel
    Friend WithEvents RUseInAv As valrevexLabel
    Friend WithEvents StatusR As valrevexLabel
    Friend WithEvents LUseOutAv As valrevexLabel
    Friend WithEvents LUseInAv As valrevexLabel
    Friend WithEvents StatusL As valrevexLabel
    Friend WithEvents RUseInPk As valrevexLabel
    Friend WithEvents LUseInPk As valrevexLabel
    Friend WithEvents RUseOutPk As valrevexLabel
    Friend WithEvents LUseOutPk As valrevexLabel
    Friend WithEvents grbPorts As System.Windows.Forms.GroupBox
    Friend WithEvents grbRingMonitor As System.Windows.Forms.GroupBox
    Friend WithEvents grbLocation As System.Windows.Forms.GroupBox
    Friend WithEvents lblPortMode As valrevexHeader
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents lblRight As System.Windows.Forms.Label
    Friend WithEvents lblLeft As System.Windows.Forms.Label
    Friend WithEvents SlotStatusL2 As valrevexLabel
    Friend WithEvents SlotStatusL1 As valrevexLabel
    Friend WithEvents lblPortSlotL As System.Windows.Forms.Label
    Friend WithEvents lblSlot1L As System.Windows.Forms.Label
    Friend WithEvents lblSLot2L As System.Windows.Forms.Label
    Friend WithEvents lblSlot3L As System.Windows.Forms.Label
    Friend WithEvents lblSlot6L As System.Windows.Forms.Label
    Friend WithEvents lblSlot5L As System.Windows.Forms.Label
    Friend WithEvents lblSlot4L As System.Windows.Forms.Label
    Friend WithEvents SlotStatusL4 As valrevexLabel
    Friend WithEvents SlotStatusL3 As valrevexLabel
    Friend WithEvents SlotStatusL6 As valrevexLabel
    Friend WithEvents SlotStatusL5 As valrevexLabel
    Friend WithEvents grbLineLeft As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents grbLineRight As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents SlotStatusR6 As valrevexLabel
    Friend WithEvents SlotStatusR5 As valrevexLabel
    Friend WithEvents SlotStatusR4 As valrevexLabel
    Friend WithEvents SlotStatusR3 As valrevexLabel
    Friend WithEvents lblSLot6R As System.Windows.Forms.Label
End Class
