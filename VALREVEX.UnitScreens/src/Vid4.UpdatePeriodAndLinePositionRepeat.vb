' Sets captions and text-disable flags on this unit screen's controls. One part takes the chosen
' index of a time selector and shows the matching entries from arrays held in the Tag of that
' group's four radio buttons. The other part reads a line-position value and turns text entry off
' on a pair of controls. The Tag arrays must be in place, and match the selector's items by index,
' before captions are refreshed.
Option Strict Off
Option Explicit On

Imports ValrevexControls

Partial Public Class Vid4
    Inherits UnitBaseControl

    ''' <summary>
    ''' sbNum 1 to 4 picks the group; any other value changes nothing.
    ''' </summary>
    Private Sub UpdatePeriodicUpdateValues(ByVal sbNum As Short)

        ' A missing Tag array or an index outside it (SelectedIndex is -1 when nothing is chosen)
        ' skips only that caption, which keeps its old text, and the next line still runs.
        On Error Resume Next

        Select Case sbNum
            Case 1
                With XTimeSB1
                    Dim idx As Integer = .SelectedIndex
                    rb1SB1.Text = CType(rb1SB1.Tag, Array).GetValue(idx).ToString
                    rb2SB1.Text = CType(rb2SB1.Tag, Array).GetValue(idx).ToString
                    rb3SB1.Text = CType(rb3SB1.Tag, Array).GetValue(idx).ToString
                    rb4SB1.Text = CType(rb4SB1.Tag, Array).GetValue(idx).ToString
                End With
            Case 2
                With XTimeSB2
                    Dim idx As Integer = .SelectedIndex
                    rb1SB2.Text = CType(rb1SB2.Tag, Array).GetValue(idx).ToString
                    rb2SB2.Text = CType(rb2SB2.Tag, Array).GetValue(idx).ToString
                    rb3SB2.Text = CType(rb3SB2.Tag, Array).GetValue(idx).ToString
                    rb4SB2.Text = CType(rb4SB2.Tag, Array).GetValue(idx).ToString
                End With
            Case 3
                With XTimeSB3
                    Dim idx As Integer = .SelectedIndex
                    rb1SB3.Text = CType(rb1SB3.Tag, Array).GetValue(idx).ToString
                    rb2SB3.Text = CType(rb2SB3.Tag, Array).GetValue(idx).ToString
                    rb3SB3.Text = CType(rb3SB3.Tag, Array).GetValue(idx).ToString
                    rb4SB3.Text = CType(rb4SB3.Tag, Array).GetValue(idx).ToString
                End With
            Case 4
                With XTimeSB4
                    Dim idx As Integer = .SelectedIndex
                    rb1SB4.Text = CType(rb1SB4.Tag, Array).GetValue(idx).ToString
                    rb2SB4.Text = CType(rb2SB4.Tag, Array).GetValue(idx).ToString
                    rb3SB4.Text = CType(rb3SB4.Tag, Array).GetValue(idx).ToString
                    rb4SB4.Text = CType(rb4SB4.Tag, Array).GetValue(idx).ToString
                End With
        End Select

    End Sub

    Private Sub LinePosition1_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)

        Try
            ' Uses the value CC1Line.ValueTag gives for the current text; if that lookup or the
            ' Short conversion fails, the Catch leaves both flags as they were.
            Dim idx As Short = CType(CC1Line.ValueTag(CC1Line.Text), Short)
            ' Only the first = assigns; the rest compare, so a value of 4 sets True and 2 sets
            ' False.
            CC1.valrevexDisableText = idx = 1 Or idx = 4
            CC1Left.valrevexDisableText = idx = 1 Or idx = 4
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Same rule for the CC2 pair, driven by CC2Line.
    ''' </summary>
    Private Sub LinePosition2_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)

        Try
            Dim idx As Short = CType(CC2Line.ValueTag(CC2Line.Text), Short)
            CC2.valrevexDisableText = idx = 1 Or idx = 4
            CC2Left.valrevexDisableText = idx = 1 Or idx = 4
        Catch
        End Try

    End Sub

End Class
