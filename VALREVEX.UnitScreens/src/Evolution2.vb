' Registers this unit screen's controls and alerts with the base control through AddDpControl,
' grouped by the index of the MainTabControl page they sit on. The constructor sets the number of
' groups from the tab count first. It then adds optic-level and CbwEnable alerts and walks each
' tab's control tree to a depth chosen by tab position. It ends by adding every grandchild of the
' form to group 0. Tab changes are routed to MainTabControl_SelectedIndexChanged.
Imports valrevexObjects,  Defs
Imports VALREVEX.CommandBroker
Imports ValrevexControls.Dialogs

Partial Public Class Evolution2
    Inherits UnitBaseControl
    ''' <summary>
    ''' Alarm, CBW side and SDH flags all start False; the constructor sets the two optic alarm
    ''' flags to False once more.
    ''' </summary>
    Private m_OpticLevelAlarm As Boolean = False
    Private m_OpticLevelFailAlarm As Boolean = False
    Private m_CbwLeftEnabled As Boolean = False
    Private m_CbwRightEnabled As Boolean = False
    Private m_IsSdh As Boolean = False

    Sub New()

        ' Этот вызов является обязательным для конструктора форм.
        InitializeComponent()

        ' Добавьте все инициализирующие действия после вызова InitializeComponent().

        m_OpticLevelAlarm = False
        m_OpticLevelFailAlarm = False

        ' The loop below passes tab indices from 0 to TabPages.Count - 1 as the group number, so
        ' the group count is set from that same count before any AddDpControl call.
        SetCollectionsNumber(MainTabControl.TabPages.Count)

        AddDpControl(New valrevexAlert(1, "OpticLevelAlarm", 0, AddressOf OnOpticLevelAlarmAlert), 0)
        AddDpControl(New valrevexAlert(1, "OpticLevelFailAlarm", 0, AddressOf OnOpticLevelFailAlert), 0)

        ' CbwEnable is registered four times: with third argument 0 and 1, into groups 0 and 1,
        ' all going to the same handler.
        AddDpControl(New valrevexAlert(1, "CbwEnable", 0, AddressOf OnCbwEnabledAlert), 0)
        AddDpControl(New valrevexAlert(1, "CbwEnable", 1, AddressOf OnCbwEnabledAlert), 0)
        AddDpControl(New valrevexAlert(1, "CbwEnable", 0, AddressOf OnCbwEnabledAlert), 1)
        AddDpControl(New valrevexAlert(1, "CbwEnable", 1, AddressOf OnCbwEnabledAlert), 1)

        ' i tracks the tab position and is raised at the end of each pass, so Case 1 is the second
        ' tab.
        Dim i As Integer = 0
        For Each tb As TabPage In MainTabControl.TabPages
            Select Case i
                Case 1     ' Optic
                    For Each c As Control In tb.Controls
                        For Each tccntrl As Control In c.Controls
                            AddDpControl(tccntrl, i)
                        Next
                    Next
                    ' The VT pages are reached through TabVts by name. Each page and three levels
                    ' below it are added; controls nested deeper are not.
                    For Each VtPage As TabPage In TabVts.TabPages
                        AddDpControl(VtPage, i)
                        For Each VtCntrl As Control In VtPage.Controls
                            AddDpControl(VtCntrl, i)
                            For Each GrpCntrl As Control In VtCntrl.Controls
                                AddDpControl(GrpCntrl, i)
                                For Each Ctrl As Control In GrpCntrl.Controls
                                    AddDpControl(Ctrl, i)
                                Next
                            Next
                        Next
                    Next

                Case 2     ' Ethernet
                    ' EthernetEnable is added by name before the generic two-level walk.
                    AddDpControl(EthernetEnable, i)
                    For Each c As Control In tb.Controls
                        For Each tccntrl As Control In c.Controls
                            AddDpControl(tccntrl, i)
                        Next
                    Next
                    For Each TlPage As TabPage In TabLans.TabPages
                        AddDpControl(TlPage, i)
                        For Each TlCntrl As Control In TlPage.Controls
                            AddDpControl(TlCntrl, i)
                            For Each GrpCntrl As Control In TlCntrl.Controls
                                AddDpControl(GrpCntrl, i)
                                For Each Ctrl As Control In GrpCntrl.Controls
                                    AddDpControl(Ctrl, i)
                                Next
                            Next
                        Next
                    Next

                Case 3    ' Wis
                    ' On this tab, the walk goes one level deeper than in Case Else.
                    For Each c As Control In tb.Controls
                        For Each tccntrl As Control In c.Controls
                            AddDpControl(tccntrl, i)
                            For Each Ctrl As Control In tccntrl.Controls
                                AddDpControl(Ctrl, i)
                            Next
                        Next
                    Next

                Case Else
                    ' Tab 0 and any tab past index 3 get only the children of the page's direct
                    ' controls.
                    For Each c As Control In tb.Controls
                        For Each tccntrl As Control In c.Controls
                            AddDpControl(tccntrl, i)
                        Next
                    Next
            End Select
            i += 1
        Next
        AddHandler Me.MainTabControl.SelectedIndexChanged, AddressOf MainTabControl_SelectedIndexChanged

        ' Add all Controls
        For Each ctrl As Control In Me.Controls
            For Each c As Control In ctrl.Controls
                AddDpControl(c, 0)
            Next
        Next
    End Sub

#Region " Вспомогательные методы "

#End Region

#Region " Обработчики сообщений "

#End Region

End Class
