''' <summary>
''' Entering, editing and saving a data record through the sections of the form.
''' </summary>
<TestFixture>
Public Class DataEntryTests
    Inherits FileTests

    ''' <summary>
    ''' Tapping the new-record link opens section 1 with the date picker set to today. Saving writes
    ''' one record to the file and returns to the main menu list. FileTests deletes the program's
    ''' files before each test, so the saved record must be the first and only one.
    ''' </summary>
    <Test>
    Public Sub NewRecordIsSavedAndListed()
        Using d As New FormDriver()
            d.Tap("lnkEnterNewDataRecord")
            Assert.AreEqual("2007 Data Form (Section 1 of 14)", d.Text("lblHeader02"))
            Assert.AreEqual(Today, d.Find(Of DateTimePicker)("dtpDate").Value.Date)

            d.Type("txtNestFcNumber", "N-7")
            ' The fourth species item is expected to be saved as the code checked below. The saved
            ' value is that code, not the item's position in the list.
            d.Find(Of ComboBox)("cboSpeciesList").SelectedIndex = 3
            d.ClickMenu("mnuSave")

            ' ReadRecords loads the file from disk again, so these checks see what was written and
            ' not the form's own copy.
            Dim oRecord As DataRecord = FormDriver.ReadRecords()(0)
            Assert.AreEqual("N-7", oRecord.NestFcNumber)
            Assert.AreEqual("DC", oRecord.Species)
            ' The picker's date is saved with the month first, using a two-digit month and day and
            ' a four-digit year.
            Assert.AreEqual(Today.ToString("MM/dd/yyyy"), oRecord.ObservationDate)
            ' Texts(Of Label) keeps only controls whose type is exactly Label, so the edit and
            ' delete LinkLabels are left out. What remains is the count line, then one label per
            ' record.
            Assert.AreEqual({"1 data record exists on this device", "N-7"}, d.Texts(Of Label)("pnlExistingDataRecords"))
        End Using
    End Sub

    ''' <summary>
    ''' FullRecord puts a different value in every writable field. Opening that record and saving it
    ''' at once must give back every property. AssertSameRecord names each field that comes back
    ''' different, so a control that loads or saves its field wrongly shows up by name.
    ''' </summary>
    <Test>
    Public Sub EditedRecordIsSavedBackUnchanged()
        Dim oRecord As DataRecord = FormDriver.FullRecord()
        FormDriver.WriteRecords(oRecord)
        Using d As New FormDriver()
            d.TapLink("pnlExistingDataRecords", "edit")
            Assert.AreEqual(oRecord.NestFcNumber, d.Text("txtNestFcNumber"))
            d.ClickMenu("mnuSave")
        End Using
        FormDriver.AssertSameRecord(oRecord, FormDriver.ReadRecords()(0))
    End Sub

    ''' <summary>
    ''' Each case answers the cancel question with one button. Yes saves the edited number, and No
    ''' leaves the earlier N-1 in the file. Either answer returns to the main menu.
    ''' </summary>
    <TestCase("Yes", "X-9")>
    <TestCase("No", "N-1")>
    Public Sub CancelSavesOnlyOnYes(ByVal sAnswer As String, ByVal sSavedNestFcNumber As String)
        FormDriver.WriteRecords(FormDriver.NewRecord("N-1"))
        Using d As New FormDriver()
            d.TapLink("pnlExistingDataRecords", "edit")
            d.Type("txtNestFcNumber", "X-9")
            ' The answer is set up before the click because the question is modal and ClickMenu
            ' would not return until it is answered. A 50 ms timer looks for a button with this
            ' text on any open form other than the main one.
            FormDriver.Answer(sAnswer)
            d.ClickMenu("mnuCancel")
            Assert.AreEqual("2007 Data Form - Main Menu", d.Text("lblHeader02"))
        End Using
        Assert.AreEqual(sSavedNestFcNumber, FormDriver.ReadRecords()(0).NestFcNumber)
    End Sub

    ''' <summary>
    ''' The test walks all 14 sections forward with Next, back with Previous, and then jumps with
    ''' Goto. Previous is off at section 1 and Next is off at section 14.
    ''' </summary>
    <Test>
    Public Sub NextPrevAndGotoShowOneSectionAtATime()
        Using d As New FormDriver()
            d.Tap("lnkEnterNewDataRecord")
            AssertSection(d, 1)
            Assert.IsFalse(CType(d.Member("mnuPrevious"), MenuItem).Enabled)
            For i As Integer = 2 To 14
                d.ClickMenu("mnuNext")
                AssertSection(d, i)
            Next
            Assert.IsFalse(CType(d.Member("mnuNext"), MenuItem).Enabled)
            For i As Integer = 13 To 1 Step -1
                d.ClickMenu("mnuPrevious")
                AssertSection(d, i)
            Next
            Dim oGoto As MenuItem = CType(d.Member("mnuGoto"), MenuItem)
            ' The previous loop ends on section 1, so the first Goto jumps to 14 and each later
            ' jump moves back by one.
            For i As Integer = 14 To 1 Step -1
                ' MenuItems is zero-based, so item i - 1 opens section i.
                oGoto.MenuItems(i - 1).PerformClick()
                AssertSection(d, i)
            Next
        End Using
    End Sub

    ''' <summary>
    ''' A section counts as shown when the header names it and exactly one panel of pnlBackground is
    ''' visible. That panel's Tag must equal the section number, and the panel must sit at the left
    ''' edge, right under the header.
    ''' </summary>
    Private Sub AssertSection(ByVal d As FormDriver, ByVal iSection As Integer)
        Assert.AreEqual(String.Format("2007 Data Form (Section {0} of 14)", iSection), d.Text("lblHeader02"))
        Dim oPanels As List(Of Panel) = d.VisiblePanels()
        Assert.AreEqual(1, oPanels.Count, "panels shown in section " & iSection)
        Assert.AreEqual(iSection, Convert.ToInt32(oPanels(0).Tag))
        Assert.AreEqual(New Point(0, d.Find(Of Label)("lblHeader02").Bottom), oPanels(0).Location)
    End Sub

    ''' <summary>
    ''' Each switch, its fields, and how it is turned on and off: a check box by a tap, the
    ''' escarpment type by choosing Sloped or None, the activity by Verified nest or False crawl.
    ''' </summary>
    Private Shared ReadOnly DEPENDENT_FIELDS As String() = {
        "radVerifiedNest:lblInitialSurfaceToEggs,txtInitialSurfaceToEggs,chkTriangulated",
        "chkTriangulated:lblStakeA,txtStakeA,txtStakeB,txtStakeC",
        "chkRelocated:dtpRelocationDate,txtNewLocation,txtRelocatedLatitude,txtRelocatedLongitude,txtNumberEggsRelocated,txtNumberEggsDestroyed,radRelocationMeanHighWater,radRelocationPredation,radRelocationWashingOut",
        "cboEscarpmentTypeList:chkEscarpmentCrawledOver,txtEscarpmentHeight,txtEscarpmentLength",
        "chkCaged:dtpCagedDate,cboCageTypeList,radCagedBeforePredation,radCagedAfterPredation",
        "chkPredated:txtPredation1Dates,cboPredator1List,txtPredation1Eggs,txtPredation4Dates,cboPredator4List,txtPredation4Eggs",
        "chkRootDamage:dtpRootDamageDate,cboRootDamageEffectList,txtRootDamageEggs",
        "chkNestWashedOver:txtNestWashedOverDates",
        "chkStakeLoss:txtStakeLossDates",
        "chkStandingWater:txtStandingWaterDates",
        "chkNestWashedOut:txtNestWashedOutDates",
        "chkVandalized:txtVandalizedDates,txtTypeOfVandalism",
        "chkPoached:txtPoachedDates,chkWereEggsRemoved",
        "chkDisorientation:txtDisorientationDates"}

    ''' <summary>
    ''' Each switch is set off, on and off again. After each change, every control that depends on
    ''' it must have an Enabled value equal to the switch's state. Starting with off checks the
    ''' state before anything was turned on, and the last off checks that turning a switch off
    ''' undoes turning it on.
    ''' </summary>
    <Test>
    Public Sub SwitchesTurnTheirFieldsOnAndOff()
        Using d As New FormDriver()
            d.Tap("lnkEnterNewDataRecord")
            For Each sEntry As String In DEPENDENT_FIELDS
                ' An entry such as "chkStakeLoss:txtStakeLossDates" splits at the colon into the
                ' switch and its comma-separated controls.
                Dim sSwitch As String = sEntry.Split(":"c)(0)
                Dim sFields As String() = sEntry.Split(":"c)(1).Split(","c)
                For Each bOn As Boolean In New Boolean() {False, True, False}
                    ' A radio button cannot be cleared by tapping it, so this switch is turned off
                    ' by checking radNneFalseCrawl instead.
                    If sSwitch = "radVerifiedNest" Then
                        d.Find(Of RadioButton)(If(bOn, "radVerifiedNest", "radNneFalseCrawl")).Checked = True
                    ElseIf sSwitch = "cboEscarpmentTypeList" Then
                        ' Index 1 stands for Sloped (on) and index 0 for None (off).
                        d.Find(Of ComboBox)(sSwitch).SelectedIndex = If(bOn, 1, 0)
                    ElseIf d.Find(Of CheckBox)(sSwitch).Checked <> bOn Then
                        d.Tap(sSwitch)
                    End If
                    For Each sField As String In sFields
                        Assert.AreEqual(bOn, d.Find(Of Control)(sField).Enabled, sField & " with " & sSwitch & " " & bOn)
                    Next
                Next
            Next
        End Using
    End Sub

    ''' <summary>
    ''' FullRecord turns every section on. Tapping each check-box switch once turns it off, and
    ''' saving must then store "0" for each flag and "" for the fields under it.
    ''' </summary>
    <Test>
    Public Sub SectionsTurnedOffAreSavedEmpty()
        FormDriver.WriteRecords(FormDriver.FullRecord())
        Using d As New FormDriver()
            d.TapLink("pnlExistingDataRecords", "edit")
            For Each sEntry As String In DEPENDENT_FIELDS
                ' Only entries starting with chk are tapped. The verified-nest and escarpment
                ' switches stay as FullRecord set them, which is why VerifiedNest is still "1"
                ' below.
                If sEntry.StartsWith("chk") Then d.Tap(sEntry.Split(":"c)(0))
            Next
            d.ClickMenu("mnuSave")
        End Using
        Dim oRecord As DataRecord = FormDriver.ReadRecords()(0)
        Assert.AreEqual({"1", "0", "", "", "", ""}, {oRecord.VerifiedNest, oRecord.Triangulated, oRecord.StakeA, oRecord.StakeB, oRecord.StakeC, oRecord.RelocationDate})
        ' In FullRecord, RelocationPredation and WhenCaged hold values. Here they are expected
        ' cleared, because choices inside a section that is off are saved as empty or "0" too.
        Assert.AreEqual({"0", "", "", "0", "", "", ""}, {oRecord.Relocated, oRecord.NewLocation, oRecord.NumberEggsDestroyed, oRecord.RelocationPredation, oRecord.CagedDate, oRecord.CageType, oRecord.WhenCaged})
        Assert.AreEqual({"0", "", "", "", "0", "", ""}, {oRecord.Predated, oRecord.Predation1Dates, oRecord.Predator2, oRecord.Predation4Eggs, oRecord.RootDamage, oRecord.RootDamageEffect, oRecord.RootDamageEggs})
        ' WereEggsRemoved is a check box inside the poached section, so it is saved as "0", not as
        ' an empty string.
        Assert.AreEqual({"", "", "", "", "", "", "", "0", ""}, {oRecord.NestWashedOverDates, oRecord.StakeLossDates, oRecord.StandingWaterDates, oRecord.NestWashedOutDates, oRecord.VandalizedDates, oRecord.TypeOfVandalism, oRecord.PoachedDates, oRecord.WereEggsRemoved, oRecord.DisorientationDates})
    End Sub

    ''' <summary>
    ''' KeyPasses calls OnKeyPress directly and reports a key as accepted when the box leaves it
    ''' unhandled. Both kinds of box take digits and backspace (ChrW(8)) and drop letters. Only the
    ''' decimal boxes also take a point.
    ''' </summary>
    <Test>
    Public Sub NumberBoxesDropOtherKeys()
        Dim sIntegerBoxes As String() = {"txtLatitude", "txtLongitude", "txtNneBodyPits", "txtNneAbandonedCavities", "txtRelocatedLatitude", "txtRelocatedLongitude", "txtNumberEggsRelocated", "txtNumberEggsDestroyed", "txtPredation1Eggs", "txtPredation2Eggs", "txtPredation3Eggs", "txtPredation4Eggs", "txtRootDamageEggs", "txtLiveInNest", "txtDeadInNest", "txtHatchedShells", "txtLivePipped", "txtDeadPipped", "txtUnhatched", "txtEggsDestroyed", "txtTotalEggs", "txtYolklessEggs"}
        Dim sDecimalBoxes As String() = {"txtFeetSouth", "txtInitialSurfaceToEggs", "txtStakeA", "txtStakeB", "txtStakeC", "txtEscarpmentHeight", "txtEscarpmentLength", "txtDistanceFromMhw", "txtDistanceFromBarrier", "txtSurfaceToEggs", "txtSurfaceToBottom", "txtCavityWidth"}
        Using d As New FormDriver()
            For Each sBox As String In sIntegerBoxes
                ' The expected values follow the key order: digit, backspace, letter, point.
                Assert.AreEqual({True, True, False, False}, {d.KeyPasses(sBox, "7"c), d.KeyPasses(sBox, ChrW(8)), d.KeyPasses(sBox, "a"c), d.KeyPasses(sBox, "."c)}, sBox)
            Next
            For Each sBox As String In sDecimalBoxes
                Assert.AreEqual({True, True, False, True}, {d.KeyPasses(sBox, "7"c), d.KeyPasses(sBox, ChrW(8)), d.KeyPasses(sBox, "a"c), d.KeyPasses(sBox, "."c)}, sBox)
            Next
        End Using
    End Sub

    ''' <summary>
    ''' Each picker has a clear image named after it, such as picDateClear for dtpDate. After all
    ''' seven are cleared, every date field is saved empty. A cleared picker that gets focus shows
    ''' today, and a date picked after that is saved month first.
    ''' </summary>
    <Test>
    Public Sub ClearedDatesAreSavedEmptyAndAPickedDateAsMonthDayYear()
        Dim sPickers As String() = {"Date", "RelocationDate", "CagedDate", "RootDamageDate", "DropDate", "HatchDate", "ExcavationDate"}
        FormDriver.WriteRecords(FormDriver.FullRecord())
        Using d As New FormDriver()
            d.TapLink("pnlExistingDataRecords", "edit")
            For Each sPicker As String In sPickers
                d.Tap("pic" & sPicker & "Clear")
            Next
            d.ClickMenu("mnuSave")
            ' The save returns to the main menu, so the edit link can be tapped again at the next
            ' step.
            Dim oRecord As DataRecord = FormDriver.ReadRecords()(0)
            Assert.AreEqual({"", "", "", "", "", "", ""}, {oRecord.ObservationDate, oRecord.RelocationDate, oRecord.CagedDate, oRecord.RootDamageDate, oRecord.DropDate, oRecord.HatchDate, oRecord.ExcavationDate})

            d.TapLink("pnlExistingDataRecords", "edit")
            ' Focus calls OnGotFocus directly, as entering the cleared picker would.
            d.Focus("dtpDate")
            Assert.AreEqual(Today, d.Find(Of DateTimePicker)("dtpDate").Value.Date)
            d.Find(Of DateTimePicker)("dtpDate").Value = New Date(2026, 7, 4)
            d.ClickMenu("mnuSave")
        End Using
        Assert.AreEqual("07/04/2026", FormDriver.ReadRecords()(0).ObservationDate)
    End Sub

    ''' <summary>
    ''' The InputPanel class keeps a desktop 268 high and a panel 80 high. With the panel up, the
    ''' visible height falls to 268 - 80 = 188. The shown section must fill the space from the
    ''' header's bottom to the visible height. For example, with a header bottom of 40, that is 148
    ''' with the panel up and 228 with it down.
    ''' </summary>
    <Test>
    Public Sub ShownSectionFitsAboveTheInputPanel()
        Using d As New FormDriver()
            d.Tap("lnkEnterNewDataRecord")
            d.ClickMenu("mnuNext")
            ' Member reads the property by reflection. Keeping the result As Object lets Enabled
            ' and VisibleDesktop be reached by late binding.
            Dim oInputPanel As Object = d.Member("inpInputPanel")
            Dim iHeaderBottom As Integer = d.Find(Of Label)("lblHeader02").Bottom
            ' Setting Enabled raises EnabledChanged only when the value really changes.
            oInputPanel.Enabled = True
            Assert.AreEqual(oInputPanel.VisibleDesktop.Height - iHeaderBottom, d.Find(Of Panel)("pnlActivityDetails").Height)
            ' This check confirms that the panel shrank the desktop. Without it, the height check
            ' above could pass with the full height.
            Assert.Less(oInputPanel.VisibleDesktop.Height, 268)
            oInputPanel.Enabled = False
            Assert.AreEqual(268 - iHeaderBottom, d.Find(Of Panel)("pnlActivityDetails").Height)
        End Using
    End Sub

    ''' <summary>
    ''' The typed number is never saved from a menu. Closing the form alone must write the open
    ''' record to the file.
    ''' </summary>
    <Test>
    Public Sub ClosingTheFormSavesTheOpenRecord()
        Using d As New FormDriver()
            d.Tap("lnkEnterNewDataRecord")
            d.Type("txtNestFcNumber", "C-3")
            d.Form.Close()
        End Using
        Assert.AreEqual("C-3", FormDriver.ReadRecords()(0).NestFcNumber)
    End Sub

End Class
