' Connects the sixteen numbered TbosRing text controls to one shared change handler, and turns the
' TbosRingR text into a true/false flag for UpdateNetworkElementView. Both routines swallow any
' exception.
Imports Defs
Imports valrevexObjects
Imports ValrevexControls

Partial Public Class IPSU
    Inherits UnitBaseControl

    ''' <summary>
    ''' Edits to TbosRing1 through TbosRing16 reach TbosRingTextChanged only after this has run;
    ''' each extra call attaches the handler again.
    ''' </summary>
    Private Sub AddTbosRingHandlers()
        Try
            AddHandler TbosRing1.TextChanged, AddressOf TbosRingTextChanged
            AddHandler TbosRing2.TextChanged, AddressOf TbosRingTextChanged
            AddHandler TbosRing3.TextChanged, AddressOf TbosRingTextChanged
            AddHandler TbosRing4.TextChanged, AddressOf TbosRingTextChanged
            AddHandler TbosRing5.TextChanged, AddressOf TbosRingTextChanged
            AddHandler TbosRing6.TextChanged, AddressOf TbosRingTextChanged
            AddHandler TbosRing7.TextChanged, AddressOf TbosRingTextChanged
            AddHandler TbosRing8.TextChanged, AddressOf TbosRingTextChanged
            AddHandler TbosRing9.TextChanged, AddressOf TbosRingTextChanged
            AddHandler TbosRing10.TextChanged, AddressOf TbosRingTextChanged
            AddHandler TbosRing11.TextChanged, AddressOf TbosRingTextChanged
            AddHandler TbosRing12.TextChanged, AddressOf TbosRingTextChanged
            AddHandler TbosRing13.TextChanged, AddressOf TbosRingTextChanged
            AddHandler TbosRing14.TextChanged, AddressOf TbosRingTextChanged
            AddHandler TbosRing15.TextChanged, AddressOf TbosRingTextChanged
            AddHandler TbosRing16.TextChanged, AddressOf TbosRingTextChanged
        Catch ex As Exception
        End Try
    End Sub

    Private Sub TbosRingR_TextChanged(ByVal sender As Object, ByVal e As EventArgs)
        Try
            ' Empty text passes False. Otherwise the flag is True only when the text converts to
            ' zero, so "0" gives True and "3" gives False.
            If TbosRingR.Text <> "" Then
                ' Non-numeric text such as "x" makes CInt throw, and the empty Catch leaves the
                ' view as it was.
                UpdateNetworkElementView(CInt(TbosRingR.Text) = 0)
            Else
                UpdateNetworkElementView(False)
            End If
        Catch ex As Exception
        End Try
    End Sub

End Class
