Imports ValrevexControls
Imports valrevexObjects

Partial Public Class TSYNC_
    Inherits UnitBaseControl

    ' The allowed tags and values of ShelfForceSource's datapoint, read by Unit and used by ShelfForceSource_DropDown.
    Private m_ForceSourceTags As Byte()
    Private m_ForceSourceValues As String()
    Friend WithEvents lblSSMtoR As valrevexObjects.valrevexHeader
    Friend WithEvents SSMtoL As ValrevexControls.valrevexLabel
    Friend WithEvents lblSSMtoL As valrevexObjects.valrevexHeader
    Friend WithEvents ShelfFreqOffset As ValrevexControls.valrevexLabel
    Friend WithEvents ShelfClockSource As ValrevexControls.valrevexLabel
    Friend WithEvents lblShelfClockSource As valrevexObjects.valrevexHeader
    Friend WithEvents lblShelfFreqOffset As valrevexObjects.valrevexHeader
    Friend WithEvents lblShelfForceSource As valrevexObjects.valrevexHeader
    Friend WithEvents UnitTemperature As ValrevexControls.valrevexLabel
    Friend WithEvents Paddleboard As ValrevexControls.valrevexLabel
    Friend WithEvents UnitStatus As ValrevexControls.valrevexLabel
    Friend WithEvents lblUnitTemperature As valrevexObjects.valrevexHeader
    Friend WithEvents lblPaddleboard As valrevexObjects.valrevexHeader
    Friend WithEvents lblUnitStatus As valrevexObjects.valrevexHeader
    Friend WithEvents OperationMode As ValrevexControls.valrevexComboBox
    Friend WithEvents lblOperationMode As valrevexObjects.valrevexHeader
    Friend WithEvents grbOutputClockSupply As System.Windows.Forms.GroupBox
    Friend WithEvents T4Source As ValrevexControls.valrevexComboBox
    Friend WithEvents lblT4Source As valrevexObjects.valrevexHeader
    Friend WithEvents T4TypePortBhidden As ValrevexControls.valrevexLabel
    Friend WithEvents T4TypePortAhidden As ValrevexControls.valrevexLabel
    Friend WithEvents ShelfClockStatus As ValrevexControls.valrevexLabel
    Friend WithEvents lblShelfClockStatus As valrevexObjects.valrevexHeader
    Friend WithEvents SSMEnabled As valrevexCheckBox
    Friend WithEvents lblSSMEnabled As valrevexObjects.valrevexHeader
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ValrevexHeader1 As valrevexObjects.valrevexHeader
    Friend WithEvents CoutEnabled As ValrevexControls.valrevexComboBox
    Friend WithEvents ValrevexHeader2 As valrevexObjects.valrevexHeader
    Friend WithEvents PortAOutType As ValrevexControls.valrevexLabel
    Friend WithEvents PortBOutType As ValrevexControls.valrevexLabel
    Friend WithEvents PortAType As ValrevexControls.valrevexLabel
    Friend WithEvents PortBType As ValrevexControls.valrevexLabel
    Friend WithEvents FormatA As ValrevexControls.valrevexLabel
    Friend WithEvents FormatB As ValrevexControls.valrevexLabel
    Friend WithEvents TypeBIn As ValrevexControls.valrevexLabel

End Class
