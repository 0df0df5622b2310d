Public Class VM40

    Sub New()
        MyBase.New()
        InitializeComponent()
        ' Only the controls directly inside each top-level container are passed on; the containers
        ' themselves and anything nested deeper are skipped.
        For Each ctr As Control In Me.Controls
            For Each dp As Control In ctr.Controls
                AddDpControl(dp, 0)
            Next
        Next
        AddHandler PortSpeLeft.CheckedChanged, AddressOf PortSpeLeft_CheckedChanged
        AddHandler PortSpeRight.CheckedChanged, AddressOf PortSpeRight_CheckedChanged
        AddHandler PortVp1.CheckedChanged, AddressOf PortVp1_CheckedChanged
        AddHandler PortVp4.CheckedChanged, AddressOf PortVp4_CheckedChanged
        AddHandler PortVp3.CheckedChanged, AddressOf PortVp3_CheckedChanged
        AddHandler PortVp2.CheckedChanged, AddressOf PortVp2_CheckedChanged
    End Sub

End Class
