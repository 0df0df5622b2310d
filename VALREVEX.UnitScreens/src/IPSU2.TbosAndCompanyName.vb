' Drives the TBOS setup and display tabs and the company-name box of the IPSU2 unit screen. The
' setup checkbox enables sixteen ring fields, and each node field is enabled only while its ring
' is non-zero. Ring and node edits set isChangedTbosValue. The display tab reacts to the
' TbosStatusR text: when it reads "Enabled", the element combo box is rebuilt from the ring/node
' values, but only if that flag is set, and the flag is then cleared. The company name cannot be
' typed, because the key handlers swallow input, so it is filled by copying from the passport
' during an admin session.
Imports ValrevexControls
Imports Defs
Imports VALREVEX.Vista
Imports valrevexObjects
Imports VALREVEX.Service.Extensions

Partial Public Class IPSU2
  Inherits UnitBaseControl

  ''' <summary>
  ''' Only an admin session may fill the company name. Otherwise an error box is shown and the text
  ''' is left unchanged. Since the KeyPress handler blocks typed characters, this copy from the
  ''' passport's Customer() is how the box gets its text.
  ''' </summary>
  Private Sub btnCopyCompanyName_Click(sender As Object, e As EventArgs) Handles btnCopyCompanyName.Click
    Try
      If Not HasAdminSession Then
        MessageBox.Show("This operation can be performed only by VistaNET administrators.", "Security", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Return
      End If

      Dim passport = H7System.Passport
      txtCompanyName.Text = passport.Customer()
    Catch ex As Exception
      TransferError(ex, "Company Name")
    End Try
  End Sub

  ''' <summary>
  ''' Enables Upgrade only when a unit is loaded, m_IpsuPackage is non-empty and the version text
  ''' starts with "I" or "L". For example, "L2.3" enables it, while "X1" or an empty box disables
  ''' it. The IsNullOrEmpty test comes before Substring(0, 1) in the OrElse chain, so an empty text
  ''' never reaches Substring.
  ''' </summary>
  Private Sub VistaNETVersion_TextChanged(sender As Object, e As EventArgs) Handles VistaNETVersion.TextChanged
    Try
      If Unit Is Nothing OrElse String.IsNullOrEmpty(m_IpsuPackage) OrElse String.IsNullOrEmpty(VistaNETVersion.Text) _
          OrElse Not (VistaNETVersion.Text.Substring(0, 1) = "I" Or VistaNETVersion.Text.Substring(0, 1) = "L") Then
        btnUpgrade.Enabled = False
      Else
        btnUpgrade.Enabled = True
      End If

    Catch ex As Exception
      TransferError(ex, "Cannot get the local ")
    End Try
  End Sub
#Region "TBOS Control Events"

  ''' <summary>
  ''' The display tab follows the read-back status text, and any failure while updating it is
  ''' ignored.
  ''' </summary>
  Private Sub TbosStatusR_TextChanged(sender As Object, e As EventArgs) Handles TbosStatusR.TextChanged
    Try
      EnableTbosDisplayTabControls()
    Catch
    End Try
  End Sub

  Private Sub TbosStatus_CheckedChanged(sender As Object, e As EventArgs) Handles TbosStatus.CheckedChanged
    Try
      EnableTbosSetupTabControls()
    Catch
    End Try
  End Sub

  ''' <summary>
  ''' Caches the checkbox state in isEnabledTbosSetup, which the ring and node change handlers read
  ''' to decide whether edits mark the element list as changed. Rate and ring fields simply follow
  ''' the checkbox. Node fields do not.
  ''' </summary>
  Private Sub EnableTbosSetupTabControls()
    Try
      isEnabledTbosSetup = TbosStatus.Checked
      lblTbosRate.Enabled = isEnabledTbosSetup
      TbosRate.valrevexDisableText = Not isEnabledTbosSetup

      lblElement1.Enabled = isEnabledTbosSetup
      lblElement2.Enabled = isEnabledTbosSetup
      lblTbosRing1.Enabled = isEnabledTbosSetup
      lblTbosRing2.Enabled = isEnabledTbosSetup
      lblTbosNode1.Enabled = isEnabledTbosSetup
      lblTbosNode2.Enabled = isEnabledTbosSetup

      TbosRing1.valrevexDisableText = Not isEnabledTbosSetup
      TbosRing2.valrevexDisableText = Not isEnabledTbosSetup
      TbosRing3.valrevexDisableText = Not isEnabledTbosSetup
      TbosRing4.valrevexDisableText = Not isEnabledTbosSetup
      TbosRing5.valrevexDisableText = Not isEnabledTbosSetup
      TbosRing6.valrevexDisableText = Not isEnabledTbosSetup
      TbosRing7.valrevexDisableText = Not isEnabledTbosSetup
      TbosRing8.valrevexDisableText = Not isEnabledTbosSetup
      TbosRing9.valrevexDisableText = Not isEnabledTbosSetup
      TbosRing10.valrevexDisableText = Not isEnabledTbosSetup
      TbosRing11.valrevexDisableText = Not isEnabledTbosSetup
      TbosRing12.valrevexDisableText = Not isEnabledTbosSetup
      TbosRing13.valrevexDisableText = Not isEnabledTbosSetup
      TbosRing14.valrevexDisableText = Not isEnabledTbosSetup
      TbosRing15.valrevexDisableText = Not isEnabledTbosSetup
      TbosRing16.valrevexDisableText = Not isEnabledTbosSetup

      ' On enable, each node takes its state from its own ring rather than being enabled outright.
      ' On disable, every node field is disabled regardless of its ring.
      If isEnabledTbosSetup Then
        DisableUnassignedNodes()
      Else
        TbosNode1.valrevexDisableText = Not isEnabledTbosSetup
        TbosNode2.valrevexDisableText = Not isEnabledTbosSetup
        TbosNode3.valrevexDisableText = Not isEnabledTbosSetup
        TbosNode4.valrevexDisableText = Not isEnabledTbosSetup
        TbosNode5.valrevexDisableText = Not isEnabledTbosSetup
        TbosNode6.valrevexDisableText = Not isEnabledTbosSetup
        TbosNode7.valrevexDisableText = Not isEnabledTbosSetup
        TbosNode8.valrevexDisableText = Not isEnabledTbosSetup
        TbosNode9.valrevexDisableText = Not isEnabledTbosSetup
        TbosNode10.valrevexDisableText = Not isEnabledTbosSetup
        TbosNode11.valrevexDisableText = Not isEnabledTbosSetup
        TbosNode12.valrevexDisableText = Not isEnabledTbosSetup
        TbosNode13.valrevexDisableText = Not isEnabledTbosSetup
        TbosNode14.valrevexDisableText = Not isEnabledTbosSetup
        TbosNode15.valrevexDisableText = Not isEnabledTbosSetup
        TbosNode16.valrevexDisableText = Not isEnabledTbosSetup
      End If
    Catch
    End Try

  End Sub

  ''' <summary>
  ''' Node N is disabled when ring N reads 0. For example, ring 3 = "0" disables node 3, and ring 3
  ''' = "2" enables it. CInt throws on non-numeric ring text, and the silent catch then leaves that
  ''' node and every later one in its previous state.
  ''' </summary>
  Private Sub DisableUnassignedNodes()
    Try
      TbosNode1.valrevexDisableText = (CInt(TbosRing1.Text) = 0)
      TbosNode2.valrevexDisableText = (CInt(TbosRing2.Text) = 0)
      TbosNode3.valrevexDisableText = (CInt(TbosRing3.Text) = 0)
      TbosNode4.valrevexDisableText = (CInt(TbosRing4.Text) = 0)
      TbosNode5.valrevexDisableText = (CInt(TbosRing5.Text) = 0)
      TbosNode6.valrevexDisableText = (CInt(TbosRing6.Text) = 0)
      TbosNode7.valrevexDisableText = (CInt(TbosRing7.Text) = 0)
      TbosNode8.valrevexDisableText = (CInt(TbosRing8.Text) = 0)
      TbosNode9.valrevexDisableText = (CInt(TbosRing9.Text) = 0)
      TbosNode10.valrevexDisableText = (CInt(TbosRing10.Text) = 0)
      TbosNode11.valrevexDisableText = (CInt(TbosRing11.Text) = 0)
      TbosNode12.valrevexDisableText = (CInt(TbosRing12.Text) = 0)
      TbosNode13.valrevexDisableText = (CInt(TbosRing13.Text) = 0)
      TbosNode14.valrevexDisableText = (CInt(TbosRing14.Text) = 0)
      TbosNode15.valrevexDisableText = (CInt(TbosRing15.Text) = 0)
      TbosNode16.valrevexDisableText = (CInt(TbosRing16.Text) = 0)
    Catch

    End Try
  End Sub

  ''' <summary>
  ''' The display counts as enabled only when the status text is exactly "Enabled". The result is
  ''' cached in isEnabledTbosDisplay, which the node handler also checks.
  ''' </summary>
  Private Sub EnableTbosDisplayTabControls()
    Try
      isEnabledTbosDisplay = (TbosStatusR.Text = "Enabled")
      lblTbosRateR.Enabled = isEnabledTbosDisplay
      TbosRateR.valrevexDisableText = Not isEnabledTbosDisplay

      lblElementComboBox.Enabled = isEnabledTbosDisplay
      ' On enable, the list is refilled, but FillElementComboBox does nothing unless
      ' isChangedTbosValue is set.
      If isEnabledTbosDisplay Then
        ElementComboBox.Enabled = isEnabledTbosDisplay
        FillElementComboBox()
      Else
        ElementComboBox.Items.Clear()
        ElementComboBox.Enabled = isEnabledTbosDisplay
        ' The list was just emptied, so the flag is forced on to make the next enable rebuild it
        ' instead of leaving it empty.
        isChangedTbosValue = True
      End If

      lblElemNumber.Enabled = isEnabledTbosDisplay
      ' "01" matches the first combo entry, which FillElementComboBox selects. "-" shows that no
      ' element applies while the display is off.
      ElementNumber.Text = If(isEnabledTbosDisplay, "01", "-")
      ElementNumber.Enabled = isEnabledTbosDisplay
      lblTbosRingR.Enabled = isEnabledTbosDisplay
      lblTbosNodeR.Enabled = isEnabledTbosDisplay
      TbosRingR.valrevexDisableText = Not isEnabledTbosDisplay
      TbosNodeR.valrevexDisableText = Not isEnabledTbosDisplay
      UpdateNetworkElementView(Not isEnabledTbosDisplay)
    Catch
    End Try
  End Sub

  ''' <summary>
  ''' Sets the disabled state of the fourteen network-element indicators, then repaints the eighteen
  ''' TBOS labels to match them.
  ''' </summary>
  Private Sub UpdateNetworkElementView(ByVal isDisabled As Boolean)
    Try
      MinorTbos.valrevexDisableText = isDisabled
      SyncLeftTbos.valrevexDisableText = isDisabled
      MajorTbos.valrevexDisableText = isDisabled
      PowerTbos.valrevexDisableText = isDisabled
      ChannelLeftTbos.valrevexDisableText = isDisabled
      JmuxLeftTbos.valrevexDisableText = isDisabled
      SpeLeftTbos.valrevexDisableText = isDisabled
      AisLeftTbos.valrevexDisableText = isDisabled
      SyncRightTbos.valrevexDisableText = isDisabled
      ChannelRightTbos.valrevexDisableText = isDisabled
      JmuxRightTbos.valrevexDisableText = isDisabled
      SpeRightTbos.valrevexDisableText = isDisabled
      AisRightTbos.valrevexDisableText = isDisabled
      LinkTbos.valrevexDisableText = isDisabled

      ' The colour is read after the disable flags are applied, so the labels pick up whatever
      ' background MinorTbos has in its new state.
      UpdateTbosLblsBackColor(MinorTbos.BackColor)
    Catch
    End Try
  End Sub
  Private Sub UpdateTbosLblsBackColor(ByVal newColor As Color)
    Try
      TbosLbl1.BackColor = newColor
      TbosLbl2.BackColor = newColor
      TbosLbl3.BackColor = newColor
      TbosLbl4.BackColor = newColor
      TbosLbl5.BackColor = newColor
      TbosLbl6.BackColor = newColor
      TbosLbl7.BackColor = newColor
      TbosLbl8.BackColor = newColor
      TbosLbl9.BackColor = newColor
      TbosLbl10.BackColor = newColor
      TbosLbl11.BackColor = newColor
      TbosLbl12.BackColor = newColor
      TbosLbl13.BackColor = newColor
      TbosLbl14.BackColor = newColor
      TbosLbl15.BackColor = newColor
      TbosLbl16.BackColor = newColor
      TbosLbl17.BackColor = newColor
      TbosLbl18.BackColor = newColor
    Catch
    End Try
  End Sub
  ''' <summary>
  ''' Rebuilds all sixteen entries only when ring or node values changed since the last build, then
  ''' selects element 01. The flag is cleared only after every entry is added. If a conversion
  ''' throws partway through, the flag stays set and the next call rebuilds again.
  ''' </summary>
  Private Sub FillElementComboBox()
    Try
      If isChangedTbosValue Then

        ElementComboBox.Items.Clear()
        ElementComboBox.Items.Add(GetString(1, CInt(TbosRing1.Value), CInt(TbosNode1.Value)))
        ElementComboBox.Items.Add(GetString(2, CInt(TbosRing2.Value), CInt(TbosNode2.Value)))
        ElementComboBox.Items.Add(GetString(3, CInt(TbosRing3.Value), CInt(TbosNode3.Value)))
        ElementComboBox.Items.Add(GetString(4, CInt(TbosRing4.Value), CInt(TbosNode4.Value)))
        ElementComboBox.Items.Add(GetString(5, CInt(TbosRing5.Value), CInt(TbosNode5.Value)))
        ElementComboBox.Items.Add(GetString(6, CInt(TbosRing6.Value), CInt(TbosNode6.Value)))
        ElementComboBox.Items.Add(GetString(7, CInt(TbosRing7.Value), CInt(TbosNode7.Value)))
        ElementComboBox.Items.Add(GetString(8, CInt(TbosRing8.Value), CInt(TbosNode8.Value)))
        ElementComboBox.Items.Add(GetString(9, CInt(TbosRing9.Value), CInt(TbosNode9.Value)))
        ElementComboBox.Items.Add(GetString(10, CInt(TbosRing10.Value), CInt(TbosNode10.Value)))
        ElementComboBox.Items.Add(GetString(11, CInt(TbosRing11.Value), CInt(TbosNode11.Value)))
        ElementComboBox.Items.Add(GetString(12, CInt(TbosRing12.Value), CInt(TbosNode12.Value)))
        ElementComboBox.Items.Add(GetString(13, CInt(TbosRing13.Value), CInt(TbosNode13.Value)))
        ElementComboBox.Items.Add(GetString(14, CInt(TbosRing14.Value), CInt(TbosNode14.Value)))
        ElementComboBox.Items.Add(GetString(15, CInt(TbosRing15.Value), CInt(TbosNode15.Value)))
        ElementComboBox.Items.Add(GetString(16, CInt(TbosRing16.Value), CInt(TbosNode16.Value)))
        ElementComboBox.SelectedIndex = 0

        isChangedTbosValue = False
      End If
    Catch
    End Try
  End Sub

  ''' <summary>
  ''' Formats one combo entry. For example, (3, 2, 5) gives "Element# 03   Ring# 2   Node# 5". A
  ''' ring of 0 gives "Element# 03   Unassigned", and the node is ignored. An empty string is
  ''' returned if formatting fails.
  ''' </summary>
  Private Function GetString(ByVal elemNum As Int16, ByVal elemRing As Int32, ByVal elemNode As Int32) As String
    Try
      Dim retStr As String = ""
      If elemRing <> 0 Then
        retStr = "Element# " & elemNum.ToString("00") & "   Ring# " & elemRing.ToString & "   Node# " & elemNode.ToString
      Else
        retStr = "Element# " & elemNum.ToString("00") & "   Unassigned"
      End If
      Return retStr
    Catch
      Return ""
    End Try

  End Function

  ''' <summary>
  ''' A node edit marks the list as stale only while both the setup and display sides are enabled.
  ''' Ring edits need only the setup side.
  ''' </summary>
  Private Sub TbosNode_ValueChanged(sender As Object, e As EventArgs) Handles TbosNode1.ValueChanged, TbosNode2.ValueChanged, TbosNode3.ValueChanged, TbosNode4.ValueChanged, TbosNode5.ValueChanged, TbosNode6.ValueChanged, TbosNode7.ValueChanged, TbosNode8.ValueChanged, TbosNode9.ValueChanged, TbosNode10.ValueChanged, TbosNode11.ValueChanged, TbosNode12.ValueChanged, TbosNode13.ValueChanged, TbosNode14.ValueChanged, TbosNode15.ValueChanged, TbosNode16.ValueChanged
    Try
      If isEnabledTbosSetup And isEnabledTbosDisplay Then
        If Not isChangedTbosValue Then
          isChangedTbosValue = True
        End If
      End If
    Catch

    End Try
  End Sub

  ''' <summary>
  ''' Attached at run time by AddTbosRingHandlers rather than by Handles. The sender is cast to
  ''' NumericUpDown, and a different sender type throws into the silent catch. While setup is
  ''' enabled, any ring change marks the list stale.
  ''' </summary>
  Private Sub TbosRingTextChanged(ByVal sender As Object, ByVal e As EventArgs)
    Try
      If isEnabledTbosSetup Then
        If Not isChangedTbosValue Then
          isChangedTbosValue = True
        End If

        Dim ringCtrl As NumericUpDown = DirectCast(sender, NumericUpDown)
        ' Ring text "0" disables the matching node field, for example TbosRing7 = 0 disables
        ' TbosNode7. Non-numeric text throws and is ignored.
        Dim isViewAsBlank As Boolean = (CInt(ringCtrl.Text) = 0)
        Select Case ringCtrl.Name
          Case "TbosRing1"
            TbosNode1.valrevexDisableText = isViewAsBlank
          Case "TbosRing2"
            TbosNode2.valrevexDisableText = isViewAsBlank
          Case "TbosRing3"
            TbosNode3.valrevexDisableText = isViewAsBlank
          Case "TbosRing4"
            TbosNode4.valrevexDisableText = isViewAsBlank
          Case "TbosRing5"
            TbosNode5.valrevexDisableText = isViewAsBlank
          Case "TbosRing6"
            TbosNode6.valrevexDisableText = isViewAsBlank
          Case "TbosRing7"
            TbosNode7.valrevexDisableText = isViewAsBlank
          Case "TbosRing8"
            TbosNode8.valrevexDisableText = isViewAsBlank
          Case "TbosRing9"
            TbosNode9.valrevexDisableText = isViewAsBlank
          Case "TbosRing10"
            TbosNode10.valrevexDisableText = isViewAsBlank
          Case "TbosRing11"
            TbosNode11.valrevexDisableText = isViewAsBlank
          Case "TbosRing12"
            TbosNode12.valrevexDisableText = isViewAsBlank
          Case "TbosRing13"
            TbosNode13.valrevexDisableText = isViewAsBlank
          Case "TbosRing14"
            TbosNode14.valrevexDisableText = isViewAsBlank
          Case "TbosRing15"
            TbosNode15.valrevexDisableText = isViewAsBlank
          Case "TbosRing16"
            TbosNode16.valrevexDisableText = isViewAsBlank
          ' A sender whose name matches no ring field changes no node, though the list has already
          ' been marked stale.
          Case Else
            Return
        End Select
      End If
    Catch
    End Try
  End Sub

  ''' <summary>
  ''' Each call attaches another copy of the handler to every ring field. A second call would make
  ''' each ring change run TbosRingTextChanged twice.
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

    Catch

    End Try
  End Sub

#End Region
#Region " Company Name Keydown "

  ''' <summary>
  ''' Every key except Up and Down is marked handled before the event is passed to the base
  ''' control's OnKeyDown.
  ''' </summary>
  Private Sub txtCompanyName_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtCompanyName.KeyDown
    Try
      If (Not e.KeyCode = Keys.Up) _
        And (Not e.KeyCode = Keys.Down) Then

        e.Handled = True
      End If

      Call MyBase.OnKeyDown(e)

    Catch

    End Try

  End Sub

  ''' <summary>
  ''' Every character except Escape is marked handled, so typed text never reaches the box and only
  ''' Escape passes through to the base control's OnKeyPress.
  ''' </summary>
  Private Sub txtCompanyName_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles txtCompanyName.KeyPress
    Try
      If e.KeyChar <> ChrW(Keys.Escape) Then
        e.Handled = True
      End If

      Call MyBase.OnKeyPress(e)

    Catch

    End Try

  End Sub

#End Region
End Class
