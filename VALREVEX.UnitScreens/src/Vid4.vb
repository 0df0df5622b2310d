' Sets up a tabbed screen by registering each tab page's nested controls through AddDpControl,
' tagged with the tab's zero-based index, then wires tab switching and field-change handlers;
' SetCollectionsNumber gets the tab count before any control is added.
Option Explicit On
Imports VALREVEX.DEFS
Public Class Vid4

    Sub New()
        InitializeComponent()

        Try
            SetCollectionsNumber(tabVIO4.TabPages.Count)
            Dim i As Integer = 0
            ' Each level passes a control to AddControls, which registers that control's children,
            ' so registration covers the grandchildren of each tab page down six levels, while the
            ' tab page's direct children are never passed to AddDpControl.
            For Each tab As TabPage In tabVIO4.TabPages 'Add all the kiddies
                For Each ctrl As Control In tab.Controls
                    AddControls(ctrl, i)
                    For Each c As Control In ctrl.Controls
                        AddControls(c, i)
                        For Each c1 As Control In c.Controls
                            AddControls(c1, i)
                            For Each c2 As Control In c1.Controls
                                AddControls(c2, i)
                                For Each c3 As Control In c2.Controls
                                    AddControls(c3, i)
                                    For Each c4 As Control In c3.Controls
                                        AddControls(c4, i)
                                    Next
                                Next
                            Next
                        Next
                    Next
                Next
                ' Advanced once per page, so controls found on the third tab are registered with
                ' index 2.
                i += 1
            Next
            AddHandler tabVIO4.SelectedIndexChanged, AddressOf tabVio4_SelectedIndexChanged

            AddTagsToUpdatePeriod()
        Catch
        End Try
        ' These handlers sit outside the Try, so they are attached even if registration throws
        ' partway.
        AddHandler CC1Line.TextChanged, AddressOf LinePosition1_SelectedIndexChanged
        AddHandler CC2Line.TextChanged, AddressOf LinePosition2_SelectedIndexChanged
        AddHandler AddressModeMB1.TextChanged, AddressOf AddressModeChangedMB
        AddHandler rbVnaMB1.CheckedChanged, AddressOf AssignedModeTypeChangedMB1
        AddHandler rbBroadcastMB1.CheckedChanged, AddressOf AssignedModeTypeChangedMB1
        AddHandler FarVnaMultMB1.ValueChanged, AddressOf FarVnaBrdcPortEnable
        AddHandler grbEchoMB1.VisibleChanged, AddressOf grbEcho_VisibleChangedMB
        AddHandler GroupEnabledMB1.CheckedChanged, AddressOf GroupEnabledCheckedChanged
    End Sub
    ''' <summary>
    ''' Any exception is swallowed, so a failure skips only the remaining children of this one
    ''' control.
    ''' </summary>
    Private Sub AddControls(ctrl As Control, tabIndex As Integer)
        Try
            For Each i As Control In ctrl.Controls
                AddDpControl(i, tabIndex)
            Next
        Catch ex As Exception
        End Try
    End Sub
End Class
