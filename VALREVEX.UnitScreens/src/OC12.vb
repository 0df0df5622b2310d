Partial Public Class OC12

    Private m_OpticLevelAlarm As Boolean = False
    Private m_OpticLevelFailAlarm As Boolean = False
    ''' <summary>
    ''' Indexes 0 to 11, one per StsTypeIsBulk alert.
    ''' </summary>
    Private m_StsTypeArray(11) As Boolean

#Region " Windows Form Designer generated code "
    Public Sub New()
        MyBase.New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        Dim index As Integer
        ' Add any initialization after the InitializeComponent() call.
        For index = 0 To 11
            m_StsTypeArray(index) = False
        Next

        m_OpticLevelAlarm = False
        m_OpticLevelFailAlarm = False

        'Set the number of Collections available in this dialog
        SetCollectionsNumber(MainTabControl.TabPages.Count())

        'Unit Raised alarm mappings
        AddDpControl(New valrevexAlert(1, "OpticLevelAlarm", 0, _
            New ValueAlert(AddressOf OnOpticLevelAlarmAlert)), 0)
        AddDpControl(New valrevexAlert(1, "OpticLevelFailAlarm", 0, _
            New ValueAlert(AddressOf OnOpticLevelFailAlert)), 0)

        'StsType alert control mapping
        For index = 0 To 11
            ' The fixed collection 5 must match the tab order below.
            AddDpControl(New valrevexAlert(1, "StsTypeIsBulk", index, New ValueAlert(AddressOf OnStsTypeChangedAlert)), 5) ' CollectionNumber
        Next

        Dim i As Integer = 0
        ' A tab's position is its collection number, so reordering tabs changes the bindings.
        For Each TabPage As Windows.Forms.TabPage In MainTabControl.TabPages()
            ' Tab 2 binds its status controls and valrevexTsi by name; other tabs bind only controls
            ' one level inside group boxes, so anything placed straight on a tab is never bound.
            If i = 2 Then
                AddDpControl(CbwStatusA, i)
                AddDpControl(CbwStatusB, i)
                AddDpControl(CbwStatusC, i)
                AddDpControl(CbwStatusD, i)
                AddDpControl(CbwStatusE, i)
                AddDpControl(CbwStatusF, i)
                AddDpControl(valrevexTsi, i)
            Else
                For Each cntrl As Windows.Forms.Control In TabPage.Controls()
                    For Each cntrl2 As Windows.Forms.Control In cntrl.Controls()
                        AddDpControl(cntrl2, i)
                    Next
                Next
            End If
            i += 1
        Next

        AddHandler MainTabControl.SelectedIndexChanged, AddressOf MainTabControl_SelectedIndexChanged
    End Sub
#End Region

End Class
