' Builds the unit screen: it sizes one datapoint collection per main tab page, adds an OpticRate
' alert to collections 0 to 2, registers each page's controls under that page's position, then
' wires tab switching and the sixteen TBOS ring boxes to shared handlers. Collection indexes come
' only from the order of the MainTabControl pages.
#Region "Imports"

Imports System.Windows.Forms

#End Region

Partial Public Class SERV

    ' Tags of the OpticRate datapoint (its allowed values, in this order). 0 is an unassigned rate.
    Private Enum OpticRates
        SERV_FLR = 1
        SONET_OC3_FLR = 2
        SONET_OC12_FLR = 3
        SONET_OC48_FLR = 4
        SONET_OC192 = 5
        SDH_STM4_FLR = 6
        SDH_STM16_FLR = 7
        SDH_STM64_FLR = 8
    End Enum

    ' TBOS setup (TbosStatus) and display (TbosStatusR) enable states, and whether a ring or
    ' node value changed since the element list was last filled.
    Private isEnabledTbosSetup As Boolean
    Private isEnabledTbosDisplay As Boolean
    Private isChangedTbosValue As Boolean

    Public Sub New()
        ' Both TBOS states start disabled. The changed flag starts True, so the element list
        ' counts as stale until it is first filled.
        isEnabledTbosSetup = False
        isEnabledTbosDisplay = False
        isChangedTbosValue = True
        InitializeComponent() : SetCollectionsNumber(Me.MainTabControl.TabPages.Count)

        Dim i As TabPage, e As Control, o As Control, index As Int32 = 0
        ' There are three separate alerts, one in each of collections 0, 1 and 2, and each sends
        ' OpticRate changes to the same handler.
        Me.AddDpControl(New valrevexAlert(1I, "OpticRate", 0I, New ValueAlert(AddressOf OnOpticRateChanged)), 0)
        Me.AddDpControl(New valrevexAlert(1I, "OpticRate", 0I, New ValueAlert(AddressOf OnOpticRateChanged)), 1)
        Me.AddDpControl(New valrevexAlert(1I, "OpticRate", 0I, New ValueAlert(AddressOf OnOpticRateChanged)), 2)
        Dim r As TabPage
        For Each r In Me.MainTabControl.TabPages
            If r.Name = "TabTbos" Then
                ' Controls from every inner TBOS tab page go into TabTbos's single collection. For
                ' example, if TabTbos is the third page, they all use index 2.
                For Each i In Me.tabTbosIn.TabPages
                    For Each e In i.Controls
                        ' Only controls two levels down, inside a container on the page, are
                        ' registered. Controls placed directly on a page are not.
                        For Each o In e.Controls
                            Me.AddDpControl(o, index)
                        Next
                    Next
                Next
            Else
                For Each e In r.Controls
                    For Each o In e.Controls
                        Me.AddDpControl(o, index)
                    Next
                Next
            End If
            ' The index advances once per main page, TabTbos included.
            index += 1
        Next

        AddHandler Me.MainTabControl.SelectedIndexChanged, AddressOf MainTabControl_SelectedIndexChanged
        ' All sixteen ring boxes share one handler.
        AddHandler Me.TbosRing1.TextChanged, AddressOf TbosRingTextChanged
        AddHandler Me.TbosRing2.TextChanged, AddressOf TbosRingTextChanged
        AddHandler Me.TbosRing3.TextChanged, AddressOf TbosRingTextChanged
        AddHandler Me.TbosRing4.TextChanged, AddressOf TbosRingTextChanged
        AddHandler Me.TbosRing5.TextChanged, AddressOf TbosRingTextChanged
        AddHandler Me.TbosRing6.TextChanged, AddressOf TbosRingTextChanged
        AddHandler Me.TbosRing7.TextChanged, AddressOf TbosRingTextChanged
        AddHandler Me.TbosRing8.TextChanged, AddressOf TbosRingTextChanged
        AddHandler Me.TbosRing9.TextChanged, AddressOf TbosRingTextChanged
        AddHandler Me.TbosRing10.TextChanged, AddressOf TbosRingTextChanged
        AddHandler Me.TbosRing11.TextChanged, AddressOf TbosRingTextChanged
        AddHandler Me.TbosRing12.TextChanged, AddressOf TbosRingTextChanged
        AddHandler Me.TbosRing13.TextChanged, AddressOf TbosRingTextChanged
        AddHandler Me.TbosRing14.TextChanged, AddressOf TbosRingTextChanged
        AddHandler Me.TbosRing15.TextChanged, AddressOf TbosRingTextChanged
        AddHandler Me.TbosRing16.TextChanged, AddressOf TbosRingTextChanged
    End Sub

End Class
