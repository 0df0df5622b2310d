' Builds the control's layout, then routes its events so several controls share one handler each:
' CC2Line text edits go to the position-2 selection handler, and visibility changes go to one
' handler for the MB mode-type controls, one for the SB mode-type controls, and one for the four
' SB update-period groups.
Partial Public Class Vid4
    Inherits UnitBaseControl

    Public Sub New()
        InitializeComponent()
        AddHandler CC2Line.TextChanged, AddressOf LinePosition2_SelectedIndexChanged
        AddHandler AssignedModeTypeMB1.VisibleChanged, AddressOf AssignedModeType_VisibleChangedMB
        AddHandler AssignedModeTypeMB2.VisibleChanged, AddressOf AssignedModeType_VisibleChangedMB
        AddHandler AssignedModeTypeSB1.VisibleChanged, AddressOf AssignedModeType_VisibleChangedSB
        AddHandler AssignedModeTypeSB2.VisibleChanged, AddressOf AssignedModeType_VisibleChangedSB
        AddHandler AssignedModeTypeSB3.VisibleChanged, AddressOf AssignedModeType_VisibleChangedSB
        AddHandler AssignedModeTypeSB4.VisibleChanged, AddressOf AssignedModeType_VisibleChangedSB
        ' All four SB update-period groups share one handler.
        AddHandler grbUpdatePeriodSB1.VisibleChanged, AddressOf grbUpdatePeriod_VisibleChanged
        AddHandler grbUpdatePeriodSB2.VisibleChanged, AddressOf grbUpdatePeriod_VisibleChanged
        AddHandler grbUpdatePeriodSB3.VisibleChanged, AddressOf grbUpdatePeriod_VisibleChanged
        AddHandler grbUpdatePeriodSB4.VisibleChanged, AddressOf grbUpdatePeriod_VisibleChanged
    End Sub
End Class
