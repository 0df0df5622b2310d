''' <summary>
''' A unit screen that ties each tab page to its own data collection, so that switching tabs
''' switches which collection is active. The constructor registers the controls on each page, plus
''' their direct children, under that page's index. Later handlers adjust related fields from
''' displayed values: relay type greys out the failure settings, loop monitor status toggles
''' FetStatus, a reading of 4096 swaps ActualBC96 for AIS, and certain status codes show AckButton.
''' </summary>
Public Class CDR
    Inherits UnitBaseControl

    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' There is one collection per tab page, and col follows page order, so controls on the
        ' third page register under collection 2.
        SetCollectionsNumber(MainTabControl.TabPages.Count)
        Dim col As Integer = 0
        For Each t As TabPage In MainTabControl.TabPages
            For Each c As Control In t.Controls
                AddDpControl(c, col)
                ' Only two levels are walked, so controls nested deeper inside a group are never
                ' registered.
                For Each sc As Control In c.Controls
                    AddDpControl(sc, col)
                Next
            Next
            col += 1
        Next
        ' The handler is attached only after registration finishes, so no collection switch can
        ' fire while the lists are still being built.
        AddHandler MainTabControl.SelectedIndexChanged, AddressOf MainTabControl_SelectedIndexChanged
    End Sub

    Private Sub MainTabControl_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Dim index As Integer = Me.MainTabControl.SelectedIndex
            Dim tpgNew As TabPage = Me.MainTabControl.TabPages(index)
            ' The page stays hidden while SelectedCollectionIndex is set and is shown again
            ' afterwards; any exception here is silently ignored.
            tpgNew.Visible = False

            Cursor = Cursors.WaitCursor
            SelectedCollectionIndex = index
            Cursor = Cursors.Default

            tpgNew.Visible = True

        Catch
        End Try
    End Sub

    Private Sub OutputLoopMonStatus_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles OutputLoopMonStatus.CheckedChanged
        Try
            If Me.OutputLoopMonStatus.Checked Then
                Me.FetStatus.valrevexDisableText = False
            Else
                Me.FetStatus.valrevexDisableText = True
            End If
        Catch
        End Try
    End Sub

    Private Sub RelayType_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RelayType.TextChanged
        Try
            If Unit Is Nothing Then Exit Sub
            ' Empty text leaves every field in its current state.
            If RelayType.Text <> "" Then
                ' A tag of 1 greys the group and disables each failure setting and both current
                ' fields; any other tag re-enables them.
                Dim disable As Boolean = RelayType.ValueTag(RelayType.Text) = 1
                If disable Then
                    grbFailureConfig.ForeColor = SystemColors.InactiveCaption
                Else
                    grbFailureConfig.ForeColor = Color.Black
                End If
                lblProtMode.Enabled = Not disable
                ProtMode.valrevexDisableText = disable
                lblInitialCircuitFailAction.Enabled = Not disable
                InitialCircuitFailAction.valrevexDisableText = disable
                lblProtDelay.Enabled = Not disable
                ProtDelay.valrevexDisableText = disable
                lblCircuitFailAction.Enabled = Not disable
                CircuitFailAction.valrevexDisableText = disable
                PwCurrent.valrevexDisableText = disable
                FarPwCurrent.valrevexDisableText = disable
            End If
        Catch
        End Try

    End Sub

    Private Sub ActualBC96_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ActualBC96.TextChanged
        Try
            If Unit Is Nothing Then Exit Sub
            If ActualBC96.Enabled Then
                ' Blank, "-" or disabled text always shows the raw field.
                If ActualBC96.valrevexDisableText OrElse ActualBC96.Text = "" OrElse ActualBC96.Text = "-" Then
                    ActualBC96.Visible = True
                    AIS.Visible = False
                Else
                    ' Text that is not numeric makes CType throw, and the error is passed to
                    ' TransferError.
                    If CType(ActualBC96.Text, Integer) = 4096 Then
                        ActualBC96.Visible = False
                        AIS.Visible = True
                    Else
                        ActualBC96.Visible = True
                        AIS.Visible = False
                    End If
                End If
            End If

        Catch ex As Exception
            TransferError(ex, Me.Name & ".ActualBC96_ValueChanged")
        End Try

    End Sub

    Private Sub OutputDriverStatus_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles OutputDriverStatus.TextChanged, KeyingLoopStatus.TextChanged
        Try
            If Unit Is Nothing Then Exit Sub
            Dim v As Boolean = False
            ' Both status fields must hold text; if either is blank, the button is hidden.
            If (OutputDriverStatus.Text = "") Or (KeyingLoopStatus.Text = "") Then
                v = False
            Else
                ' The button appears when the output driver tag is 3 or the keying loop tag is 5;
                ' this one handler serves both fields.
                If (OutputDriverStatus.ValueTag(OutputDriverStatus.Text) = 3) Then
                    v = True
                ElseIf (KeyingLoopStatus.ValueTag(KeyingLoopStatus.Text) = 5) Then
                    v = True
                Else
                    v = False
                End If
            End If
            AckButton.Visible = v
        Catch
        End Try
    End Sub

End Class
