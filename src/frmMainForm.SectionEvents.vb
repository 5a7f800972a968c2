Partial Public Class frmMainForm
    Inherits System.Windows.Forms.Form


    ' Handle key press events on numeric fields
    Private Sub txtNneBodyPits_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtNneBodyPits.KeyPress
        If (Not IsIntegerChar(e.KeyChar)) Then
            ' Setting Handled stops the character from being inserted into the text box. Every
            ' numeric KeyPress handler in this form follows the same pattern.
            e.Handled = True
        End If
    End Sub


    ' Handle key press events on numeric fields
    Private Sub txtNneAbandonedCavities_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtNneAbandonedCavities.KeyPress
        If (Not IsIntegerChar(e.KeyChar)) Then
            e.Handled = True
        End If
    End Sub


    ' Handle showing other controls (like label and text box) when check box is checked
    Private Sub chkRelocated_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkRelocated.CheckStateChanged
        ' Only Enabled is switched; values already entered in these fields are kept when the
        ' box is unchecked.
        lblRelocationDate.Enabled = chkRelocated.Checked
        dtpRelocationDate.Enabled = chkRelocated.Checked
        lblNewLocation.Enabled = chkRelocated.Checked
        txtNewLocation.Enabled = chkRelocated.Checked
        lblNewLat_Lon.Enabled = chkRelocated.Checked
        lbl27_2.Enabled = chkRelocated.Checked
        txtRelocatedLatitude.Enabled = chkRelocated.Checked
        lbl82_2.Enabled = chkRelocated.Checked
        txtRelocatedLongitude.Enabled = chkRelocated.Checked
        lblNumberEggsRelocated.Enabled = chkRelocated.Checked
        txtNumberEggsRelocated.Enabled = chkRelocated.Checked
        lblNumberEggsDestroyed.Enabled = chkRelocated.Checked
        txtNumberEggsDestroyed.Enabled = chkRelocated.Checked
        lblReasonForRelocation.Enabled = chkRelocated.Checked
        radRelocationMeanHighWater.Enabled = chkRelocated.Checked
        radRelocationPredation.Enabled = chkRelocated.Checked
        radRelocationWashingOut.Enabled = chkRelocated.Checked
    End Sub


    ' Handle key press events on numeric fields
    Private Sub txtRelocatedLatitude_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRelocatedLatitude.KeyPress
        ' Latitude and longitude use the integer check, so only digits and backspace are
        ' accepted, with no '.' or '-'.
        If (Not IsIntegerChar(e.KeyChar)) Then
            e.Handled = True
        End If
    End Sub


    ' Handle key press events on numeric fields
    Private Sub txtRelocatedLongitude_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRelocatedLongitude.KeyPress
        If (Not IsIntegerChar(e.KeyChar)) Then
            e.Handled = True
        End If
    End Sub


    ' Handle key press events on integer fields
    Private Sub txtNumberEggsRelocated_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtNumberEggsRelocated.KeyPress
        If (Not IsIntegerChar(e.KeyChar)) Then
            e.Handled = True
        End If
    End Sub


    ' Handle key press events on integer fields
    Private Sub txtNumberEggsDestroyed_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtNumberEggsDestroyed.KeyPress
        If (Not IsIntegerChar(e.KeyChar)) Then
            e.Handled = True
        End If
    End Sub


    ' Handle showing current date when date is set with a MinDate value
    Private Sub dtpRelocationDate_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpRelocationDate.GotFocus
        ' A picker holding its MinDate is treated as having no date. On first focus it is
        ' filled with today and given the Short format; a date already chosen is left alone.
        If (dtpRelocationDate.Value = dtpRelocationDate.MinDate) Then
            dtpRelocationDate.Value = Now()
            dtpRelocationDate.Format = DateTimePickerFormat.Short
        End If
    End Sub


    ' Handle clearing date time picker control
    Private Sub picRelocationDateClear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picRelocationDateClear.Click
        SetDateTimePickerValue(dtpRelocationDate, String.Empty)
        ' Focus goes to the clear picture rather than the picker, because focusing the picker
        ' would run its GotFocus handler and replace a MinDate value with today.
        picRelocationDateClear.Focus()
    End Sub


    ' Handle showing other controls (like label and text box) when combo box has value selected
    Private Sub cboEscarpmentTypeList_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboEscarpmentTypeList.SelectedIndexChanged
        Dim bEnabled As Boolean
        If (cboEscarpmentTypeList.SelectedIndex > -1) Then
            ' The escarpment details are enabled for any selected type except "NONE", compared
            ' after trimming and ignoring case. With no selection (-1) they stay disabled.
            bEnabled = (String.Compare(GetSelectedComboBoxItemValue(cboEscarpmentTypeList).Trim(), "NONE", True) <> 0)
        Else
            bEnabled = False
        End If

        chkEscarpmentCrawledOver.Enabled = bEnabled
        lblEscarpmentHeight.Enabled = bEnabled
        txtEscarpmentHeight.Enabled = bEnabled
        lblEscarpmentLength.Enabled = bEnabled
        txtEscarpmentLength.Enabled = bEnabled
    End Sub


    ' Handle key press events on numeric fields
    Private Sub txtEscarpmentHeight_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtEscarpmentHeight.KeyPress
        ' Measurement fields use the decimal check, so one or more '.' characters may be typed
        ' along with digits.
        If (Not IsDoubleChar(e.KeyChar)) Then
            e.Handled = True
        End If
    End Sub


    ' Handle key press events on numeric fields
    Private Sub txtEscarpmentLength_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtEscarpmentLength.KeyPress
        If (Not IsDoubleChar(e.KeyChar)) Then
            e.Handled = True
        End If
    End Sub


    ' Handle key press events on numeric fields
    Private Sub txtDistanceFromMhw_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDistanceFromMhw.KeyPress
        If (Not IsDoubleChar(e.KeyChar)) Then
            e.Handled = True
        End If
    End Sub


    ' Handle key press events on numeric fields
    Private Sub txtDistanceFromBarrier_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDistanceFromBarrier.KeyPress
        If (Not IsDoubleChar(e.KeyChar)) Then
            e.Handled = True
        End If
    End Sub


    ' Handle showing other controls (like label and text box) when check box is checked
    Private Sub chkCaged_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkCaged.CheckStateChanged
        lblCagedDate.Enabled = chkCaged.Checked
        dtpCagedDate.Enabled = chkCaged.Checked
        lblCageType.Enabled = chkCaged.Checked
        cboCageTypeList.Enabled = chkCaged.Checked
        lblWhenCaged.Enabled = chkCaged.Checked
        radCagedBeforePredation.Enabled = chkCaged.Checked
        radCagedAfterPredation.Enabled = chkCaged.Checked
    End Sub


    ' Handle showing current date when date is set with a MinDate value
    Private Sub dtpCagedDate_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpCagedDate.GotFocus
        If (dtpCagedDate.Value = dtpCagedDate.MinDate) Then
            dtpCagedDate.Value = Now()
            dtpCagedDate.Format = DateTimePickerFormat.Short
        End If
    End Sub


    ' Handle clearing date time picker control
    Private Sub picCagedDateClear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picCagedDateClear.Click
        SetDateTimePickerValue(dtpCagedDate, String.Empty)
        picCagedDateClear.Focus()
    End Sub


    ' Handle showing other controls (like label and text box) when check box is checked
    Private Sub chkPredated_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkPredated.CheckStateChanged
        lblPredationDate.Enabled = chkPredated.Checked
        ' There are four predation slots, each with a dates box, a predator list and an egg
        ' count, all enabled or disabled together.
        txtPredation1Dates.Enabled = chkPredated.Checked
        txtPredation2Dates.Enabled = chkPredated.Checked
        txtPredation3Dates.Enabled = chkPredated.Checked
        txtPredation4Dates.Enabled = chkPredated.Checked
        lblPredator.Enabled = chkPredated.Checked
        cboPredator1List.Enabled = chkPredated.Checked
        cboPredator2List.Enabled = chkPredated.Checked
        cboPredator3List.Enabled = chkPredated.Checked
        cboPredator4List.Enabled = chkPredated.Checked
        lblPredationEggs.Enabled = chkPredated.Checked
        txtPredation1Eggs.Enabled = chkPredated.Checked
        txtPredation2Eggs.Enabled = chkPredated.Checked
        txtPredation3Eggs.Enabled = chkPredated.Checked
        txtPredation4Eggs.Enabled = chkPredated.Checked
    End Sub


    ' Handle key press events on numeric fields
    Private Sub txtPredation1Eggs_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPredation1Eggs.KeyPress
        If (Not IsIntegerChar(e.KeyChar)) Then
            e.Handled = True
        End If
    End Sub


    ' Handle key press events on numeric fields
    Private Sub txtPredation2Eggs_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPredation2Eggs.KeyPress
        If (Not IsIntegerChar(e.KeyChar)) Then
            e.Handled = True
        End If
    End Sub


    ' Handle key press events on numeric fields
    Private Sub txtPredation3Eggs_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPredation3Eggs.KeyPress
        If (Not IsIntegerChar(e.KeyChar)) Then
            e.Handled = True
        End If
    End Sub


    ' Handle key press events on numeric fields
    Private Sub txtPredation4Eggs_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPredation4Eggs.KeyPress
        If (Not IsIntegerChar(e.KeyChar)) Then
            e.Handled = True
        End If
    End Sub


    ' Handle showing other controls (like label and text box) when check box is checked
    Private Sub chkRootDamage_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkRootDamage.CheckStateChanged
        lblRootDamageDate.Enabled = chkRootDamage.Checked
        dtpRootDamageDate.Enabled = chkRootDamage.Checked
        lblRootDamageEffect.Enabled = chkRootDamage.Checked
        cboRootDamageEffectList.Enabled = chkRootDamage.Checked
        lblRootDamageEggs.Enabled = chkRootDamage.Checked
        txtRootDamageEggs.Enabled = chkRootDamage.Checked
    End Sub


    ' Handle showing current date when date is set with a MinDate value
    Private Sub dtpRootDamageDate_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpRootDamageDate.GotFocus
        If (dtpRootDamageDate.Value = dtpRootDamageDate.MinDate) Then
            dtpRootDamageDate.Value = Now()
            dtpRootDamageDate.Format = DateTimePickerFormat.Short
        End If
    End Sub


    ' Handle clearing date time picker control
    Private Sub picRootDamageDateClear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picRootDamageDateClear.Click
        SetDateTimePickerValue(dtpRootDamageDate, String.Empty)
        picRootDamageDateClear.Focus()
    End Sub


    ' Handle key press events on numeric fields
    Private Sub txtRootDamageEggs_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRootDamageEggs.KeyPress
        If (Not IsIntegerChar(e.KeyChar)) Then
            e.Handled = True
        End If
    End Sub


    ' Handle showing other controls (like label and text box) when check box is checked
    Private Sub chkNestWashedOver_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkNestWashedOver.CheckStateChanged
        lblNestWashedOverDates.Enabled = chkNestWashedOver.Checked
        txtNestWashedOverDates.Enabled = chkNestWashedOver.Checked
    End Sub


    ' Handle showing other controls (like label and text box) when check box is checked
    Private Sub chkStakeLoss_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkStakeLoss.CheckStateChanged
        lblStakeLossDates.Enabled = chkStakeLoss.Checked
        txtStakeLossDates.Enabled = chkStakeLoss.Checked
    End Sub


    ' Handle showing other controls (like label and text box) when check box is checked
    Private Sub chkStandingWater_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkStandingWater.CheckStateChanged
        lblStandingWaterDates.Enabled = chkStandingWater.Checked
        txtStandingWaterDates.Enabled = chkStandingWater.Checked
    End Sub


    ' Handle showing other controls (like label and text box) when check box is checked
    Private Sub chkNestWashedOut_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkNestWashedOut.CheckStateChanged
        lblNestWashedOutDates.Enabled = chkNestWashedOut.Checked
        txtNestWashedOutDates.Enabled = chkNestWashedOut.Checked
    End Sub


    ' Handle showing other controls (like label and text box) when check box is checked
    Private Sub chkVandalized_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkVandalized.CheckStateChanged
        lblVandalizedDates.Enabled = chkVandalized.Checked
        txtVandalizedDates.Enabled = chkVandalized.Checked
        lblTypeOfVandalism.Enabled = chkVandalized.Checked
        txtTypeOfVandalism.Enabled = chkVandalized.Checked
    End Sub


    ' Handle showing other controls (like label and text box) when check box is checked
    Private Sub chkPoached_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkPoached.CheckStateChanged
        lblPoachedDates.Enabled = chkPoached.Checked
        txtPoachedDates.Enabled = chkPoached.Checked
        ' The eggs-removed check is available only while Poached is checked; its checked state
        ' is left unchanged when Poached is cleared.
        chkWereEggsRemoved.Enabled = chkPoached.Checked
    End Sub


    ' Handle showing current date when date is set with a MinDate value
    Private Sub dtpDropDate_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpDropDate.GotFocus
        If (dtpDropDate.Value = dtpDropDate.MinDate) Then
            dtpDropDate.Value = Now()
            dtpDropDate.Format = DateTimePickerFormat.Short
        End If
    End Sub


    ' Handle clearing date time picker control
    Private Sub picDropDateClear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picDropDateClear.Click
        SetDateTimePickerValue(dtpDropDate, String.Empty)
        picDropDateClear.Focus()
    End Sub


    ' Handle showing current date when date is set with a MinDate value
    Private Sub dtpHatchDate_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpHatchDate.GotFocus
        If (dtpHatchDate.Value = dtpHatchDate.MinDate) Then
            dtpHatchDate.Value = Now()
            dtpHatchDate.Format = DateTimePickerFormat.Short
        End If
    End Sub


    ' Handle clearing date time picker control
    Private Sub picHatchDateClear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picHatchDateClear.Click
        SetDateTimePickerValue(dtpHatchDate, String.Empty)
        picHatchDateClear.Focus()
    End Sub


    ' Handle showing other controls (like label and text box) when check box is checked
    Private Sub chkDisorientation_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkDisorientation.CheckStateChanged
        lblDisorientationDates.Enabled = chkDisorientation.Checked
        txtDisorientationDates.Enabled = chkDisorientation.Checked
        lblDisorientationFormNotice.Enabled = chkDisorientation.Checked
    End Sub


    ' Handle showing current date when date is set with a MinDate value
    Private Sub dtpExcavationDate_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpExcavationDate.GotFocus
        If (dtpExcavationDate.Value = dtpExcavationDate.MinDate) Then
            dtpExcavationDate.Value = Now()
            dtpExcavationDate.Format = DateTimePickerFormat.Short
        End If
    End Sub


    ' Handle clearing date time picker control
    Private Sub picExcavationDateClear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picExcavationDateClear.Click
        SetDateTimePickerValue(dtpExcavationDate, String.Empty)
        picExcavationDateClear.Focus()
    End Sub


    ' Handle key press events on numeric fields
    Private Sub txtSurfaceToEggs_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSurfaceToEggs.KeyPress
        If (Not IsDoubleChar(e.KeyChar)) Then
            e.Handled = True
        End If
    End Sub


    ' Handle key press events on numeric fields
    Private Sub txtSurfaceToBottom_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSurfaceToBottom.KeyPress
        If (Not IsDoubleChar(e.KeyChar)) Then
            e.Handled = True
        End If
    End Sub


    ' Handle key press events on numeric fields
    Private Sub txtCavityWidth_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCavityWidth.KeyPress
        If (Not IsDoubleChar(e.KeyChar)) Then
            e.Handled = True
        End If
    End Sub


    ' Handle key press events on integer fields
    Private Sub txtLiveInNest_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtLiveInNest.KeyPress
        If (Not IsIntegerChar(e.KeyChar)) Then
            e.Handled = True
        End If
    End Sub


    ' Handle key press events on integer fields
    Private Sub txtDeadInNest_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDeadInNest.KeyPress
        If (Not IsIntegerChar(e.KeyChar)) Then
            e.Handled = True
        End If
    End Sub


    ' Handle key press events on integer fields
    Private Sub txtHatchedShells_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtHatchedShells.KeyPress
        If (Not IsIntegerChar(e.KeyChar)) Then
            e.Handled = True
        End If
    End Sub


    ' Handle key press events on integer fields
    Private Sub txtLivePipped_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtLivePipped.KeyPress
        If (Not IsIntegerChar(e.KeyChar)) Then
            e.Handled = True
        End If
    End Sub


    ' Handle key press events on integer fields
    Private Sub txtDeadPipped_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDeadPipped.KeyPress
        If (Not IsIntegerChar(e.KeyChar)) Then
            e.Handled = True
        End If
    End Sub


    ' Handle key press events on integer fields
    Private Sub txtUnhatched_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtUnhatched.KeyPress
        If (Not IsIntegerChar(e.KeyChar)) Then
            e.Handled = True
        End If
    End Sub


    ' Handle key press events on integer fields
    Private Sub txtEggsDestroyed_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtEggsDestroyed.KeyPress
        If (Not IsIntegerChar(e.KeyChar)) Then
            e.Handled = True
        End If
    End Sub


    ' Handle key press events on integer fields
    Private Sub txtTotalEggs_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTotalEggs.KeyPress
        If (Not IsIntegerChar(e.KeyChar)) Then
            e.Handled = True
        End If
    End Sub


    ' Handle key press events on integer fields
    Private Sub txtYolklessEggs_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtYolklessEggs.KeyPress
        If (Not IsIntegerChar(e.KeyChar)) Then
            e.Handled = True
        End If
    End Sub


    ' Handle showing form sections (like pages in this case)
    Private Sub ShowSection(ByVal iSectionNumber As Integer)
        ' NOTE: Section 0 refers to the Main Menu, not one of the data recording sections
        miCurrentSectionNumber = iSectionNumber
        ' The current section is stored before anything else because disabling the input panel
        ' below raises inpInputPanel_EnabledChanged, which calls ShowPanel with
        ' miCurrentSectionNumber.
        Select Case iSectionNumber
            Case 0
                ' NOTE: Set Current Daa Record and Summary Record to invalid Index Value since Main Menu has no context
                '       on which Data Record or Summary Record is being referred to
                miCurrentDataRecordIndex = -1
                miCurrentSummaryRecordIndex = -1

                ' Turn off data input panel
                If (inpInputPanel.Enabled) Then
                    ' Disabling the panel raises EnabledChanged, so the panels are laid out
                    ' again for section 0 against the visible desktop that the input panel no
                    ' longer covers.
                    inpInputPanel.Enabled = False
                End If

                ' Show main menu panel
                ShowPanel(0)

                ' Display main menu page information
                SetSectionPositionText(0, 0)

                ' Hide main menu
                Me.Menu = Nothing

                ' Load existing data records as table of contents
                moDataRecordList.LoadDataRecordsFromFile(msDataRecordsFileName)

                ' Old list items are removed first so that each visit to the main menu
                ' rebuilds the list rather than adding to it.
                ClearDataRecordList()
                For i As Integer = 0 To (moDataRecordList.Count - 1) Step 1
                    ' The record's position in moDataRecordList, as just loaded, is passed as
                    ' text alongside its nest number.
                    AddExistingDataRecordItem(moDataRecordList(i).NestFcNumber, i.ToString())
                Next
                ' The message counts the item labels just added, one per loaded data record.
                Select Case moExistingDataRecordItemLabelList.Count
                    Case 0
                        lblNumberOfExistingDataRecords.Text = "No data records exist on this device"
                    Case 1
                        lblNumberOfExistingDataRecords.Text = "1 data record exists on this device"
                    Case Else
                        lblNumberOfExistingDataRecords.Text = String.Format("{0} data records exist on this device", moExistingDataRecordItemLabelList.Count)
                End Select
                ' The delete-all link is offered only with two or more records; with zero or
                ' one record it is disabled and hidden.
                lnkDeleteAllDataRecords.Enabled = (moExistingDataRecordItemLabelList.Count > 1)
                lnkDeleteAllDataRecords.Visible = (moExistingDataRecordItemLabelList.Count > 1)

                ' Load summary records as table of contents
                If (moSummaryRecordList.Count = 0) Then
                    ' Data records are read from file on every visit, but summary records only
                    ' while the in-memory list is empty, so later visits reuse the loaded
                    ' summary list.
                    moSummaryRecordList.LoadSummaryRecordsFromFile(msSummaryRecordsFileName)
                End If

                ' Cleared and rebuilt on each visit, like the data record list, so items are
                ' not duplicated.
                ClearSummaryRecordList()
                For i As Integer = 0 To (moSummaryRecordList.Count - 1) Step 1
                    AddSummaryRecordItem(moSummaryRecordList(i).NestFcNumber, moSummaryRecordList(i).ObservationDate, i.ToString())
                Next

            ' No range check is made here; the Previous/Next enabled states and the fixed Goto
            ' handlers keep the number between 1 and Count - 1.
            Case Else
                ' Show appropriate panel
                ShowPanel(iSectionNumber)

                ' NOTE: First item in section list is actually "Main Menu"
                SetSectionPositionText(iSectionNumber, (moSectionPanelNameArrayList.Count - 1))

                ' Show main menu
                Me.Menu = Me.mnuMainMenu

                ' Show Previous and Next menu items as dictated by current section
                mnuPrevious.Enabled = (iSectionNumber > 1)
                ' Previous is off on section 1, so it never leads back to section 0, and Next
                ' is off on the last section. With Main Menu plus 14 sections, Count is 15 and
                ' Next is disabled on section 14.
                mnuNext.Enabled = (iSectionNumber < (moSectionPanelNameArrayList.Count - 1))
        End Select
    End Sub


    ' Handle showing the appropriate data input panel UI
    Private Sub ShowPanel(ByVal iSectionNumber As Integer)
        ' Every Panel directly inside pnlBackground is sized here, not just the one shown, so
        ' a panel shown later already fits the current visible desktop.
        For Each oControl As Control In New ArrayList(pnlBackground.Controls)
            If (TypeOf oControl Is Panel) Then
                Dim oPanelControl As Panel = CType(oControl, Panel)
                ' Each such panel's Tag must convert to an integer, and the panel whose Tag
                ' equals the section number is shown. A Tag of Nothing converts to 0, which
                ' matches the main menu; non-numeric text throws.
                If (Convert.ToInt32(oPanelControl.Tag) = iSectionNumber) Then
                    DisableLinkLabelTabStop(oPanelControl)
                    oPanelControl.Visible = True
                    oPanelControl.BringToFront()
                Else
                    oPanelControl.Visible = False
                    oPanelControl.SendToBack()
                End If

                ' NOTE: Needs to be set to allow changing dimensions. Otherwise, a conflict with Dock property can occur with MainDesktop
                oPanelControl.AutoScroll = True
                oPanelControl.Dock = DockStyle.None

                oPanelControl.Location = New Point(0, lblHeader02.Bottom)
                ' The height is the visible desktop minus the header. When the input panel is
                ' up, this keeps the panel's bottom above it, and AutoScroll reaches fields
                ' below.
                oPanelControl.Height = (inpInputPanel.VisibleDesktop.Height - lblHeader02.Bottom)
                oPanelControl.Width = pnlBackground.Width
            End If
        Next
    End Sub


    ''' <summary>
    ''' Walks the control tree recursively and takes every LinkLabel out of the tab order.
    ''' Containers that are not LinkLabels are searched, so links nested in inner panels are
    ''' covered too. This runs each time a panel is shown, which also covers links added at run
    ''' time.
    ''' </summary>
    Private Sub DisableLinkLabelTabStop(ByVal oParentControl As Control)
        For Each oControl As Control In oParentControl.Controls
            If (TypeOf oControl Is LinkLabel) Then
                oControl.TabStop = False
            Else
                DisableLinkLabelTabStop(oControl)
            End If
        Next
    End Sub


    ''' <summary>
    ''' Only the pair (0, 0) gives the main menu title. Anything else shows "Section n of m";
    ''' for example, (3, 14) gives "Section 3 of 14".
    ''' </summary>
    Private Sub SetSectionPositionText(ByVal iSectionIndex As Integer, ByVal iSectionCount As Integer)
        ' NOTE: Deal with Main Menu being reported as a section's name
        If (iSectionIndex = 0 AndAlso iSectionCount = 0) Then
            lblHeader02.Text = "2007 Data Form - Main Menu"
        Else
            lblHeader02.Text = String.Format("2007 Data Form (Section {0} of {1})", iSectionIndex, iSectionCount)
        End If
    End Sub


    Private Sub ClearDataRecordList()
        ' The label, edit-link and delete-link lists are parallel and must have the same
        ' count. Walking from the end means that index i is always the last element of every
        ' list while that row is removed.
        For i As Integer = (moExistingDataRecordItemLabelList.Count - 1) To 0 Step -1
            pnlExistingDataRecords.Controls.Remove(moExistingDataRecordItemLabelList(i))
            moExistingDataRecordItemLabelList(i) = Nothing
            moExistingDataRecordItemLabelList.RemoveAt(i)
            ' The handler is detached before the control is dropped, so the removed link no
            ' longer calls lnkExistingDataRecordActionLinkLabel_Click.
            RemoveHandler moExistingDataRecordEditLinkLabelList(i).Click, AddressOf lnkExistingDataRecordActionLinkLabel_Click
            pnlExistingDataRecords.Controls.Remove(moExistingDataRecordEditLinkLabelList(i))
            moExistingDataRecordEditLinkLabelList(i) = Nothing
            moExistingDataRecordEditLinkLabelList.RemoveAt(i)
            RemoveHandler moExistingDataRecordDeleteLinkLabelList(i).Click, AddressOf lnkExistingDataRecordActionLinkLabel_Click
            pnlExistingDataRecords.Controls.Remove(moExistingDataRecordDeleteLinkLabelList(i))
            moExistingDataRecordDeleteLinkLabelList(i) = Nothing
            moExistingDataRecordDeleteLinkLabelList.RemoveAt(i)
        Next
    End Sub


    Private Sub ClearSummaryRecordList()
        ' The item-label and field-number-link lists are parallel and must stay the same
        ' length. They are emptied from the end so index i stays valid in both lists.
        For i As Integer = (moSummaryRecordItemLabelList.Count - 1) To 0 Step -1
            pnlSummaryRecordsList.Controls.Remove(moSummaryRecordItemLabelList(i))
            moSummaryRecordItemLabelList(i) = Nothing
            moSummaryRecordItemLabelList.RemoveAt(i)
            RemoveHandler moSummaryRecordFieldNumberLinkLabelList(i).Click, AddressOf lnkSummaryRecordFieldNumberLinkLabel_Click
            pnlSummaryRecordsList.Controls.Remove(moSummaryRecordFieldNumberLinkLabelList(i))
            moSummaryRecordFieldNumberLinkLabelList(i) = Nothing
            moSummaryRecordFieldNumberLinkLabelList.RemoveAt(i)
        Next
    End Sub


    ''' <summary>
    ''' Picks the panel by its Name rather than by Tag and leaves the section number, the record
    ''' indexes and the menu unchanged. The other panels are hidden and sized as in ShowPanel.
    ''' </summary>
    Private Sub ShowSummaryDetailPanel()
        For Each oControl As Control In New ArrayList(pnlBackground.Controls)
            If (TypeOf oControl Is Panel) Then
                Dim oPanelControl As Panel = CType(oControl, Panel)
                If (oPanelControl.Name = "pnlSummaryDetail") Then
                    oPanelControl.Visible = True
                    oPanelControl.BringToFront()
                Else
                    oPanelControl.Visible = False
                    oPanelControl.SendToBack()
                End If

                ' NOTE: Needs to be set to allow changing dimensions. Otherwise, a conflict with Dock property can occur with MainDesktop
                oPanelControl.AutoScroll = True
                oPanelControl.Dock = DockStyle.None

                oPanelControl.Location = New Point(0, lblHeader02.Bottom)
                oPanelControl.Height = (inpInputPanel.VisibleDesktop.Height - lblHeader02.Bottom)
                oPanelControl.Width = pnlBackground.Width
            End If
        Next
    End Sub


    ' Handle user selection of "Back to Main Menu" link
    Private Sub lnkBackToSummaryList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lnkBackToSummaryList.Click
        ' Going through section 0 resets the record indexes to -1 and rebuilds both record
        ' lists.
        ShowSection(0) ' Main Menu
    End Sub


    ' Handle save request from screen data record editing panel
    Private Sub mnuSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuSave.Click
        ' The screen values must be read before saving and before ShowSection(0), because
        ' ShowSection(0) sets the current data record index to -1 and reloads the list from
        ' file.
        ReadCurrentDataRecordValuesFromScreen()
        moDataRecordList.SaveDataRecordsToFile(msDataRecordsFileName)
        ShowSection(0) ' Main Menu
    End Sub


    ' Handle cancel request from screen data record editing panel
    Private Sub mnuCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuCancel.Click
        ' No is the default button, so the record is written only on an explicit Yes. With
        ' either answer the form returns to the main menu, which reloads data records from
        ' file.
        Select Case MessageBox.Show("Save changes to this record?", "ManifestInHand", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
            Case DialogResult.Yes
                ReadCurrentDataRecordValuesFromScreen()
                moDataRecordList.SaveDataRecordsToFile(msDataRecordsFileName)
        End Select

        ShowSection(0) ' Main Menu
    End Sub

    Private Sub mnuPrevious_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuPrevious.Click
        ' This relies on mnuPrevious being disabled on section 1, so the result is never 0.
        ShowSection(miCurrentSectionNumber - 1)
    End Sub

    Private Sub mnuNext_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuNext.Click
        ' This relies on mnuNext being disabled on the last section.
        ShowSection(miCurrentSectionNumber + 1)
    End Sub

    Private Sub inpInputPanel_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles inpInputPanel.EnabledChanged
        ' Panel heights depend on inpInputPanel.VisibleDesktop, so the current panel is
        ' resized whenever the input panel is shown or hidden.
        ShowPanel(miCurrentSectionNumber)
    End Sub

    ''' <summary>
    ''' Decides for one keystroke whether it may reach an integer field. Backspace must pass,
    ''' or typed digits could not be deleted. Signs and decimal points are refused.
    ''' </summary>
    Private Function IsIntegerChar(ByVal oChar As Char) As Boolean
        Return (("0"c <= oChar AndAlso oChar <= "9"c) OrElse oChar = ControlChars.Back)
    End Function

    ''' <summary>
    ''' Adds '.' to the integer characters. Each key is checked alone, so the text as a whole is
    ''' not checked here to form a single number.
    ''' </summary>
    Private Function IsDoubleChar(ByVal oChar As Char) As Boolean
        Return (IsIntegerChar(oChar) OrElse oChar = "."c)
    End Function

    Private Sub mnuGotoBasicData_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuGotoBasicData.Click
        ' The Goto handlers pass fixed section numbers, which must match the Tag values of the
        ' section panels.
        ShowSection(1)
    End Sub

    Private Sub mnuGotoActivityDetails_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuGotoActivityDetails.Click
        ShowSection(2)
    End Sub

    Private Sub mnuGotoIfRelocated_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuGotoIfRelocated.Click
        ShowSection(3)
    End Sub

    Private Sub mnuGotoLocationNotes_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuGotoLocationNotes.Click
        ShowSection(4)
    End Sub

    Private Sub mnuGotoNestTreatment_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuGotoNestTreatment.Click
        ShowSection(5)
    End Sub

    Private Sub mnuGotoInitialActivityComments_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuGotoInitialActivityComments.Click
        ShowSection(6)
    End Sub

    Private Sub mnuGotoTagNumbers_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuGotoTagNumbers.Click
        ShowSection(7)
    End Sub

    Private Sub mnuGotoNestPredation_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuGotoNestPredation.Click
        ShowSection(8)
    End Sub

    Private Sub mnuGotoWaterDamage_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuGotoWaterDamage.Click
        ShowSection(9)
    End Sub

    Private Sub mnuGotoHumanDamage_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuGotoHumanDamage.Click
        ShowSection(10)
    End Sub

    Private Sub mnuGotoHatchExcavationDates_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuGotoHatchExcavationDates.Click
        ShowSection(11)
    End Sub

    Private Sub mnuGotoNestCavityData_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuGotoNestCavityData.Click
        ShowSection(12)
    End Sub

    Private Sub mnuGotoHatchlingData_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuGotoHatchlingData.Click
        ShowSection(13)
    End Sub

    Private Sub mnuGotoOverallComments_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuGotoOverallComments.Click
        ShowSection(14)
    End Sub
End Class
