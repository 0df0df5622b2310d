' Sets up this unit screen's datapoint bindings. After designer setup it clears both optic-level
' alarm flags and sizes one collection per tab page. It registers two optic-level alerts in
' collection 0, then each page's controls under that page's tab index, and finally listens for tab
' changes.
Imports System.Drawing.Drawing2D
Imports VALREVEX.Template.SDCL
Imports VALREVEX.valrevexObjectsBase
Imports Fenratec.ValrevexControls
Imports VALREVEX.Util
Partial Public Class OC3
    Inherits UnitBaseControl

    Private m_OpticLevelAlarm As Boolean = False
    Private m_OpticLevelFailAlarm As Boolean = False
    ' The allowed tags and values of LoopbackLeft's datapoint, read once by LoadLoopbackValues.
    Private m_LoopbackTagArray As Byte()
    Private m_LoopbackArray As String()

    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        m_OpticLevelAlarm = False
        m_OpticLevelFailAlarm = False

        ' One collection per tab, so a page's position can serve directly as its collection index
        ' below.
        SetCollectionsNumber(MainTabControl.TabPages.Count)
        AddDpControl(New valrevexAlert(1, "OpticLevelAlarm", 0, New ValueAlert(AddressOf OnOpticLevelAlarmAlert)), 0)
        AddDpControl(New valrevexAlert(1, "OpticLevelFailAlarm", 0, New ValueAlert(AddressOf OnOpticLevelFailAlert)), 0)
        Dim Index As Integer = 0
        For Each Page As TabPage In MainTabControl.TabPages
            ' Page 1's controls are registered directly; on every other page only the children of
            ' its top-level controls are registered.
            If Index = 1 Then
                For Each ctrl As Control In Page.Controls
                    AddDpControl(ctrl, Index)
                Next
            Else
                For Each c As Control In Page.Controls
                    For Each d As Control In c.Controls
                        AddDpControl(d, Index)
                    Next
                Next
            End If
            Index += 1
        Next

        AddHandler MainTabControl.SelectedIndexChanged, AddressOf MainTabControl_SelectedIndexChanged
    End Sub

End Class
