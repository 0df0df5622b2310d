''' <summary>
''' The datapoint-control contract of the valrevex controls. A unit screen hands each control its
''' unit and the group's values (Init / RefreshFromArray), collects the edits (Configure), takes
''' them back (Undo / Cancel) and reports the write result (ConfigureDone). The members follow
''' the implementing controls: valrevexCustomControl holds what every control (headers included)
''' has, DatapointCustomControl what every datapoint control has.
''' </summary>

' ValueChangeHandler and PassErrorHandler are declared in C# (VALREVEX.Support/src/IUnitCustomControl.cs,
' namespace VALREVEX), because the unit-screen contract IUnitCustomControl raises them too.
Public Delegate Sub HelpChangeHandler(ByVal HelpDesc As String)

Public Interface valrevexCustomControl
    ReadOnly Property ControlType() As DatapointCustomControlTypes
    Sub Init(ByVal Obj As Object, ByVal Data As Array)
    Event OnError As PassErrorHandler
    Event OnHelpDescriptionChange As HelpChangeHandler
End Interface

Public Interface DatapointCustomControl
    Inherits valrevexCustomControl
    ReadOnly Property Access() As DatapointAccess
    ReadOnly Property GroupIndex() As Integer
    ReadOnly Property IsEdited() As Boolean
    ReadOnly Property DatapointAndArrayIndices() As Array
    ReadOnly Property UndoCount() As Short
    Function ConfigureCount(ByVal BothSides As Boolean) As Short
    Sub Configure(ByVal BothSides As Boolean, ByRef Values As Array, ByRef ArrayIndices As Array)
    Sub ConfigureDone(ByVal Result As ConfigureResult)
    Sub Undo(ByRef Values As Array, ByRef ArrayIndices As Array)
    Sub Cancel()
    Sub RefreshFromArray(ByVal Va As Array)
    Event OnValueChanged As ValueChangeHandler
End Interface

' ConfigureResult is declared in C# (VALREVEX.Support/src/IUnitCustomControl.cs, namespace VALREVEX): the
' unit-screen contract IUnitCustomControl.ConfigureDone takes it, and the screens name it Global.VALREVEX.ConfigureResult.

''' <summary>
''' Access of a datapoint as the service reports it (a byte). Values up to Read are read-only;
''' NeedsPassword (bit 4) makes the datapoint read-only on a remote unit. The other names the
''' controls use stand for the same levels.
''' </summary>
<Flags()> Public Enum DatapointAccess As Byte
    None = 0
    Read = 1
    Write = 2
    ReadWrite = 3
    NeedsPassword = 4
    Action = 8
    accGroup = 16
    acceReadWrite = ReadWrite
    AccessRead = Read
    Config = ReadWrite
    Configure = ReadWrite
    DatapointMultiWrite = Write
    DirectOut = Write
    dpAccessReadWrite = ReadWrite
    dpGroupSet = accGroup
    Ok = ReadWrite
    ReadAndWrite = ReadWrite
    [ReadOnly] = Read
    ReadOnlyAccess = Read
    ReadWriteAccess = ReadWrite
    ReadWriteMode = ReadWrite
    Read_Only = Read
    Read_Write = ReadWrite
    valrevexDatapointAccessRO = Read
    valrevexDpaRead = Read
    valrevexDpWriteOnly = Write
    valrevexReadWrite = ReadWrite
    [WriteOnly] = Write
    WRITE_ONLY = Write
End Enum

''' <summary>The kind of a valrevex control; each control names its own member.</summary>
Public Enum DatapointCustomControlTypes
    HeaderControl
    valrevexLabel
    valrevexCCTAlert
    ATMTDMSlots
    CCT_OverheadAlloc
    CheckBox
    ChTblCdax
    ComboBox
    Control_MacTable
    Custom
    CustomControlGbeEType
    CustomTypeGbeTraffLostVALREVEX
    DpClass_TSI
    DpInputOutput
    dpMacAddressTable
    Driver_OBC_QNE_TTN_CountersOutCommon
    FormCRelay
    GBE_CLEARCOUNTS
    GbeInRateLimit
    GbeStats
    gbestatus
    GbeTdmIn
    GbeTrunkIn
    GroupOfRadioButtons
    HourMinuteSelection
    JIFport
    JifsClrChTbls
    JvtChTable
    JvtCrossConnect
    Label
    LANSFPSTATUS
    OC12
    Panel
    QvAssignment
    QVIDLower
    QvLanInterfaces
    QvLanMembers
    SpinBox2
    Spinbox_Integer
    SpinBoxText
    STM1vcSelector
    Stm4Tsi
    TextBox
    ThinPath
    TSI
    TsiTable
    TUData
    tyvciJvtData
    VALREVEX_pCC_GbePvlan
    valrevexCCRingHops
    valrevexChNx64
    valrevexChTblJifsNoMode
    valrevexCustomControlAnalog
    valrevexCustomSfpStatus
    valrevexDatapointBinaryArray
    valrevexDatePicker
    valrevexDpCustomControlTsiStm1a
    ValrevexGbeIntruder
    ValrevexGbeLearn
    valrevexGbePriorityControl
    valrevexGbePTrunkLabels
    valrevexGbeQvLanFiltering
    valrevexGbeTraffPassed
    valrevexIP
    valrevexIPAddress
    valrevexLocOdu1Info
    valrevexMAC
    valrevexMultiPropertyGrid
    valrevexMultiSlotMode
    valrevexObj_GbePortStatus
    valrevexQueueFramesLost
    valrevexTimePicker
    vcidpCombo
End Enum
