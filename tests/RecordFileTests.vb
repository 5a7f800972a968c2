''' <summary>
''' The record lists and their XML files.
''' </summary>
<TestFixture>
Public Class RecordFileTests
    Inherits FileTests

    ''' <summary>
    ''' Two records, one with every field filled and non-ASCII text, must come back equal. An
    ''' out-of-range index gives Nothing instead of throwing. Saving an empty list deletes the file.
    ''' </summary>
    <Test>
    Public Sub DataRecordListSavesAndLoadsEveryField()
        Dim sFileName As String = FormDriver.FilePath("ManifestDataRecords.xml")
        Dim oFirst As DataRecord = FormDriver.FullRecord()
        Dim oSecond As DataRecord = FormDriver.NewRecord("N-2")
        oFirst.Address = "Calle Señora Nº 5"
        FormDriver.WriteRecords(oFirst, oSecond)

        Dim oList As DataRecordList = FormDriver.ReadRecords()
        Assert.AreEqual(2, oList.Count)
        FormDriver.AssertSameRecord(oFirst, oList(0))
        FormDriver.AssertSameRecord(oSecond, oList(1))
        Assert.IsNull(oList(2))
        Assert.IsNull(oList(-1))

        oList.RemoveAt(1)
        oList.RemoveAt(0)
        oList.SaveDataRecordsToFile(sFileName)
        Assert.IsFalse(File.Exists(sFileName))
        oList.Add(oFirst)
        ' Loading a missing file leaves the list empty, even though a record was just added, so
        ' loading replaces what the list held.
        oList.LoadDataRecordsFromFile(sFileName)
        Assert.AreEqual(0, oList.Count)
    End Sub

    <Test>
    Public Sub SummaryRecordListSavesAndLoadsEveryField()
        Dim sFileName As String = FormDriver.FilePath("ManifestSummaryRecords.xml")
        ' The filled DataRecord is held as a SummaryRecord here. The field-by-field comparison
        ' below reads the properties of the loaded record's type.
        Dim oRecord As SummaryRecord = FormDriver.FullRecord()
        oRecord.Observer = "Müller"
        Dim oList As New SummaryRecordList
        oList.Add(oRecord)
        oList.SaveSummaryRecordsToFile(sFileName)

        ' The file is loaded into the same list, and a count of 1 means the load replaced the list
        ' rather than adding to it.
        oList.LoadSummaryRecordsFromFile(sFileName)
        Assert.AreEqual(1, oList.Count)
        FormDriver.AssertSameRecord(oRecord, oList(0))
        Assert.IsNull(oList(1))
        Assert.IsNull(oList(-1))

        oList.Clear()
        oList.SaveSummaryRecordsToFile(sFileName)
        Assert.IsFalse(File.Exists(sFileName))
        oList.Add(oRecord)
        oList.LoadSummaryRecordsFromFile(sFileName)
        Assert.AreEqual(0, oList.Count)
    End Sub

End Class
