' Builds a unit screen whose controls sit on the pages of MainTabControl. The constructor walks
' each page's nested controls and passes them, with their page's index, to AddDpControl through
' AddControls. It then hooks the page-change handler and calls AddTagsToUpdatePeriod, and hands
' any setup exception to TransferError.
Imports System.Windows.Forms

Partial Public Class VIDEO_O
    Inherits UnitBaseControl

    ''' <summary>
    ''' initialize the form. DClarations are in the designer file.
    ''' </summary>
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        Try
            ' Add any initialization after the InitializeComponent() call.
            Call SetCollectionsNumber(MainTabControl.TabPages.Count)
            ' Pages are counted from zero in TabPages order, so the first page's controls get 0
            ' and the second page's get 1.
            Dim TabIndex As Integer = 0
            For Each TabP As TabPage In MainTabControl.TabPages
                ' Since AddControls registers only children, a page's direct children are never
                ' registered; registered controls lie two to seven levels below the page.
                For Each Ctrl As Control In TabP.Controls
                    AddControls(Ctrl, TabIndex)
                    For Each Ctrl2 As Control In Ctrl.Controls
                        AddControls(Ctrl2, TabIndex)
                        For Each Ctrl3 As Control In Ctrl2.Controls
                            AddControls(Ctrl3, TabIndex)
                            For Each Ctrl4 As Control In Ctrl3.Controls
                                AddControls(Ctrl4, TabIndex)
                                For Each Ctrl5 As Control In Ctrl4.Controls
                                    AddControls(Ctrl5, TabIndex)
                                    For Each Ctrl6 As Control In Ctrl5.Controls
                                        AddControls(Ctrl6, TabIndex)
                                    Next
                                Next
                            Next
                        Next
                    Next
                Next
                TabIndex += 1
            Next

            AddHandler MainTabControl.SelectedIndexChanged, AddressOf MainTabControl_SelectedIndexChanged
            Call AddTagsToUpdatePeriod()
        Catch Ex As Exception
            ' On failure, controls already registered stay, and the handler may not be attached.
            TransferError(Ex, "Create control")

        End Try
    End Sub

    ''' <summary>
    ''' Registers each immediate child of ctrl under tabIndex; an empty Controls collection adds
    ''' nothing.
    ''' </summary>
    Private Sub AddControls(ByVal ctrl As Control, ByVal tabIndex As Integer)
        For Each ctrl2 As Control In ctrl.Controls
            Call AddDpControl(ctrl2, tabIndex)
        Next

    End Sub
End Class
