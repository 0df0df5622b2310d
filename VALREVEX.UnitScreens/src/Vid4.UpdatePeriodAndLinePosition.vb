' Keeps the captions of four period option groups in step with their time selectors, and sets
' valrevexDisableText on two pairs of line-position controls. When a period group box becomes
' visible, its number from 1 to 4 picks which XTimeSB selector's SelectedIndex is read. That index
' picks each of the group's four radio button captions from the array stored in the button's Tag.
' A line-position selection change maps the selector's text to a tag value, and a value of 1 or 4
' sets valrevexDisableText on the matching pair of controls.
Partial Public Class Vid4
    Inherits UnitBaseControl

    ' private routines


    Private Sub grbUpdatePeriod_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Dim grb As GroupBox = CType(sender, GroupBox)
            If grb.Visible Then
                ' Routing goes by control name, so a group box with any other name matches no case
                ' and nothing is updated.
                Select Case grb.Name
                    Case "grbUpdatePeriodSB1"
                        UpdatePeriodicUpdateValues(1)
                    Case "grbUpdatePeriodSB2"
                        UpdatePeriodicUpdateValues(2)
                    Case "grbUpdatePeriodSB3"
                        UpdatePeriodicUpdateValues(3)
                    Case "grbUpdatePeriodSB4"
                        UpdatePeriodicUpdateValues(4)
                End Select
            End If
        Catch

        End Try
    End Sub

    Private Sub UpdatePeriodicUpdateValues(ByVal sbNum As Short)
        ' Under Resume Next, a failing lookup, such as SelectedIndex -1 or a Tag that is not an
        ' array, skips only that button and leaves its old caption, while the remaining buttons
        ' still update.
        On Error Resume Next
        Select Case sbNum
            Case 1
                Dim itm As Integer = XTimeSB1.SelectedIndex
                ' Example: with index 2 selected, the caption becomes the third element of the Tag
                ' array.
                rb1SB1.Text = CType(rb1SB1.Tag, Array).GetValue(itm).ToString()
                rb2SB1.Text = CType(rb2SB1.Tag, Array).GetValue(itm).ToString()
                rb3SB1.Text = CType(rb3SB1.Tag, Array).GetValue(itm).ToString()
                rb4SB1.Text = CType(rb4SB1.Tag, Array).GetValue(itm).ToString()
            Case 2
                Dim itm As Integer = XTimeSB2.SelectedIndex
                rb1SB2.Text = CType(rb1SB2.Tag, Array).GetValue(itm).ToString()
                rb2SB2.Text = CType(rb2SB2.Tag, Array).GetValue(itm).ToString()
                rb3SB2.Text = CType(rb3SB2.Tag, Array).GetValue(itm).ToString()
                rb4SB2.Text = CType(rb4SB2.Tag, Array).GetValue(itm).ToString()
            Case 3
                Dim itm As Integer = XTimeSB3.SelectedIndex
                rb1SB3.Text = CType(rb1SB3.Tag, Array).GetValue(itm).ToString()
                rb2SB3.Text = CType(rb2SB3.Tag, Array).GetValue(itm).ToString()
                rb3SB3.Text = CType(rb3SB3.Tag, Array).GetValue(itm).ToString()
                rb4SB3.Text = CType(rb4SB3.Tag, Array).GetValue(itm).ToString()
            Case 4
                Dim itm As Integer = XTimeSB4.SelectedIndex
                rb1SB4.Text = CType(rb1SB4.Tag, Array).GetValue(itm).ToString()
                rb2SB4.Text = CType(rb2SB4.Tag, Array).GetValue(itm).ToString()
                rb3SB4.Text = CType(rb3SB4.Tag, Array).GetValue(itm).ToString()
                rb4SB4.Text = CType(rb4SB4.Tag, Array).GetValue(itm).ToString()
        End Select
    End Sub

    Private Sub LinePosition1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Dim tg As Short = CC1Line.ValueTag(CC1Line.Text)
            ' True for tag 1 or 4 and False for any other value; if the lookup throws, the error
            ' is swallowed and neither setting changes.
            CC1.valrevexDisableText = ((tg = 1) Or (tg = 4))
            CC1Left.valrevexDisableText = ((tg = 1) Or (tg = 4))
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Same rule as the first handler, applied to the second line selector and its two controls.
    ''' </summary>
    Private Sub LinePosition2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Dim tg As Short = CC2Line.ValueTag(CC2Line.Text)
            CC2.valrevexDisableText = ((tg = 1) Or (tg = 4))
            CC2Left.valrevexDisableText = ((tg = 1) Or (tg = 4))
        Catch

        End Try
    End Sub

End Class
