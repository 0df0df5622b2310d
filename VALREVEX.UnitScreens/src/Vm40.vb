''' <summary>
''' A unit screen form that greys out a port's row of fields when that port's enable box is cleared,
''' and switches its usage figures between percent and Mb/s labels. The constructor passes each
''' control nested one level inside the form's top-level controls to AddDpControl. It then wires
''' each port check box to a handler that hands EnablePortRow the controls of that port's row.
''' ShowUsage sets which label of each usage pair is visible. The usage menu and the mode label
''' treat SpeUsageIn1's visibility as the current mode, so that label must stay in the percent set.
''' </summary>
Public Class VM40

    Sub New()
        MyBase.New()
        InitializeComponent()
        ' Only the children of the form's top-level controls reach AddDpControl; the top-level
        ' controls themselves and deeper descendants are skipped.
        For Each ctr As Control In Me.Controls
            For Each dp As Control In ctr.Controls
                AddDpControl(dp, 0)
            Next
        Next
        ' These handlers run only on later changes, since the constructor never calls them, so a
        ' row is not greyed from its initial Checked state until its box changes.
        AddHandler PortSpeLeft.CheckedChanged, AddressOf PortSpeLeft_CheckedChanged
        AddHandler PortSpeRight.CheckedChanged, AddressOf PortSpeRight_CheckedChanged
        AddHandler PortVp1.CheckedChanged, AddressOf PortVp1_CheckedChanged
        AddHandler PortVp4.CheckedChanged, AddressOf PortVp4_CheckedChanged
        AddHandler PortVp3.CheckedChanged, AddressOf PortVp3_CheckedChanged
        AddHandler PortVp2.CheckedChanged, AddressOf PortVp2_CheckedChanged
    End Sub

    ''' <summary>
    ''' A port whose Enable box is cleared shows its row greyed out, as the address fields of a
    ''' cleared Addressable box are (_4WVF08).
    ''' </summary>
    Private Sub EnablePortRow(ByVal PortEnable As valrevexCheckBox, ByVal RowControls() As Control)
        Try
            ' The state is read once and its opposite is applied to the whole row; for example,
            ' clearing PortSpeLeft sets valrevexDisableText to True on all thirteen left SPE
            ' controls.
            Dim IsChecked As Boolean = PortEnable.Checked
            ' dp is typed Object, so valrevexDisableText is bound at run time; a control without
            ' that member throws, and controls after it in the row are left unchanged.
            For Each dp As Object In RowControls
                dp.valrevexDisableText = Not (IsChecked)
            Next
        Catch ex As Exception
            ' The context name mirrors the handler, for example Me.Name &
            ' ".PortVp2_CheckedChanged".
            TransferError(ex, Me.Name & "." & PortEnable.Name & "_CheckedChanged")
        End Try
    End Sub

    Private Sub PortSpeLeft_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Both the percent and the Mb/s usage labels are listed, so the hidden label of each pair
        ' is greyed along with the visible one.
        EnablePortRow(PortSpeLeft, New Control() {Lvna, Lstat, Lcnt, Lber, Ltestin, Ltestout, Lring, Lnode, Ltype, SpeUsageIn1, SpeUsageOut1, SpeUsageInMbs1, SpeUsageOutMbs1})
    End Sub

    Private Sub PortSpeRight_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        EnablePortRow(PortSpeRight, New Control() {Rvna, Rstat, Rcnt, Rber, Rtestin, Rtestout, Rring, Rnode, Rtype, SpeUsageIn2, SpeUsageOut2, SpeUsageInMbs2, SpeUsageOutMbs2})
    End Sub

    Private Sub PortVp1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' VP rows carry unit and pb fields instead of the SPE test, ring, node and type fields.
        EnablePortRow(PortVp1, New Control() {Vp1vna, Vp1stat, Vp1cnt, Vp1ber, Vp1unit, Vp1pb, VpUsageIn1, VpUsageOut1, VpUsageInMbs1, VpUsageOutMbs1})
    End Sub

    Private Sub PortVp2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        EnablePortRow(PortVp2, New Control() {Vp2vna, Vp2stat, Vp2cnt, Vp2ber, Vp2unit, Vp2pb, VpUsageIn2, VpUsageOut2, VpUsageInMbs2, VpUsageOutMbs2})
    End Sub

    Private Sub PortVp3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        EnablePortRow(PortVp3, New Control() {Vp3vna, Vp3stat, Vp3cnt, Vp3ber, Vp3unit, Vp3pb, VpUsageIn3, VpUsageOut3, VpUsageInMbs3, VpUsageOutMbs3})
    End Sub

    Private Sub PortVp4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        EnablePortRow(PortVp4, New Control() {Vp4vna, Vp4stat, Vp4cnt, Vp4ber, Vp4unit, Vp4pb, VpUsageIn4, VpUsageOut4, VpUsageInMbs4, VpUsageOutMbs4})
    End Sub

#Region " Usage Mode Menu - To show 'Linear' or 'Percent' Usage Values "

    ''' <summary>
    ''' Each usage value has a percent label and a Mb/s label; exactly one of the pair is visible
    ''' at a time, as with Eth100's usage mode buttons.
    ''' </summary>
    Private Sub ShowUsage(ByVal isPercentVisible As Boolean)
        Try
            If isPercentVisible Then
                Me.lblUsageMode.Text = "Usage (%)"
            Else
                Me.lblUsageMode.Text = "Usage (Mb/s)"
            End If
            ' This array and the Mb/s array list the same twelve positions, so a label added to
            ' one needs its partner in the other.
            For Each c As Control In New Control() {SpeUsageIn1, SpeUsageIn2, SpeUsageOut1, SpeUsageOut2, VpUsageIn1, VpUsageIn2, VpUsageIn3, VpUsageIn4, VpUsageOut1, VpUsageOut2, VpUsageOut3, VpUsageOut4}
                c.Visible = isPercentVisible
            Next
            For Each c As Control In New Control() {SpeUsageInMbs1, SpeUsageInMbs2, SpeUsageOutMbs1, SpeUsageOutMbs2, VpUsageInMbs1, VpUsageInMbs2, VpUsageInMbs3, VpUsageInMbs4, VpUsageOutMbs1, VpUsageOutMbs2, VpUsageOutMbs3, VpUsageOutMbs4}
                c.Visible = Not isPercentVisible
            Next
        Catch er As Exception
            TransferError(er, Me.Name & ".ShowUsage")
        End Try
    End Sub

    Private Sub cmUsageMbs_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmUsageMbs.Click
        ShowUsage(False)
    End Sub

    Private Sub cmUsagePer_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmUsagePer.Click
        ShowUsage(True)
    End Sub

    ''' <summary>
    ''' The menu marks the mode that is shown now.
    ''' </summary>
    Private Sub cmUsage_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmUsage.Popup
        Try
            ' One label stands for the whole mode because ShowUsage always sets every percent
            ' label to the same visibility.
            Me.cmUsagePer.Checked = Me.SpeUsageIn1.Visible
            Me.cmUsageMbs.Checked = Not Me.SpeUsageIn1.Visible
        Catch
        End Try
    End Sub

    Private Sub lblUsageMode_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblUsageMode.MouseEnter
        Try
            ' The text names the mode the menu switches to.
            If Me.SpeUsageIn1.Visible Then
                lblHelp.Text = "Right-click to change Usage displays to Mb/s"
            Else
                lblHelp.Text = "Right-click to change Usage displays to %"
            End If
        Catch
        End Try
    End Sub

    Private Sub lblUsageMode_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblUsageMode.MouseLeave
        Try
            ' Clearing the text undoes the hint set on MouseEnter.
            lblHelp.Text = ""
        Catch
        End Try
    End Sub

#End Region

End Class
