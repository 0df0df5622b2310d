' Builds a tabbed unit screen. Its constructor registers four OpticRate alerts and each tab page's
' controls with the base control, using each page's position as the collection index. It then
' hooks tab switching and creates a tooltip.
Imports ValrevexControls
Imports Defs
Public Class SERV2
    Inherits UnitBaseControl

    Private m_RestartRequired As Boolean = False
    Private m_IsTypingLatitude As Boolean = False
    Private m_IsTypingLongitude As Boolean = False

    Public Sub New()

        ' Cet appel est requis par le concepteur.
        InitializeComponent()

        ' One collection is made per tab page, and the alerts below use indexes 0 to 3.
        SetCollectionsNumber(MainTabControl.TabPages.Count)

        AddDpControl(New valrevexAlert(1, "OpticRate", 0, AddressOf OnOpticRateChanged), 0)
        AddDpControl(New valrevexAlert(1, "OpticRate", 0, AddressOf OnOpticRateChanged), 1)
        AddDpControl(New valrevexAlert(5, "OpticRate", 0, AddressOf OnOpticRateChanged), 2)
        AddDpControl(New valrevexAlert(5, "OpticRate", 0, AddressOf OnOpticRateChanged), 3)

        Dim PageIdx = 0

        ' Only three levels of nesting under each page are passed to AddDpControl, and deeper
        ' controls are not registered.
        For Each ctrlp As TabPage In Me.MainTabControl.TabPages

            For Each Ct As Control In ctrlp.Controls

                AddDpControl(Ct, PageIdx)

                For Each C As Control In Ct.Controls
                    AddDpControl(C, PageIdx)

                    For Each D As Control In C.Controls
                        AddDpControl(D, PageIdx)
                    Next D

                Next C

            Next Ct

            ' PageIdx follows the TabPages order, so the second page's controls go to collection
            ' 1.
            PageIdx += 1

        Next ctrlp

        AddHandler MainTabControl.SelectedIndexChanged, AddressOf MainTabControl_SelectedIndexChanged
        myToolTip = New ToolTip()
    End Sub
    Private WithEvents myToolTip As ToolTip


End Class
