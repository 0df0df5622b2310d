' Sets up a form with four channels, numbered 1 to 4, each made of a TimerMode, AtoD and
' TestStatus control. The constructor builds the designer layout and then passes each second-level
' control to AddDpControl. Each channel's handler watches its TimerMode for changes to text or
' back colour. It then turns the valrevexDisableText flag of AtoD and TestStatus on or off, and
' colours AtoD orange when it reads "Overload". Any exception in a handler goes to TransferError,
' tagged with the form name and handler name.
#Region "Imports"

Imports System.Windows.Forms

#End Region

Partial Public Class ATUX

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        Dim ctrl As Control
        ' This must run after InitializeComponent so Controls is filled. Only the direct children
        ' of each top-level control are passed, not the top-level controls or deeper descendants,
        ' and the second argument is always 0.
        For Each Top As Control In Me.Controls
            For Each ctrl In Top.Controls
                AddDpControl(ctrl, 0)
            Next ctrl
        Next Top
    End Sub

#Region "Conditional Enabling"
    Private Sub TimerMode1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimerMode1.TextChanged, TimerMode1.BackColorChanged
        Try
            If TimerMode1 Is Nothing Then Return

            ' Empty text leaves both flags and AtoD1's colour as they were, so clearing the text
            ' keeps the last state.
            If TimerMode1.Text = "" Then Return

            ' Either test alone disables the channel. For example, text "Run" on a Wheat
            ' background still sets both flags True. Handling BackColorChanged as well means a
            ' colour change with the same text is re-checked.
            If TimerMode1.Text = "Not In Use" OrElse TimerMode1.BackColor.Equals(Color.Wheat) Then
                AtoD1.valrevexDisableText = True
                TestStatus1.valrevexDisableText = True
            Else
                AtoD1.valrevexDisableText = False
                TestStatus1.valrevexDisableText = False
                ' Overload colouring is decided only in the enabled branch and only when
                ' TimerMode1 changes. A later change to AtoD1's own text is not re-checked here.
                If AtoD1.Text = "Overload" Then
                    AtoD1.BackColor = Color.Orange
                Else
                    AtoD1.BackColor = System.Drawing.SystemColors.Control
                End If
            End If

        Catch ex As Exception
            ' The error label combines the form's Name with the handler name to show where it came
            ' from.
            Me.TransferError(ex, Me.Name & ".TimerMode1_TextChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Same rules as channel 1, applied to TimerMode2, AtoD2 and TestStatus2.
    ''' </summary>
    Private Sub TimerMode2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimerMode2.TextChanged, TimerMode2.BackColorChanged
        Try
            If TimerMode2 Is Nothing Then Return

            If TimerMode2.Text = "" Then Return

            If TimerMode2.Text = "Not In Use" OrElse TimerMode2.BackColor.Equals(Color.Wheat) Then
                AtoD2.valrevexDisableText = True
                TestStatus2.valrevexDisableText = True
            Else
                AtoD2.valrevexDisableText = False
                TestStatus2.valrevexDisableText = False
                If AtoD2.Text = "Overload" Then
                    AtoD2.BackColor = Color.Orange
                Else
                    AtoD2.BackColor = System.Drawing.SystemColors.Control
                End If
            End If

        Catch ex As Exception
            Me.TransferError(ex, Me.Name & ".TimerMode2_TextChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Same rules as channel 1, applied to TimerMode3, AtoD3 and TestStatus3.
    ''' </summary>
    Private Sub TimerMode3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimerMode3.TextChanged, TimerMode3.BackColorChanged
        Try
            If TimerMode3 Is Nothing Then Return

            If TimerMode3.Text = "" Then Return

            If TimerMode3.Text = "Not In Use" OrElse TimerMode3.BackColor.Equals(Color.Wheat) Then
                AtoD3.valrevexDisableText = True
                TestStatus3.valrevexDisableText = True
            Else
                AtoD3.valrevexDisableText = False
                TestStatus3.valrevexDisableText = False
                If AtoD3.Text = "Overload" Then
                    AtoD3.BackColor = Color.Orange
                Else
                    AtoD3.BackColor = System.Drawing.SystemColors.Control
                End If
            End If

        Catch ex As Exception
            Me.TransferError(ex, Me.Name & ".TimerMode3_TextChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Same rules as channel 1 for channel 4. The two events are listed in the other order, which
    ''' has no effect on behaviour.
    ''' </summary>
    Private Sub TimerMode4_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimerMode4.BackColorChanged, TimerMode4.TextChanged
        Try
            If TimerMode4 Is Nothing Then Return

            If TimerMode4.Text = "" Then Return

            If TimerMode4.Text = "Not In Use" OrElse TimerMode4.BackColor.Equals(Color.Wheat) Then
                AtoD4.valrevexDisableText = True
                TestStatus4.valrevexDisableText = True
            Else
                AtoD4.valrevexDisableText = False
                TestStatus4.valrevexDisableText = False
                If AtoD4.Text = "Overload" Then
                    AtoD4.BackColor = Color.Orange
                Else
                    AtoD4.BackColor = System.Drawing.SystemColors.Control
                End If
            End If

        Catch ex As Exception
            Me.TransferError(ex, Me.Name & ".TimerMode4_TextChanged")
        End Try
    End Sub
#End Region


End Class
