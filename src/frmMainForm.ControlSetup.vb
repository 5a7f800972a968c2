' Sets up and fills the main form's nest-record controls. InitializeSectionControls disables the
' dependent labels and inputs of each section. PopulateListBoxes clears and reloads the combo
' boxes, using fixed code lists plus observer names read from an XML file.
' WriteCurrentDataRecordValuesToScreen takes the record at miCurrentDataRecordIndex in
' moDataRecordList and copies it into those controls, using "1" flags to decide whether an
' optional section is filled or blanked. Several of those copies match combo box items that only
' PopulateListBoxes adds, so the lists need to be filled before a record is shown.
Imports System.IO

Partial Public Class frmMainForm
   Inherits System.Windows.Forms.Form

   ''' <summary>
   ''' Sets Enabled to False on the detail labels and inputs of each section. Most of the checkboxes
   ''' that head a section (chkRelocated, chkCaged, chkPredated and the like) are left alone, so at
   ''' start only those top-level choices stay usable. WriteCurrentDataRecordValuesToScreen never
   ''' touches Enabled, so this state lasts until other code changes it.
   ''' </summary>
   Private Sub InitializeSectionControls()

      ' *************************
      ' * Initial Observation section
      ' *************************
      Me.lblInitialSurfaceToEggs.Enabled = False
      ' Surface-to-eggs depth and the triangulation stakes are the fields
      ' WriteCurrentDataRecordValuesToScreen fills only for a verified nest.
      Me.txtInitialSurfaceToEggs.Enabled = False
      ' The triangulation checkbox is disabled along with the three stake boxes, because the stake
      ' values are loaded only when it is set.
      Me.chkTriangulated.Enabled = False
      Me.lblStakeA.Enabled = False
      Me.txtStakeA.Enabled = False
      Me.lblStakeB.Enabled = False
      Me.txtStakeB.Enabled = False
      Me.lblStakeC.Enabled = False
      Me.txtStakeC.Enabled = False


      ' *************************
      ' * Relocation section
      ' *************************
      Me.lblRelocationDate.Enabled = False
      ' WriteCurrentDataRecordValuesToScreen loads these relocation inputs only when the record's
      ' Relocated flag is "1" and blanks them otherwise.
      Me.dtpRelocationDate.Enabled = False
      Me.lblNewLocation.Enabled = False
      Me.txtNewLocation.Enabled = False
      Me.lblNewLat_Lon.Enabled = False
      ' lbl27_2 and lbl82_2 are disabled together with the relocated latitude and longitude boxes.
      Me.lbl27_2.Enabled = False
      Me.txtRelocatedLatitude.Enabled = False
      Me.lbl82_2.Enabled = False
      Me.txtRelocatedLongitude.Enabled = False
      Me.lblNumberEggsRelocated.Enabled = False
      Me.txtNumberEggsRelocated.Enabled = False
      Me.lblNumberEggsDestroyed.Enabled = False
      Me.txtNumberEggsDestroyed.Enabled = False
      Me.lblReasonForRelocation.Enabled = False
      Me.radRelocationMeanHighWater.Enabled = False
      Me.radRelocationPredation.Enabled = False
      Me.radRelocationWashingOut.Enabled = False


      ' *************************
      ' * Nest Location section
      ' *************************
      Me.chkEscarpmentCrawledOver.Enabled = False
      ' Unlike most sections, the escarpment fields are filled from the record with no flag check,
      ' even though they start disabled here.
      Me.lblEscarpmentHeight.Enabled = False
      Me.txtEscarpmentHeight.Enabled = False
      Me.lblEscarpmentLength.Enabled = False
      Me.txtEscarpmentLength.Enabled = False


      ' *************************
      ' * Nest Caging section
      ' *************************
      Me.lblCagedDate.Enabled = False
      ' Caging detail controls; the cage type list is cleared to no selection when a record is not
      ' caged.
      Me.dtpCagedDate.Enabled = False
      Me.lblCageType.Enabled = False
      Me.cboCageTypeList.Enabled = False
      Me.lblWhenCaged.Enabled = False
      Me.radCagedBeforePredation.Enabled = False
      Me.radCagedAfterPredation.Enabled = False


      ' *************************
      ' * Predation section
      ' *************************
      Me.lblPredationDate.Enabled = False
      ' Predation uses four parallel rows of dates, predator and egg count, and each row is
      ' disabled across all three columns.
      Me.txtPredation1Dates.Enabled = False
      Me.txtPredation2Dates.Enabled = False
      Me.txtPredation3Dates.Enabled = False
      Me.txtPredation4Dates.Enabled = False
      Me.lblPredator.Enabled = False
      Me.cboPredator1List.Enabled = False
      Me.cboPredator2List.Enabled = False
      Me.cboPredator3List.Enabled = False
      Me.cboPredator4List.Enabled = False
      Me.lblPredationEggs.Enabled = False
      Me.txtPredation1Eggs.Enabled = False
      Me.txtPredation2Eggs.Enabled = False
      Me.txtPredation3Eggs.Enabled = False
      Me.txtPredation4Eggs.Enabled = False


      ' *************************
      ' * Root Damage section
      ' *************************
      Me.lblRootDamageDate.Enabled = False
      ' Root damage date, effect and egg count are filled only when the record's RootDamage flag
      ' is "1".
      Me.dtpRootDamageDate.Enabled = False
      Me.lblRootDamageEffect.Enabled = False
      Me.cboRootDamageEffectList.Enabled = False
      Me.lblRootDamageEggs.Enabled = False
      Me.txtRootDamageEggs.Enabled = False


      ' *************************
      ' * Water and Walker section
      ' *************************
      Me.lblNestWashedOverDates.Enabled = False
      ' Each water-event date box pairs with its own checkbox, and each pair is gated by a
      ' separate flag.
      Me.txtNestWashedOverDates.Enabled = False
      Me.lblStakeLossDates.Enabled = False
      Me.txtStakeLossDates.Enabled = False
      Me.lblStandingWaterDates.Enabled = False
      Me.txtStandingWaterDates.Enabled = False
      Me.lblNestWashedOutDates.Enabled = False
      Me.txtNestWashedOutDates.Enabled = False


      ' *************************
      ' * Vandalism and Poaching section
      ' *************************
      Me.lblVandalizedDates.Enabled = False
      ' The poaching row includes chkWereEggsRemoved, which is read from the record only when the
      ' nest is poached.
      Me.txtVandalizedDates.Enabled = False
      Me.lblTypeOfVandalism.Enabled = False
      Me.txtTypeOfVandalism.Enabled = False
      Me.lblPoachedDates.Enabled = False
      Me.txtPoachedDates.Enabled = False
      Me.chkWereEggsRemoved.Enabled = False


      ' *************************
      ' * Disorientation section
      ' *************************
      Me.lblDisorientationDates.Enabled = False
      ' The disorientation notice label is disabled along with the date box.
      Me.txtDisorientationDates.Enabled = False
      Me.lblDisorientationFormNotice.Enabled = False
   End Sub
   ''' <summary>
   ''' Clears each list before adding to it, so repeated calls do not pile up duplicate entries.
   ''' Each GenericListItem is built from two strings, a readable name and a short code such as
   ''' "Loggerhead" and "CC"; in several lists the two are identical.
   ''' </summary>
   Private Sub PopulateListBoxes()
      ' sInitials and sLastName are reused for each observer node read from the file.
      Dim oReader As Xml.XmlTextReader
      Dim sInitials As String = String.Empty
      Dim sLastName As String = String.Empty

      ' *************************
      ' * Initial Observation section
      ' *************************
      Me.cboKeyList.Items.Clear()
      ' Key codes are added with the same string for both parts of each item.
      Me.cboKeyList.Items.Add(New GenericListItem("CK", "CK"))
      Me.cboKeyList.Items.Add(New GenericListItem("L", "L"))
      Me.cboKeyList.Items.Add(New GenericListItem("LB", "LB"))
      Me.cboKeyList.Items.Add(New GenericListItem("LBMC", "LBMC"))
      Me.cboKeyList.Items.Add(New GenericListItem("SK", "SK"))
      Me.cboKeyList.Items.Add(New GenericListItem("V", "V"))

      ' The second string of each species item is what SetComboBoxItemByValue is given from the
      ' record's Species field.
      Me.cboSpeciesList.Items.Clear()
      Me.cboSpeciesList.Items.Add(New GenericListItem("Loggerhead", "CC"))
      Me.cboSpeciesList.Items.Add(New GenericListItem("Green", "CM"))
      Me.cboSpeciesList.Items.Add(New GenericListItem("Kemp's Ridley", "LK"))
      Me.cboSpeciesList.Items.Add(New GenericListItem("Leatherback", "DC"))
      Me.cboSpeciesList.Items.Add(New GenericListItem("Hawksbill", "EI"))

      ' Get list of observers from file
      Me.cboObserverList.Items.Clear()
      Me.cboExcavatedByList.Items.Clear()
      If File.Exists(msDataObserversFileName) = True Then
         ' The reader is opened on the file path and closed once the loop reaches end of file.
         oReader = New Xml.XmlTextReader(msDataObserversFileName)
         With oReader
            ' Whitespace nodes are dropped, so the reader moves straight from one element to the
            ' next.
            .WhitespaceHandling = Xml.WhitespaceHandling.None
            ' MoveToContent skips any XML declaration, comments or processing instructions and
            ' lands on the first content node.
            .MoveToContent()

            ' Loop until end of file, looking for "<observer>" node
            Do While .EOF = False
               ' Each observer element is expected to hold an initials element followed by a
               ' last_name element, in that order. ReadElementString raises an XmlException if the
               ' element it reaches has a different name.
               If (.Name = "observer") AndAlso (.IsStartElement = True) Then
                  ' Steps from the observer start tag onto its first child.
                  .Read()
                  ' ReadElementString returns the element's text and moves past its end tag, so
                  ' the next call starts on last_name.
                  sInitials = .ReadElementString("initials")
                  sLastName = .ReadElementString("last_name")
                  ' The same name and initials pair goes to both lists. Duplicate observers in the
                  ' file are added again, not filtered out.
                  Me.cboObserverList.Items.Add(New GenericListItem(sLastName, sInitials))
                  Me.cboExcavatedByList.Items.Add(New GenericListItem(sLastName, sInitials))
               Else
                  ' Every other node just advances the reader by one node, until Read moves past
                  ' the last node and EOF becomes True.
                  .Read()
               End If
            Loop
            .Close()
         End With
         oReader = Nothing
      Else
         ' File doesn't exist
      End If

      ' *************************
      ' * Nest location section
      ' *************************
      Me.cboNestLocationList.Items.Clear()
      ' WriteCurrentDataRecordValuesToScreen matches these by the record's BeachCategory through
      ' SetComboBoxItemByValue.
      Me.cboNestLocationList.Items.Add(New GenericListItem("Open Beach", "BCH"))
      Me.cboNestLocationList.Items.Add(New GenericListItem("At / On Escarpment", "ESC"))
      Me.cboNestLocationList.Items.Add(New GenericListItem("In / At Vegetation", "VEG"))

      Me.cboObstructionList.Items.Clear()
      ' Obstructions are written back by assigning the combo box Text, not by matching an item, so
      ' this list feeds choices but not lookup.
      Me.cboObstructionList.Items.Add(New GenericListItem("BF", "BF"))
      Me.cboObstructionList.Items.Add(New GenericListItem("ESC", "ESC"))
      Me.cboObstructionList.Items.Add(New GenericListItem("ROC", "ROC"))
      Me.cboObstructionList.Items.Add(New GenericListItem("SR", "SR"))
      Me.cboObstructionList.Items.Add(New GenericListItem("SW", "SW"))
      Me.cboObstructionList.Items.Add(New GenericListItem("VEG", "VEG"))
      Me.cboObstructionList.Items.Add(New GenericListItem("PIPE", "PIPE"))
      Me.cboObstructionList.Items.Add(New GenericListItem("OUTFALL BASIN", "OUTFALL BASIN"))

      Me.cboEscarpmentTypeList.Items.Clear()
      ' "NONE" is a real entry here, separate from having no selection.
      Me.cboEscarpmentTypeList.Items.Add(New GenericListItem("None", "NONE"))
      Me.cboEscarpmentTypeList.Items.Add(New GenericListItem("Sloped", "SLOPED"))
      Me.cboEscarpmentTypeList.Items.Add(New GenericListItem("Vertical", "VERTICAL"))


      ' *************************
      ' * Caging Info section
      ' *************************
      Me.cboCageTypeList.Items.Clear()
      ' The one-letter cage codes are what SetComboBoxItemByValue receives from the record's
      ' CageType.
      Me.cboCageTypeList.Items.Add(New GenericListItem("Self-Releasing Box", "B"))
      Me.cboCageTypeList.Items.Add(New GenericListItem("Self-Releasing Screen", "S"))
      Me.cboCageTypeList.Items.Add(New GenericListItem("Restraining", "R"))


      ' *************************
      ' * Biological section
      ' *************************
      Me.cboInitialTreatmentList.Items.Clear()
      ' Treatment codes are A through H plus "0". The final treatment list below holds the same
      ' nine entries.
      Me.cboInitialTreatmentList.Items.Add(New GenericListItem("A", "A"))
      Me.cboInitialTreatmentList.Items.Add(New GenericListItem("B", "B"))
      Me.cboInitialTreatmentList.Items.Add(New GenericListItem("C", "C"))
      Me.cboInitialTreatmentList.Items.Add(New GenericListItem("D", "D"))
      Me.cboInitialTreatmentList.Items.Add(New GenericListItem("E", "E"))
      Me.cboInitialTreatmentList.Items.Add(New GenericListItem("F", "F"))
      Me.cboInitialTreatmentList.Items.Add(New GenericListItem("G", "G"))
      Me.cboInitialTreatmentList.Items.Add(New GenericListItem("H", "H"))
      Me.cboInitialTreatmentList.Items.Add(New GenericListItem("0", "0"))

      Me.cboFinalTreatmentList.Items.Clear()
      Me.cboFinalTreatmentList.Items.Add(New GenericListItem("A", "A"))
      Me.cboFinalTreatmentList.Items.Add(New GenericListItem("B", "B"))
      Me.cboFinalTreatmentList.Items.Add(New GenericListItem("C", "C"))
      Me.cboFinalTreatmentList.Items.Add(New GenericListItem("D", "D"))
      Me.cboFinalTreatmentList.Items.Add(New GenericListItem("E", "E"))
      Me.cboFinalTreatmentList.Items.Add(New GenericListItem("F", "F"))
      Me.cboFinalTreatmentList.Items.Add(New GenericListItem("G", "G"))
      Me.cboFinalTreatmentList.Items.Add(New GenericListItem("H", "H"))
      Me.cboFinalTreatmentList.Items.Add(New GenericListItem("0", "0"))


      ' *************************
      ' * Loop Predation #1
      ' *************************
      Me.cboPredator1List.Items.Clear()

      ' Each of the four predator combo boxes gets its own copy of the same six predators, because
      ' an item list belongs to one combo box.
      Me.cboPredator1List.Items.Add(New GenericListItem("Armadillo", "ARM"))
      Me.cboPredator1List.Items.Add(New GenericListItem("Crab", "CRAB"))
      Me.cboPredator1List.Items.Add(New GenericListItem("Dog", "DOG"))
      Me.cboPredator1List.Items.Add(New GenericListItem("Fire Ants", "ANTS"))
      Me.cboPredator1List.Items.Add(New GenericListItem("Fox", "FOX"))
      Me.cboPredator1List.Items.Add(New GenericListItem("Raccoon", "RAC"))

      ' *************************
      ' * Loop Predation #2
      ' *************************
      Me.cboPredator2List.Items.Clear()

      Me.cboPredator2List.Items.Add(New GenericListItem("Armadillo", "ARM"))
      Me.cboPredator2List.Items.Add(New GenericListItem("Crab", "CRAB"))
      Me.cboPredator2List.Items.Add(New GenericListItem("Dog", "DOG"))
      Me.cboPredator2List.Items.Add(New GenericListItem("Fire Ants", "ANTS"))
      Me.cboPredator2List.Items.Add(New GenericListItem("Fox", "FOX"))
      Me.cboPredator2List.Items.Add(New GenericListItem("Raccoon", "RAC"))

      ' *************************
      ' * Loop Predation #3
      ' *************************
      Me.cboPredator3List.Items.Clear()

      Me.cboPredator3List.Items.Add(New GenericListItem("Armadillo", "ARM"))
      Me.cboPredator3List.Items.Add(New GenericListItem("Crab", "CRAB"))
      Me.cboPredator3List.Items.Add(New GenericListItem("Dog", "DOG"))
      Me.cboPredator3List.Items.Add(New GenericListItem("Fire Ants", "ANTS"))
      Me.cboPredator3List.Items.Add(New GenericListItem("Fox", "FOX"))
      Me.cboPredator3List.Items.Add(New GenericListItem("Raccoon", "RAC"))

      ' *************************
      ' * Loop Predation #4
      ' *************************
      Me.cboPredator4List.Items.Clear()

      Me.cboPredator4List.Items.Add(New GenericListItem("Armadillo", "ARM"))
      Me.cboPredator4List.Items.Add(New GenericListItem("Crab", "CRAB"))
      Me.cboPredator4List.Items.Add(New GenericListItem("Dog", "DOG"))
      Me.cboPredator4List.Items.Add(New GenericListItem("Fire Ants", "ANTS"))
      Me.cboPredator4List.Items.Add(New GenericListItem("Fox", "FOX"))
      Me.cboPredator4List.Items.Add(New GenericListItem("Raccoon", "RAC"))


      ' *************************
      ' * Root Damage section
      ' *************************
      Me.cboRootDamageEffectList.Items.Clear()
      ' The root damage effect is restored by assigning Text, not through SetComboBoxItemByValue.
      Me.cboRootDamageEffectList.Items.Add(New GenericListItem("Encased Eggs", "ENCASED EGGS"))
      Me.cboRootDamageEffectList.Items.Add(New GenericListItem("Invaded Eggs", "INVADED EGGS"))
      Me.cboRootDamageEffectList.Items.Add(New GenericListItem("Hatchlings Caught", "HATCHLINGS CAUGHT"))

   End Sub
   ''' <summary>
   ''' Fills every section from one record. Each section tied to a "1" flag is either loaded or
   ''' blanked, so values from a previously shown record do not carry over. A flag counts as set
   ''' only when it equals exactly "1"; "0", an empty string or any other text takes the clearing
   ''' branch.
   ''' </summary>
   Private Sub WriteCurrentDataRecordValuesToScreen()
      Dim oTempDataRecord As DataRecord

      ' miCurrentDataRecordIndex must point at an existing entry of moDataRecordList before this
      ' is called.
      oTempDataRecord = moDataRecordList.Item(miCurrentDataRecordIndex)

      ' *************************
      ' * Initial Observation section
      ' *************************
      Me.txtNestFcNumber.Text = oTempDataRecord.NestFcNumber
      ' SetDateTimePickerValue takes the date as a string; the clearing branches below pass
      ' String.Empty to it.
      SetDateTimePickerValue(Me.dtpDate, oTempDataRecord.ObservationDate)
      ' The observer is restored by assigning Text rather than by matching an item's code, as is
      ' the excavator list further down.
      Me.cboObserverList.Text = oTempDataRecord.Observer

      ' The key list is matched through SetComboBoxItemByValue, so the result depends on the
      ' entries PopulateListBoxes added.
      SetComboBoxItemByValue(Me.cboKeyList, oTempDataRecord.ObservationKey)


      ' *************************
      ' * Nest location section - part 1
      ' *************************
      Me.txtZone.Text = oTempDataRecord.Zone
      ' Species is restored the same way, by the code stored in the record.
      SetComboBoxItemByValue(Me.cboSpeciesList, oTempDataRecord.Species)
      Me.txtAddress.Text = oTempDataRecord.Address
      Me.txtCondoResortParkName.Text = oTempDataRecord.CondoResortParkName
      Me.txtDnrMonumentNumber.Text = oTempDataRecord.DnrMonumentNumber
      Me.txtFeetSouth.Text = oTempDataRecord.FeetSouth
      Me.txtLatitude.Text = oTempDataRecord.Latitude
      Me.txtLongitude.Text = oTempDataRecord.Longitude

      ' *************************
      ' * Initial observation section
      ' *************************
      Me.radNneFalseCrawl.Checked = False
      Me.radNotVerifiedNest.Checked = False
      Me.radVerifiedNest.Checked = False
      Me.txtInitialSurfaceToEggs.Text = String.Empty
      Me.chkTriangulated.Checked = False
      Me.txtStakeA.Text = String.Empty
      Me.txtStakeB.Text = String.Empty
      Me.txtStakeC.Text = String.Empty

      ' Each text box is loaded from its own field.
      Me.txtNneBodyPits.Text = oTempDataRecord.NneBodyPits
      Me.txtNneAbandonedCavities.Text = oTempDataRecord.NneAbandonedCavities

      ' The first flag equal to "1" wins. For example, a record with both NneFalseCrawl and
      ' VerifiedNest set to "1" checks only the false-crawl radio and leaves surface-to-eggs
      ' blank.
      If oTempDataRecord.NneFalseCrawl = "1" Then
         Me.radNneFalseCrawl.Checked = True
      ElseIf oTempDataRecord.NotVerifiedNest = "1" Then
         Me.radNotVerifiedNest.Checked = True
      ElseIf oTempDataRecord.VerifiedNest = "1" Then
         Me.radVerifiedNest.Checked = True
         Me.txtInitialSurfaceToEggs.Text = oTempDataRecord.InitialSurfaceToEggs

         ' Stakes A to C appear only for a verified nest that is also triangulated. Triangulated =
         ' "1" on a not-verified nest leaves them empty.
         If oTempDataRecord.Triangulated = "1" Then
            Me.chkTriangulated.Checked = True
            Me.txtStakeA.Text = oTempDataRecord.StakeA
            Me.txtStakeB.Text = oTempDataRecord.StakeB
            Me.txtStakeC.Text = oTempDataRecord.StakeC
         End If
      End If


      ' *************************
      ' * Relocation section
      ' *************************
      If oTempDataRecord.Relocated = "1" Then
         Me.chkRelocated.Checked = True
         SetDateTimePickerValue(Me.dtpRelocationDate, oTempDataRecord.RelocationDate)
         Me.txtNewLocation.Text = oTempDataRecord.NewLocation
         Me.txtRelocatedLatitude.Text = oTempDataRecord.RelocatedLatitude
         Me.txtRelocatedLongitude.Text = oTempDataRecord.RelocatedLongitude
         Me.txtNumberEggsRelocated.Text = oTempDataRecord.NumberEggsRelocated
         Me.txtNumberEggsDestroyed.Text = oTempDataRecord.NumberEggsDestroyed
         ' Each relocation reason radio is set from its own 0/1 field through
         ' SetRadioButtonByZeroOne, not chosen from one shared value.
         SetRadioButtonByZeroOne(Me.radRelocationMeanHighWater, oTempDataRecord.RelocationMeanHighWater)
         SetRadioButtonByZeroOne(Me.radRelocationPredation, oTempDataRecord.RelocationPredation)
         SetRadioButtonByZeroOne(Me.radRelocationWashingOut, oTempDataRecord.RelocationWashingOut)
      Else
         Me.chkRelocated.Checked = False
         SetDateTimePickerValue(Me.dtpRelocationDate, String.Empty)
         Me.txtNewLocation.Text = String.Empty
         Me.txtRelocatedLatitude.Text = String.Empty
         Me.txtRelocatedLongitude.Text = String.Empty
         Me.txtNumberEggsRelocated.Text = String.Empty
         Me.txtNumberEggsDestroyed.Text = String.Empty
         ' All three reason radios are unchecked so no reason from an earlier record stays
         ' selected.
         Me.radRelocationMeanHighWater.Checked = False
         Me.radRelocationPredation.Checked = False
         Me.radRelocationWashingOut.Checked = False
      End If


      ' *************************
      ' * Nest location section - part 2
      ' *************************
      SetComboBoxItemByValue(Me.cboNestLocationList, oTempDataRecord.BeachCategory)
      ' The obstruction is assigned as Text, unlike the location and escarpment lists around it,
      ' which are matched through SetComboBoxItemByValue.
      Me.cboObstructionList.Text = oTempDataRecord.Obstructions
      SetComboBoxItemByValue(Me.cboEscarpmentTypeList, oTempDataRecord.EscarpmentType)
      ' The escarpment flag and measurements load with no section flag, whatever their controls'
      ' Enabled state is.
      SetCheckBoxByZeroOne(Me.chkEscarpmentCrawledOver, oTempDataRecord.EscarpmentCrawledOver)
      Me.txtEscarpmentHeight.Text = oTempDataRecord.EscarpmentHeight
      Me.txtEscarpmentLength.Text = oTempDataRecord.EscarpmentLength
      Me.txtDistanceFromMhw.Text = oTempDataRecord.DistanceFromMhw
      Me.txtDistanceFromBarrier.Text = oTempDataRecord.DistanceFromBarrier


      ' *************************
      ' * Caging info section
      ' *************************
      If oTempDataRecord.Caged = "1" Then
         Me.chkCaged.Checked = True
         SetDateTimePickerValue(Me.dtpCagedDate, oTempDataRecord.CagedDate)
         SetComboBoxItemByValue(Me.cboCageTypeList, oTempDataRecord.CageType)
         ' WhenCaged is trimmed and lower-cased, so "a", "A" or " A " all select after predation.
         ' Any other value, including an empty string, selects before predation.
         If (oTempDataRecord.WhenCaged.Trim.ToLower = "a") Then
            Me.radCagedAfterPredation.Checked = True
         Else
            Me.radCagedBeforePredation.Checked = True
         End If
      Else
         Me.chkCaged.Checked = False
         SetDateTimePickerValue(Me.dtpCagedDate, String.Empty)
         ' SelectedIndex -1 leaves the cage type combo box with nothing selected.
         Me.cboCageTypeList.SelectedIndex = -1
         Me.radCagedBeforePredation.Checked = False
         Me.radCagedAfterPredation.Checked = False
      End If


      ' *************************
      ' * Biological section - part 1
      ' *************************
      SetComboBoxItemByValue(Me.cboInitialTreatmentList, oTempDataRecord.InitialTreatment)
      SetComboBoxItemByValue(Me.cboFinalTreatmentList, oTempDataRecord.FinalTreatment)
      Me.txtInitialActivityComments.Text = oTempDataRecord.InitialActivityComments
      Me.txtLeftFrontFlipperTagNumber.Text = oTempDataRecord.LeftFrontFlipperTagNumber
      Me.txtRightFrontFlipperTagNumber.Text = oTempDataRecord.RightFrontFlipperTagNumber
      Me.txtPitTagNumber.Text = oTempDataRecord.PitTagNumber
      Me.txtTurtleNumber.Text = oTempDataRecord.TurtleNumber


      ' *************************
      ' * Predation section
      ' *************************
      If oTempDataRecord.Predated = "1" Then
         Me.chkPredated.Checked = True
         Me.txtPredation1Dates.Text = oTempDataRecord.Predation1Dates
         Me.cboPredator1List.Text = oTempDataRecord.Predator1
         Me.txtPredation1Eggs.Text = oTempDataRecord.Predation1Eggs
         Me.txtPredation2Dates.Text = oTempDataRecord.Predation2Dates
         Me.cboPredator2List.Text = oTempDataRecord.Predator2
         Me.txtPredation2Eggs.Text = oTempDataRecord.Predation2Eggs
         Me.txtPredation3Dates.Text = oTempDataRecord.Predation3Dates
         Me.cboPredator3List.Text = oTempDataRecord.Predator3
         Me.txtPredation3Eggs.Text = oTempDataRecord.Predation3Eggs
         Me.txtPredation4Dates.Text = oTempDataRecord.Predation4Dates
         Me.cboPredator4List.Text = oTempDataRecord.Predator4
         Me.txtPredation4Eggs.Text = oTempDataRecord.Predation4Eggs
      Else
         Me.chkPredated.Checked = False
         Me.txtPredation1Dates.Text = String.Empty
         Me.cboPredator1List.Text = String.Empty
         Me.txtPredation1Eggs.Text = String.Empty
         Me.txtPredation2Dates.Text = String.Empty
         Me.cboPredator2List.Text = String.Empty
         Me.txtPredation2Eggs.Text = String.Empty
         Me.txtPredation3Dates.Text = String.Empty
         Me.cboPredator3List.Text = String.Empty
         Me.txtPredation3Eggs.Text = String.Empty
         Me.txtPredation4Dates.Text = String.Empty
         Me.cboPredator4List.Text = String.Empty
         Me.txtPredation4Eggs.Text = String.Empty
      End If


      ' *************************
      ' * Root Damage section
      ' *************************
      If oTempDataRecord.RootDamage = "1" Then
         Me.chkRootDamage.Checked = True
         SetDateTimePickerValue(Me.dtpRootDamageDate, oTempDataRecord.RootDamageDate)
         Me.cboRootDamageEffectList.Text = oTempDataRecord.RootDamageEffect
         Me.txtRootDamageEggs.Text = oTempDataRecord.RootDamageEggs
      Else
         Me.chkRootDamage.Checked = False
         SetDateTimePickerValue(Me.dtpRootDamageDate, String.Empty)
         Me.cboRootDamageEffectList.Text = String.Empty
         Me.txtRootDamageEggs.Text = String.Empty
      End If


      ' *************************
      ' * Water and Walker section
      ' *************************
      If oTempDataRecord.NestWashedOver = "1" Then
         Me.chkNestWashedOver.Checked = True
         Me.txtNestWashedOverDates.Text = oTempDataRecord.NestWashedOverDates
      Else
         Me.chkNestWashedOver.Checked = False
         Me.txtNestWashedOverDates.Text = String.Empty
      End If

      If oTempDataRecord.StakeLoss = "1" Then
         Me.chkStakeLoss.Checked = True
         Me.txtStakeLossDates.Text = oTempDataRecord.StakeLossDates
      Else
         Me.chkStakeLoss.Checked = False
         Me.txtStakeLossDates.Text = String.Empty
      End If

      If oTempDataRecord.StandingWater = "1" Then
         Me.chkStandingWater.Checked = True
         Me.txtStandingWaterDates.Text = oTempDataRecord.StandingWaterDates
      Else
         Me.chkStandingWater.Checked = False
         Me.txtStandingWaterDates.Text = String.Empty
      End If

      If oTempDataRecord.NestWashedOut = "1" Then
         Me.chkNestWashedOut.Checked = True
         Me.txtNestWashedOutDates.Text = oTempDataRecord.NestWashedOutDates
      Else
         Me.chkNestWashedOut.Checked = False
         Me.txtNestWashedOutDates.Text = String.Empty
      End If


      ' *************************
      ' * Vandalism and Poaching section
      ' *************************
      If oTempDataRecord.Vandalized = "1" Then
         Me.chkVandalized.Checked = True
         Me.txtVandalizedDates.Text = oTempDataRecord.VandalizedDates
         Me.txtTypeOfVandalism.Text = oTempDataRecord.TypeOfVandalism
      Else
         Me.chkVandalized.Checked = False
         Me.txtVandalizedDates.Text = String.Empty
         Me.txtTypeOfVandalism.Text = String.Empty
      End If

      ' WereEggsRemoved is read only for a poached nest; otherwise its checkbox is simply
      ' unchecked.
      If oTempDataRecord.Poached = "1" Then
         Me.chkPoached.Checked = True
         Me.txtPoachedDates.Text = oTempDataRecord.PoachedDates
         SetCheckBoxByZeroOne(Me.chkWereEggsRemoved, oTempDataRecord.WereEggsRemoved)
      Else
         Me.chkPoached.Checked = False
         Me.txtPoachedDates.Text = String.Empty
         Me.chkWereEggsRemoved.Checked = False
      End If


      ' *************************
      ' * Drop and hatch dates
      ' *************************
      SetDateTimePickerValue(Me.dtpDropDate, oTempDataRecord.DropDate)
      SetDateTimePickerValue(Me.dtpHatchDate, oTempDataRecord.HatchDate)
      Me.txtAdditionalHatchDates.Text = oTempDataRecord.AdditionalHatchDates

      ' *************************
      ' * Disorientation section
      ' *************************
      If oTempDataRecord.Disorientation = "1" Then
         Me.chkDisorientation.Checked = True
         Me.txtDisorientationDates.Text = oTempDataRecord.DisorientationDates
      Else
         Me.chkDisorientation.Checked = False
         Me.txtDisorientationDates.Text = String.Empty
      End If


      ' *************************
      ' * Excavation section
      ' *************************
      SetDateTimePickerValue(Me.dtpExcavationDate, oTempDataRecord.ExcavationDate)
      Me.cboExcavatedByList.Text = oTempDataRecord.ExcavatedBy
      Me.txtSurfaceToEggs.Text = oTempDataRecord.SurfaceToEggs
      Me.txtSurfaceToBottom.Text = oTempDataRecord.SurfaceToBottom
      Me.txtCavityWidth.Text = oTempDataRecord.CavityWidth
      SetCheckBoxByZeroOne(Me.chkSandSampleTaken, oTempDataRecord.SandSampleTaken)
      Me.txtLiveInNest.Text = oTempDataRecord.LiveInNest
      Me.txtDeadInNest.Text = oTempDataRecord.DeadInNest
      Me.txtHatchedShells.Text = oTempDataRecord.HatchedShells
      Me.txtLivePipped.Text = oTempDataRecord.LivePipped
      Me.txtDeadPipped.Text = oTempDataRecord.DeadPipped
      Me.txtUnhatched.Text = oTempDataRecord.Unhatched
      Me.txtEggsDestroyed.Text = oTempDataRecord.EggsDestroyed
      ' TotalEggs comes from the record as stored and is not recomputed from the hatched,
      ' unhatched and other counts above.
      Me.txtTotalEggs.Text = oTempDataRecord.TotalEggs
      Me.txtYolklessEggs.Text = oTempDataRecord.YolklessEggs


      ' *************************
      ' * Overall comments section
      ' *************************
      Me.txtOverallComments.Text = oTempDataRecord.OverallComments


      ' Cleanup
      oTempDataRecord = Nothing
   End Sub
End Class
