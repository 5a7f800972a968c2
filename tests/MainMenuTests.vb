''' <summary>
''' The main menu: the records on the device, their deletion, the observers and the season summary.
''' </summary>
<TestFixture>
Public Class MainMenuTests
    Inherits FileTests

    ''' <summary>
    ''' The three cases cover an empty file, one record (singular wording) and several records
    ''' (plural wording).
    ''' </summary>
    <TestCase(0, "No data records exist on this device")>
    <TestCase(1, "1 data record exists on this device")>
    <TestCase(3, "3 data records exist on this device")>
    Public Sub StartListsTheRecordsOfTheFile(ByVal iCount As Integer, ByVal sCountLine As String)
        Dim oRecords As New List(Of DataRecord)
        Dim oExpected As New List(Of String) From {sCountLine}
        For i As Integer = 1 To iCount
            oRecords.Add(FormDriver.NewRecord("N-" & i))
            oExpected.Add("N-" & i)
        Next
        ' With no records, no file is written, so the form starts without a data file.
        If iCount > 0 Then FormDriver.WriteRecords(oRecords.ToArray())
        Using d As New FormDriver()
            Assert.AreEqual("2007 Data Form - Main Menu", d.Text("lblHeader02"))
            ' Only exact Label controls are read, giving the count line followed by the numbers in
            ' file order.
            Assert.AreEqual(oExpected, d.Texts(Of Label)("pnlExistingDataRecords"))
            Assert.AreEqual(iCount, d.Texts(Of LinkLabel)("pnlExistingDataRecords").FindAll(Function(s) s = "edit").Count)
            Assert.AreEqual(iCount, d.Texts(Of LinkLabel)("pnlExistingDataRecords").FindAll(Function(s) s = "delete").Count)
            ' The delete-all link is expected only when there are two or more records, so it is
            ' hidden for 0 and 1.
            Assert.AreEqual(iCount > 1, d.Find(Of LinkLabel)("lnkDeleteAllDataRecords").Visible)
            Assert.IsNull(d.Form.Menu)
        End Using
    End Sub

    ''' <summary>
    ''' Answering No keeps all three records. Answering Yes removes only the second row's record
    ''' from both the file and the list. Delete all, answered with Yes, removes the file itself.
    ''' </summary>
    <Test>
    Public Sub DeleteRemovesOneRecordAndDeleteAllTheFile()
        FormDriver.WriteRecords(FormDriver.NewRecord("A"), FormDriver.NewRecord("B"), FormDriver.NewRecord("C"))
        Using d As New FormDriver()
            FormDriver.Answer("No")
            ' With row 1 given, TapLink taps the second delete link, which belongs to record B.
            d.TapLink("pnlExistingDataRecords", "delete", 1)
            Assert.AreEqual(3, FormDriver.ReadRecords().Count)

            FormDriver.Answer("Yes")
            d.TapLink("pnlExistingDataRecords", "delete", 1)
            Dim oList As DataRecordList = FormDriver.ReadRecords()
            Assert.AreEqual({"A", "C"}, {oList(0).NestFcNumber, oList(1).NestFcNumber})
            Assert.AreEqual({"2 data records exist on this device", "A", "C"}, d.Texts(Of Label)("pnlExistingDataRecords"))

            FormDriver.Answer("Yes")
            d.Tap("lnkDeleteAllDataRecords")
            ' Deleting every record is expected to remove the file rather than leave an empty one.
            Assert.IsFalse(File.Exists(FormDriver.FilePath("ManifestDataRecords.xml")))
            Assert.AreEqual({"No data records exist on this device"}, d.Texts(Of Label)("pnlExistingDataRecords"))
        End Using
    End Sub

    <Test>
    Public Sub ObserverListsHoldThePeopleOfTheObserversFile()
        Using d As New FormDriver()
            Assert.AreEqual(0, d.Find(Of ComboBox)("cboObserverList").Items.Count)
        End Using
        ' The file is written between the two drivers because each driver shows a new form, and
        ' that form's load is what fills the lists.
        File.WriteAllText(FormDriver.FilePath("ManifestDataObservers.xml"),
            "<observers><observer><initials>AB</initials><last_name>Baker</last_name></observer>" &
            "<observer><initials>CD</initials><last_name>Diaz</last_name></observer></observers>")
        Using d As New FormDriver()
            For Each sList As String In {"cboObserverList", "cboExcavatedByList"}
                Dim oItems As ComboBox.ObjectCollection = d.Find(Of ComboBox)(sList).Items
                Assert.AreEqual({"Baker", "Diaz"}, {oItems(0).ToString(), oItems(1).ToString()}, sList)
                ' Each item shows the last name through ToString and carries the initials as its
                ' Value.
                Assert.AreEqual({"AB", "CD"}, {CType(oItems(0), GenericListItem).Value, CType(oItems(1), GenericListItem).Value}, sList)
            Next
        End Using
    End Sub

    <Test>
    Public Sub SeasonSummaryListsDetailsAndDeletesTheSummaryRecords()
        Dim oList As New SummaryRecordList
        ' The fields of each string are: number, date, NneFalseCrawl, NotVerifiedNest,
        ' VerifiedNest, Triangulated. For example, "S-2|…|0|0|1|1" is a verified, triangulated
        ' nest, and the first entry has no number.
        For Each sFields As String In {"|06/01/2026|1|0|0|0", "S-2|06/02/2026|0|0|1|1", "S-3|06/03/2026|0|1|0|0"}
            Dim sParts As String() = sFields.Split("|"c)
            Dim oRecord As New SummaryRecord
            oRecord.NestFcNumber = sParts(0)
            oRecord.ObservationDate = sParts(1)
            oRecord.NneFalseCrawl = sParts(2)
            oRecord.NotVerifiedNest = sParts(3)
            oRecord.VerifiedNest = sParts(4)
            oRecord.Triangulated = sParts(5)
            oRecord.Species = "CM"
            oRecord.Latitude = "4512"
            oRecord.Longitude = "6031"
            oRecord.InitialSurfaceToEggs = "40"
            oRecord.StakeA = "1"
            oRecord.StakeB = "2"
            oRecord.StakeC = "3"
            oList.Add(oRecord)
        Next
        oList.SaveSummaryRecordsToFile(FormDriver.FilePath("ManifestSummaryRecords.xml"))

        Using d As New FormDriver()
            ' Index 1 of the tab control selects the season summary page.
            d.Find(Of TabControl)("tabMainPage").SelectedIndex = 1
            Assert.AreEqual({"<no nest/fc #>", "S-2", "S-3"}, d.Texts(Of LinkLabel)("pnlSummaryRecordsList"))
            Assert.AreEqual({"06/01/2026", "06/02/2026", "06/03/2026"}, d.Texts(Of Label)("pnlSummaryRecordsList"))

            d.TapLink("pnlSummaryRecordsList", "S-2")
            Assert.AreEqual(1, d.VisiblePanels().Count)
            Assert.IsTrue(d.Find(Of Panel)("pnlSummaryDetail").Visible)
            ' For the verified nest S-2, the depth is shown with " cm" and the stakes are joined
            ' as "1 m / 2 m / 3 m". Triangulated "1" is shown as Yes.
            Assert.AreEqual({"S-2", "Green", "27.4512", "-82.6031", "Verified nest", "40 cm", "Yes", "1 m / 2 m / 3 m"}, Detail(d))

            ' From S-2, the first Next reaches S-3, the last record. The second Next must leave it
            ' on S-3, so the list does not wrap around.
            d.Tap("lnkNextSummaryDetail")
            d.Tap("lnkNextSummaryDetail")
            ' S-3 is not a verified nest, so its nest-only fields show "--" even though values are
            ' stored.
            Assert.AreEqual({"S-3", "Green", "27.4512", "-82.6031", "Not verified nest", "--", "--", "--"}, Detail(d))
            ' Three Previous taps from S-3 go one past the first record, so the last tap must stay
            ' on the record with no number.
            d.Tap("lnkPreviousSummaryDetail")
            d.Tap("lnkPreviousSummaryDetail")
            d.Tap("lnkPreviousSummaryDetail")
            Assert.AreEqual("<no nest/fc #>", d.Text("lblSummaryFieldNumberValue"))
            Assert.AreEqual("NNE (False crawl)", d.Text("lblSummaryActivityValue"))

            d.Tap("lnkBackToSummaryList")
            Assert.IsTrue(d.Find(Of Panel)("pnlMainScreen").Visible)
            Assert.AreEqual(1, d.VisiblePanels().Count)

            FormDriver.Answer("Yes")
            d.Tap("lnkDeleteAllSummaryRecords")
            Assert.IsEmpty(d.Texts(Of LinkLabel)("pnlSummaryRecordsList"))
            Assert.IsFalse(File.Exists(FormDriver.FilePath("ManifestSummaryRecords.xml")))
        End Using
    End Sub

    ''' <summary>
    ''' The eight value labels are read in the same order as the expected arrays.
    ''' </summary>
    Private Function Detail(ByVal d As FormDriver) As String()
        Return {d.Text("lblSummaryFieldNumberValue"), d.Text("lblSummarySpeciesValue"), d.Text("lblSummaryLatitudeValue"),
                d.Text("lblSummaryLongitudeValue"), d.Text("lblSummaryActivityValue"), d.Text("lblSummaryInitialSurfaceToEggsValue"),
                d.Text("lblSummaryTriangulatedValue"), d.Text("lblSummaryStakeABCValue")}
    End Function

End Class
