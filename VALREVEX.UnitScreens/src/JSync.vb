' Builds the designer UI, passes the tab page count to SetCollectionsNumber, then registers each
' control nested two levels inside a tab page with that page's position index. Event handlers are
' attached last, after every such control has been registered.
Imports VALREVEX
Imports VALREVEX.Code
Imports System.Math
Imports System.Windows.Forms
Imports System.ComponentModel

Partial Public Class JSync
    Inherits UnitBaseControl

    Sub New()

        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()
       
        ' The count passed here matches the index values the loop below produces, from 0 to count
        ' minus 1.
        SetCollectionsNumber(MainTabControl.TabPages.Count)
    
        Dim index As Integer = 0

        For Each pages As TabPage In MainTabControl.TabPages


            For Each ctrl As Control In pages.Controls
                Dim test = ctrl

                ' Only grandchildren of a page are registered, so a text box inside a group box on
                ' the second page gets index 1.
                For Each ctrl2 As Control In test.Controls

                    AddDpControl(ctrl2, index)
                Next
            Next
            ' Advances once per page.
            index += 1

        Next

        AddHandler MainTabControl.SelectedIndexChanged, AddressOf MainTabControl_SelectedIndexChanged

        AddHandler FrameFormatPortB.TextChanged, AddressOf PortBFormat_Changed
        AddHandler LineCodePortB.TextChanged, AddressOf PortBLineCode_Changed
        AddHandler FrameFormatPortA.TextChanged, AddressOf PortAFormat_Changed
        AddHandler LineCodePortA.TextChanged, AddressOf PortALineCode_Changed
        ' Both ports' T4 type boxes share one handler, as do the two line type boxes below.
        AddHandler T4TypePortA.TextChanged, AddressOf T4TypePort_SelectedIndexChanged
        AddHandler T4TypePortB.TextChanged, AddressOf T4TypePort_SelectedIndexChanged
        AddHandler TypeLineRight.TextChanged, AddressOf TypeLine_TextChanged
        AddHandler TypeLineLeft.TextChanged, AddressOf TypeLine_TextChanged
        AddHandler TypeB.DropDown, AddressOf TypeB_DropDown
        AddHandler TypeB.TextChanged, AddressOf TypeB_TextChanged
        AddHandler TypeA.TextChanged, AddressOf TypeA_TextChanged
        AddHandler ShelfForceSource.DropDown, AddressOf ShelfForceSource_DropDown
        AddHandler lblShelfClockSource.MouseDown, AddressOf lblShelfClockSource_MouseDown
        AddHandler OperationMode.TextChanged, AddressOf SSMtoX_Changed
        AddHandler CoutEnabled.TextChanged, AddressOf CoutEnabled_SelectedIndexChanged
        AddHandler ForceBocB.DropDown, AddressOf ForceBoc_DropDown

    End Sub

End Class
