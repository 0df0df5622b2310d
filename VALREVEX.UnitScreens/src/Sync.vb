' Shows a unit's sync state on a tabbed screen and keeps its labels and fields consistent with the
' values the base control writes into them. The constructor registers the controls nested two
' levels inside each tab page with the base class under that tab's index. Switching tabs passes
' the new index to SelectedCollectionIndex. TextChanged handlers react to displayed values: the
' sync source highlights one label and may disable the BITS status fields, the mode and lock state
' disable other fields, and each LBO metre range is mirrored as a feet range. A highlighted label
' is also the condition for its mouse-over help in lblHelp, and leaving a label clears that help.
Partial Public Class Sync
    Inherits UnitBaseControl

    Public Sub New()

        'This call is required by the Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
        SetCollectionsNumber(MainTabControl.TabPages.Count)
        ' The collection count is set from the tab count before any control is registered, and j
        ' then tracks the tab index, so a control inside a container on the second tab is
        ' registered with index 1. Only the children of each tab's direct children reach
        ' AddDpControl, so a control placed straight on a tab page is not registered.
        Dim j As Integer = 0
        Dim i As TabPage
        Dim o As Control
        For Each i In MainTabControl.TabPages
            For Each p As Control In i.Controls
                For Each o In p.Controls
                    AddDpControl(o, j)
                Next
            Next
            j += 1
        Next

        ' The handler is attached only after registration finishes, so a tab change during
        ' construction does not run it.
        AddHandler MainTabControl.SelectedIndexChanged, AddressOf MainTabControl_SelectedIndexChanged
    End Sub

    <System.CLSCompliant(False)> _
    Protected Overrides Property Unit() As Global.VALREVEX.Service.Data.IUnit
        Get
            Return MyBase.Unit
        End Get
        Set(ByVal value As Global.VALREVEX.Service.Data.IUnit)
            ' Both views are hidden while the base property takes the new unit, and a failure is
            ' passed to TransferError rather than thrown to the caller.
            Try
                rstTie.Visible = False
                MainTabControl.Visible = False
                MyBase.Unit = value
            Catch ex As Exception
                TransferError(ex, "Unit set")
            Finally
                ' This runs whether or not the base setter failed: rstTie always comes back, but
                ' the tabs reappear only for a non-Nothing unit, so assigning Nothing leaves
                ' MainTabControl hidden.
                rstTie.Visible = True
                MainTabControl.Visible = value IsNot Nothing
            End Try
        End Set
    End Property

    Private Sub MainTabControl_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The selected page is hidden under a wait cursor while SelectedCollectionIndex takes the
        ' new index, then shown again. Any error, such as an index with no matching page, falls
        ' into the empty Catch, and the Finally still restores the cursor and clears help left
        ' over from the previous tab.
        Try
            Dim index As Integer = MainTabControl.SelectedIndex
            Dim tab As TabPage = MainTabControl.TabPages.Item(index)

            Cursor = Cursors.WaitCursor
            tab.Visible = False
            SelectedCollectionIndex = index
            tab.Visible = True
        Catch
            ' ignore errors
        Finally
            Cursor = Cursors.Default
            lblHelp.Text = ""
        End Try
    End Sub

    Private Sub SyncSrc_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SyncSrc.TextChanged
        ' At most one of the seven source labels ends up WhiteSmoke, or none if the text matches
        ' no case, and that colour is what the MouseEnter handlers below test. The flag is True
        ' only for the two Line sources, so those disable the BITS status, ESF and BPV fields
        ' through ShowLine, and every other source re-enables them.
        Dim Internal As Boolean = False

        lblBitsA.BackColor = SystemColors.Control
        lblBitsB.BackColor = SystemColors.Control
        lblLineX.BackColor = SystemColors.Control
        lblLineY.BackColor = SystemColors.Control
        lblAltSync.BackColor = SystemColors.Control
        lblHoldover.BackColor = SystemColors.Control
        lblInternal.BackColor = SystemColors.Control

        Select Case SyncSrc.Text
            Case "Alt"
                lblAltSync.BackColor = Color.WhiteSmoke
            Case "Bits-A"
                lblBitsA.BackColor = Color.WhiteSmoke
            Case "Bits-B"
                lblBitsB.BackColor = Color.WhiteSmoke
            Case "Line-X (Left)"
                lblLineX.BackColor = Color.WhiteSmoke
                Internal = True
            Case "Line-Y (Right)"
                lblLineY.BackColor = Color.WhiteSmoke
                Internal = True
            Case "Holdover"
                lblHoldover.BackColor = Color.WhiteSmoke
            Case "Internal"
                lblInternal.BackColor = Color.WhiteSmoke
        End Select
        ShowLine(Internal)
    End Sub

    ''' <summary>
    ''' Sets one disable flag on all six A and B status fields together, and passing False undoes an
    ''' earlier True.
    ''' </summary>
    Public Sub ShowLine(ByVal hide As Boolean)
        BitsInStatusA.valrevexDisableText = hide
        BitsInStatusB.valrevexDisableText = hide
        EsfA.valrevexDisableText = hide
        EsfB.valrevexDisableText = hide
        BpvA.valrevexDisableText = hide
        BpvB.valrevexDisableText = hide
    End Sub
    'Blank the phase error if FLock is not Locked
    Private Sub FLock_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FLock.TextChanged
        PhaseError.valrevexDisableText = FLock.Text <> "Locked"
    End Sub

    ''' <summary>
    ''' Mode text starting with "Line" disables the tie, cm tie, m tie and Fofs fields on both
    ''' sides, and any other text, including empty text, re-enables them.
    ''' </summary>
    Private Sub Mode_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Mode.TextChanged
        Try
            Dim Normal As Boolean
            Normal = Mode.Text.StartsWith("Line")
            TieA.valrevexDisableText = Normal
            TieB.valrevexDisableText = Normal

            cmTieA.valrevexDisableText = Normal
            cmTieB.valrevexDisableText = Normal

            mTieA.valrevexDisableText = Normal
            mTieB.valrevexDisableText = Normal

            FofsA.valrevexDisableText = Normal
            FofsB.valrevexDisableText = Normal

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Picks the feet range by how the BITS-A metre text ends, so text ending in "-80 m" shows
    ''' "133-266 ft". Text with any other ending, including empty text, shows "changed".
    ''' </summary>
    Private Sub LbomA_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LbomA.TextChanged
        If LbomA.Text.EndsWith("-40 m") Then
            LbofA.Text = "0-133 ft"
        ElseIf LbomA.Text.EndsWith("-80 m") Then
            LbofA.Text = "133-266 ft"
        ElseIf LbomA.Text.EndsWith("-120 m") Then
            LbofA.Text = "266-399 ft"
        ElseIf LbomA.Text.EndsWith("-160 m") Then
            LbofA.Text = "399-533 ft"
        ElseIf LbomA.Text.EndsWith("-200 m") Then
            LbofA.Text = "533-655 ft"
        Else
            LbofA.Text = "changed"
        End If
    End Sub

    ''' <summary>
    ''' Same mapping as LbomA_TextChanged, applied to the BITS-B pair.
    ''' </summary>
    Private Sub LbomB_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LbomB.TextChanged
        If LbomB.Text.EndsWith("-40 m") Then
            LbofB.Text = "0-133 ft"
        ElseIf LbomB.Text.EndsWith("-80 m") Then
            LbofB.Text = "133-266 ft"
        ElseIf LbomB.Text.EndsWith("-120 m") Then
            LbofB.Text = "266-399 ft"
        ElseIf LbomB.Text.EndsWith("-160 m") Then
            LbofB.Text = "399-533 ft"
        ElseIf LbomB.Text.EndsWith("-200 m") Then
            LbofB.Text = "533-655 ft"
        Else
            LbofB.Text = "changed"
        End If
    End Sub

#Region "Mouse Enter/Exit"
    ''' <summary>
    ''' Each enter handler writes help only while its label has the WhiteSmoke highlight from
    ''' SyncSrc_TextChanged, so hovering over an unselected source leaves lblHelp as it was.
    ''' </summary>
    Private Sub lblBitsAEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblBitsA.MouseEnter
        If lblBitsA.BackColor.Equals(Color.WhiteSmoke) Then
            lblHelp.Text = "Currently selected Sync source is BITS-A clock input (Slave mode nodes only)"
        End If
    End Sub
    Private Sub lblBitsBEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblBitsB.MouseEnter
        If lblBitsB.BackColor.Equals(Color.WhiteSmoke) Then
            lblHelp.Text = "Currently selected Sync source is BITS-B clock input (Slave mode nodes only)"
        End If
    End Sub
    Private Sub lblLineXEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblLineX.MouseEnter
        If lblLineX.BackColor.Equals(Color.WhiteSmoke) Then
            lblHelp.Text = "Currently selected Sync source is Line-X (Left JMUX unit). Used at Normal mode nodes only"
        End If
    End Sub
    Private Sub lblLineYEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblLineY.MouseEnter
        If lblLineY.BackColor.Equals(Color.WhiteSmoke) Then
            lblHelp.Text = "Currently selected Sync source is Line-Y (Right JMUX unit). Used at Normal mode nodes only"
        End If
    End Sub
    Private Sub lblAltSyncEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblAltSync.MouseEnter
        If lblAltSync.BackColor.Equals(Color.WhiteSmoke) Then
            lblHelp.Text = "Currently selected Sync source is the alternate sync unit"
        End If
    End Sub

    Private Sub lblHoldoverEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblHoldover.MouseEnter
        If lblHoldover.BackColor.Equals(Color.WhiteSmoke) Then
            lblHelp.Text = "Sync timing is maintained to the Bellcore TA-NWT-000253 specifications (+/-4.6 ppm over 24hrs, with temperature change of 32 degrees Fahrenheit). Unit is either in a test mode, or BOTH BITS clocks may have failed."
        End If
    End Sub

    Private Sub lblInternalEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblInternal.MouseEnter
        If lblInternal.BackColor.Equals(Color.WhiteSmoke) Then
            lblHelp.Text = "Currently selected Sync source is Internal (Slave mode nodes only)"
        End If
    End Sub
    ''' <summary>
    ''' The LBO labels show help unconditionally, and the A and B texts include the feet range
    ''' currently mirrored from LbomA or LbomB.
    ''' </summary>
    Private Sub lblLbofEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblLbof.MouseEnter
        lblHelp.Text = "DS1 LBO setting (ft) for BITS outputs"
    End Sub

    Private Sub LbofAEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LbofA.MouseEnter
        lblHelp.Text = "LBO setting for BITS-A output is " + LbofA.Text
    End Sub
    Private Sub LbofBEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LbofB.MouseEnter
        lblHelp.Text = "LBO setting for BITS-B output is " + LbofB.Text
    End Sub

    ''' <summary>
    ''' Every leave handler clears lblHelp, whether or not the matching enter handler wrote
    ''' anything.
    ''' </summary>
    Private Sub lblBitsAExit(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblBitsA.MouseLeave
        lblHelp.Text = ""
    End Sub
    Private Sub lblBitsBExit(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblBitsB.MouseLeave
        lblHelp.Text = ""
    End Sub
    Private Sub lblLineXExit(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblLineX.MouseLeave
        lblHelp.Text = ""
    End Sub
    Private Sub lblLineYExit(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblLineY.MouseLeave
        lblHelp.Text = ""
    End Sub
    Private Sub lblAltSyncExit(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblAltSync.MouseLeave
        lblHelp.Text = ""
    End Sub

    Private Sub lblHoldoverExit(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblHoldover.MouseLeave
        lblHelp.Text = ""
    End Sub
    Private Sub lblInternalExit(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblInternal.MouseLeave
        lblHelp.Text = ""
    End Sub

    Private Sub lblLbofExit(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblLbof.MouseLeave
        lblHelp.Text = ""
    End Sub
    Private Sub LbofAExit(ByVal sender As Object, ByVal e As System.EventArgs) Handles LbofA.MouseLeave
        lblHelp.Text = ""
    End Sub
    Private Sub lbofbExit(ByVal sender As Object, ByVal e As System.EventArgs) Handles LbofB.MouseLeave
        lblHelp.Text = ""
    End Sub
#End Region

End Class
