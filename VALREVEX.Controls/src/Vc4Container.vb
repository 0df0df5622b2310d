''' <summary>
''' Drives one AUG-4 panel made of four VC-4 rows. Each row has a status label, loopback and
''' force-AIS controls, and three TUG-3 type slots, and each slot shows either a combo box or a
''' label. The constructor collects the designer controls into index arrays in which VC-4 row r owns
''' TUG-3 slots 3r to 3r+2, so the handlers can reach a row by index. The properties pass datapoint
''' names to the child controls; the loopback and force-AIS names get a per-VC-4 number built from
''' the tab index, so the tab index must be set before those names. The VC-4 #1 type handler picks
''' how many rows are disabled and then runs the handlers for rows 2 to 4, and bulk mode picks which
''' of the two slot sets is visible.
''' </summary>
Public Class Vc4Container

#Region "Private data"
    ' Private Data
    Private m_AugTabIndex As Integer = 0                                    ' the DP Array Index to be used for the datapoints
    ''' <summary>
    ''' Selects which TUG-3 type control set is in use. Every handler and UpdateTUG3TypeControls
    ''' read it, and it changes only through valrevexTug3IsBulk.
    ''' </summary>
    Private m_Tug3TypeIsBulk As Boolean = False
    ''' <summary>
    ''' One status label per VC-4 row. Index 0 to 3 matches the rows of the Vc4Type1 to Vc4Type4
    ''' controls.
    ''' </summary>
    Private m_Vc4StatusArray(3) As valrevexLabel
    ''' <summary>
    ''' Twelve TUG-3 type combo boxes. VC-4 row r (0 to 3) owns indices 3r to 3r+2, so the third
    ''' VC-4 (r = 2) uses 6, 7 and 8. The two label arrays below use the same slot layout.
    ''' </summary>
    Private m_Tug3TypeCbArray(11) As valrevexComboBox
    ''' <summary>
    ''' Bulk-mode counterparts of the combo boxes, slot for slot. Only these receive the TUG-3 type
    ''' datapoint name.
    ''' </summary>
    Private m_Tug3TypeLblArray(11) As valrevexLabel
    ''' <summary>
    ''' Plain captions for the twelve slots. The handlers only enable or disable them and never hide
    ''' them.
    ''' </summary>
    Private m_Tug3LblArray(11) As System.Windows.Forms.Label
    ''' <summary>
    ''' Base names kept as given, so the getters return them without the per-VC-4 number that the
    ''' child controls receive.
    ''' </summary>
    Private m_ForceAISDpName As String = String.Empty
    Private m_LoopbackDpName As String = String.Empty
#End Region

#Region "CONSTRUCTOR"
    ''' <summary>
    ''' The arrays must be filled after InitializeComponent has created the controls and before
    ''' UpdateTUG3TypeControls walks all twelve slots. Bulk mode starts off, so that call shows the
    ''' combo boxes, hides the labels and marks the labels' text disabled.
    ''' </summary>
    Sub New()
        '
        '
        InitializeComponent()
        '
        ' build the array for the Vc4Status Controls
        m_Vc4StatusArray(0) = Vc4Status1
        m_Vc4StatusArray(1) = Vc4Status2
        m_Vc4StatusArray(2) = Vc4Status3
        m_Vc4StatusArray(3) = Vc4Status4
        '
        ' build the array for the TUG-3 Type ComboBoxes
        m_Tug3TypeCbArray(0) = Vc4_1_Tug3_Type_1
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
        '
        ' build the array for the TUG-3 Type Labels (bulk mode)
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
        '
        ' build the label array for the TUG-3 Labels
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
        '
        UpdateTUG3TypeControls()
        '
    End Sub
#End Region

#Region "Vista .NET Public Properties"
    ''' <summary>
    ''' The index (zero-based) for the corresponding AUG sub-tab
    ''' </summary>
    ''' <remarks>
    ''' <para>
    ''' Default Value: 0
    ''' </para>
    ''' </remarks>
    <System.ComponentModel.Category("_VistaNET"), _
    System.ComponentModel.DefaultValue(0), _
    System.ComponentModel.Description("The index (zero-based) for the corresponding AUG sub-tab ")> _
    Public Property valrevexAugTabIndex() As Integer
        Get
            Return m_AugTabIndex
        End Get
        Set(ByVal value As Integer)
            '
            If (m_AugTabIndex = value) Then Exit Property
            '
            m_AugTabIndex = value
            ' Only the VC-4 #1 type control gets the tab index; types 2 to 4 get just a shared
            ' name. Because of the early exit above, setting 0 on a new control changes nothing,
            ' so the caption and number labels keep their designer text until a different index is
            ' set.
            Vc4Type1.valrevexDpArrayIndex = value
            '
            grpAUG4.Text = String.Format("AUG-4 #{0} Information", m_AugTabIndex + 1)
            '
            ' set the VC-4 numbers
            Select Case m_AugTabIndex
                ' The VC-4 numbers run from 4*index+1 to 4*index+4. Index 2 gives #9 to #12 and
                ' the caption "AUG-4 #3 Information". An index outside 0 to 3 still changes the
                ' caption but leaves the four number labels as they were.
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
                Case Else
            End Select
            '
        End Set
    End Property
    '
    ''' <summary>
    ''' The datapoint name for VC4_Type 2 to 4 datapoint
    ''' </summary>
    ''' <remarks>
    ''' <para>
    ''' Default Value: 0
    ''' </para>
    ''' </remarks>
    <System.ComponentModel.Category("_VistaNET"), _
    System.ComponentModel.DefaultValue(0), _
    System.ComponentModel.Description("The datapoint name for VC4_Type 2 to 4 datapoint")> _
    Public Property valrevexVc4Type2To4DpName() As String
        Get
            ' Reads Vc4Type2 only; the setter gives all three controls the same name.
            Return Vc4Type2.valrevexDpName
        End Get
        Set(ByVal sDpName As String)
            '
            Vc4Type2.valrevexDpName = sDpName
            Vc4Type3.valrevexDpName = sDpName
            Vc4Type4.valrevexDpName = sDpName
            '
        End Set
    End Property
    '
    ''' <summary>
    ''' The datapoint name for Status datapoint
    ''' </summary>
    ''' <remarks>
    ''' <para>
    ''' Default Value: 0
    ''' </para>
    ''' </remarks>
    <System.ComponentModel.Category("_VistaNET"), _
    System.ComponentModel.DefaultValue(0), _
    System.ComponentModel.Description("The datapoint name for Status datapoint")> _
    Public Property valrevexStatusDpName() As String
        Get
            ' Only the first label is read back. The setter gives all four status labels the same
            ' name and adds no row number, unlike the loopback and force-AIS names.
            Return m_Vc4StatusArray(0).valrevexDpName
        End Get
        Set(ByVal sDpName As String)
            For i As Integer = 0 To m_Vc4StatusArray.GetUpperBound(0)
                m_Vc4StatusArray(i).valrevexDpName = sDpName
            Next
        End Set
    End Property
    '
    ''' <summary>
    ''' The datapoint name for Tug3 Type datapoint
    ''' </summary>
    ''' <remarks>
    ''' <para>
    ''' Default Value: 0
    ''' </para>
    ''' </remarks>
    <System.ComponentModel.Category("_VistaNET"), _
    System.ComponentModel.DefaultValue(0), _
    System.ComponentModel.Description("The datapoint name for Tug3 Type datapoint")> _
    Public Property valrevexTug3TypeDpName() As String
        Get
            ' The name goes to the twelve bulk-mode labels only; the combo boxes get no datapoint
            ' name here.
            Return m_Tug3TypeLblArray(0).valrevexDpName
        End Get
        Set(ByVal sDpName As String)
            For i As Integer = 0 To m_Tug3TypeLblArray.GetUpperBound(0)
                m_Tug3TypeLblArray(i).valrevexDpName = sDpName
            Next
        End Set
    End Property
    '
    ''' <summary>
    ''' The datapoint name for Loopback datapoint
    ''' </summary>
    ''' <remarks>
    ''' <para>
    ''' Default Value: 0
    ''' </para>
    ''' </remarks>
    <System.ComponentModel.Category("_VistaNET"), _
    System.ComponentModel.DefaultValue(0), _
    System.ComponentModel.Description("The datapoint name for Loopback datapoint")> _
    Public Property valrevexLoopbackDpName() As String
        Get
            Return m_LoopbackDpName
        End Get
        Set(ByVal sDpName As String)
            '
            m_LoopbackDpName = sDpName
            ' The suffix uses the tab index at the moment this name is set, and changing
            ' valrevexAugTabIndex later does not rebuild it. So set valrevexAugTabIndex first. With
            ' tab index 1, the four names end in 5, 6, 7 and 8.
            Vc4Loopback1.valrevexDpName = String.Format("{0}{1}", m_LoopbackDpName, (m_AugTabIndex * 4) + 1)
            Vc4Loopback2.valrevexDpName = String.Format("{0}{1}", m_LoopbackDpName, (m_AugTabIndex * 4) + 2)
            Vc4Loopback3.valrevexDpName = String.Format("{0}{1}", m_LoopbackDpName, (m_AugTabIndex * 4) + 3)
            Vc4Loopback4.valrevexDpName = String.Format("{0}{1}", m_LoopbackDpName, (m_AugTabIndex * 4) + 4)
            '
        End Set
    End Property
    '
    ''' <summary>
    ''' The datapoint name for ForceAIS datapoint
    ''' </summary>
    ''' <remarks>
    ''' <para>
    ''' Default Value: 0
    ''' </para>
    ''' </remarks>
    <System.ComponentModel.Category("_VistaNET"), _
    System.ComponentModel.DefaultValue(0), _
    System.ComponentModel.Description("The datapoint name for ForceAIS datapoint")> _
    Public Property valrevexForceAISDpName() As String
        Get
            Return m_ForceAISDpName
        End Get
        Set(ByVal sDpName As String)
            '
            m_ForceAISDpName = sDpName
            ' The rule is the same as for the loopback names: each control gets the base name plus
            ' 4*index+1 to 4*index+4, fixed when this setter runs. Tab index 3 gives suffixes 13,
            ' 14, 15 and 16.
            Vc4ForceAis1.valrevexDpName = String.Format("{0}{1}", m_ForceAISDpName, (m_AugTabIndex * 4) + 1)
            Vc4ForceAis2.valrevexDpName = String.Format("{0}{1}", m_ForceAISDpName, (m_AugTabIndex * 4) + 2)
            Vc4ForceAis3.valrevexDpName = String.Format("{0}{1}", m_ForceAISDpName, (m_AugTabIndex * 4) + 3)
            Vc4ForceAis4.valrevexDpName = String.Format("{0}{1}", m_ForceAISDpName, (m_AugTabIndex * 4) + 4)
            '
        End Set
    End Property
    '
    ''' <summary>
    ''' sets the TUG-3 type bulk mode
    ''' </summary>
    ''' <remarks>
    ''' When active the TUG-3 type combo boxes are disabled and hidden and the TUG-3 type labels are shown instead.
    ''' </remarks>
    <System.ComponentModel.DefaultValue(0), _
    System.ComponentModel.Category("_VistaNET"), _
    System.ComponentModel.Description("The datapoint name for CbwModes datapoint")> _
   Public Property valrevexTug3IsBulk() As Boolean
        '
        Get
            Return m_Tug3TypeIsBulk
        End Get
        '
        Set(ByVal bTug3isBulk As Boolean)
            '
            If m_Tug3TypeIsBulk <> bTug3isBulk Then
                ' The update runs only on a real change. It sets the disable state of all twelve
                ' slots from the mode alone and does not rerun the VC-4 type handlers, so row
                ' states those handlers had set are replaced.
                m_Tug3TypeIsBulk = bTug3isBulk
                UpdateTUG3TypeControls()
            End If
            '
        End Set
    End Property
#End Region

#Region "Event Handlers"
    ''' <summary>
    ''' Runs on every TextChanged of the VC-4 #1 type control. ValueTag turns the shown text into a
    ''' number. Example: value 3 disables every row, value 2 disables row 1 only, and value 1
    ''' enables row 1. In the last two cases rows 2 to 4 are then rebuilt from their own type
    ''' controls.
    ''' </summary>
    Private Sub Vc4Type1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Vc4Type1.TextChanged
        Dim i As Integer
        ' Any exception ends the handler without reaching the caller. Rows may then stay partly
        ' updated.
        Try
            ' leave on null strings
            If Vc4Type1 Is Nothing OrElse Vc4Type1.Text = "" Then Exit Sub
            '
            ' get the datapoint value of the associated label
            Dim iVc4typeDPValue As Integer = Vc4Type1.ValueTag(Vc4Type1.Text)
            ' Empty text or a value below 1 leaves every row exactly as it was.
            If iVc4typeDPValue < 1 Then Exit Sub
            '
            'disable or enable the Vc4Type dropdowns according to the Vc4Type1 value
            Vc4Type2.valrevexDisableText = (iVc4typeDPValue > 2)
            ' Types 2 to 4 share the flag of type 2. Their handlers return at once while it is
            ' true, so with a value above 2 their rows keep the state set in this handler.
            Vc4Type3.valrevexDisableText = Vc4Type2.valrevexDisableText
            Vc4Type4.valrevexDisableText = Vc4Type2.valrevexDisableText
            '
            'disable or enable the TUG3 UserControls according to VC4Type1 value
            Select Case iVc4typeDPValue
                ' Value 3 disables everything: four status labels, twelve captions, and the twelve
                ' slots of the current mode. The handlers for rows 2 to 4 are not called here, and
                ' they would return at once because of the flag set above.
                Case 3
                    'disable all 4 valrevexLabels VC4_X_Status
                    For i = 0 To 3
                        If Not m_Vc4StatusArray(i) Is Nothing Then m_Vc4StatusArray(i).valrevexDisableText = True
                    Next
                    'disable all 12 TUG-3 labels
                    For i = 0 To 11
                        If Not m_Tug3LblArray(i) Is Nothing Then m_Tug3LblArray(i).Enabled = False
                        ' Only the set that matches the mode is disabled. Its Visible is set from
                        ' the mode, which gives True in either branch, so the other set stays
                        ' hidden.
                        If m_Tug3TypeIsBulk Then
                            If Not m_Tug3TypeLblArray(i) Is Nothing Then
                                m_Tug3TypeLblArray(i).valrevexDisableText = True
                                m_Tug3TypeLblArray(i).Visible = m_Tug3TypeIsBulk
                            End If
                        Else
                            If Not m_Tug3TypeCbArray(i) Is Nothing Then
                                m_Tug3TypeCbArray(i).valrevexDisableText = True
                                m_Tug3TypeCbArray(i).Visible = Not m_Tug3TypeIsBulk
                            End If
                        End If
                    Next
                ' Value 2 disables only row 1 (status index 0, slots 0 to 2). Since 2 is not above
                ' 2, types 2 to 4 stay enabled, and the three calls below let each row reapply its
                ' own state. For example, they clear the full disable left by an earlier value 3.
                Case 2
                    'disable VC4_X_Status_1
                    If Not m_Vc4StatusArray(0) Is Nothing Then m_Vc4StatusArray(0).valrevexDisableText = True
                    'disable TUG-3 labels and comboboxes #1 to 3
                    For i = 0 To 2
                        If Not m_Tug3LblArray(i) Is Nothing Then m_Tug3LblArray(i).Enabled = False
                        If m_Tug3TypeIsBulk Then
                            If Not m_Tug3TypeLblArray(i) Is Nothing Then
                                m_Tug3TypeLblArray(i).valrevexDisableText = True
                                m_Tug3TypeLblArray(i).Visible = m_Tug3TypeIsBulk
                            End If
                        Else
                            If Not m_Tug3TypeCbArray(i) Is Nothing Then
                                m_Tug3TypeCbArray(i).valrevexDisableText = True
                                m_Tug3TypeCbArray(i).Visible = Not m_Tug3TypeIsBulk
                            End If
                        End If
                    Next
                    '
                    'check other comboboxes SelectionChangeCommited event
                    Vc4Type2_SelectedIndexChanged(Nothing, Nothing)
                    Vc4Type3_SelectedIndexChanged(Nothing, Nothing)
                    Vc4Type4_SelectedIndexChanged(Nothing, Nothing)
                    '
                Case Else
                    'enable VC4_X_Status_1
                    If Not m_Vc4StatusArray(0) Is Nothing Then m_Vc4StatusArray(0).valrevexDisableText = False
                    'enable TUG-3 labels and comboboxes #1 to 3
                    For i = 0 To 2
                        ' Only row 1's slots are enabled here. Rows 2 to 4 are restored by the
                        ' handler calls that follow, not by this loop.
                        If Not m_Tug3LblArray(i) Is Nothing Then m_Tug3LblArray(i).Enabled = True
                        If m_Tug3TypeIsBulk Then
                            m_Tug3TypeLblArray(i).Visible = m_Tug3TypeIsBulk
                            m_Tug3TypeLblArray(i).valrevexDisableText = False
                        Else
                            m_Tug3TypeCbArray(i).Visible = Not m_Tug3TypeIsBulk
                            m_Tug3TypeCbArray(i).valrevexDisableText = False
                        End If
                    Next
                    '
                    'check other comboboxes SelectionChangeCommited event
                    Vc4Type2_SelectedIndexChanged(Nothing, Nothing)
                    ' These calls pass Nothing because those handlers read neither argument. A row
                    ' whose control has empty text or a value below 1 keeps its current state,
                    ' even if value 3 had disabled it before. With a value of 4 or more the flag
                    ' set above makes all three calls return at once.
                    Vc4Type3_SelectedIndexChanged(Nothing, Nothing)
                    Vc4Type4_SelectedIndexChanged(Nothing, Nothing)
                    '
            End Select
            '
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Handler for the second VC-4 row, also called by the VC-4 #1 handler. Value 2 disables row 2
    ''' (status index 1, slots 3 to 5), and any other value of 1 or more enables it again. It does
    ''' nothing while Vc4Type2 is marked disabled, which is how value 3 on VC-4 #1 keeps this row
    ''' off.
    ''' </summary>
    Private Sub Vc4Type2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Vc4Type2.TextChanged
        Dim iTmpVc4type2DPValue As Integer
        Dim iTmpTUG3CBstIndex As Integer
        '
        Try
            If Vc4Type2.valrevexDisableText Then Exit Sub
            ' leave on null strings
            If Vc4Type2 Is Nothing OrElse Vc4Type2.Text = "" Then Exit Sub
            ' get the datapoint value of the associated label
            iTmpVc4type2DPValue = Vc4Type2.ValueTag(Vc4Type2.Text)
            If iTmpVc4type2DPValue < 1 Then Exit Sub
            '
            Select Case iTmpVc4type2DPValue
                ' Besides the status label, the captions of slots 3 to 5 are disabled, together
                ' with the slot controls of the current mode.
                Case 2
                    '2_Status_valrevexDisableText = True
                    If Not m_Vc4StatusArray(1) Is Nothing Then m_Vc4StatusArray(1).valrevexDisableText = True
                    'disable TUG-3 labels and comboboxes #4 to 6
                    For iTmpTUG3CBstIndex = 3 To 5
                        If Not m_Tug3LblArray(iTmpTUG3CBstIndex) Is Nothing Then m_Tug3LblArray(iTmpTUG3CBstIndex).Enabled = False
                        If m_Tug3TypeIsBulk Then
                            If Not m_Tug3TypeLblArray(iTmpTUG3CBstIndex) Is Nothing Then
                                m_Tug3TypeLblArray(iTmpTUG3CBstIndex).valrevexDisableText = True
                                m_Tug3TypeLblArray(iTmpTUG3CBstIndex).Visible = m_Tug3TypeIsBulk
                            End If
                        Else
                            If Not m_Tug3TypeCbArray(iTmpTUG3CBstIndex) Is Nothing Then
                                m_Tug3TypeCbArray(iTmpTUG3CBstIndex).valrevexDisableText = True
                                m_Tug3TypeCbArray(iTmpTUG3CBstIndex).Visible = Not m_Tug3TypeIsBulk
                            End If
                        End If
                    Next
                ' Any value other than 2 restores the row, including values the VC-4 #1 handler
                ' treats specially.
                Case Else
                    '2_Status_valrevexDisableText = False
                    If Not m_Vc4StatusArray(1) Is Nothing Then m_Vc4StatusArray(1).valrevexDisableText = False
                    'enable TUG-3 labels and comboboxes #4 to 6
                    For iTmpTUG3CBstIndex = 3 To 5
                        If Not m_Tug3LblArray(iTmpTUG3CBstIndex) Is Nothing Then m_Tug3LblArray(iTmpTUG3CBstIndex).Enabled = True
                        If m_Tug3TypeIsBulk Then
                            m_Tug3TypeLblArray(iTmpTUG3CBstIndex).Visible = m_Tug3TypeIsBulk
                            m_Tug3TypeLblArray(iTmpTUG3CBstIndex).valrevexDisableText = False
                        Else
                            m_Tug3TypeCbArray(iTmpTUG3CBstIndex).Visible = Not m_Tug3TypeIsBulk
                            m_Tug3TypeCbArray(iTmpTUG3CBstIndex).valrevexDisableText = False
                        End If
                    Next
            End Select
            '
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same rules as the row 2 handler, applied to status index 2 and slots 6 to 8. It is also
    ''' skipped while Vc4Type3 is marked disabled from the VC-4 #1 value.
    ''' </summary>
    Private Sub Vc4Type3_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Vc4Type3.TextChanged
        Dim iTmpVc4typeDPValue As Integer
        Dim iTmpTUG3CBstIndex As Integer
        '
        Try
            If Vc4Type3.valrevexDisableText Then Exit Sub
            ' leave on null strings
            If Vc4Type3 Is Nothing OrElse Vc4Type3.Text = "" Then Exit Sub
            ' get the datapoint value of the associated label
            iTmpVc4typeDPValue = Vc4Type3.ValueTag(Vc4Type3.Text)
            If iTmpVc4typeDPValue < 1 Then Exit Sub
            '
            Select Case iTmpVc4typeDPValue
                ' Value 2 greys out the third VC-4's status and its three TUG-3 slots.
                Case 2
                    '3_Status_valrevexDisableText = True
                    If Not m_Vc4StatusArray(2) Is Nothing Then m_Vc4StatusArray(2).valrevexDisableText = True
                    'disable TUG-3 labels and comboboxes #7 to 9
                    For iTmpTUG3CBstIndex = 6 To 8
                        If Not m_Tug3LblArray(iTmpTUG3CBstIndex) Is Nothing Then m_Tug3LblArray(iTmpTUG3CBstIndex).Enabled = False
                        If m_Tug3TypeIsBulk Then
                            If Not m_Tug3TypeLblArray(iTmpTUG3CBstIndex) Is Nothing Then
                                m_Tug3TypeLblArray(iTmpTUG3CBstIndex).valrevexDisableText = True
                                m_Tug3TypeLblArray(iTmpTUG3CBstIndex).Visible = m_Tug3TypeIsBulk
                            End If
                        Else
                            If Not m_Tug3TypeCbArray(iTmpTUG3CBstIndex) Is Nothing Then
                                m_Tug3TypeCbArray(iTmpTUG3CBstIndex).valrevexDisableText = True
                                m_Tug3TypeCbArray(iTmpTUG3CBstIndex).Visible = Not m_Tug3TypeIsBulk
                            End If
                        End If
                    Next
                ' Re-enables status index 2 and slots 6 to 8 in the current mode's control set.
                Case Else
                    'enable VC4_X_Status_3
                    If Not m_Vc4StatusArray(2) Is Nothing Then m_Vc4StatusArray(2).valrevexDisableText = False
                    'enable TUG-3 labels and comboboxes #7 to 9
                    For iTmpTUG3CBstIndex = 6 To 8
                        If Not m_Tug3LblArray(iTmpTUG3CBstIndex) Is Nothing Then m_Tug3LblArray(iTmpTUG3CBstIndex).Enabled = True
                        If m_Tug3TypeIsBulk Then
                            m_Tug3TypeLblArray(iTmpTUG3CBstIndex).Visible = m_Tug3TypeIsBulk
                            m_Tug3TypeLblArray(iTmpTUG3CBstIndex).valrevexDisableText = False
                        Else
                            m_Tug3TypeCbArray(iTmpTUG3CBstIndex).Visible = Not m_Tug3TypeIsBulk
                            m_Tug3TypeCbArray(iTmpTUG3CBstIndex).valrevexDisableText = False
                        End If
                    Next
            End Select
            '
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same rules for the fourth VC-4, covering status index 3 and slots 9 to 11. It is also
    ''' reached through the VC-4 #1 handler's calls with Nothing arguments.
    ''' </summary>
    Private Sub Vc4Type4_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Vc4Type4.TextChanged
        Dim iTmpVc4typeDPValue As Integer
        Dim iTmpTUG3CBstIndex As Integer
        '
        Try
            If Vc4Type4.valrevexDisableText Then Exit Sub
            ' leave on null strings
            If Vc4Type4 Is Nothing OrElse Vc4Type4.Text = "" Then Exit Sub
            ' get the datapoint value of the associated label
            iTmpVc4typeDPValue = Vc4Type4.ValueTag(Vc4Type4.Text)
            If iTmpVc4typeDPValue < 1 Then Exit Sub
            '
            Select Case iTmpVc4typeDPValue
                ' Value 2 disables the status and slots 9 to 11, as in the other rows' handlers.
                Case 2
                    '4_Status_valrevexDisableText = True
                    If Not m_Vc4StatusArray(3) Is Nothing Then m_Vc4StatusArray(3).valrevexDisableText = True
                    'disable TUG-3 labels and comboboxes #10 to 12
                    For iTmpTUG3CBstIndex = 9 To 11
                        If Not m_Tug3LblArray(iTmpTUG3CBstIndex) Is Nothing Then m_Tug3LblArray(iTmpTUG3CBstIndex).Enabled = False
                        If m_Tug3TypeIsBulk Then
                            If Not m_Tug3TypeLblArray(iTmpTUG3CBstIndex) Is Nothing Then
                                m_Tug3TypeLblArray(iTmpTUG3CBstIndex).valrevexDisableText = True
                                m_Tug3TypeLblArray(iTmpTUG3CBstIndex).Visible = m_Tug3TypeIsBulk
                            End If
                        Else
                            If Not m_Tug3TypeCbArray(iTmpTUG3CBstIndex) Is Nothing Then
                                m_Tug3TypeCbArray(iTmpTUG3CBstIndex).valrevexDisableText = True
                                m_Tug3TypeCbArray(iTmpTUG3CBstIndex).Visible = Not m_Tug3TypeIsBulk
                            End If
                        End If
                    Next
                ' Any value other than 2 re-enables row 4, as rows 2 and 3 do.
                Case Else
                    '4_Status_valrevexDisableText = False
                    If Not m_Vc4StatusArray(3) Is Nothing Then m_Vc4StatusArray(3).valrevexDisableText = False
                    'enable TUG-3 labels and comboboxes #10 to 12
                    For iTmpTUG3CBstIndex = 9 To 11
                        If Not m_Tug3LblArray(iTmpTUG3CBstIndex) Is Nothing Then m_Tug3LblArray(iTmpTUG3CBstIndex).Enabled = True
                        If m_Tug3TypeIsBulk Then
                            m_Tug3TypeLblArray(iTmpTUG3CBstIndex).Visible = m_Tug3TypeIsBulk
                            m_Tug3TypeLblArray(iTmpTUG3CBstIndex).valrevexDisableText = False
                        Else
                            m_Tug3TypeCbArray(iTmpTUG3CBstIndex).Visible = Not m_Tug3TypeIsBulk
                            m_Tug3TypeCbArray(iTmpTUG3CBstIndex).valrevexDisableText = False
                        End If
                    Next
            End Select
            '
        Catch ex As Exception

        End Try
    End Sub

#End Region

#Region "Private Functions and Subs"

    ''' <summary>
    ''' Updates the Visibilty of the TUG-3 Comboboxes and TUG-3 Labels according to the TUG-3 Bulk Mode
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub UpdateTUG3TypeControls()

        Dim i As Integer

        ' An exception stops the loop quietly, and later slots keep their previous visibility and
        ' state.
        Try
            ' In every slot exactly one control is visible. In bulk mode the label is shown and
            ' active while the combo box is hidden and disabled; otherwise it is the reverse. The
            ' VC-4 type values are not consulted, so rows disabled by the handlers come back
            ' enabled in the new set.
            For i = 0 To 11
                m_Tug3TypeCbArray(i).valrevexDisableText = m_Tug3TypeIsBulk
                m_Tug3TypeCbArray(i).Visible = Not m_Tug3TypeIsBulk
                m_Tug3TypeLblArray(i).valrevexDisableText = Not m_Tug3TypeIsBulk
                m_Tug3TypeLblArray(i).Visible = m_Tug3TypeIsBulk
            Next
        Catch
        End Try

    End Sub


#End Region



End Class
