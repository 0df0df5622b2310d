' Builds the screen's set of data-point controls, all in the constructor. It sizes the collections
' to the tab count and registers alert watchers for the optic-level and CbwEnable points. It then
' walks each tab page's control tree to a depth chosen per tab, passing each control with its tab
' index to AddDpControl. After the tab-change handler is attached, controls inside the form's
' top-level containers are filed under collection 0.
Imports ValrevexControls

Partial Public Class Evolution
  Private m_OpticLevelAlarm As Boolean = False
  Private m_OpticLevelFailAlarm As Boolean = False
  Private m_CbwLeftEnabled As Boolean = False
  Private m_CbwRightEnabled As Boolean = False


  Public Sub New()
    ' This call is required by the Windows Form Designer.
    InitializeComponent()

    m_OpticLevelAlarm = False
    m_OpticLevelFailAlarm = False
    'Add any initialization after the InitializeComponent() call.
    'VALREVEX-333
    Me.SetCollectionsNumber(Me.MainTabControl.TabPages.Count)
    'End VALREVEX-333

    Me.AddDpControl(New ValrevexControls.valrevexAlert(1, "OpticLevelAlarm", 0, AddressOf OnOpticLevelAlarmAlert), 0)
    Me.AddDpControl(New ValrevexControls.valrevexAlert(1, "OpticLevelFailAlarm", 0, AddressOf OnOpticLevelFailAlert), 0)
    ' CbwEnable is watched at positions 0 and 1 (third argument) through the same handler, and the
    ' pair is registered for collection 0 and again for collection 1.
    Me.AddDpControl(New ValrevexControls.valrevexAlert(1, "CbwEnable", 0, AddressOf OnCbwEnabledAlert), 0)
    Me.AddDpControl(New ValrevexControls.valrevexAlert(1, "CbwEnable", 1, AddressOf OnCbwEnabledAlert), 0)

    Me.AddDpControl(New ValrevexControls.valrevexAlert(1, "CbwEnable", 0, AddressOf OnCbwEnabledAlert), 1)
    Me.AddDpControl(New ValrevexControls.valrevexAlert(1, "CbwEnable", 1, AddressOf OnCbwEnabledAlert), 1) 'CRM10177

    ' i follows the page's position, so each page's controls are filed under its own collection
    ' index; page 0 falls to Case Else.
    Dim i As Integer = 0
    For Each oPage As TabPage In Me.MainTabControl.TabPages
      Select Case i
        Case 1 'Main
          For Each ctl1 As Control In oPage.Controls
            For Each ctl3 As Control In ctl1.Controls
              Me.AddDpControl(ctl3, i)
            Next
          Next
          'VALREVEX-333
          For Each vtsPage As TabPage In TabVts.TabPages
            ' The nested VTS tabs are walked four levels deep, registering every level under the
            ' Main index 1.
            Me.AddDpControl(vtsPage, i)
            For Each ctl0 As Control In vtsPage.Controls
              Me.AddDpControl(ctl0, i)
              For Each ctl1 As Control In ctl0.Controls
                Me.AddDpControl(ctl1, i)
                For Each ctl2 As Control In ctl1.Controls
                  Me.AddDpControl(ctl2, i)
                  For Each ctl3 As Control In ctl2.Controls
                    Me.AddDpControl(ctl3, i)
                  Next

                Next
              Next
            Next
          Next
          'End VALREVEX-333
        Case 2 'Lan Ports
          'VALREVEX-333
          For Each oPage0 As TabPage In Me.TabLans.TabPages
            ' Each LAN sub-tab and three levels of controls beneath it are registered under index
            ' 2.
            Me.AddDpControl(oPage0, i)
            For Each ctl0 As Control In oPage0.Controls

              Me.AddDpControl(ctl0, i)

              For Each ctl1 As Control In ctl0.Controls
                Me.AddDpControl(ctl1, i)

                For Each ctl2 As Control In ctl1.Controls
                  Me.AddDpControl(ctl2, i)
                Next

              Next

            Next
          Next 'End VALREVEX-333
        Case 3 'Wis
          ' The Wis page registers the grandchildren and great-grandchildren of the page, but not
          ' its direct children.
          For Each ctl1 As Control In oPage.Controls
            For Each ctl2 As Control In ctl1.Controls
              Me.AddDpControl(ctl2, i)
              For Each ctl3 As Control In ctl2.Controls
                Me.AddDpControl(ctl3, i)
              Next
            Next
          Next

        Case Else
          ' Remaining pages register only the page's grandchildren.
          For Each ctl1 As Control In oPage.Controls
            For Each ctl2 As Control In ctl1.Controls
              Me.AddDpControl(ctl2, i)
            Next
          Next
      End Select
      i += 1
    Next

    'VALREVEX-333
    AddHandler MainTabControl.SelectedIndexChanged, AddressOf MainTabControl_SelectedIndexChanged

    ' Controls one level inside each of the form's own child controls are filed under collection
    ' 0.
    For Each ctl1 As Control In Me.Controls

      For Each ctl2 As Control In ctl1.Controls
        Me.AddDpControl(ctl2, 0)
      Next
    Next
    'End VALREVEX-333
  End Sub

End Class
