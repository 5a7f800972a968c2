' Copies nest observation data between the form's controls and the in-memory record lists, and
' builds the clickable rows that list saved data records and season summary records.
' ReadCurrentDataRecordValuesFromScreen stores the controls into the DataRecord at
' miCurrentDataRecordIndex, while the summary path fills read-only labels from the SummaryRecord
' at miCurrentSummaryRecordIndex; the link handlers set both indices before the matching screen is
' shown. Shared helpers translate between controls and the strings a record keeps: flags as "1" or
' "0", dates as month/day/year text with an empty string for no date, and combo boxes by the Name
' or Value of their GenericListItem entries. Each row link carries its record's list position in
' Tag, and the remaining handlers enable or disable dependent inputs and filter keystrokes.
Imports System.IO
Imports System.IO.IsolatedStorage
Imports System.Xml.XPath
Imports System.Xml.Serialization
Imports Microsoft.WindowsCE.Forms
Imports System.Security.Cryptography
Imports System.Drawing
Imports System.Drawing.Color

Partial Public Class frmMainForm
    Inherits System.Windows.Forms.Form

#Region "Private Methods"

    ''' <summary>
    ''' Copies every input on the detail screens into the current DataRecord, overwriting all of its
    ''' fields, so edits survive only if this runs before the index changes or the list is saved.
    ''' Flags are stored as the strings "1" and "0", dates come from
    ''' GetDateStringValueFromDateTimePicker, and coded combo boxes store their item Value.
    ''' </summary>
    Private Sub ReadCurrentDataRecordValuesFromScreen()
        ' With no current record (index -1) or an index past the end of the list, nothing is read
        ' and the record list is left untouched.
        If miCurrentDataRecordIndex < 0 OrElse miCurrentDataRecordIndex > moDataRecordList.Count - 1 Then
            Exit Sub
        End If

        Dim oDataRecord As DataRecord
        oDataRecord = moDataRecordList.Item(miCurrentDataRecordIndex)

        ' Section 1 screen 1
        oDataRecord.NestFcNumber = txtNestFcNumber.Text
        ' An empty or cleared picker gives an empty string here, not a default date.
        oDataRecord.ObservationDate = Me.GetDateStringValueFromDateTimePicker(dtpDate)
        ' Free-text combo boxes keep what was typed, trimmed and upper-cased, so " smith " is
        ' stored as "SMITH"; coded combo boxes below store the selected item's Value instead.
        oDataRecord.Observer = Me.cboObserverList.Text.Trim.ToUpper
        oDataRecord.ObservationKey = Me.GetSelectedComboBoxItemValue(cboKeyList)
        oDataRecord.Zone = txtZone.Text
        oDataRecord.Species = Me.GetSelectedComboBoxItemValue(Me.cboSpeciesList)
        oDataRecord.Address = txtAddress.Text
        oDataRecord.CondoResortParkName = txtCondoResortParkName.Text
        oDataRecord.DnrMonumentNumber = txtDnrMonumentNumber.Text
        oDataRecord.FeetSouth = txtFeetSouth.Text
        oDataRecord.Latitude = txtLatitude.Text
        oDataRecord.Longitude = txtLongitude.Text

        ' Section 1 screen 1 Activity panel
        oDataRecord.NneFalseCrawl = "0"
        ' Every activity field is reset first so that only the chosen radio button's branch fills
        ' anything in. Switching a record from a verified nest to a false crawl therefore also
        ' blanks the old depth and stake values.
        oDataRecord.NotVerifiedNest = "0"
        oDataRecord.VerifiedNest = "0"
        oDataRecord.InitialSurfaceToEggs = String.Empty
        oDataRecord.Triangulated = "0"
        oDataRecord.StakeA = String.Empty
        oDataRecord.StakeB = String.Empty
        oDataRecord.StakeC = String.Empty
        ' Body pits and abandoned cavities are stored whatever activity is selected.
        oDataRecord.NneBodyPits = txtNneBodyPits.Text
        oDataRecord.NneAbandonedCavities = txtNneAbandonedCavities.Text
        ' Each branch sets at most one of the three flags to "1"; if no radio button is checked,
        ' all three stay "0".
        If radNneFalseCrawl.Checked Then
            ' Nothing more to do
            oDataRecord.NneFalseCrawl = "1"
        ElseIf radNotVerifiedNest.Checked Then
            ' Nothing more to do
            oDataRecord.NotVerifiedNest = "1"
        ElseIf radVerifiedNest.Checked Then
            oDataRecord.VerifiedNest = "1"
            oDataRecord.InitialSurfaceToEggs = txtInitialSurfaceToEggs.Text
            ' Stake distances are kept only for a verified nest that is also triangulated;
            ' otherwise they stay empty from the reset above.
            If chkTriangulated.Checked Then
                oDataRecord.Triangulated = "1"
                oDataRecord.StakeA = txtStakeA.Text
                oDataRecord.StakeB = txtStakeB.Text
                oDataRecord.StakeC = txtStakeC.Text
            End If
        End If

        ' Section 1 screen 2 Relocation panel
        oDataRecord.RelocationMeanHighWater = "0"
        ' The three relocation reasons start at "0" so that at most one becomes "1", and all stay
        ' "0" when the nest is not relocated.
        oDataRecord.RelocationPredation = "0"
        oDataRecord.RelocationWashingOut = "0"
        ' When not relocated, every relocation detail is cleared, so values typed into a disabled
        ' or hidden relocation panel are not saved.
        If chkRelocated.Checked Then
            oDataRecord.Relocated = "1"
            oDataRecord.RelocationDate = Me.GetDateStringValueFromDateTimePicker(dtpRelocationDate)
            oDataRecord.NewLocation = txtNewLocation.Text
            oDataRecord.RelocatedLatitude = txtRelocatedLatitude.Text
            oDataRecord.RelocatedLongitude = txtRelocatedLongitude.Text
            oDataRecord.NumberEggsRelocated = txtNumberEggsRelocated.Text
            oDataRecord.NumberEggsDestroyed = txtNumberEggsDestroyed.Text
            If radRelocationMeanHighWater.Checked Then
                oDataRecord.RelocationMeanHighWater = "1"
            ElseIf radRelocationPredation.Checked Then
                oDataRecord.RelocationPredation = "1"
            ElseIf radRelocationWashingOut.Checked Then
                oDataRecord.RelocationWashingOut = "1"
            End If
        Else
            oDataRecord.Relocated = "0"
            oDataRecord.RelocationDate = String.Empty
            oDataRecord.NewLocation = String.Empty
            oDataRecord.RelocatedLatitude = String.Empty
            oDataRecord.RelocatedLongitude = String.Empty
            oDataRecord.NumberEggsRelocated = String.Empty
            oDataRecord.NumberEggsDestroyed = String.Empty
        End If

        ' Section 1 screen 2 Nest location panel
        oDataRecord.BeachCategory = Me.GetSelectedComboBoxItemValue(cboNestLocationList)
        oDataRecord.Obstructions = cboObstructionList.Text.Trim.ToUpper
        oDataRecord.EscarpmentType = Me.GetSelectedComboBoxItemValue(cboEscarpmentTypeList)
        ' GetZeroOneFromCheckBox turns the check state into "1" or "0"; unlike the panels around
        ' it, the escarpment fields are saved whether or not the box is checked.
        oDataRecord.EscarpmentCrawledOver = Me.GetZeroOneFromCheckBox(chkEscarpmentCrawledOver)
        oDataRecord.EscarpmentHeight = txtEscarpmentHeight.Text
        oDataRecord.EscarpmentLength = txtEscarpmentLength.Text
        oDataRecord.DistanceFromMhw = txtDistanceFromMhw.Text
        oDataRecord.DistanceFromBarrier = txtDistanceFromBarrier.Text

        ' Section 1 screen 2 Caged panel
        If chkCaged.Checked Then
            oDataRecord.Caged = "1"
            oDataRecord.CagedDate = Me.GetDateStringValueFromDateTimePicker(dtpCagedDate)
            oDataRecord.CageType = Me.GetSelectedComboBoxItemValue(cboCageTypeList)
            ' WhenCaged is "a" only when the cage went on after predation; any other choice, or
            ' none, is stored as an empty string.
            If radCagedAfterPredation.Checked Then
                oDataRecord.WhenCaged = "a"
            Else
                oDataRecord.WhenCaged = String.Empty
            End If
        Else
            ' An uncaged nest has its cage date, type and timing all cleared.
            oDataRecord.Caged = "0"
            oDataRecord.CagedDate = String.Empty
            oDataRecord.CageType = String.Empty
            oDataRecord.WhenCaged = String.Empty
        End If

        ' Section 1 screen 3 Bottom of screen:  section for next observation (first time only)
        oDataRecord.InitialTreatment = Me.GetSelectedComboBoxItemValue(cboInitialTreatmentList)
        ' Treatments and initial comments are saved unconditionally, as is the individual turtle
        ' information that follows.
        oDataRecord.FinalTreatment = Me.GetSelectedComboBoxItemValue(cboFinalTreatmentList)
        oDataRecord.InitialActivityComments = txtInitialActivityComments.Text

        ' Section 1 screen 3 Top of screen:  individual turtle information
        oDataRecord.LeftFrontFlipperTagNumber = txtLeftFrontFlipperTagNumber.Text
        oDataRecord.RightFrontFlipperTagNumber = txtRightFrontFlipperTagNumber.Text
        oDataRecord.PitTagNumber = txtPitTagNumber.Text
        oDataRecord.TurtleNumber = txtTurtleNumber.Text

        ' Section 1 screen 3 Bottom of screen:  Predation Panel
        If chkPredated.Checked Then
            ' All four predation slots are copied as entered, empty ones included; the predator
            ' names are trimmed and upper-cased like the other free-text combo boxes.
            oDataRecord.Predated = "1"
            oDataRecord.Predation1Dates = txtPredation1Dates.Text
            oDataRecord.Predator1 = cboPredator1List.Text.Trim.ToUpper
            oDataRecord.Predation1Eggs = txtPredation1Eggs.Text
            oDataRecord.Predation2Dates = txtPredation2Dates.Text
            oDataRecord.Predator2 = cboPredator2List.Text.Trim.ToUpper
            oDataRecord.Predation2Eggs = txtPredation2Eggs.Text
            oDataRecord.Predation3Dates = txtPredation3Dates.Text
            oDataRecord.Predator3 = cboPredator3List.Text.Trim.ToUpper
            oDataRecord.Predation3Eggs = txtPredation3Eggs.Text
            oDataRecord.Predation4Dates = txtPredation4Dates.Text
            oDataRecord.Predator4 = cboPredator4List.Text.Trim.ToUpper
            oDataRecord.Predation4Eggs = txtPredation4Eggs.Text
        Else
            ' Not predated clears all twelve predation fields, so stale predation data from an
            ' earlier edit is not kept.
            oDataRecord.Predated = "0"
            oDataRecord.Predation1Dates = String.Empty
            oDataRecord.Predator1 = String.Empty
            oDataRecord.Predation1Eggs = String.Empty
            oDataRecord.Predation2Dates = String.Empty
            oDataRecord.Predator2 = String.Empty
            oDataRecord.Predation2Eggs = String.Empty
            oDataRecord.Predation3Dates = String.Empty
            oDataRecord.Predator3 = String.Empty
            oDataRecord.Predation3Eggs = String.Empty
            oDataRecord.Predation4Dates = String.Empty
            oDataRecord.Predator4 = String.Empty
            oDataRecord.Predation4Eggs = String.Empty
        End If

        ' Section 1 screen 3 Bottom of screen:  Miscellaneous
        If chkRootDamage.Checked Then
            ' Root damage follows the same pattern as the other flags: "1" plus its details when
            ' checked, "0" with every detail emptied when not.
            oDataRecord.RootDamage = "1"
            oDataRecord.RootDamageDate = Me.GetDateStringValueFromDateTimePicker(dtpRootDamageDate)
            oDataRecord.RootDamageEffect = Me.GetSelectedComboBoxItemValue(cboRootDamageEffectList)
            oDataRecord.RootDamageEggs = txtRootDamageEggs.Text
        Else
            oDataRecord.RootDamage = "0"
            oDataRecord.RootDamageDate = String.Empty
            oDataRecord.RootDamageEffect = String.Empty
            oDataRecord.RootDamageEggs = String.Empty
        End If

        ' Each of the following checkboxes pairs a flag with its date list, and unchecking one
        ' always empties its dates.
        If chkNestWashedOver.Checked Then
            oDataRecord.NestWashedOver = "1"
            oDataRecord.NestWashedOverDates = txtNestWashedOverDates.Text
        Else
            oDataRecord.NestWashedOver = "0"
            oDataRecord.NestWashedOverDates = String.Empty
        End If

        If chkStakeLoss.Checked Then
            oDataRecord.StakeLoss = "1"
            oDataRecord.StakeLossDates = txtStakeLossDates.Text
        Else
            oDataRecord.StakeLoss = "0"
            oDataRecord.StakeLossDates = String.Empty
        End If

        If chkStandingWater.Checked Then
            oDataRecord.StandingWater = "1"
            oDataRecord.StandingWaterDates = txtStandingWaterDates.Text
        Else
            oDataRecord.StandingWater = "0"
            oDataRecord.StandingWaterDates = String.Empty
        End If

        If chkNestWashedOut.Checked Then
            oDataRecord.NestWashedOut = "1"
            oDataRecord.NestWashedOutDates = txtNestWashedOutDates.Text
        Else
            oDataRecord.NestWashedOut = "0"
            oDataRecord.NestWashedOutDates = String.Empty
        End If

        If chkVandalized.Checked Then
            oDataRecord.Vandalized = "1"
            oDataRecord.VandalizedDates = txtVandalizedDates.Text
            oDataRecord.TypeOfVandalism = txtTypeOfVandalism.Text
        Else
            oDataRecord.Vandalized = "0"
            oDataRecord.VandalizedDates = String.Empty
            oDataRecord.TypeOfVandalism = String.Empty
        End If

        If chkPoached.Checked Then
            oDataRecord.Poached = "1"
            oDataRecord.PoachedDates = txtPoachedDates.Text
            ' Whether eggs were removed is only read while the nest is marked poached; otherwise
            ' it is forced to "0" whatever the inner checkbox shows.
            oDataRecord.WereEggsRemoved = Me.GetZeroOneFromCheckBox(chkWereEggsRemoved)
        Else
            oDataRecord.Poached = "0"
            oDataRecord.PoachedDates = String.Empty
            oDataRecord.WereEggsRemoved = "0"
        End If

        ' Section 1 screen 3 Last screen:  Hatching observation, part 1
        oDataRecord.DropDate = Me.GetDateStringValueFromDateTimePicker(dtpDropDate)
        oDataRecord.HatchDate = Me.GetDateStringValueFromDateTimePicker(dtpHatchDate)
        oDataRecord.AdditionalHatchDates = txtAdditionalHatchDates.Text

        ' Section 1 screen 3 Last screen:  Hatching observation, part 2
        If chkDisorientation.Checked Then
            oDataRecord.Disorientation = "1"
            oDataRecord.DisorientationDates = txtDisorientationDates.Text
        Else
            oDataRecord.Disorientation = "0"
            oDataRecord.DisorientationDates = String.Empty
        End If

        ' Section 1 screen 4 Excavation section
        oDataRecord.ExcavationDate = Me.GetDateStringValueFromDateTimePicker(dtpExcavationDate)
        oDataRecord.ExcavatedBy = cboExcavatedByList.Text.Trim.ToUpper
        oDataRecord.SurfaceToEggs = txtSurfaceToEggs.Text
        oDataRecord.SurfaceToBottom = txtSurfaceToBottom.Text
        oDataRecord.CavityWidth = txtCavityWidth.Text
        oDataRecord.SandSampleTaken = Me.GetZeroOneFromCheckBox(chkSandSampleTaken)
        oDataRecord.LiveInNest = txtLiveInNest.Text
        oDataRecord.DeadInNest = txtDeadInNest.Text
        oDataRecord.HatchedShells = txtHatchedShells.Text
        oDataRecord.LivePipped = txtLivePipped.Text
        oDataRecord.DeadPipped = txtDeadPipped.Text
        oDataRecord.Unhatched = txtUnhatched.Text
        oDataRecord.EggsDestroyed = txtEggsDestroyed.Text
        oDataRecord.TotalEggs = txtTotalEggs.Text
        oDataRecord.YolklessEggs = txtYolklessEggs.Text

        ' Section 1 screen 4 Overall comments
        oDataRecord.OverallComments = txtOverallComments.Text

        ' Release object reference
        oDataRecord = Nothing
    End Sub

    ''' <summary>
    ''' Removes the saved data records file. The Exists check makes a call with no file a silent
    ''' no-op.
    ''' </summary>
    Private Sub DeleteDataRecordsFile()
        If File.Exists(msDataRecordsFileName) Then
            File.Delete(msDataRecordsFileName)
        End If
    End Sub

    ''' <summary>
    ''' Fills the summary detail panel from the SummaryRecord at miCurrentSummaryRecordIndex, which
    ''' the list, previous and next link handlers set before calling.
    ''' </summary>
    Private Sub WriteCurrentSummaryRecordValuesToScreen()
        Dim oControl As Control
        ' Every label in the panel whose name ends in "Value" is reset to "--" first. Fields this
        ' record does not fill, such as stake distances for an unverified nest, then show "--"
        ' instead of the previous record's text.
        For Each oControl In Me.pnlSummaryDetail.Controls
            If TypeOf (oControl) Is Label Then
                Dim oLabel As Label = CType(oControl, Label)

                If oLabel.Name.EndsWith("Value") Then
                    oLabel.Text = "--"
                End If
            End If
        Next

        Dim oSummaryRecord As SummaryRecord
        oSummaryRecord = moSummaryRecordList(miCurrentSummaryRecordIndex)
        ' A record with no nest/fc number shows the same placeholder used in the summary list
        ' rows.
        If String.IsNullOrEmpty(oSummaryRecord.NestFcNumber) Then
            lblSummaryFieldNumberValue.Text = "<no nest/fc #>"
        Else
            lblSummaryFieldNumberValue.Text = oSummaryRecord.NestFcNumber
        End If
        lblSummaryObservationDateValue.Text = oSummaryRecord.ObservationDate
        lblSummaryObserverValue.Text = oSummaryRecord.Observer
        ' Key and zone share one label, joined as "key / zone".
        lblSummaryKeyZoneValue.Text = oSummaryRecord.ObservationKey & " / " & oSummaryRecord.Zone
        lblSummarySpeciesValue.Text = oSummaryRecord.SpeciesDescription
        lblSummaryAddressValue.Text = oSummaryRecord.Address
        lblSummaryCondoResortParkNameValue.Text = oSummaryRecord.CondoResortParkName
        lblSummaryDnrMonumentNumberValue.Text = oSummaryRecord.DnrMonumentNumber
        lblSummaryFeetSouthValue.Text = oSummaryRecord.FeetSouth
        ' Only the digits after the fixed prefixes are stored, so a stored latitude of "12345"
        ' displays as "27.12345" and a longitude of "678" as "-82.678".
        lblSummaryLatitudeValue.Text = "27." & oSummaryRecord.Latitude
        lblSummaryLongitudeValue.Text = "-82." & oSummaryRecord.Longitude
        ' The first flag that is "1" picks the activity text; if none is set, the label keeps
        ' "--".
        If oSummaryRecord.NneFalseCrawl = "1" Then
            lblSummaryActivityValue.Text = "NNE (False crawl)"
        ElseIf oSummaryRecord.NotVerifiedNest = "1" Then
            lblSummaryActivityValue.Text = "Not verified nest"
        ElseIf oSummaryRecord.VerifiedNest = "1" Then
            lblSummaryActivityValue.Text = "Verified nest"
            ' Depth and triangulation are shown only for a verified nest.
            lblSummaryInitialSurfaceToEggsValue.Text = oSummaryRecord.InitialSurfaceToEggs & " cm"
            If oSummaryRecord.Triangulated = "1" Then
                lblSummaryTriangulatedValue.Text = "Yes"
                ' Stakes A, B and C of "3", "4.5" and "6" display as "3 m / 4.5 m / 6 m".
                lblSummaryStakeABCValue.Text = oSummaryRecord.StakeA & " m / " & oSummaryRecord.StakeB & " m / " & oSummaryRecord.StakeC & " m"
            ElseIf oSummaryRecord.Triangulated = "0" Then
                lblSummaryTriangulatedValue.Text = "No"
            End If
        End If

        ' Release object reference
        oSummaryRecord = Nothing
    End Sub

    ''' <summary>
    ''' Removes the saved summary records file; if no file exists, nothing happens.
    ''' </summary>
    Private Sub DeleteSummaryRecordsFile()
        If File.Exists(msSummaryRecordsFileName) Then
            File.Delete(msSummaryRecordsFileName)
        End If
    End Sub

    ''' <summary>
    ''' Shows a stored date string in a picker. A picker cannot be empty, so an empty or unparsable
    ''' string sets it to MinDate and blanks its display with a single-space custom format.
    ''' GetDateStringValueFromDateTimePicker then reads MinDate back as an empty string.
    ''' </summary>
    Private Sub SetDateTimePickerValue(ByVal oDateTimePicker As DateTimePicker, ByVal sDateString As String)
        If String.IsNullOrEmpty(sDateString) OrElse Not IsDate(sDateString) Then
            ' Show an empty date.
            oDateTimePicker.Value = oDateTimePicker.MinDate
            oDateTimePicker.Format = DateTimePickerFormat.Custom
            oDateTimePicker.CustomFormat = " "
        Else
            oDateTimePicker.Value = CDate(sDateString)
            ' A valid date switches back to the short format, undoing a blank custom format left
            ' by an earlier empty value.
            oDateTimePicker.Format = DateTimePickerFormat.Short
        End If
    End Sub

    ''' <summary>
    ''' Returns the picker's date as "MM/dd/yyyy" text, so a date in month 3, day 7 comes out as
    ''' "03/07/yyyy" with both parts padded. A picker holding MinDate, or whose text does not parse
    ''' as a date (as with the blank custom format), returns an empty string. The result therefore
    ''' round-trips through SetDateTimePickerValue.
    ''' </summary>
    Private Function GetDateStringValueFromDateTimePicker(ByVal oDateTimePicker As DateTimePicker) As String
        If IsDate(oDateTimePicker.Text) AndAlso oDateTimePicker.Value <> oDateTimePicker.MinDate Then
            Return oDateTimePicker.Value.ToString("MM/dd/yyyy")
        Else
            Return String.Empty
        End If
    End Function

    ''' <summary>
    ''' Selects the first item whose Name matches sName, ignoring case and surrounding spaces, so "
    ''' beach " selects "Beach". An empty or missing name clears the selection. A name with no match
    ''' leaves the current selection unchanged, and every item must be a GenericListItem or the cast
    ''' fails.
    ''' </summary>
    Private Sub SetComboBoxItemByName(ByVal oComboBox As ComboBox, ByVal sName As String)
        If String.IsNullOrEmpty(sName) Then
            oComboBox.SelectedIndex = -1
        Else
            Dim iIndex As Integer
            Dim oItem As GenericListItem
            For iIndex = 0 To oComboBox.Items.Count - 1
                oItem = CType(oComboBox.Items(iIndex), GenericListItem)
                If String.Compare(oItem.Name.Trim, sName.Trim, True) = 0 Then
                    oComboBox.SelectedIndex = iIndex
                    Exit For
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Same as SetComboBoxItemByName but matched on each item's Value, the form that records store
    ''' for coded lists. An unmatched value keeps whatever was selected before.
    ''' </summary>
    Private Sub SetComboBoxItemByValue(ByVal oComboBox As ComboBox, ByVal sValue As String)
        If String.IsNullOrEmpty(sValue) Then
            oComboBox.SelectedIndex = -1
        Else
            Dim iIndex As Integer
            Dim oItem As GenericListItem
            For iIndex = 0 To oComboBox.Items.Count - 1
                oItem = CType(oComboBox.Items(iIndex), GenericListItem)
                If String.Compare(oItem.Value.Trim, sValue.Trim, True) = 0 Then
                    oComboBox.SelectedIndex = iIndex
                    Exit For
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Returns the selected GenericListItem's Name, or an empty string when nothing is selected, so
    ''' an empty selection and an empty name look the same to callers.
    ''' </summary>
    Private Function GetSelectedComboBoxItemName(ByVal oComboBox As ComboBox) As String
        If oComboBox.SelectedIndex > -1 Then
            Return CType(oComboBox.SelectedItem, GenericListItem).Name
        Else
            Return String.Empty
        End If
    End Function

    ''' <summary>
    ''' Returns the selected item's Value, which ReadCurrentDataRecordValuesFromScreen stores for
    ''' coded fields; with no selection it returns an empty string, which SetComboBoxItemByValue
    ''' turns back into no selection.
    ''' </summary>
    Private Function GetSelectedComboBoxItemValue(ByVal oComboBox As ComboBox) As String
        If oComboBox.SelectedIndex > -1 Then
            Return CType(oComboBox.SelectedItem, GenericListItem).Value
        Else
            Return String.Empty
        End If
    End Function

    ''' <summary>
    ''' Concatenating with "" turns Nothing into an empty string so the comparison cannot fail. Only
    ''' the exact text "0" unchecks the button; "1", an empty string or any other text checks it.
    ''' </summary>
    Private Sub SetRadioButtonByZeroOne(ByVal oRadioButton As RadioButton, ByVal sZeroOne As String)
        sZeroOne &= ""
        If sZeroOne = "0" Then
            oRadioButton.Checked = False
        Else
            oRadioButton.Checked = True
        End If
    End Sub

    Private Function GetZeroOneFromRadioButton(ByVal oRadioButton As RadioButton) As String
        If oRadioButton.Checked Then
            Return "1"
        Else
            Return "0"
        End If
    End Function

    ''' <summary>
    ''' Uses Val instead of an exact match, so "", "0" and non-numeric text such as "x" all uncheck
    ''' the box, while "1" or "2" checks it. This differs from SetRadioButtonByZeroOne, where an
    ''' empty string checks the button.
    ''' </summary>
    Private Sub SetCheckBoxByZeroOne(ByVal oCheckBox As CheckBox, ByVal sZeroOne As String)
        sZeroOne &= ""
        If Val(sZeroOne) = 0 Then
            oCheckBox.Checked = False
        Else
            oCheckBox.Checked = True
        End If
    End Sub

    Private Function GetZeroOneFromCheckBox(ByVal oCheckBox As CheckBox) As String
        If oCheckBox.Checked Then
            Return "1"
        Else
            Return "0"
        End If
    End Function

#End Region

#Region "lnkExistingDataRecords Control Button Events"

    ''' <summary>
    ''' Appends one row to the existing data records panel: a name label and "edit" and "delete"
    ''' links, each stored at the same index in three parallel lists. Rows must be added in record
    ''' order, because each link's Tag holds that shared index and the click handler uses it as the
    ''' position in moDataRecordList.
    ''' </summary>
    Private Sub AddExistingDataRecordItem(ByVal sDisplayText As String, ByVal sRecordKey As String)
        If String.IsNullOrEmpty(sDisplayText) Then sDisplayText = "<no nest/fc #>"

        ' Add the label containing the number of this data record.
        moExistingDataRecordItemLabelList.Add(New Label)
        ' The new label's position in its list is the row number; the two link lists must have the
        ' same count before this call for the links added below to land at the same index.
        Dim iIndex As Integer = moExistingDataRecordItemLabelList.Count - 1
        moExistingDataRecordItemLabelList.Item(iIndex).Size = New Size(160, 16)
        moExistingDataRecordItemLabelList.Item(iIndex).Text = sDisplayText
        ' The label's Tag keeps the caller's record key, while the links below keep the row index
        ' instead.
        moExistingDataRecordItemLabelList.Item(iIndex).Tag = sRecordKey
        pnlExistingDataRecords.Controls.Add(moExistingDataRecordItemLabelList.Item(iIndex))
        If iIndex = 0 Then
            ' Position the label in the panel.
            moExistingDataRecordItemLabelList.Item(iIndex).Top = Me.lblNumberOfExistingDataRecords.Top + lblNumberOfExistingDataRecords.Height
        Else
            ' Rows stack directly under each other: with the count label at Top 20 and height 16,
            ' rows start at 36, 52, 68 and so on.
            moExistingDataRecordItemLabelList.Item(iIndex).Top = moExistingDataRecordItemLabelList.Item(iIndex - 1).Top + moExistingDataRecordItemLabelList.Item(iIndex - 1).Height
        End If


        ' Add the edit link label.
        moExistingDataRecordEditLinkLabelList.Add(New LinkLabel)
        moExistingDataRecordEditLinkLabelList.Item(iIndex).Size = New Size(24, 16)
        ' The click handler chooses its action by this exact text, so changing "edit" or "delete"
        ' here also requires changing the Select Case that reads it.
        moExistingDataRecordEditLinkLabelList.Item(iIndex).Text = "edit"
        moExistingDataRecordEditLinkLabelList.Item(iIndex).Tag = iIndex
        moExistingDataRecordEditLinkLabelList.Item(iIndex).TabStop = False
        AddHandler moExistingDataRecordEditLinkLabelList.Item(iIndex).Click, AddressOf lnkExistingDataRecordActionLinkLabel_Click
        pnlExistingDataRecords.Controls.Add(moExistingDataRecordEditLinkLabelList.Item(iIndex))
        ' Position the link label.
        moExistingDataRecordEditLinkLabelList.Item(iIndex).Top = moExistingDataRecordItemLabelList.Item(iIndex).Top
        ' The edit link sits 3 pixels right of the 160-pixel-wide name label, and the delete link
        ' follows directly after the 24-pixel edit link.
        moExistingDataRecordEditLinkLabelList.Item(iIndex).Left = moExistingDataRecordItemLabelList.Item(iIndex).Left + moExistingDataRecordItemLabelList.Item(iIndex).Width + 3

        ' Add the delete link label.
        moExistingDataRecordDeleteLinkLabelList.Add(New LinkLabel)
        moExistingDataRecordDeleteLinkLabelList.Item(iIndex).Size = New Size(40, 16)
        moExistingDataRecordDeleteLinkLabelList.Item(iIndex).Text = "delete"
        moExistingDataRecordDeleteLinkLabelList.Item(iIndex).Tag = iIndex
        moExistingDataRecordDeleteLinkLabelList.Item(iIndex).TabStop = False
        AddHandler moExistingDataRecordDeleteLinkLabelList.Item(iIndex).Click, AddressOf lnkExistingDataRecordActionLinkLabel_Click
        pnlExistingDataRecords.Controls.Add(moExistingDataRecordDeleteLinkLabelList.Item(iIndex))
        ' Position the link label.
        moExistingDataRecordDeleteLinkLabelList.Item(iIndex).Top = moExistingDataRecordEditLinkLabelList.Item(iIndex).Top
        moExistingDataRecordDeleteLinkLabelList.Item(iIndex).Left = moExistingDataRecordEditLinkLabelList.Item(iIndex).Left + moExistingDataRecordEditLinkLabelList.Item(iIndex).Width
    End Sub

    ''' <summary>
    ''' Shared click handler for both row links; the link's text chooses the action and its Tag
    ''' gives the index of the record in moDataRecordList.
    ''' </summary>
    Private Sub lnkExistingDataRecordActionLinkLabel_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim iDataRecordIndex As Integer
        Dim sActionText As String = String.Empty
        Dim oLinkLabel As LinkLabel

        oLinkLabel = CType(sender, LinkLabel)
        sActionText = oLinkLabel.Text
        iDataRecordIndex = Convert.ToInt32(oLinkLabel.Tag)

        Select Case sActionText
            Case "edit"
                ' The current index is set before the screen is filled, so that later reads by
                ' ReadCurrentDataRecordValuesFromScreen go to this record.
                miCurrentDataRecordIndex = iDataRecordIndex

                Me.WriteCurrentDataRecordValuesToScreen()

                ' Show the detail panel.
                Me.ShowSection(1)
            Case "delete"
                ' Button2 makes "No" the default, so a stray Enter key does not delete the record.
                If MessageBox.Show("Are you sure you want to remove this data record (" & moDataRecordList.Item(iDataRecordIndex).NestFcNumber & ") from this device?", "ManifestInHand", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                    ' RemoveAt moves every later record down one place, so the indices stored in
                    ' the other rows' Tags are off by one for those records until the rows are
                    ' built again. The list is saved to the file right away, so the deletion
                    ' persists.
                    moDataRecordList.RemoveAt(iDataRecordIndex)
                    moDataRecordList.SaveDataRecordsToFile(msDataRecordsFileName)
                    ' Refresh the screen.
                    ShowSection(0)
                End If
            Case Else
                ' Should never get here...but we can't be sure.
        End Select
    End Sub

#End Region

#Region "lnkEnterNewDataRecord Control Button Events"

    ''' <summary>
    ''' Appends an empty DataRecord and makes it current, so the detail screens open on the new
    ''' record, and a later ReadCurrentDataRecordValuesFromScreen fills it in.
    ''' </summary>
    Private Sub lnkEnterNewDataRecord_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lnkEnterNewDataRecord.Click
        ' Add a new record.
        moDataRecordList.Add(New DataRecord)

        ' Show the record details for entry.
        Me.miCurrentDataRecordIndex = moDataRecordList.Count - 1
        Me.WriteCurrentDataRecordValuesToScreen()
        Me.ShowSection(1)
    End Sub

    Private Sub lnkDeleteAllDataRecords_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lnkDeleteAllDataRecords.Click
        ' Only the records file is removed here; ShowSection(0) is then called to refresh the
        ' screen.
        If MessageBox.Show("Are you sure you want to remove all data records from this device?", "ManifestInHand", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
            Me.DeleteDataRecordsFile()
            ' Refresh the screen.
            ShowSection(0)
        End If
    End Sub

#End Region

#Region "Summary Size Section Events"

    ''' <summary>
    ''' Appends one row to the summary records panel: a link showing the field number, Tagged with
    ''' its row index, and a label with the display text, Tagged with the record key. Rows must be
    ''' added in the order of moSummaryRecordList, because the click handler treats the Tag as a
    ''' position in that list.
    ''' </summary>
    Private Sub AddSummaryRecordItem(ByVal sFieldNumber As String, ByVal sDisplayText As String, ByVal sRecordKey As String)
        If String.IsNullOrEmpty(sFieldNumber) Then sFieldNumber = "<no nest/fc #>"

        ' Add the LinkLabel control for this field number.
        ' - Field number (Linklabel)
        moSummaryRecordFieldNumberLinkLabelList.Add(New LinkLabel)
        Dim iIndex As Integer = moSummaryRecordFieldNumberLinkLabelList.Count - 1
        moSummaryRecordFieldNumberLinkLabelList.Item(iIndex).Size = New Size(150, 16)
        moSummaryRecordFieldNumberLinkLabelList.Item(iIndex).Text = sFieldNumber
        moSummaryRecordFieldNumberLinkLabelList.Item(iIndex).Tag = iIndex
        moSummaryRecordFieldNumberLinkLabelList.Item(iIndex).TabStop = False
        AddHandler moSummaryRecordFieldNumberLinkLabelList.Item(iIndex).Click, AddressOf lnkSummaryRecordFieldNumberLinkLabel_Click
        pnlSummaryRecordsList.Controls.Add(moSummaryRecordFieldNumberLinkLabelList.Item(iIndex))
        If iIndex = 0 Then
            ' Position the LinkLabel in the panel.
            moSummaryRecordFieldNumberLinkLabelList.Item(iIndex).Top = 0
        Else
            moSummaryRecordFieldNumberLinkLabelList.Item(iIndex).Top = moSummaryRecordFieldNumberLinkLabelList.Item(iIndex - 1).Top + moSummaryRecordFieldNumberLinkLabelList.Item(iIndex - 1).Height
        End If

        ' Add the Label control for this label.
        ' - Display name (Label)
        moSummaryRecordItemLabelList.Add(New Label)
        moSummaryRecordItemLabelList.Item(iIndex).Size = New Size(68, 16)
        moSummaryRecordItemLabelList.Item(iIndex).Text = sDisplayText
        moSummaryRecordItemLabelList.Item(iIndex).Tag = sRecordKey
        pnlSummaryRecordsList.Controls.Add(moSummaryRecordItemLabelList.Item(iIndex))
        ' Position the Label control in the panel.
        moSummaryRecordItemLabelList.Item(iIndex).Top = moSummaryRecordFieldNumberLinkLabelList.Item(iIndex).Top
        ' The display label starts 3 pixels right of the 150-pixel-wide field number link.
        moSummaryRecordItemLabelList.Item(iIndex).Left = moSummaryRecordFieldNumberLinkLabelList.Item(iIndex).Left + moSummaryRecordFieldNumberLinkLabelList.Item(iIndex).Width + 3
    End Sub

    Private Sub lnkSummaryRecordFieldNumberLinkLabel_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim iSummaryRecordIndex As Integer
        Dim oLinkLabel As LinkLabel

        oLinkLabel = CType(sender, LinkLabel)

        ' The Tag set in AddSummaryRecordItem becomes the current summary index before the detail
        ' labels are filled.
        iSummaryRecordIndex = Convert.ToInt32(oLinkLabel.Tag)

        Me.miCurrentSummaryRecordIndex = iSummaryRecordIndex
        Me.WriteCurrentSummaryRecordValuesToScreen()

        ' Show the summary detail panel.
        Me.ShowSummaryDetailPanel()
    End Sub

    Private Sub lnkPreviousSummaryDetail_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lnkPreviousSummaryDetail.Click
        ' Stops at the first record, so repeated taps on the first record change nothing.
        If miCurrentSummaryRecordIndex > 0 Then
            miCurrentSummaryRecordIndex -= 1
            ' Refresh the screen.
            WriteCurrentSummaryRecordValuesToScreen()
        End If
    End Sub

    Private Sub lnkNextSummaryDetail_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lnkNextSummaryDetail.Click
        ' Stops at the last record; with an empty list, Count - 1 is -1 and the index never moves.
        If miCurrentSummaryRecordIndex < moSummaryRecordList.Count - 1 Then
            miCurrentSummaryRecordIndex += 1
            ' Refresh the screen.
            WriteCurrentSummaryRecordValuesToScreen()
        End If
    End Sub

    Private Sub lnkDeleteAllSummaryRecords_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lnkDeleteAllSummaryRecords.Click
        ' Button2 makes "No" the default answer.
        If MessageBox.Show("Are you sure you want to remove all season summary records from this device?", "ManifestInHand", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
            ' Remove the summary file.
            DeleteSummaryRecordsFile()

            ' Clear the screen and the summary list.
            ClearSummaryRecordList()

            ' Load the "empty" summary file.
            moSummaryRecordList.LoadSummaryRecordsFromFile(msSummaryRecordsFileName)
        End If
    End Sub

#End Region

#Region "Observer Size Section Events"

    Private Sub lnkObserver_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lnkObserver.Click
        ' Placeholder handler that only shows a message box.
        MessageBox.Show("TODO:  go to Observer maintenance screen...add...rename...delete...")
    End Sub

#End Region

#Region "TextBox Keypress-Specific Events"

    ''' <summary>
    ''' Setting Handled drops the keystroke, so characters the IsDoubleChar check rejects never
    ''' reach the text box; latitude and longitude below use IsIntegerChar instead, matching the
    ''' digits-only values shown after the fixed prefix on the summary screen.
    ''' </summary>
    Private Sub txtFeetSouth_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtFeetSouth.KeyPress
        If IsDoubleChar(e.KeyChar) = False Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtLatitude_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtLatitude.KeyPress
        If IsIntegerChar(e.KeyChar) = False Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtLongitude_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtLongitude.KeyPress
        If IsIntegerChar(e.KeyChar) = False Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtInitialSurfaceToEggs_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtInitialSurfaceToEggs.KeyPress
        If IsDoubleChar(e.KeyChar) = False Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtStakeA_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtStakeA.KeyPress
        If IsDoubleChar(e.KeyChar) = False Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtStakeB_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtStakeB.KeyPress
        If IsDoubleChar(e.KeyChar) = False Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtStakeC_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtStakeC.KeyPress
        If IsDoubleChar(e.KeyChar) = False Then
            e.Handled = True
        End If
    End Sub

#End Region

#Region "dtpDate Events"

    ''' <summary>
    ''' A picker showing no date holds MinDate; the first time it gets focus it jumps to the current
    ''' date and time and switches to the short format, so the user starts from today instead of
    ''' MinDate.
    ''' </summary>
    Private Sub dtpDate_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpDate.GotFocus
        If dtpDate.Value = dtpDate.MinDate Then
            dtpDate.Value = Now
            dtpDate.Format = DateTimePickerFormat.Short
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Blanks the observation date by storing an empty string, which sets the picker to MinDate
    ''' with a blank display.
    ''' </summary>
    Private Sub picDateClear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picDateClear.Click
        SetDateTimePickerValue(dtpDate, String.Empty)
        ' Focus is moved to the clear picture instead of the picker, because dtpDate_GotFocus
        ' would otherwise refill a MinDate picker with the current date.
        picDateClear.Focus()
    End Sub

#Region "radNneFalseCrawl, radNotVerifiedNest, and radVerifiedNest Events"

    ''' <summary>
    ''' A false crawl has no egg depth or stakes, so those inputs are disabled. Disabling does not
    ''' clear them; ReadCurrentDataRecordValuesFromScreen ignores their text unless a verified nest
    ''' is selected.
    ''' </summary>
    Private Sub radNneFalseCrawl_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radNneFalseCrawl.CheckedChanged
        If Me.radNneFalseCrawl.Checked Then
            Me.lblInitialSurfaceToEggs.Enabled = False
            Me.txtInitialSurfaceToEggs.Enabled = False
            Me.chkTriangulated.Enabled = False

            Me.lblStakeA.Enabled = False
            Me.txtStakeA.Enabled = False
            Me.lblStakeB.Enabled = False
            Me.txtStakeB.Enabled = False
            Me.lblStakeC.Enabled = False
            Me.txtStakeC.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Same as the false crawl case: an unverified nest disables depth, triangulation and the stake
    ''' inputs.
    ''' </summary>
    Private Sub radNotVerifiedNest_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radNotVerifiedNest.CheckedChanged
        If Me.radNotVerifiedNest.Checked Then
            Me.lblInitialSurfaceToEggs.Enabled = False
            Me.txtInitialSurfaceToEggs.Enabled = False
            Me.chkTriangulated.Enabled = False

            Me.lblStakeA.Enabled = False
            Me.txtStakeA.Enabled = False
            Me.lblStakeB.Enabled = False
            Me.txtStakeB.Enabled = False
            Me.lblStakeC.Enabled = False
            Me.txtStakeC.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' A verified nest enables the depth and triangulation inputs, while the stake inputs follow
    ''' the triangulation checkbox, so they stay disabled until it is checked.
    ''' </summary>
    Private Sub radVerifiedNest_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radVerifiedNest.CheckedChanged
        If Me.radVerifiedNest.Checked Then
            Me.lblInitialSurfaceToEggs.Enabled = True
            Me.txtInitialSurfaceToEggs.Enabled = True
            Me.chkTriangulated.Enabled = True

            Me.lblStakeA.Enabled = Me.chkTriangulated.Checked
            Me.txtStakeA.Enabled = Me.chkTriangulated.Checked
            Me.lblStakeB.Enabled = Me.chkTriangulated.Checked
            Me.txtStakeB.Enabled = Me.chkTriangulated.Checked
            Me.lblStakeC.Enabled = Me.chkTriangulated.Checked
            Me.txtStakeC.Enabled = Me.chkTriangulated.Checked
        End If
    End Sub

#End Region

#Region "chkTriangulated Events"

    ''' <summary>
    ''' Keeps the stake inputs in step with the checkbox whenever it changes. The checkbox itself
    ''' can only be changed while a verified nest is selected, because the other activity handlers
    ''' disable it.
    ''' </summary>
    Private Sub chkTriangulated_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkTriangulated.CheckStateChanged
        Me.lblStakeA.Enabled = Me.chkTriangulated.Checked
        Me.txtStakeA.Enabled = Me.chkTriangulated.Checked
        Me.lblStakeB.Enabled = Me.chkTriangulated.Checked
        Me.txtStakeB.Enabled = Me.chkTriangulated.Checked
        Me.lblStakeC.Enabled = Me.chkTriangulated.Checked
        Me.txtStakeC.Enabled = Me.chkTriangulated.Checked
    End Sub

#End Region

End Class
