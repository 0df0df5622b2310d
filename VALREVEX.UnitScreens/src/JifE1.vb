' Sets up a unit screen: once the designer has built the controls, the constructor sorts them into
' numbered collections through AddDpControl. There is one collection for each tab page except the
' last, plus seven more for the last page. Each of those seven holds one JvtData control together
' with the shared jvs, jvr and jvq controls. Finally, the tab change event and the seven Jvt
' controls are wired to their handlers.
Imports ValrevexControls
Imports ValrevexDefs
Imports ValrevexObjects

Partial Public Class JifE1
    Inherits UnitBaseControl

    Sub New()
        first = 2
        InitializeComponent()

        Dim C As Control
        Dim NumberOfTabs As Integer = 7

        ' This reserves one collection per page except the last, plus seven for the last page;
        ' with 5 pages it reserves 11, with indexes 0 to 3 for pages and 4 to 10 for the groups
        ' below.
        SetCollectionsNumber(MainTabControl.TabPages.Count + NumberOfTabs - 1)

        For i = 0 To MainTabControl.TabPages.Count - 2
            Dim tabp As TabPage = MainTabControl.TabPages(i)
            'Ligne 1-7
            For Each C In tabp.Controls
                ' Only controls two levels down, inside a container on the page, are registered;
                ' controls placed straight on the page or nested deeper are not.
                For Each Cc As Control In C.Controls

                    AddDpControl(Cc, i)

                Next
            Next
        Next

        ' Index Count - 1 + k, with k from 0 to 6, fills exactly the seven collections reserved
        ' above, and jvs, jvr and jvq are added to every one of them.
        AddDpControl(jvtData1, MainTabControl.TabPages.Count - 1)
        AddDpControl(jvs, MainTabControl.TabPages.Count - 1)
        AddDpControl(jvr, MainTabControl.TabPages.Count - 1)
        AddDpControl(jvq, MainTabControl.TabPages.Count - 1)

        AddDpControl(JvtData2, MainTabControl.TabPages.Count - 1 + 1)
        AddDpControl(jvs, MainTabControl.TabPages.Count - 1 + 1)
        AddDpControl(jvr, MainTabControl.TabPages.Count - 1 + 1)
        AddDpControl(jvq, MainTabControl.TabPages.Count - 1 + 1)

        AddDpControl(JvtData3, MainTabControl.TabPages.Count - 1 + 2)
        AddDpControl(jvs, MainTabControl.TabPages.Count - 1 + 2)
        AddDpControl(jvr, MainTabControl.TabPages.Count - 1 + 2)
        AddDpControl(jvq, MainTabControl.TabPages.Count - 1 + 2)

        AddDpControl(JvtData4, MainTabControl.TabPages.Count - 1 + 3)
        AddDpControl(jvs, MainTabControl.TabPages.Count - 1 + 3)
        AddDpControl(jvr, MainTabControl.TabPages.Count - 1 + 3)
        AddDpControl(jvq, MainTabControl.TabPages.Count - 1 + 3)

        AddDpControl(JvtData5, MainTabControl.TabPages.Count - 1 + 4)
        AddDpControl(jvs, MainTabControl.TabPages.Count - 1 + 4)
        AddDpControl(jvr, MainTabControl.TabPages.Count - 1 + 4)
        AddDpControl(jvq, MainTabControl.TabPages.Count - 1 + 4)

        AddDpControl(JvtData6, MainTabControl.TabPages.Count - 1 + 5)
        AddDpControl(jvs, MainTabControl.TabPages.Count - 1 + 5)
        AddDpControl(jvr, MainTabControl.TabPages.Count - 1 + 5)
        AddDpControl(jvq, MainTabControl.TabPages.Count - 1 + 5)

        AddDpControl(JvtData7, MainTabControl.TabPages.Count - 1 + 6)
        AddDpControl(jvs, MainTabControl.TabPages.Count - 1 + 6)
        AddDpControl(jvr, MainTabControl.TabPages.Count - 1 + 6)
        AddDpControl(jvq, MainTabControl.TabPages.Count - 1 + 6)

        ' All seven Jvt controls share one CheckedChanged handler.
        AddHandler MainTabControl.SelectedIndexChanged, AddressOf MainTabControl_SelectedIndexChanged
        AddHandler Jvt1.CheckedChanged, AddressOf Jvt_CheckedChanged
        AddHandler Jvt2.CheckedChanged, AddressOf Jvt_CheckedChanged
        AddHandler Jvt3.CheckedChanged, AddressOf Jvt_CheckedChanged
        AddHandler Jvt4.CheckedChanged, AddressOf Jvt_CheckedChanged
        AddHandler Jvt5.CheckedChanged, AddressOf Jvt_CheckedChanged
        AddHandler Jvt6.CheckedChanged, AddressOf Jvt_CheckedChanged
        AddHandler Jvt7.CheckedChanged, AddressOf Jvt_CheckedChanged
    End Sub

End Class
