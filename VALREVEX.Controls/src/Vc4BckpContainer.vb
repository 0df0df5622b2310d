''' <summary>
''' This container object displays OCH/XX/8.11: STM16 backplanes that include 1x, 4x VC-4s, and 4x with TUG-3s each plus an additional AUG-4
''' </summary>
Public Class Vc4BckpContainer
    ''' <summary>
    ''' Zero-based index of the AUG-4 this container shows. The setter copies it to Vc4Type1's
    ''' datapoint array index and uses it to number the group caption and the four VC-4 captions.
    ''' </summary>
    Private m_AugTabIndex As Integer = 0
    ''' <summary>
    ''' Selects which of the two parallel control sets shows the TUG-3 types: True shows the labels
    ''' in m_Tug3TypeLblArray, False shows the combos in m_Tug3TypeCbArray. Every show/hide decision
    ''' in the handlers reads this flag.
    ''' </summary>
    Private m_Tug3TypeIsBulk As Boolean = False
    ''' <summary>
    ''' Twelve TUG-3 type combos, three per VC-4, stored in VC-4 order. Index = (VC-4 position - 1)
    ''' * 3 + (TUG-3 - 1), so VC-4 #3, TUG-3 #2 is index 7. The handlers rely on this layout to pick
    ''' the ranges 0-2, 3-5, 6-8 and 9-11.
    ''' </summary>
    Private m_Tug3TypeCbArray(11) As valrevexComboBox
    ''' <summary>
    ''' Label counterparts of the combos, with the same twelve-slot indexing. They are shown instead
    ''' of the combos in bulk mode, and they carry the TUG-3 type datapoint name.
    ''' </summary>
    Private m_Tug3TypeLblArray(11) As valrevexLabel
    ''' <summary>
    ''' Row caption labels for each TUG-3, with the same indexing. The handlers only toggle their
    ''' Enabled state, never their visibility.
    ''' </summary>
    Private m_Tug3LblArray(11) As Label

    ''' <summary>
    ''' Filling the arrays has to wait until InitializeComponent has created the controls.
    ''' UpdateTUG3TypeControls must run after the arrays are filled, because its loop dereferences
    ''' every slot.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
        'Can't use arrays in designer -> Initialize arrays here
        'to help with array manipulation in code
        m_Tug3TypeCbArray(0) = Vc4_1_Tug3_Type_1
        ' Slot order must match the index ranges hard-coded in the four VC-4 type handlers.
        m_Tug3TypeCbArray(1) = Vc4_1_Tug3_Type_2
        m_Tug3TypeCbArray(2) = Vc4_1_Tug3_Type_3
        m_Tug3TypeCbArray(3) = Vc4_2_Tug3_Type_1
        m_Tug3TypeCbArray(4) = Vc4_2_Tug3_Type_2
        m_Tug3TypeCbArray(5) = Vc4_2_Tug3_Type_3
        m_Tug3TypeCbArray(6) = Vc4_3_Tug3_Type_1
        m_Tug3TypeCbArray(7) = Vc4_3_Tug3_Type_2
        m_Tug3TypeCbArray(8) = Vc4_3_Tug3_Type_3
        m_Tug3TypeCbArray(9) = Vc4_4_Tug3_Type_1
        m_Tug3TypeCbArray(10) = Vc4_4_Tug3_Type_2
        m_Tug3TypeCbArray(11) = Vc4_4_Tug3_Type_3

        ' Same order as the combo array, so a given index names the combo and the label for the
        ' same TUG-3.
        m_Tug3TypeLblArray(0) = Vc4_1_Tug3_Type_1lbl
        m_Tug3TypeLblArray(1) = Vc4_1_Tug3_Type_2lbl
        m_Tug3TypeLblArray(2) = Vc4_1_Tug3_Type_3lbl
        m_Tug3TypeLblArray(3) = Vc4_2_Tug3_Type_1lbl
        m_Tug3TypeLblArray(4) = Vc4_2_Tug3_Type_2lbl
        m_Tug3TypeLblArray(5) = Vc4_2_Tug3_Type_3lbl
        m_Tug3TypeLblArray(6) = Vc4_3_Tug3_Type_1lbl
        m_Tug3TypeLblArray(7) = Vc4_3_Tug3_Type_2lbl
        m_Tug3TypeLblArray(8) = Vc4_3_Tug3_Type_3lbl
        m_Tug3TypeLblArray(9) = Vc4_4_Tug3_Type_1lbl
        m_Tug3TypeLblArray(10) = Vc4_4_Tug3_Type_2lbl
        m_Tug3TypeLblArray(11) = Vc4_4_Tug3_Type_3lbl

        ' Caption labels use the same index layout, three per VC-4.
        m_Tug3LblArray(0) = lblVC4_1_Tug3_1
        m_Tug3LblArray(1) = lblVC4_1_Tug3_2
        m_Tug3LblArray(2) = lblVC4_1_Tug3_3

        m_Tug3LblArray(3) = lblVC4_2_Tug3_1
        m_Tug3LblArray(4) = lblVC4_2_Tug3_2
        m_Tug3LblArray(5) = lblVC4_2_Tug3_3

        m_Tug3LblArray(6) = lblVC4_3_Tug3_1
        m_Tug3LblArray(7) = lblVC4_3_Tug3_2
        m_Tug3LblArray(8) = lblVC4_3_Tug3_3

        m_Tug3LblArray(9) = lblVC4_4_Tug3_1
        m_Tug3LblArray(10) = lblVC4_4_Tug3_2
        m_Tug3LblArray(11) = lblVC4_4_Tug3_3

        ' With the default non-bulk flag, this shows the twelve combos and sets
        ' valrevexDisableText on the hidden labels.
        UpdateTUG3TypeControls()
    End Sub

    <System.ComponentModel.Description("The index (zero-based) for the corresponding AUG sub-tab ")> _
    <System.ComponentModel.DefaultValue(0)> _
    <System.ComponentModel.Category("_VistaNET")> _
    Public Property valrevexAugTabIndex() As Integer
        Get
            ' Assigning an equal value returns early, so the dependent controls are only rewritten
            ' on a real change.
            Return m_AugTabIndex
        End Get
        Set(ByVal value As Integer)
            If m_AugTabIndex = value Then Exit Property

            m_AugTabIndex = value

            ' Only Vc4Type1 receives the array index; the other three VC-4 type combos are not
            ' touched here.
            Vc4Type1.valrevexDpArrayIndex = value
            ' The caption is one-based, so index 2 reads "AUG-4 #3 Information".
            grpAUG4.Text = String.Format("AUG-4 #{0} Information", m_AugTabIndex + 1)

            ' VC-4 captions run from 4*index+1 to 4*index+4; index 2 gives #9 to #12. An index
            ' outside 0-3 matches no case, so the four captions keep their previous text.
            Select Case m_AugTabIndex
                Case 0
                    lblVc4_1.Text = "#1"
                    lblVc4_2.Text = "#2"
                    lblVc4_3.Text = "#3"
                    lblVc4_4.Text = "#4"
                Case 1
                    lblVc4_1.Text = "#5"
                    lblVc4_2.Text = "#6"
                    lblVc4_3.Text = "#7"
                    lblVc4_4.Text = "#8"
                Case 2
                    lblVc4_1.Text = "#9"
                    lblVc4_2.Text = "#10"
                    lblVc4_3.Text = "#11"
                    lblVc4_4.Text = "#12"
                Case 3
                    lblVc4_1.Text = "#13"
                    lblVc4_2.Text = "#14"
                    lblVc4_3.Text = "#15"
                    lblVc4_4.Text = "#16"
            End Select
        End Set
    End Property

    <System.ComponentModel.Description("The datapoint name for VC4_Type 2 to 4 datapoint")> _
     <System.ComponentModel.DefaultValue(0)> _
    <System.ComponentModel.Category("_VistaNET")> _
    Public Property valrevexVc4Type2To4DpName() As String
        Get
            ' The getter reads Vc4Type2 alone. The setter writes the same name to all three
            ' combos, so the three stay equal when set only through this property.
            Return Vc4Type2.valrevexDpName
        End Get
        Set(ByVal value As String)
            Vc4Type2.valrevexDpName = value
            Vc4Type3.valrevexDpName = value
            Vc4Type4.valrevexDpName = value
        End Set
    End Property

    <System.ComponentModel.Description("The datapoint name for Tug3 Type datapoint")> _
    <System.ComponentModel.Category("_VistaNET")> _
   <System.ComponentModel.DefaultValue(0)> _
    Public Property valrevexTug3TypeDpName() As String
        Get
            ' The getter reads the first label only. The setter writes the same name to all twelve
            ' labels, and the combos are not given this name here.
            Return m_Tug3TypeLblArray(0).valrevexDpName
        End Get
        Set(ByVal value As String)
            ' GetUpperBound(0) is 11 for this array, so all twelve labels get the name.
            For iIndex As Integer = 0 To m_Tug3TypeLblArray.GetUpperBound(0)
                m_Tug3TypeLblArray(iIndex).valrevexDpName = value
            Next
        End Set
    End Property

    <System.ComponentModel.Description("Specifies the TUG-3 display - labels (bulk) or combos (not bulk)")> _
    <System.ComponentModel.Category("_VistaNET")> _
    <System.ComponentModel.DefaultValue(0)> _
    Public Property valrevexTug3IsBulk() As Boolean
        Get
            ' Returns the stored mode flag without reading any control.
            Return m_Tug3TypeIsBulk
        End Get
        Set(ByVal value As Boolean)
            ' Skipping equal values avoids redoing the visibility pass.
            If m_Tug3TypeIsBulk = value Then Exit Property
            m_Tug3TypeIsBulk = value

            ' This resets visibility and valrevexDisableText for all twelve rows from the mode
            ' alone. The VC-4 type handlers are not re-run, so locks they applied to the
            ' now-visible set are not reapplied.
            UpdateTUG3TypeControls()
        End Set
    End Property

    ''' <summary>
    ''' Runs on every text change of Vc4Type1. ValueTag turns the displayed text into a numeric
    ''' type. Types below 1 are ignored, and any exception is swallowed, leaving the controls as
    ''' they were.
    ''' </summary>
    Private Sub Vc4Type1_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Vc4Type1.TextChanged
        Try
            'Return if the Vc4 Type cannot be determined
            If Vc4Type1 Is Nothing OrElse Vc4Type1.Text = "" Then Return

            Dim iVc4Type As Integer = Vc4Type1.ValueTag(Vc4Type1.Text)
            If iVc4Type < 1 Then Return

            ' Type 3 in VC-4 #1 locks the VC-4 #2 to #4 type combos. Any type above 2 sets
            ' valrevexDisableText on them, which also makes their handlers return at once.
            Vc4Type2.valrevexDisableText = (iVc4Type > 2)
            ' Types 1 and 2 clear the flag on the three other combos, so the handler calls further
            ' down actually process them.
            Vc4Type3.valrevexDisableText = Vc4Type2.valrevexDisableText
            Vc4Type4.valrevexDisableText = Vc4Type2.valrevexDisableText

            ' Example: type 2 disables only VC-4 #1's rows 0-2 and then lets the other three
            ' handlers re-evaluate their own rows. Case Else also catches types above 3; those
            ' leave VC-4 #2 to #4 locked, so the handler calls there return at once.
            Select Case iVc4Type
                Case 3
                    ' Type 3 disables all twelve rows at once, including VC-4 #2 to #4. No
                    ' per-VC-4 handler is called, because they would return on their disable flag
                    ' anyway.
                    For iIndex As Integer = 0 To 11
                        If m_Tug3LblArray(iIndex) IsNot Nothing Then
                            m_Tug3LblArray(iIndex).Enabled = False
                        End If
                        'Tug3 Type is Bulk
                        If m_Tug3TypeIsBulk Then
                            If m_Tug3TypeLblArray(iIndex) IsNot Nothing Then
                                m_Tug3TypeLblArray(iIndex).valrevexDisableText = True
                                ' Inside the bulk branch this always assigns True, so the label
                                ' set stays shown while its text is locked.
                                m_Tug3TypeLblArray(iIndex).Visible = m_Tug3TypeIsBulk
                            End If
                        Else 'Not Bulk
                            If m_Tug3TypeCbArray(iIndex) IsNot Nothing Then
                                m_Tug3TypeCbArray(iIndex).valrevexDisableText = True
                                m_Tug3TypeCbArray(iIndex).Visible = Not m_Tug3TypeIsBulk
                            End If
                        End If
                    Next
                Case 2
                    ' Type 2 disables only VC-4 #1's three rows; the remaining rows are left to
                    ' the other handlers.
                    For iIndex As Integer = 0 To 2
                        If m_Tug3LblArray(iIndex) IsNot Nothing Then
                            m_Tug3LblArray(iIndex).Enabled = False
                        End If
                        'Tug3 Type is Bulk
                        If m_Tug3TypeIsBulk Then
                            If m_Tug3TypeLblArray(iIndex) IsNot Nothing Then
                                m_Tug3TypeLblArray(iIndex).valrevexDisableText = True
                                m_Tug3TypeLblArray(iIndex).Visible = m_Tug3TypeIsBulk
                            End If
                        Else 'Not Bulk
                            If m_Tug3TypeCbArray(iIndex) IsNot Nothing Then
                                m_Tug3TypeCbArray(iIndex).valrevexDisableText = True
                                m_Tug3TypeCbArray(iIndex).Visible = Not m_Tug3TypeIsBulk
                            End If
                        End If
                    Next

                    ' Sender and e are unused, so Nothing is passed. The calls re-derive rows 3-11
                    ' from each combo's own type, which undoes a previous type-3 lock on those
                    ' rows.
                    Vc4Type2_SelectedIndexChanged(Nothing, Nothing)
                    Vc4Type3_SelectedIndexChanged(Nothing, Nothing)
                    Vc4Type4_SelectedIndexChanged(Nothing, Nothing)
                Case Else
                    ' Re-enables VC-4 #1's rows and clears valrevexDisableText only on the set
                    ' visible in the current mode. The hidden set keeps the flag that
                    ' UpdateTUG3TypeControls gave it.
                    For iIndex As Integer = 0 To 2
                        If m_Tug3LblArray(iIndex) IsNot Nothing Then
                            m_Tug3LblArray(iIndex).Enabled = True
                        End If
                        'Tug3 Type is Bulk
                        If m_Tug3TypeIsBulk Then
                            m_Tug3TypeLblArray(iIndex).Visible = m_Tug3TypeIsBulk
                            m_Tug3TypeLblArray(iIndex).valrevexDisableText = False
                        Else 'Not Bulk
                            m_Tug3TypeCbArray(iIndex).Visible = Not m_Tug3TypeIsBulk
                            m_Tug3TypeCbArray(iIndex).valrevexDisableText = False
                        End If
                    Next
                    ' Same re-evaluation as in the type-2 case, so rows 3-11 recover from an
                    ' earlier type-3 lock when VC-4 #1 returns to type 1.
                    Vc4Type2_SelectedIndexChanged(Nothing, Nothing)
                    Vc4Type3_SelectedIndexChanged(Nothing, Nothing)
                    Vc4Type4_SelectedIndexChanged(Nothing, Nothing)
            End Select
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Governs rows 3-5 (VC-4 #2). It is also called directly from Vc4Type1's handler and returns
    ''' while Vc4Type1 holds a type above 2.
    ''' </summary>
    Private Sub Vc4Type2_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Vc4Type2.TextChanged
        Try
            'Return if this indexchanged was raised from the Vc4Type1 indexchanged event
            If Vc4Type2.valrevexDisableText Then Return

            'Return if the Vc4 Type cannot be determined
            If Vc4Type2 Is Nothing OrElse Vc4Type2.Text = "" Then Return

            ' Text with no positive type from ValueTag leaves the rows unchanged.
            Dim iVc4Type As Integer = Vc4Type2.ValueTag(Vc4Type2.Text)
            If iVc4Type < 1 Then Return

            ' Type 2 disables the three rows. Any other positive type re-enables them and clears
            ' the lock on the visible set only.
            Select Case iVc4Type
                Case 2
                    For iIndex As Integer = 3 To 5
                        If m_Tug3LblArray(iIndex) IsNot Nothing Then
                            m_Tug3LblArray(iIndex).Enabled = False
                        End If
                        'Tug3 Type is Bulk
                        If m_Tug3TypeIsBulk Then
                            If m_Tug3TypeLblArray(iIndex) IsNot Nothing Then
                                m_Tug3TypeLblArray(iIndex).valrevexDisableText = True
                                m_Tug3TypeLblArray(iIndex).Visible = m_Tug3TypeIsBulk
                            End If
                        Else 'Not Bulk
                            If m_Tug3TypeCbArray(iIndex) IsNot Nothing Then
                                m_Tug3TypeCbArray(iIndex).valrevexDisableText = True
                                m_Tug3TypeCbArray(iIndex).Visible = Not m_Tug3TypeIsBulk
                            End If
                        End If
                    Next
                Case Else
                    For iIndex As Integer = 3 To 5
                        If m_Tug3LblArray(iIndex) IsNot Nothing Then
                            m_Tug3LblArray(iIndex).Enabled = True
                        End If
                        'Tug3 Type is Bulk
                        If m_Tug3TypeIsBulk Then
                            m_Tug3TypeLblArray(iIndex).Visible = m_Tug3TypeIsBulk
                            m_Tug3TypeLblArray(iIndex).valrevexDisableText = False
                        Else 'Not Bulk
                            m_Tug3TypeCbArray(iIndex).Visible = Not m_Tug3TypeIsBulk
                            m_Tug3TypeCbArray(iIndex).valrevexDisableText = False
                        End If
                    Next
            End Select
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same logic as Vc4Type2's handler, applied to rows 6-8 (VC-4 #3).
    ''' </summary>
    Private Sub Vc4Type3_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Vc4Type3.TextChanged
        Try
            'Return if this indexchanged was raised from the Vc4Type1 indexchanged event
            If Vc4Type3.valrevexDisableText Then Return

            'Return if the Vc4 Type cannot be determined
            If Vc4Type3 Is Nothing OrElse Vc4Type3.Text = "" Then Return

            Dim iVc4Type As Integer = Vc4Type3.ValueTag(Vc4Type3.Text)
            If iVc4Type < 1 Then Return

            ' Type 2 locks rows 6-8; every other positive type unlocks the visible set.
            Select Case iVc4Type
                Case 2
                    For iIndex As Integer = 6 To 8
                        If m_Tug3LblArray(iIndex) IsNot Nothing Then
                            m_Tug3LblArray(iIndex).Enabled = False
                        End If
                        'Tug3 Type is Bulk
                        If m_Tug3TypeIsBulk Then
                            If m_Tug3TypeLblArray(iIndex) IsNot Nothing Then
                                m_Tug3TypeLblArray(iIndex).valrevexDisableText = True
                                m_Tug3TypeLblArray(iIndex).Visible = m_Tug3TypeIsBulk
                            End If
                        Else 'Not Bulk
                            If m_Tug3TypeCbArray(iIndex) IsNot Nothing Then
                                m_Tug3TypeCbArray(iIndex).valrevexDisableText = True
                                m_Tug3TypeCbArray(iIndex).Visible = Not m_Tug3TypeIsBulk
                            End If
                        End If
                    Next
                Case Else
                    For iIndex As Integer = 6 To 8
                        If m_Tug3LblArray(iIndex) IsNot Nothing Then
                            m_Tug3LblArray(iIndex).Enabled = True
                        End If
                        'Tug3 Type is Bulk
                        If m_Tug3TypeIsBulk Then
                            m_Tug3TypeLblArray(iIndex).Visible = m_Tug3TypeIsBulk
                            m_Tug3TypeLblArray(iIndex).valrevexDisableText = False
                        Else 'Not Bulk
                            m_Tug3TypeCbArray(iIndex).Visible = Not m_Tug3TypeIsBulk
                            m_Tug3TypeCbArray(iIndex).valrevexDisableText = False
                        End If
                    Next
            End Select
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Governs rows 9-11 (VC-4 #4). Unlike the VC-4 #2 and #3 handlers, it has no Case Else: only
    ''' types 1 and 2 change anything, and types above 2 leave the rows as they were.
    ''' </summary>
    Private Sub Vc4Type4_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Vc4Type4.TextChanged
        Try
            'Return if this indexchanged was raised from the Vc4Type1 indexchanged event
            If Vc4Type4.valrevexDisableText Then Return

            'Return if the Vc4 Type cannot be determined
            If Vc4Type4 Is Nothing OrElse Vc4Type4.Text = "" Then Return


            Dim iVc4Type As Integer = Vc4Type4.ValueTag(Vc4Type4.Text)
            If iVc4Type < 1 Then Return

            Select Case iVc4Type
                Case 2
                    For iIndex As Integer = 9 To 11
                        If m_Tug3LblArray(iIndex) IsNot Nothing Then
                            m_Tug3LblArray(iIndex).Enabled = False
                        End If

                        'Tug3 Type is Bulk
                        If m_Tug3TypeCbArray(iIndex) IsNot Nothing Then
                            ' Type 2 here locks both the combo and the label, not just the visible
                            ' set. Visibility still follows the mode flag.
                            m_Tug3TypeCbArray(iIndex).valrevexDisableText = True
                            m_Tug3TypeCbArray(iIndex).Visible = Not m_Tug3TypeIsBulk
                        End If

                        If m_Tug3TypeLblArray(iIndex) IsNot Nothing Then
                            m_Tug3TypeLblArray(iIndex).valrevexDisableText = True
                            m_Tug3TypeLblArray(iIndex).Visible = m_Tug3TypeIsBulk
                        End If
                    Next

                ' Type 1 enables the VC-4 #4 rows (indices 9-11) and clears valrevexDisableText
                ' only on the set shown in the current mode.
                Case 1
                    For iIndex As Integer = 9 To 11
                        If m_Tug3LblArray(iIndex) IsNot Nothing Then
                            m_Tug3LblArray(iIndex).Enabled = True
                        End If

                        ' Both sets have their visibility reapplied for the current mode before
                        ' the lock is cleared on the shown set.
                        m_Tug3TypeLblArray(iIndex).Visible = m_Tug3TypeIsBulk
                        m_Tug3TypeCbArray(iIndex).Visible = Not m_Tug3TypeIsBulk

                        'Tug3 Type is Bulk
                        If m_Tug3TypeIsBulk Then
                            m_Tug3TypeLblArray(iIndex).valrevexDisableText = False
                        Else
                            m_Tug3TypeCbArray(iIndex).valrevexDisableText = False
                        End If
                    Next
            End Select
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' This shows the label set when bulk and the combo set otherwise. It sets valrevexDisableText
    ''' on whichever set is hidden, for all twelve rows.
    ''' </summary>
    Private Sub UpdateTUG3TypeControls()
        ' Reads only the mode flag, never the VC-4 types. Any Nothing slot raises an exception
        ' that is swallowed, which ends the pass at that row.
        Try
            For iIndex As Integer = 0 To 11
                ' In bulk mode the combos get valrevexDisableText True and are hidden; in non-bulk
                ' mode both values flip.
                m_Tug3TypeCbArray(iIndex).valrevexDisableText = m_Tug3TypeIsBulk
                m_Tug3TypeCbArray(iIndex).Visible = Not m_Tug3TypeIsBulk

                ' The labels get the opposite values, so exactly one set per row is shown and
                ' unlocked. Row captions in m_Tug3LblArray keep their Enabled state.
                m_Tug3TypeLblArray(iIndex).valrevexDisableText = Not m_Tug3TypeIsBulk
                m_Tug3TypeLblArray(iIndex).Visible = m_Tug3TypeIsBulk
            Next
        Catch ex As Exception

        End Try
    End Sub
End Class
