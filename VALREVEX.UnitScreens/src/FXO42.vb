Partial Public Class FXO42
  Inherits UnitBaseControl
  Public Sub New()

    ' This call is required by the Windows Form Designer.
    InitializeComponent()

    ' Set PagesCount - Clarify Scroll behavior 
    SetCollectionsNumber(MainTabControl.TabPages.Count)

    ' Add child controls into DataSource collection
    For Each p As Control In CommonPanel.Controls
      For Each Child As Control In p.Controls
        ' Shared panel controls are registered under every page index, so each line's collection
        ' includes them.
        For k As Integer = 0 To MainTabControl.TabPages.Count - 1
          AddDpControl(Child, k)
        Next
      Next
    Next

    ' Add child controls into DataSource collection
    Dim iIndex As Integer = 0
    For Each tp As TabPage In MainTabControl.TabPages
      For Each Child As Control In tp.Controls
        For Each Child2 As Control In Child.Controls
          AddDpControl(Child2, iIndex)
        Next
      Next
      ' Collection index follows tab order, so reordering pages changes which line each control
      ' belongs to.
      iIndex += 1
    Next

    ' Connect handler to Change Page Event 
    AddHandler MainTabControl.SelectedIndexChanged, AddressOf MainTabControl_SelectedIndexChanged
  End Sub
End Class
