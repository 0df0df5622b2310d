Imports System.Windows.Forms

Partial Public Class VIDEO_I
    Inherits UnitBaseControl
    ' Constructor
    Public Sub New()

        MyBase.New()
        ' Cet appel est requis par le concepteur.
        Me.InitializeComponent()
        Try
            Dim lIndex As Integer
            ' récupère et stocke les mControls créés par le concepteur 
            ' se synchronisation avec les tagComponent définis dans "tagList.xml" découpé
            ' en fonction des tabs on met un tavList par tab donc on précise à la création le
            ' numéro du tabpage.
            SetCollectionsNumber(MainTabControl.TabPages.Count)
            lIndex = 0
            ' The index follows TabPages order, so each tab's controls go into the collection with
            ' the same number, counted up front by SetCollectionsNumber.
            For Each lTab As TabPage In MainTabControl.TabPages
                ' AddControls registers the children of what it is given, so a tab's direct
                ' controls are never registered; only levels two to six below the tab are, each
                ' once.
                For Each lControl As Control In lTab.Controls
                    AddControls(lControl, lIndex)
                    For Each lSubControl As Control In lControl.Controls
                        AddControls(lSubControl, lIndex)
                        ' récursivité d'ordre 6
                        For Each lSSControl As Control In lSubControl.Controls
                            AddControls(lSSControl, lIndex)
                            For Each lSSSControl As Control In lSSControl.Controls
                                AddControls(lSSSControl, lIndex)
                                For Each lSSSSControl As Control In lSSSControl.Controls
                                    AddControls(lSSSSControl, lIndex)
                                    For Each lSSSSSControl As Control In lSSSSControl.Controls
                                        AddControls(lSSSSSControl, lIndex)
                                    Next
                                Next
                            Next
                        Next
                    Next
                Next
                ' An exception before this point skips the remaining tabs, the tab-change handler
                ' and the update-period tags.
                lIndex += 1
            Next
            ' gére individuellement les UC propres à une tabpage comme ce qui suit
            AddHandler Me.MainTabControl.SelectedIndexChanged, AddressOf MainTabControl_SelectedIndexChanged
            ' rajoute les tags dont les réponses modifient la périodicité du timer
            AddTagsToUpdatePeriod()
        Catch ex As Exception
            ' on transfère l'erreur au module qui gére les log
            ' dans le cadre d'une UC remontera à la visu qui traitera l'erreur
            TransferError(ex, "Create control")
        End Try

    End Sub
    Private Sub AddControls(ByVal ctrl As Control, ByVal tabIndex As Integer)
        ' A failing child is reported and its remaining siblings are still registered.
        For Each lSubControl As Control In ctrl.Controls
            Try
                AddDpControl(lSubControl, tabIndex)
            Catch ex As Exception
                TransferError(ex, "Add control")
            End Try
        Next
    End Sub
End Class
