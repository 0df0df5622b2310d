' Builds the unit screen by registering controls with the base class: first one IoBoardType alert
' per entry for indexes 0, 1 and 2, then every control nested two levels under each tab page,
' using that page's position as the index, before hooking tab changes and the CctForce handlers.
Partial Public Class CIO
    Inherits UnitBaseControl

    ''' <summary>
    ''' Upper bound 3 gives four entries, so the alert loop runs for i = 0 to 3.
    ''' </summary>
    Private m_IoBoardType(3) As String
    Private m_CctForce(15) As VALREVEXControls.valrevexComboBox
    Private m_CctForceOut(15) As VALREVEXControls.valrevexComboBox

#Region " Windows Form Designer generated code "
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        SetCollectionsNumber(MainTabControl.TabPages.Count)
        'Add handler for unit specific alarm ac condition:
        For i As Integer = 0 To m_IoBoardType.Length - 1
            ' A separate alert instance is created for each of indexes 0, 1 and 2.
            AddDpControl(New valrevexAlert(1, "IoBoardType", i, AddressOf OnIoBoardTypeChangeAlert), 0)
            AddDpControl(New valrevexAlert(1, "IoBoardType", i, AddressOf OnIoBoardTypeChangeAlert), 1)
            AddDpControl(New valrevexAlert(1, "IoBoardType", i, AddressOf OnIoBoardTypeChangeAlert), 2)
        Next

        ' Counts tab pages, so controls on the third page are registered with index 2.
        Dim j As Integer = 0

        For Each page As TabPage In MainTabControl.TabPages
            For Each ChildControl As Control In page.Controls
                For Each GrandChildControl As Control In ChildControl.Controls
                    ' Only grandchildren of a page are registered; the page's direct children are
                    ' not.
                    AddDpControl(GrandChildControl, j)
                Next
            Next
            j += 1
        Next
        AddHandler MainTabControl.SelectedIndexChanged, AddressOf MainTabControl_SelectedIndexChanged
        AddCctForceHandlers()
    End Sub

#End Region

End Class
