' Each handler reacts to a changed display control on the ATUR form and adjusts related controls.
' The constructor registers nested child controls through AddDpControl once the designer has built
' the form. One handler swaps the ActualRcvdBC96 box for the AIS control when its value reads
' 4096. Four parallel handlers tie each TimerModeN box to the TripStatusN and TestStatusN boxes,
' switching their valrevexDisableText flag and highlighting an Overload trip. Every handler does
' nothing while Unit is Nothing and passes exceptions to TransferError, tagged with the form and
' handler name.
Option Strict Off
Option Explicit On

Public Class ATUR

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Only the children of the form's top-level controls are registered, not those controls
        ' themselves or deeper descendants. This must follow InitializeComponent so the controls
        ' exist.
        For Each vControl As Control In Me.Controls
            For Each vChild As Control In vControl.Controls
                Me.AddDpControl(vChild, 0)
            Next
        Next

    End Sub

    ''' <summary>
    ''' Despite its name, this runs on TextChanged.
    ''' </summary>
    Private Sub ActualRcvdBC96_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActualRcvdBC96.TextChanged
        Try

            If Me.Unit Is Nothing Then Exit Sub

            ' While the box is disabled, its visibility and that of AIS are left unchanged.
            If Me.ActualRcvdBC96.Enabled Then

                ' An empty string or a lone "-" would make CInt throw. Like disabled text, these
                ' fall back to showing the box and hiding AIS.
                If Me.ActualRcvdBC96.valrevexDisableText OrElse ActualRcvdBC96.Text = "" OrElse ActualRcvdBC96.Text = "-" Then
                    ActualRcvdBC96.Visible = True
                    Me.AIS.Visible = False
                    Return
                End If


                ' Text "4096" hides the box and shows AIS, while "4095" does the reverse.
                ' Non-numeric text throws here and goes to the Catch, so visibility stays as it
                ' was.
                If CInt(ActualRcvdBC96.Text) = 4096 Then
                    ActualRcvdBC96.Visible = False
                    Me.AIS.Visible = True
                Else
                    ActualRcvdBC96.Visible = True
                    Me.AIS.Visible = False
                End If

            End If


        Catch ex As Exception

            TransferError(ex, Me.Name & ".ActualRcvdBC96_ValueChanged")

        End Try
    End Sub

    ''' <summary>
    ''' The BackColorChanged binding means that turning this box Wheat updates the status boxes even
    ''' when its text has not changed.
    ''' </summary>
    Private Sub TimerMode1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimerMode1.BackColorChanged, TimerMode1.TextChanged

        Try

            If Me.Unit Is Nothing Then Exit Sub

            If Not Me.TimerMode1 Is Nothing Then
                ' When the text is empty, the flags and colours keep their previous values.
                If Me.TimerMode1.Text <> "" Then
                    ' Either the text "Not In Use" or a Wheat background marks the channel
                    ' inactive, which sets valrevexDisableText on both status boxes.
                    If Me.TimerMode1.Text = "Not In Use" OrElse _
                       Me.TimerMode1.BackColor.Equals(Color.Wheat) Then
                        Me.TripStatus1.valrevexDisableText = True
                        Me.TestStatus1.valrevexDisableText = True
                    Else
                        Me.TripStatus1.valrevexDisableText = False
                        Me.TestStatus1.valrevexDisableText = False
                        ' Only active channels get the orange Overload highlight or a reset to the
                        ' default colour. Inactive channels keep whatever back colour TripStatus1
                        ' already had.
                        If Me.TripStatus1.Text = "Overload" Then
                            Me.TripStatus1.BackColor = Color.Orange
                        Else
                            Me.TripStatus1.BackColor = SystemColors.Control
                        End If
                    End If

                End If
            End If


        Catch ex As Exception

            TransferError(ex, Me.Name & ".TimerMode1_TextChanged")

        End Try

    End Sub

    ''' <summary>
    ''' This is the same logic as the TimerMode1 handler, applied to TripStatus2 and TestStatus2.
    ''' </summary>
    Private Sub TimerMode2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimerMode2.BackColorChanged, TimerMode2.TextChanged

        Try

            If Me.Unit Is Nothing Then Exit Sub

            If Not Me.TimerMode2 Is Nothing Then
                If Me.TimerMode2.Text <> "" Then
                    If Me.TimerMode2.Text = "Not In Use" Or _
                       Me.TimerMode2.BackColor.Equals(Color.Wheat) Then
                        Me.TripStatus2.valrevexDisableText = True
                        Me.TestStatus2.valrevexDisableText = True
                    Else
                        Me.TripStatus2.valrevexDisableText = False
                        Me.TestStatus2.valrevexDisableText = False
                        If Me.TripStatus2.Text = "Overload" Then
                            Me.TripStatus2.BackColor = Color.Orange
                        Else
                            Me.TripStatus2.BackColor = SystemColors.Control
                        End If
                    End If
                End If
            End If


        Catch ex As Exception

            TransferError(ex, Me.Name & ".TimerMode2_TextChanged")


        End Try

    End Sub

    ''' <summary>
    ''' This is the same logic as the TimerMode1 handler, applied to TripStatus3 and TestStatus3.
    ''' </summary>
    Private Sub TimerMode3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimerMode3.BackColorChanged, TimerMode3.TextChanged

        Try

            If Me.Unit Is Nothing Then Exit Sub

            If Not Me.TimerMode3 Is Nothing Then
                If Me.TimerMode3.Text <> "" Then
                    If Me.TimerMode3.Text = "Not In Use" Or _
                       Me.TimerMode3.BackColor.Equals(Color.Wheat) Then
                        Me.TripStatus3.valrevexDisableText = True
                        Me.TestStatus3.valrevexDisableText = True
                    Else
                        Me.TripStatus3.valrevexDisableText = False
                        Me.TestStatus3.valrevexDisableText = False
                        If Me.TripStatus3.Text = "Overload" Then
                            Me.TripStatus3.BackColor = Color.Orange
                        Else
                            Me.TripStatus3.BackColor = SystemColors.Control
                        End If
                    End If
                End If
            End If


        Catch ex As Exception

            TransferError(ex, Me.Name & ".TimerMode3_TextChanged")


        End Try


    End Sub
    ''' <summary>
    ''' This is the same logic as the TimerMode1 handler, applied to TripStatus4 and TestStatus4.
    ''' </summary>
    Private Sub TimerMode4_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimerMode4.BackColorChanged, TimerMode4.TextChanged

        Try

            If Me.Unit Is Nothing Then Exit Sub

            If Not Me.TimerMode4 Is Nothing Then
                If Me.TimerMode4.Text <> "" Then
                    If Me.TimerMode4.Text = "Not In Use" Or _
                       Me.TimerMode4.BackColor.Equals(Color.Wheat) Then
                        Me.TripStatus4.valrevexDisableText = True
                        Me.TestStatus4.valrevexDisableText = True
                    Else
                        Me.TripStatus4.valrevexDisableText = False
                        Me.TestStatus4.valrevexDisableText = False
                        If Me.TripStatus4.Text = "Overload" Then
                            Me.TripStatus4.BackColor = Color.Orange
                        Else
                            Me.TripStatus4.BackColor = SystemColors.Control
                        End If
                    End If
                End If
            End If


        Catch ex As Exception

            TransferError(ex, Me.Name & ".TimerMode4_TextChanged")


        End Try


    End Sub

End Class
