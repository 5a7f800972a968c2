' Keeps an in-memory list of SummaryRecord objects and moves it to and from an XML file. Save
' writes a strcp2007 root holding a records element, with one record element per entry:
' nest_fc_number as an attribute and every other field as a child element. Load rebuilds the list
' by finding each record element and matching its children by name. Load and Save share the single
' list field. Load replaces that field with a new list, and the List setter can set it to Nothing,
' which the guarded members treat as an empty list.
Imports System.Text
Imports System.Xml
Imports System.IO

Public Class SummaryRecordList

#Region " Member Variables "

    Private moSummaryRecordList As List(Of SummaryRecord) = New List(Of SummaryRecord)

#End Region

#Region " Properties "

    ''' <summary>
    ''' Returns the held list itself, so changes made through it are seen by this class. A reference
    ''' taken before a load keeps the old records, because loading swaps in a new list.
    ''' </summary>
    Public Property List() As List(Of SummaryRecord)
        Get
            Return moSummaryRecordList
        End Get
        Set(ByVal Value As List(Of SummaryRecord))
            moSummaryRecordList = Value
        End Set
    End Property

#End Region

#Region " Public Methods "

    Public Sub Add(ByVal item As SummaryRecord)
        If moSummaryRecordList IsNot Nothing Then
            moSummaryRecordList.Add(item)
        End If
    End Sub

    Public ReadOnly Property Count() As Integer
        Get
            If moSummaryRecordList IsNot Nothing Then
                Return moSummaryRecordList.Count
            Else
                Return 0
            End If
        End Get
    End Property

    ''' <summary>
    ''' Out-of-range indexes are tolerated here: with Count 3, index 3 or -1 reads as Nothing, and a
    ''' write to either is silently ignored.
    ''' </summary>
    Default Public Property Item(ByVal index As Integer) As SummaryRecord
        Get
            If moSummaryRecordList IsNot Nothing AndAlso 0 <= index AndAlso index <= moSummaryRecordList.Count - 1 Then
                Return moSummaryRecordList.Item(index)
            Else
                Return Nothing
            End If
        End Get
        Set(ByVal Value As SummaryRecord)
            If moSummaryRecordList IsNot Nothing AndAlso 0 <= index AndAlso index <= moSummaryRecordList.Count - 1 Then
                moSummaryRecordList.Item(index) = Value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Unlike the indexer, the range is not checked here, so List(Of T).RemoveAt throws
    ''' ArgumentOutOfRangeException for a bad index.
    ''' </summary>
    Public Sub RemoveAt(ByVal index As Integer)
        If moSummaryRecordList IsNot Nothing Then
            moSummaryRecordList.RemoveAt(index)
        End If
    End Sub

    Public Sub Clear()
        ' Removing from the last index down keeps each remaining index valid. With no records, or
        ' a list set to Nothing, Count is 0 and the loop does not run.
        For i As Integer = Count() - 1 To 0 Step -1
            RemoveAt(i)
        Next
    End Sub

    Public Sub LoadSummaryRecordsFromFile(ByVal sSummaryRecordsFileName As String)
        Dim oSummaryRecord As SummaryRecord
        Dim xmlFile As XmlTextReader
        Dim sElementName As String = String.Empty
        Dim sElementValue As String = String.Empty

        ' The list is replaced before the file check, so a missing file leaves an empty list
        ' rather than the previous records.
        moSummaryRecordList = New List(Of SummaryRecord)

        'Open the xml file if it exists
        If File.Exists(sSummaryRecordsFileName) Then
            'Read the existing xml file
            xmlFile = New XmlTextReader(sSummaryRecordsFileName)
            ' The Finally block closes the reader even when malformed XML throws. The exception
            ' still reaches the caller, with any records read before the error already in the
            ' list.
            Try
                'Do not resolve external entities
                xmlFile.XmlResolver = Nothing

                'Ignore all whitespace
                xmlFile.WhitespaceHandling = WhitespaceHandling.None

                'Move the point to the first nest record child node
                xmlFile.MoveToContent()

                'Loop through the nest record child nodes
                Do While Not xmlFile.EOF
                    'Examine each node and create a record for each found
                    If xmlFile.Name = "record" AndAlso xmlFile.IsStartElement Then
                        ' The outer loop walks every node, so a record element is picked up at any
                        ' depth, whatever its parent elements are named.
                        oSummaryRecord = New SummaryRecord

                        ' GetAttribute returns Nothing when the record has no nest_fc_number
                        ' attribute.
                        oSummaryRecord.NestFcNumber = xmlFile.GetAttribute("nest_fc_number")

                        ' Moves into the record's children. In the inner loop, each start element
                        ' is read as one field, and the first other content node is taken as the
                        ' record's closing tag.
                        xmlFile.Read()
                        Do While Not xmlFile.EOF
                            ' Is this an opening tag?
                            If xmlFile.IsStartElement Then
                                ' IsStartElement first skips comments and whitespace, so only real
                                ' content decides between the two branches. Trimming and
                                ' lowercasing let a tag such as Zone match zone.
                                sElementName = xmlFile.Name.Trim.ToLower
                                ' ReadString takes the element's text. For a name with no matching
                                ' case below, the text is read and then discarded.
                                sElementValue = xmlFile.ReadString

                                Select Case sElementName
                                    Case "observation_date" : oSummaryRecord.ObservationDate = sElementValue
                                    Case "observer" : oSummaryRecord.Observer = sElementValue
                                    Case "observation_key" : oSummaryRecord.ObservationKey = sElementValue
                                    Case "zone" : oSummaryRecord.Zone = sElementValue
                                    Case "species" : oSummaryRecord.Species = sElementValue
                                    Case "address" : oSummaryRecord.Address = sElementValue
                                    Case "condo_resort_park_name" : oSummaryRecord.CondoResortParkName = sElementValue
                                    Case "dnr_monument_number" : oSummaryRecord.DnrMonumentNumber = sElementValue
                                    Case "feet_south" : oSummaryRecord.FeetSouth = sElementValue
                                    Case "latitude" : oSummaryRecord.Latitude = sElementValue
                                    Case "longitude" : oSummaryRecord.Longitude = sElementValue
                                    Case "nne_false_crawl" : oSummaryRecord.NneFalseCrawl = sElementValue
                                    Case "nne_body_pits" : oSummaryRecord.NneBodyPits = sElementValue
                                    Case "nne_abandoned_cavities" : oSummaryRecord.NneAbandonedCavities = sElementValue
                                    Case "not_verified_nest" : oSummaryRecord.NotVerifiedNest = sElementValue
                                    Case "verified_nest" : oSummaryRecord.VerifiedNest = sElementValue
                                    Case "initial_surface_to_eggs" : oSummaryRecord.InitialSurfaceToEggs = sElementValue
                                    Case "triangulated" : oSummaryRecord.Triangulated = sElementValue
                                    Case "stake_a" : oSummaryRecord.StakeA = sElementValue
                                    Case "stake_b" : oSummaryRecord.StakeB = sElementValue
                                    Case "stake_c" : oSummaryRecord.StakeC = sElementValue
                                End Select
                                ' Steps past the field just read, so the next pass examines the
                                ' following sibling.
                                xmlFile.Read()
                            Else
                                'An end tag
                                moSummaryRecordList.Add(oSummaryRecord)
                                ' Moves past the record's closing tag before returning to the
                                ' outer loop, which resumes looking for the next record element.
                                xmlFile.Read()
                                Exit Do
                            End If
                        Loop

                    Else
                        'Didn't find a nest record tag so move to the next node
                        xmlFile.Read()
                    End If
                Loop
            Finally
                'Close the xml file if it is open
                xmlFile.Close()
                xmlFile = Nothing
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Deleting comes first, so if the writer later throws, the previous file is already gone. The
    ''' element names written below match the loader's cases, so a save followed by a load restores
    ''' every field.
    ''' </summary>
    Public Sub SaveSummaryRecordsToFile(ByVal sSummaryRecordsFileName As String)
        Dim oSummaryRecord As SummaryRecord
        Dim xmlFile As XmlTextWriter

        'Delete the xml file if it exists
        If File.Exists(sSummaryRecordsFileName) Then File.Delete(sSummaryRecordsFileName)

        ' With no records, or a list set to Nothing, the old file is already deleted and none is
        ' written. A later load then finds no file and yields an empty list. The file is UTF-8,
        ' which the loader reads.
        If Count > 0 Then
            'Create the xml file in UTF-8
            xmlFile = New XmlTextWriter(sSummaryRecordsFileName, System.Text.Encoding.UTF8)

            'Write the xml file
            xmlFile.Formatting = Formatting.Indented
            ' Each nesting level is indented by four spaces, since character 32 is a space.
            xmlFile.Indentation = 4
            xmlFile.IndentChar = Chr(32)
            ' The loader never checks these two wrapper names; it only looks for elements named
            ' record.
            xmlFile.WriteStartElement("strcp2007")
            xmlFile.WriteStartElement("records")


            ' Records are written in list order, and the loader appends them in file order, so a
            ' round trip keeps their sequence.
            For Each oSummaryRecord In moSummaryRecordList
                xmlFile.WriteStartElement("record")
                xmlFile.WriteAttributeString("nest_fc_number", oSummaryRecord.NestFcNumber)
                xmlFile.WriteElementString("observation_date", oSummaryRecord.ObservationDate)
                xmlFile.WriteElementString("observer", oSummaryRecord.Observer)
                xmlFile.WriteElementString("observation_key", oSummaryRecord.ObservationKey)
                xmlFile.WriteElementString("zone", oSummaryRecord.Zone)
                xmlFile.WriteElementString("species", oSummaryRecord.Species)
                xmlFile.WriteElementString("address", oSummaryRecord.Address)
                xmlFile.WriteElementString("condo_resort_park_name", oSummaryRecord.CondoResortParkName)
                xmlFile.WriteElementString("dnr_monument_number", oSummaryRecord.DnrMonumentNumber)
                xmlFile.WriteElementString("feet_south", oSummaryRecord.FeetSouth)
                xmlFile.WriteElementString("latitude", oSummaryRecord.Latitude)
                xmlFile.WriteElementString("longitude", oSummaryRecord.Longitude)
                xmlFile.WriteElementString("nne_false_crawl", oSummaryRecord.NneFalseCrawl)
                xmlFile.WriteElementString("nne_body_pits", oSummaryRecord.NneBodyPits)
                xmlFile.WriteElementString("nne_abandoned_cavities", oSummaryRecord.NneAbandonedCavities)
                xmlFile.WriteElementString("not_verified_nest", oSummaryRecord.NotVerifiedNest)
                xmlFile.WriteElementString("verified_nest", oSummaryRecord.VerifiedNest)
                xmlFile.WriteElementString("initial_surface_to_eggs", oSummaryRecord.InitialSurfaceToEggs)
                xmlFile.WriteElementString("triangulated", oSummaryRecord.Triangulated)
                xmlFile.WriteElementString("stake_a", oSummaryRecord.StakeA)
                xmlFile.WriteElementString("stake_b", oSummaryRecord.StakeB)
                xmlFile.WriteElementString("stake_c", oSummaryRecord.StakeC)
                ' Closes this record, so the loader sees its end tag and adds the record.
                xmlFile.WriteEndElement()
            Next

            ' These two calls close records and then strcp2007, the reverse of the order they were
            ' opened.
            xmlFile.WriteEndElement()
            xmlFile.WriteEndElement()

            'Close the xml file if it is open
            xmlFile.Close()
        End If

    End Sub

#End Region

End Class
