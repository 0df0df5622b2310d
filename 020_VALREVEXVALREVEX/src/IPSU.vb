Imports valrevexObjects
Imports valrevexObjects.VALREVEXControls
Imports VALREVEX.Gecis

Partial Public Class IPSU
    Inherits UnitBaseControl

    ''' <summary>
    ''' Values set inside InitializeComponent raise none of these handlers, because they are
    ''' attached only afterwards.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        ' The controls exist only once InitializeComponent has run. All twelve node boxes share
        ' one handler, so it must tell them apart by sender.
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
