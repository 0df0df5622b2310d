' Builds the IPSU unit screen: after the designer creates its controls, the constructor passes
' each nested control to AddDpControl, grouped into one collection per main tab page, then
' attaches change handlers for rate, alarm, IP, TBOS status, ring and node controls and element
' selection. The three Boolean fields hold TBOS state that those handlers share.
Imports valrevexObjects
Imports valrevexObjects.VALREVEXControls
Imports VALREVEX.Gecis

Partial Public Class IPSU
    Inherits UnitBaseControl

    ''' <summary>
    ''' Values set inside InitializeComponent raise none of these handlers, because they are
    ''' attached only afterwards.
    ''' </summary>
    ' TBOS setup (TbosStatus) and display (TbosStatusR) enable states, and whether a ring or
    ' node value changed since the element list was last filled (as in IPSU2).
    Private isEnabledTbosSetup As Boolean = False
    Private isEnabledTbosDisplay As Boolean = False
    ''' <summary>
    ''' Starts True, so the element list counts as not yet filled until it is first built.
    ''' </summary>
    Private isChangedTbosValue As Boolean = True

    Public Sub New()
        InitializeComponent()
        ' One control collection per main tab page, registered as IPSU2 registers them: the TBOS
        ' controls sit one level deeper, inside the tabTbosIn pages.
        SetCollectionsNumber(MainTabControl.TabPages.Count)
        ' Collection index for the current main tab page; the third page's controls, for example,
        ' go to collection 2.
        Dim j As Integer = 0
        For Each item As TabPage In MainTabControl.TabPages
            If item.Name = "TabTbos" Then
                ' The TBOS tab gathers controls from every page of tabTbosIn, so all of them share
                ' that tab's single collection.
                For Each innerTabpage As TabPage In tabTbosIn.TabPages
                    For Each control As Control In innerTabpage.Controls
                        ' Only children of each page's direct containers are registered; controls
                        ' placed straight on a page, or nested deeper, are skipped.
                        For Each innerControl As Control In control.Controls
                            AddDpControl(innerControl, j)
                        Next
                    Next
                Next
            Else
                For Each control As Control In item.Controls
                    For Each innerControl As Control In control.Controls
                        AddDpControl(innerControl, j)
                    Next
                Next
            End If
            ' Advances for every page, TabTbos included, so indices follow TabPages order and stay
            ' below the count given to SetCollectionsNumber.
            j += 1
        Next
        AddHandler MainTabControl.SelectedIndexChanged, AddressOf MainTabControl_SelectedIndexChanged
        AddHandler OpticRate.TextChanged, AddressOf OpticRate_TextChanged
        AddHandler SUAlarm.BackColorChanged, AddressOf LocalStatusChanged
        AddHandler TbosStatusR.TextChanged, AddressOf TbosStatusR_TextChanged
        ' All sixteen TbosNode controls share one handler; ring controls get theirs from
        ' AddTbosRingHandlers.
        AddHandler TbosNode13.ValueChanged, AddressOf TbosNode_ValueChanged
        AddHandler TbosNode14.ValueChanged, AddressOf TbosNode_ValueChanged
        AddHandler TbosNode15.ValueChanged, AddressOf TbosNode_ValueChanged
        AddHandler TbosNode16.ValueChanged, AddressOf TbosNode_ValueChanged
        AddTbosRingHandlers()
        AddHandler TbosNode12.ValueChanged, AddressOf TbosNode_ValueChanged
        AddHandler TbosNode11.ValueChanged, AddressOf TbosNode_ValueChanged
        AddHandler TbosNode10.ValueChanged, AddressOf TbosNode_ValueChanged
        AddHandler TbosNode9.ValueChanged, AddressOf TbosNode_ValueChanged
        AddHandler TbosNode2.ValueChanged, AddressOf TbosNode_ValueChanged
        AddHandler TbosNode8.ValueChanged, AddressOf TbosNode_ValueChanged
        AddHandler TbosNode5.ValueChanged, AddressOf TbosNode_ValueChanged
        AddHandler TbosNode1.ValueChanged, AddressOf TbosNode_ValueChanged
        AddHandler TbosNode4.ValueChanged, AddressOf TbosNode_ValueChanged
        AddHandler TbosNode3.ValueChanged, AddressOf TbosNode_ValueChanged
        AddHandler TbosNode7.ValueChanged, AddressOf TbosNode_ValueChanged
        AddHandler TbosNode6.ValueChanged, AddressOf TbosNode_ValueChanged
        AddHandler LocalIP.TextChanged, AddressOf LocalIP_TextChanged
        AddHandler LocalIPtoset.CheckedChanged, AddressOf IPAddressCheckedChanged
        AddHandler TbosStatus.CheckedChanged, AddressOf TbosStatus_CheckedChanged
        AddHandler ElementComboBox.SelectedIndexChanged, AddressOf SelectedElementChanged
        AddHandler TbosRingR.TextChanged, AddressOf TbosRingR_TextChanged
    End Sub

End Class
