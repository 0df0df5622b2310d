' Keeps the per-row Ber, Cv, BerPfe, CvPfe, Es and Ses fields of this OC12 screen in step with the
' twelve Sts status labels. When a label's text changes, two things decide which fields in its row
' are disabled: the label's own disable flag, and the code ValueTag returns for its text. The
' label's valrevexDpArrayIndex picks the row. Nothing is kept between calls, so each change
' recomputes the row from that label alone.
Option Explicit On
Imports System.Windows.Forms
Imports VALREVEX.Defs.JDS

Partial Public Class OC12
    Inherits UnitBaseControl

    ''' <summary>
    ''' One handler serves all twelve labels and tells them apart by the sender, so a new Sts label
    ''' needs both an entry in the Handles list and a matching Case below.
    ''' </summary>
    Private Sub StsPath_TextChanged(sender As Object, e As System.EventArgs) Handles Sts1.TextChanged, Sts2.TextChanged, Sts3.TextChanged, Sts4.TextChanged, Sts5.TextChanged, Sts6.TextChanged, Sts7.TextChanged, Sts8.TextChanged, Sts9.TextChanged, Sts10.TextChanged, Sts11.TextChanged, Sts12.TextChanged
        Try
            ' DirectCast throws if the sender is not a valrevexLabel; the Catch then drops the
            ' event and every field keeps its previous state.
            Dim objLabel = DirectCast(sender, valrevexLabel)
            ' Both flags start from the label's own state, so a disabled label disables all six
            ' fields of its row whatever its text says.
            Dim disAbleBer = objLabel.valrevexDisableText
            Dim disAbleCV = disAbleBer
            ' An enabled label with empty text skips this block and leaves both flags False, which
            ' enables every field in the row.
            If disAbleBer = False AndAlso objLabel.Text <> "" Then
                Dim iCode = objLabel.ValueTag(objLabel.Text)
                ' For an enabled label, code 4 or 7 gives disAbleBer True and disAbleCV True. Code
                ' 2 gives disAbleBer False and disAbleCV True. Code 0 gives both False. Because 4
                ' and 7 are above zero, the Ber pair is never disabled while the Pfe pair stays
                ' enabled.
                disAbleBer = (iCode = 4) Or (iCode = 7)
                disAbleCV = (iCode > 0)
            End If

            ' Index 0 maps to row 1 and index 11 to row 12; any other index matches no Case and
            ' changes nothing.
            Select Case objLabel.valrevexDpArrayIndex
                ' In each Case the BerP and CvP pair follows disAbleBer and the BerPfe and CvPfe
                ' pair follows disAbleCV. EsP and SesP copy the label's own flag, so the text code
                ' never affects them.
                Case 0
                    BerP1.valrevexDisableText = disAbleBer
                    CvP1.valrevexDisableText = disAbleBer
                    BerPfe1.valrevexDisableText = disAbleCV
                    CvPfe1.valrevexDisableText = disAbleCV
                    EsP1.valrevexDisableText = objLabel.valrevexDisableText
                    SesP1.valrevexDisableText = objLabel.valrevexDisableText
                Case 1
                    BerP2.valrevexDisableText = disAbleBer
                    CvP2.valrevexDisableText = disAbleBer
                    BerPfe2.valrevexDisableText = disAbleCV
                    CvPfe2.valrevexDisableText = disAbleCV
                    EsP2.valrevexDisableText = objLabel.valrevexDisableText
                    SesP2.valrevexDisableText = objLabel.valrevexDisableText
                Case 2
                    BerP3.valrevexDisableText = disAbleBer
                    CvP3.valrevexDisableText = disAbleBer
                    BerPfe3.valrevexDisableText = disAbleCV
                    CvPfe3.valrevexDisableText = disAbleCV
                    EsP3.valrevexDisableText = objLabel.valrevexDisableText
                    SesP3.valrevexDisableText = objLabel.valrevexDisableText
                Case 3
                    BerP4.valrevexDisableText = disAbleBer
                    CvP4.valrevexDisableText = disAbleBer
                    BerPfe4.valrevexDisableText = disAbleCV
                    CvPfe4.valrevexDisableText = disAbleCV
                    EsP4.valrevexDisableText = objLabel.valrevexDisableText
                    SesP4.valrevexDisableText = objLabel.valrevexDisableText
                Case 4
                    BerP5.valrevexDisableText = disAbleBer
                    CvP5.valrevexDisableText = disAbleBer
                    BerPfe5.valrevexDisableText = disAbleCV
                    CvPfe5.valrevexDisableText = disAbleCV
                    EsP5.valrevexDisableText = objLabel.valrevexDisableText
                    SesP5.valrevexDisableText = objLabel.valrevexDisableText
                Case 5
                    BerP6.valrevexDisableText = disAbleBer
                    CvP6.valrevexDisableText = disAbleBer
                    BerPfe6.valrevexDisableText = disAbleCV
                    CvPfe6.valrevexDisableText = disAbleCV
                    EsP6.valrevexDisableText = objLabel.valrevexDisableText
                    SesP6.valrevexDisableText = objLabel.valrevexDisableText
                Case 6
                    BerP7.valrevexDisableText = disAbleBer
                    CvP7.valrevexDisableText = disAbleBer
                    BerPfe7.valrevexDisableText = disAbleCV
                    CvPfe7.valrevexDisableText = disAbleCV
                    EsP7.valrevexDisableText = objLabel.valrevexDisableText
                    SesP7.valrevexDisableText = objLabel.valrevexDisableText
                Case 7
                    BerP8.valrevexDisableText = disAbleBer
                    CvP8.valrevexDisableText = disAbleBer
                    BerPfe8.valrevexDisableText = disAbleCV
                    CvPfe8.valrevexDisableText = disAbleCV
                    EsP8.valrevexDisableText = objLabel.valrevexDisableText
                    SesP8.valrevexDisableText = objLabel.valrevexDisableText
                Case 8
                    BerP9.valrevexDisableText = disAbleBer
                    CvP9.valrevexDisableText = disAbleBer
                    BerPfe9.valrevexDisableText = disAbleCV
                    CvPfe9.valrevexDisableText = disAbleCV
                    EsP9.valrevexDisableText = objLabel.valrevexDisableText
                    SesP9.valrevexDisableText = objLabel.valrevexDisableText
                Case 9
                    BerP10.valrevexDisableText = disAbleBer
                    CvP10.valrevexDisableText = disAbleBer
                    BerPfe10.valrevexDisableText = disAbleCV
                    CvPfe10.valrevexDisableText = disAbleCV
                    EsP10.valrevexDisableText = objLabel.valrevexDisableText
                    SesP10.valrevexDisableText = objLabel.valrevexDisableText
                Case 10
                    BerP11.valrevexDisableText = disAbleBer
                    CvP11.valrevexDisableText = disAbleBer
                    BerPfe11.valrevexDisableText = disAbleCV
                    CvPfe11.valrevexDisableText = disAbleCV
                    EsP11.valrevexDisableText = objLabel.valrevexDisableText
                    SesP11.valrevexDisableText = objLabel.valrevexDisableText
                ' A change to these column rules must be made in all twelve Cases, or rows will
                ' behave differently for the same status.
                Case 11
                    BerP12.valrevexDisableText = disAbleBer
                    CvP12.valrevexDisableText = disAbleBer
                    BerPfe12.valrevexDisableText = disAbleCV
                    CvPfe12.valrevexDisableText = disAbleCV
                    EsP12.valrevexDisableText = objLabel.valrevexDisableText
                    SesP12.valrevexDisableText = objLabel.valrevexDisableText
            End Select
        Catch
        End Try
    End Sub
End Class
