Partial Public Class T1NMS

    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' One data-point collection per tab, indexed in tab order (MainTabControl_SelectedIndexChanged
        ' selects the collection of the shown tab). The tabs' controls sit in group boxes, so every
        ' control under a tab is registered.
        SetCollectionsNumber(MainTabControl.TabPages.Count)
        Dim col As Integer = 0
        For Each t As TabPage In MainTabControl.TabPages
            AddDpControls(t, col)
            col += 1
        Next

        ' The date and time spin boxes raise their value change through the datapoint contract only.
        AddHandler CType(RTCClkYear, DatapointCustomControl).OnValueChanged, AddressOf RTCClkYear_OnValueChange
        AddHandler CType(RTCMonth, DatapointCustomControl).OnValueChanged, AddressOf RTCMonth_OnValueChange
        AddHandler CType(RTCClkDay, DatapointCustomControl).OnValueChanged, AddressOf RTCClkDay_OnValueChange
        AddHandler CType(RTCClkHour, DatapointCustomControl).OnValueChanged, AddressOf RTCClkHour_OnValueChange
        AddHandler CType(RTCClkMinute, DatapointCustomControl).OnValueChanged, AddressOf RTCClkMinute_OnValueChange
        AddHandler CType(RTCClkSecond, DatapointCustomControl).OnValueChanged, AddressOf RTCClkSecond_OnValueChange
    End Sub

    Private Sub AddDpControls(ByVal parent As Control, ByVal col As Integer)
        For Each c As Control In parent.Controls
            AddDpControl(c, col)
            ' A datapoint control's own parts are its business.
            If Not TypeOf c Is valrevexCustomControl Then AddDpControls(c, col)
        Next
    End Sub

End Class
