Partial Class Eth1000
    Inherits UnitBaseControl

    'UserControl overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents MainTabControl As System.Windows.Forms.TabControl
    Friend WithEvents Slot As valrevexSpinBoxInt
    Friend WithEvents Rack As valrevexSpinBoxInt
    Friend WithEvents Shelf As valrevexSpinBoxInt
    Friend WithEvents lblRack As valrevexHeader
    Friend WithEvents lblShelf As valrevexHeader
    Friend WithEvents lblSlot As valrevexHeader
    Friend WithEvents TabMacTable As System.Windows.Forms.TabPage
    Friend WithEvents TabDetails As System.Windows.Forms.TabPage
    Friend WithEvents TabPortStats As System.Windows.Forms.TabPage
    Friend WithEvents BerThresh As valrevexComboBox
    Friend WithEvents lblBerThresh As valrevexHeader
    Friend WithEvents lblPaddleboard As valrevexHeader
    Friend WithEvents Paddleboard As valrevexLabel
    Friend WithEvents grbPorts As System.Windows.Forms.GroupBox
    Friend WithEvents grbLocation As System.Windows.Forms.GroupBox
    Friend WithEvents grbEther As System.Windows.Forms.GroupBox
    Friend WithEvents grbPortSel As System.Windows.Forms.GroupBox
    Friend WithEvents lblExpB5 As valrevexHeader
    Friend WithEvents lblExpA1 As valrevexHeader
    Friend WithEvents TypeB1 As valrevexLabel
    Friend WithEvents TypeA1 As valrevexLabel
    Friend WithEvents StatusA1 As valrevexLabel
    Friend WithEvents StatusB1 As valrevexLabel
    Friend WithEvents pbStatus As valrevexLabel
    Friend WithEvents UnitTemperature As valrevexLabel
    Friend WithEvents lblUnitTemperature As valrevexHeader
    Friend WithEvents grbPortConfig01 As System.Windows.Forms.GroupBox
    Friend WithEvents ModAb As Global.VALREVEX.etComb
    Friend WithEvents grbUnitMonitor As System.Windows.Forms.GroupBox
    Friend WithEvents grbPaddleboard As System.Windows.Forms.GroupBox
    Friend WithEvents lblUnitStatus As valrevexHeader
    Friend WithEvents UnitStatus As valrevexLabel
    Friend WithEvents clrAll As valrevexCheckBox
    Friend WithEvents clrPkHist As valrevexCheckBox
    Friend WithEvents clrCV As valrevexCheckBox
    Friend WithEvents PeakRatePeriod As valrevexComboBox
    Friend WithEvents lblPeakRatePeriod As valrevexHeader
    Friend WithEvents PeakValid As valrevexLabel
    Friend WithEvents lblPeakValid As valrevexHeader
    Friend WithEvents grbPortSel1 As System.Windows.Forms.GroupBox
    Friend WithEvents grbPortConfig As System.Windows.Forms.GroupBox
    Friend WithEvents lblInUse As System.Windows.Forms.Label
    Friend WithEvents RateSelected As valrevexLabel
    Friend WithEvents MdiSelected As valrevexLabel
    Friend WithEvents grbRateLimit As System.Windows.Forms.GroupBox
    Friend WithEvents grbPriorityAlg As System.Windows.Forms.GroupBox
    Friend WithEvents grbSfpStatus As System.Windows.Forms.GroupBox
    Friend WithEvents clrCounters As valrevexCheckBox
    Friend WithEvents ValrevexSfpStatus1 As valrevexSfpStatus
    Friend WithEvents cmdPreset As System.Windows.Forms.Button
    Friend WithEvents lblPortStatus As valrevexHeader
    Friend WithEvents grbPortStatus As System.Windows.Forms.GroupBox
    Friend WithEvents ValrevexEt100EthPortLine1 As valrevexEt100EthPortLine
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents tpAllowed As System.Windows.Forms.TabPage
    Friend WithEvents grbAllowed As System.Windows.Forms.GroupBox
    Friend WithEvents cmdDelete As System.Windows.Forms.Button
    Friend WithEvents TabTdm As System.Windows.Forms.TabPage
    ' The controls InitializeComponent creates that had no declaration.
    Friend WithEvents FwVersion1 As valrevexLabel
    Friend WithEvents ldflt1 As valrevexLabel
    Friend WithEvents FwVersion2 As valrevexLabel
    Friend WithEvents LoadDefaults9 As valrevexComboBox
    Friend WithEvents ValrevexGbeTdmSlots1 As valrevexGbeTdmSlots
    Friend WithEvents NumSlots4 As valrevexComboBox
    Friend WithEvents NumSlots3 As valrevexComboBox
    Friend WithEvents NumSlots2 As valrevexComboBox
    Friend WithEvents lblNumSlots As valrevexHeader
    Friend WithEvents NumSlots1 As valrevexComboBox
    Friend WithEvents FwVersion3 As valrevexLabel
    Friend WithEvents lblNumSlots4 As valrevexLabel
    Friend WithEvents lblNumSlots3 As valrevexLabel
    Friend WithEvents FwVersion4 As valrevexLabel
    Friend WithEvents FwVersion5 As valrevexLabel
    Friend WithEvents Pvpanel As System.Windows.Forms.Panel
    Friend WithEvents PvlanMembers4 As valrevexGbePvlanMembers
    Friend WithEvents PvlanMembers3 As valrevexGbePvlanMembers
    Friend WithEvents PvlanMembers2 As valrevexGbePvlanMembers
    Friend WithEvents PvlanMembers1 As valrevexGbePvlanMembers
    Friend WithEvents PvlanInclude1 As valrevexGbePvlanInclude
    Friend WithEvents PvlanInclude3 As valrevexGbePvlanInclude
    Friend WithEvents PvlanInclude4 As valrevexGbePvlanInclude
    Friend WithEvents PvlanInclude5 As valrevexGbePvlanInclude
    Friend WithEvents PvlanInclude6 As valrevexGbePvlanInclude
    Friend WithEvents PvlanInclude7 As valrevexGbePvlanInclude
    Friend WithEvents PvlanInclude8 As valrevexGbePvlanInclude
    Friend WithEvents PvlanInclude2 As valrevexGbePvlanInclude
    Friend WithEvents FwVersion6 As valrevexLabel
    Friend WithEvents TabControlQinQ As System.Windows.Forms.TabControl
    Friend WithEvents tabPvlans As System.Windows.Forms.TabPage
    Friend WithEvents tabQvlansQ As System.Windows.Forms.TabPage
    Friend WithEvents QvRange2 As valrevexGbeQvRange
    Friend WithEvents QvRange1 As valrevexGbeQvRange
    Friend WithEvents QvInclude1 As valrevexGbeQvInclude
    Friend WithEvents QvInclude8 As valrevexGbeQvInclude
    Friend WithEvents QvInclude7 As valrevexGbeQvInclude
    Friend WithEvents QvInclude6 As valrevexGbeQvInclude
    Friend WithEvents QvInclude5 As valrevexGbeQvInclude
    Friend WithEvents QvInclude4 As valrevexGbeQvInclude
    Friend WithEvents QvInclude3 As valrevexGbeQvInclude
    Friend WithEvents QvInclude2 As valrevexGbeQvInclude
    Friend WithEvents FwVersion7 As valrevexLabel
    Friend WithEvents FwVersion8 As valrevexLabel
    Friend WithEvents FwVersion9 As valrevexLabel
    Friend WithEvents FwVersion10 As valrevexLabel
    Friend WithEvents FwVersion11 As valrevexLabel
End Class
