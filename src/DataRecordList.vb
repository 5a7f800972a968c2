' Keeps an in-memory list of DataRecord objects behind list-style members and stores it in, and
' restores it from, an XML file. SaveDataRecordsToFile writes each record as a record element
' inside strcp2007/records. The nest number goes in an attribute and every other field in a child
' element. LoadDataRecordsFromFile replaces the list and rebuilds each record by matching child
' element names to properties. The two methods share only these names, so a field survives a save
' and load only if its name appears in both. The list can be swapped or set to Nothing through the
' DataRecordList property, so Add, Count, Item and RemoveAt each check for Nothing before using
' it.
Imports System.Text
Imports System.IO
Imports System.Xml

Public Class DataRecordList

#Region "Member Variables"

''' <summary>
''' Starts as an empty list, but the property setter can replace it with another list or with
''' Nothing, and LoadDataRecordsFromFile always replaces it with a new list.
''' </summary>
Private moDataRecordList As List(Of DataRecord) = New List(Of DataRecord)

#End Region

#Region "Properties"

''' <summary>
''' The getter returns the list object itself, so callers who add, remove or reorder through it
''' change this object's contents directly; the setter stores the caller's list reference as given.
''' </summary>
Public Property DataRecordList() As List(Of DataRecord)
  Get
    Return moDataRecordList
  End Get
  Set(ByVal value As List(Of DataRecord))
    moDataRecordList = value
  End Set
End Property

#End Region

#Region "Methods"

Public Sub Add(ByVal item As DataRecord)
  ' When the list has been set to Nothing, the item is dropped without error and no new list is
  ' created.
  If moDataRecordList IsNot Nothing Then
    moDataRecordList.Add(item)
  End If
End Sub

Public ReadOnly Property Count() As Integer
  Get
    ' Returning 0 for a Nothing list is what keeps SaveDataRecordsToFile from trying to enumerate
    ' a missing list.
    If moDataRecordList IsNot Nothing Then
      Return moDataRecordList.Count()
    Else
      Return 0
    End If
  End Get
End Property

Default Public Property Item(ByVal index As Integer) As DataRecord
  Get
    ' An index outside 0..Count-1, or a Nothing list, returns Nothing instead of throwing: with 3
    ' records, index 2 gives the last one while 3 or -1 give Nothing. A stored Nothing entry also
    ' comes back as Nothing, so the two cases look the same to callers.
    If moDataRecordList IsNot Nothing AndAlso (0 <= index AndAlso index <= moDataRecordList.Count - 1) Then
      Return moDataRecordList.Item(index)
    Else
      Return Nothing
    End If
  End Get
  Set(ByVal value As DataRecord)
    ' Writes to an index outside 0..Count-1 are ignored without error, so this setter cannot
    ' append; only Add grows the list.
    If moDataRecordList IsNot Nothing AndAlso (0 <= index AndAlso index <= moDataRecordList.Count - 1) Then
      moDataRecordList.Item(index) = value
    End If
  End Set
End Property

Public Sub RemoveAt(ByVal index As Integer)
  If moDataRecordList IsNot Nothing Then
    ' The index goes straight to List.RemoveAt without the range test Item uses, so an index
    ' outside 0..Count-1 raises ArgumentOutOfRangeException.
    moDataRecordList.RemoveAt(index)
  End If
End Sub

#End Region

#Region "XML Serialization"

''' <summary>
''' Parsing is a two-level loop over reader nodes. The outer loop advances until it finds a start
''' tag named record. The inner loop then fills one DataRecord from the child elements and adds it
''' when it meets the first node that is not a start tag. If an XmlException escapes, the records
''' added before it stay in the newly created list.
''' </summary>
Public Sub LoadDataRecordsFromFile(ByVal sDataRecordsFileName As String)
  Dim sElementName As String = String.Empty
  Dim sValue As String = String.Empty
  Dim oDataRecord As DataRecord = Nothing

  'Init: Clear existing records
  moDataRecordList = New List(Of DataRecord)

  ' A missing file is not treated as an error; the list simply stays as the empty one created just
  ' above.
  If File.Exists(sDataRecordsFileName) Then
    Dim oXmlReader As XmlTextReader = New XmlTextReader(sDataRecordsFileName)
    Try
      ' With no resolver, external resources that the document refers to, such as a DTD, are not
      ' fetched.
      oXmlReader.XmlResolver = Nothing
      ' The inner loop depends on this. It treats any node that is not a start tag as the end of
      ' the record, so a whitespace node between fields (the writer indents its output) would add
      ' the record early and leave the remaining fields to be skipped by the outer loop.
      oXmlReader.WhitespaceHandling = WhitespaceHandling.None
      ' Skips any declaration, comments or leading whitespace so the reader starts on the root
      ' element. The root's name is never checked, so record elements are found wherever they sit
      ' in the tree.
      oXmlReader.MoveToContent()

      ' Parse the XML until the end of file is reached.
      Do While Not oXmlReader.EOF()
        ' Only a start tag whose name is exactly "record" begins a record, compared
        ' case-sensitively unlike the field names below. Every other node, including wrapper
        ' elements and end tags, goes to the Read in the Else branch.
        If oXmlReader.Name = "record" AndAlso oXmlReader.IsStartElement Then
          'Setup new object and fill
          oDataRecord = New DataRecord
          ' GetAttribute returns Nothing when the attribute is absent, so NestFcNumber can be
          ' Nothing rather than an empty string.
          oDataRecord.NestFcNumber = oXmlReader.GetAttribute("nest_fc_number")

          ' Read the start of the of object.
          oXmlReader.Read()

          ' Leaves through the Else branch at the record's end tag; if the file ends first, the
          ' EOF test stops the loop and the partly filled record is never added.
          Do While Not oXmlReader.EOF()
            If oXmlReader.IsStartElement Then
              ' Trimming and lower-casing make the match case-insensitive, so Zone and zone both
              ' set the Zone property; the Case labels must stay lower-case for this to work.
              sElementName = oXmlReader.Name.Trim.ToLower
              ' ReadString returns the element's text and stops at the next markup, leaving the
              ' reader on the field's end tag. For a zone element holding 3, sValue is "3" and the
              ' reader sits on the closing zone tag, which the Read after the Select steps past.
              sValue = oXmlReader.ReadString()

              ' A name with no matching Case is ignored. A repeated name overwrites the earlier
              ' value, so the last one wins. A new field needs both a Case here and a matching
              ' WriteElementString in SaveDataRecordsToFile, or its value is lost on the next
              ' load.
              Select Case sElementName
                Case "observation_date" : oDataRecord.ObservationDate = sValue
                Case "observer" : oDataRecord.Observer = sValue
                Case "observation_key" : oDataRecord.ObservationKey = sValue
                Case "zone" : oDataRecord.Zone = sValue
                Case "species" : oDataRecord.Species = sValue
                Case "address" : oDataRecord.Address = sValue
                Case "condo_resort_park_name" : oDataRecord.CondoResortParkName = sValue
                Case "dnr_monument_number" : oDataRecord.DnrMonumentNumber = sValue
                Case "feet_south" : oDataRecord.FeetSouth = sValue
                Case "latitude" : oDataRecord.Latitude = sValue
                Case "longitude" : oDataRecord.Longitude = sValue
                Case "nne_false_crawl" : oDataRecord.NneFalseCrawl = sValue
                Case "nne_body_pits" : oDataRecord.NneBodyPits = sValue
                Case "nne_abandoned_cavities" : oDataRecord.NneAbandonedCavities = sValue
                Case "not_verified_nest" : oDataRecord.NotVerifiedNest = sValue
                Case "verified_nest" : oDataRecord.VerifiedNest = sValue
                Case "initial_surface_to_eggs" : oDataRecord.InitialSurfaceToEggs = sValue
                Case "triangulated" : oDataRecord.Triangulated = sValue
                Case "stake_a" : oDataRecord.StakeA = sValue
                Case "stake_b" : oDataRecord.StakeB = sValue
                Case "stake_c" : oDataRecord.StakeC = sValue
                Case "relocated" : oDataRecord.Relocated = sValue
                Case "relocation_date" : oDataRecord.RelocationDate = sValue
                Case "new_location" : oDataRecord.NewLocation = sValue
                Case "relocated_latitude" : oDataRecord.RelocatedLatitude = sValue
                Case "relocated_longitude" : oDataRecord.RelocatedLongitude = sValue
                Case "number_eggs_relocated" : oDataRecord.NumberEggsRelocated = sValue
                Case "number_eggs_destroyed" : oDataRecord.NumberEggsDestroyed = sValue
                Case "relocation_mean_high_water" : oDataRecord.RelocationMeanHighWater = sValue
                Case "relocation_predation" : oDataRecord.RelocationPredation = sValue
                Case "relocation_washing_out" : oDataRecord.RelocationWashingOut = sValue
                Case "beach_category" : oDataRecord.BeachCategory = sValue
                Case "obstructions" : oDataRecord.Obstructions = sValue
                Case "escarpment_type" : oDataRecord.EscarpmentType = sValue
                Case "escarpment_crawled_over" : oDataRecord.EscarpmentCrawledOver = sValue
                Case "escarpment_height" : oDataRecord.EscarpmentHeight = sValue
                Case "escarpment_length" : oDataRecord.EscarpmentLength = sValue
                Case "distance_from_mhw" : oDataRecord.DistanceFromMhw = sValue
                Case "distance_from_barrier" : oDataRecord.DistanceFromBarrier = sValue
                Case "caged" : oDataRecord.Caged = sValue
                Case "caged_date" : oDataRecord.CagedDate = sValue
                Case "cage_type" : oDataRecord.CageType = sValue
                Case "when_caged" : oDataRecord.WhenCaged = sValue
                Case "initial_treatment" : oDataRecord.InitialTreatment = sValue
                Case "final_treatment" : oDataRecord.FinalTreatment = sValue
                Case "initial_activity_comments" : oDataRecord.InitialActivityComments = sValue
                Case "left_front_flipper_tag_number" : oDataRecord.LeftFrontFlipperTagNumber = sValue
                Case "right_front_flipper_tag_number" : oDataRecord.RightFrontFlipperTagNumber = sValue
                Case "pit_tag_number" : oDataRecord.PitTagNumber = sValue
                Case "turtle_number" : oDataRecord.TurtleNumber = sValue
                Case "predated" : oDataRecord.Predated = sValue
                Case "predation_1_dates" : oDataRecord.Predation1Dates = sValue
                Case "predator_1" : oDataRecord.Predator1 = sValue
                Case "predation_1_eggs" : oDataRecord.Predation1Eggs = sValue
                Case "predation_2_dates" : oDataRecord.Predation2Dates = sValue
                Case "predator_2" : oDataRecord.Predator2 = sValue
                Case "predation_2_eggs" : oDataRecord.Predation2Eggs = sValue
                Case "predation_3_dates" : oDataRecord.Predation3Dates = sValue
                Case "predator_3" : oDataRecord.Predator3 = sValue
                Case "predation_3_eggs" : oDataRecord.Predation3Eggs = sValue
                Case "predation_4_dates" : oDataRecord.Predation4Dates = sValue
                Case "predator_4" : oDataRecord.Predator4 = sValue
                Case "predation_4_eggs" : oDataRecord.Predation4Eggs = sValue
                Case "root_damage" : oDataRecord.RootDamage = sValue
                Case "root_damage_date" : oDataRecord.RootDamageDate = sValue
                Case "root_damage_effect" : oDataRecord.RootDamageEffect = sValue
                Case "root_damage_eggs" : oDataRecord.RootDamageEggs = sValue
                Case "nest_washed_over" : oDataRecord.NestWashedOver = sValue
                Case "nest_washed_over_dates" : oDataRecord.NestWashedOverDates = sValue
                Case "stake_loss" : oDataRecord.StakeLoss = sValue
                Case "stake_loss_dates" : oDataRecord.StakeLossDates = sValue
                Case "standing_water" : oDataRecord.StandingWater = sValue
                Case "standing_water_dates" : oDataRecord.StandingWaterDates = sValue
                Case "nest_washed_out" : oDataRecord.NestWashedOut = sValue
                Case "nest_washed_out_dates" : oDataRecord.NestWashedOutDates = sValue
                Case "vandalized" : oDataRecord.Vandalized = sValue
                Case "vandalized_dates" : oDataRecord.VandalizedDates = sValue
                Case "type_of_vandalism" : oDataRecord.TypeOfVandalism = sValue
                Case "poached" : oDataRecord.Poached = sValue
                Case "poached_dates" : oDataRecord.PoachedDates = sValue
                Case "were_eggs_removed" : oDataRecord.WereEggsRemoved = sValue
                Case "drop_date" : oDataRecord.DropDate = sValue
                Case "hatch_date" : oDataRecord.HatchDate = sValue
                Case "additional_hatch_dates" : oDataRecord.AdditionalHatchDates = sValue
                Case "disorientation" : oDataRecord.Disorientation = sValue
                Case "disorientation_dates" : oDataRecord.DisorientationDates = sValue
                Case "excavation_date" : oDataRecord.ExcavationDate = sValue
                Case "excavated_by" : oDataRecord.ExcavatedBy = sValue
                Case "surface_to_eggs" : oDataRecord.SurfaceToEggs = sValue
                Case "surface_to_bottom" : oDataRecord.SurfaceToBottom = sValue
                Case "cavity_width" : oDataRecord.CavityWidth = sValue
                Case "sand_sample_taken" : oDataRecord.SandSampleTaken = sValue
                Case "live_in_nest" : oDataRecord.LiveInNest = sValue
                Case "dead_in_nest" : oDataRecord.DeadInNest = sValue
                Case "hatched_shells" : oDataRecord.HatchedShells = sValue
                Case "live_pipped" : oDataRecord.LivePipped = sValue
                Case "dead_pipped" : oDataRecord.DeadPipped = sValue
                Case "unhatched" : oDataRecord.Unhatched = sValue
                Case "eggs_destroyed" : oDataRecord.EggsDestroyed = sValue
                Case "total_eggs" : oDataRecord.TotalEggs = sValue
                Case "yolkless_eggs" : oDataRecord.YolklessEggs = sValue
                Case "overall_comments" : oDataRecord.OverallComments = sValue
              End Select
            Else
              ' The first node that is not a start tag ends the record, normally its end tag. For
              ' a record element with no children, that node is reached at once, so a record
              ' carrying only NestFcNumber is added.
              moDataRecordList.Add(oDataRecord)
              ' Steps past the record's end tag so the outer loop resumes at the next record or
              ' wrapper node.
              oXmlReader.Read()
              Exit Do
            End If

            ' Moves from the field's end tag to the next sibling, which is either the next field
            ' or the record's end tag.
            oXmlReader.Read()
          Loop
        Else
          ' Advances one node at a time, which enters wrapper elements instead of skipping them;
          ' that is how the loop reaches record elements nested under strcp2007 and records.
          oXmlReader.Read()
        End If
      Loop
    Finally
      ' Closing releases the file handle, also when a malformed file throws, so SaveDataRecordsToFile
      ' can later delete and rewrite the same file.
      oXmlReader.Close()
      oXmlReader = Nothing
    End Try
  End If
End Sub

''' <summary>
''' Writes the whole list in list order to the file, replacing any earlier contents. The layout
''' produced here is the one LoadDataRecordsFromFile reads back: one record element per item, the
''' nest number as an attribute and every other field as a child element.
''' </summary>
Public Sub SaveDataRecordsToFile(ByVal sDataRecordsFileName As String)
  ' Delete any existing XML file
  If File.Exists(sDataRecordsFileName) Then
    ' Deleting first means the new file never carries leftover content from a longer earlier file.
    File.Delete(sDataRecordsFileName)
  End If

  ' An empty list, or one set to Nothing, leaves no file at all after the delete above. Loading a
  ' missing file yields an empty list, so an empty list survives a save and load.
  If (Count > 0) Then
    ' Create an XmlTextWriter object to write XML to a file.
    Dim oXmlWriter As XmlTextWriter = New XmlTextWriter(sDataRecordsFileName, Encoding.UTF8)
    ' Set the Formatting property so that the 
    ' XmlTextWriter indents the document.
    oXmlWriter.Formatting = Formatting.Indented
    ' Indentation puts whitespace nodes between the field elements, which is why the loader turns
    ' off whitespace reporting.
    oXmlWriter.Indentation = 4
    oXmlWriter.IndentChar = " "c
    ' Write the start tag for the root document element.
    oXmlWriter.WriteStartElement("strcp2007")
    oXmlWriter.WriteStartElement("records")

    ' Write the record element with data
    For Each oDataRecord As DataRecord In moDataRecordList
      ' Fields are written in a fixed order, but the loader matches them by name, so reordering
      ' these lines does not affect reading.
      oXmlWriter.WriteStartElement("record")
      ' The nest number is the only value written as an attribute, and the loader reads it with
      ' GetAttribute instead of in its Select Case.
      oXmlWriter.WriteAttributeString("nest_fc_number", oDataRecord.NestFcNumber)
      oXmlWriter.WriteElementString("observation_date", oDataRecord.ObservationDate)
      oXmlWriter.WriteElementString("observer", oDataRecord.Observer)
      oXmlWriter.WriteElementString("observation_key", oDataRecord.ObservationKey)
      oXmlWriter.WriteElementString("zone", oDataRecord.Zone)
      oXmlWriter.WriteElementString("species", oDataRecord.Species)
      oXmlWriter.WriteElementString("address", oDataRecord.Address)
      oXmlWriter.WriteElementString("condo_resort_park_name", oDataRecord.CondoResortParkName)
      oXmlWriter.WriteElementString("dnr_monument_number", oDataRecord.DnrMonumentNumber)
      oXmlWriter.WriteElementString("feet_south", oDataRecord.FeetSouth)
      oXmlWriter.WriteElementString("latitude", oDataRecord.Latitude)
      oXmlWriter.WriteElementString("longitude", oDataRecord.Longitude)
      oXmlWriter.WriteElementString("nne_false_crawl", oDataRecord.NneFalseCrawl)
      oXmlWriter.WriteElementString("nne_body_pits", oDataRecord.NneBodyPits)
      oXmlWriter.WriteElementString("nne_abandoned_cavities", oDataRecord.NneAbandonedCavities)
      oXmlWriter.WriteElementString("not_verified_nest", oDataRecord.NotVerifiedNest)
      oXmlWriter.WriteElementString("verified_nest", oDataRecord.VerifiedNest)
      oXmlWriter.WriteElementString("initial_surface_to_eggs", oDataRecord.InitialSurfaceToEggs)
      oXmlWriter.WriteElementString("triangulated", oDataRecord.Triangulated)
      oXmlWriter.WriteElementString("stake_a", oDataRecord.StakeA)
      oXmlWriter.WriteElementString("stake_b", oDataRecord.StakeB)
      oXmlWriter.WriteElementString("stake_c", oDataRecord.StakeC)
      oXmlWriter.WriteElementString("relocated", oDataRecord.Relocated)
      oXmlWriter.WriteElementString("relocation_date", oDataRecord.RelocationDate)
      oXmlWriter.WriteElementString("new_location", oDataRecord.NewLocation)
      oXmlWriter.WriteElementString("relocated_latitude", oDataRecord.RelocatedLatitude)
      oXmlWriter.WriteElementString("relocated_longitude", oDataRecord.RelocatedLongitude)
      oXmlWriter.WriteElementString("number_eggs_relocated", oDataRecord.NumberEggsRelocated)
      oXmlWriter.WriteElementString("number_eggs_destroyed", oDataRecord.NumberEggsDestroyed)
      oXmlWriter.WriteElementString("relocation_mean_high_water", oDataRecord.RelocationMeanHighWater)
      oXmlWriter.WriteElementString("relocation_predation", oDataRecord.RelocationPredation)
      oXmlWriter.WriteElementString("relocation_washing_out", oDataRecord.RelocationWashingOut)
      oXmlWriter.WriteElementString("beach_category", oDataRecord.BeachCategory)
      oXmlWriter.WriteElementString("obstructions", oDataRecord.Obstructions)
      oXmlWriter.WriteElementString("escarpment_type", oDataRecord.EscarpmentType)
      oXmlWriter.WriteElementString("escarpment_crawled_over", oDataRecord.EscarpmentCrawledOver)
      oXmlWriter.WriteElementString("escarpment_height", oDataRecord.EscarpmentHeight)
      oXmlWriter.WriteElementString("escarpment_length", oDataRecord.EscarpmentLength)
      oXmlWriter.WriteElementString("distance_from_mhw", oDataRecord.DistanceFromMhw)
      oXmlWriter.WriteElementString("distance_from_barrier", oDataRecord.DistanceFromBarrier)
      oXmlWriter.WriteElementString("caged", oDataRecord.Caged)
      oXmlWriter.WriteElementString("caged_date", oDataRecord.CagedDate)
      oXmlWriter.WriteElementString("cage_type", oDataRecord.CageType)
      oXmlWriter.WriteElementString("when_caged", oDataRecord.WhenCaged)
      oXmlWriter.WriteElementString("initial_treatment", oDataRecord.InitialTreatment)
      oXmlWriter.WriteElementString("final_treatment", oDataRecord.FinalTreatment)
      oXmlWriter.WriteElementString("initial_activity_comments", oDataRecord.InitialActivityComments)
      oXmlWriter.WriteElementString("left_front_flipper_tag_number", oDataRecord.LeftFrontFlipperTagNumber)
      oXmlWriter.WriteElementString("right_front_flipper_tag_number", oDataRecord.RightFrontFlipperTagNumber)
      oXmlWriter.WriteElementString("pit_tag_number", oDataRecord.PitTagNumber)
      oXmlWriter.WriteElementString("turtle_number", oDataRecord.TurtleNumber)
      oXmlWriter.WriteElementString("predated", oDataRecord.Predated)
      oXmlWriter.WriteElementString("predation_1_dates", oDataRecord.Predation1Dates)
      oXmlWriter.WriteElementString("predator_1", oDataRecord.Predator1)
      oXmlWriter.WriteElementString("predation_1_eggs", oDataRecord.Predation1Eggs)
      oXmlWriter.WriteElementString("predation_2_dates", oDataRecord.Predation2Dates)
      oXmlWriter.WriteElementString("predator_2", oDataRecord.Predator2)
      oXmlWriter.WriteElementString("predation_2_eggs", oDataRecord.Predation2Eggs)
      oXmlWriter.WriteElementString("predation_3_dates", oDataRecord.Predation3Dates)
      oXmlWriter.WriteElementString("predator_3", oDataRecord.Predator3)
      oXmlWriter.WriteElementString("predation_3_eggs", oDataRecord.Predation3Eggs)
      oXmlWriter.WriteElementString("predation_4_dates", oDataRecord.Predation4Dates)
      oXmlWriter.WriteElementString("predator_4", oDataRecord.Predator4)
      oXmlWriter.WriteElementString("predation_4_eggs", oDataRecord.Predation4Eggs)
      oXmlWriter.WriteElementString("root_damage", oDataRecord.RootDamage)
      oXmlWriter.WriteElementString("root_damage_date", oDataRecord.RootDamageDate)
      oXmlWriter.WriteElementString("root_damage_effect", oDataRecord.RootDamageEffect)
      oXmlWriter.WriteElementString("root_damage_eggs", oDataRecord.RootDamageEggs)
      oXmlWriter.WriteElementString("nest_washed_over", oDataRecord.NestWashedOver)
      oXmlWriter.WriteElementString("nest_washed_over_dates", oDataRecord.NestWashedOverDates)
      oXmlWriter.WriteElementString("stake_loss", oDataRecord.StakeLoss)
      oXmlWriter.WriteElementString("stake_loss_dates", oDataRecord.StakeLossDates)
      oXmlWriter.WriteElementString("standing_water", oDataRecord.StandingWater)
      oXmlWriter.WriteElementString("standing_water_dates", oDataRecord.StandingWaterDates)
      oXmlWriter.WriteElementString("nest_washed_out", oDataRecord.NestWashedOut)
      oXmlWriter.WriteElementString("nest_washed_out_dates", oDataRecord.NestWashedOutDates)
      oXmlWriter.WriteElementString("vandalized", oDataRecord.Vandalized)
      oXmlWriter.WriteElementString("vandalized_dates", oDataRecord.VandalizedDates)
      oXmlWriter.WriteElementString("type_of_vandalism", oDataRecord.TypeOfVandalism)
      oXmlWriter.WriteElementString("poached", oDataRecord.Poached)
      oXmlWriter.WriteElementString("poached_dates", oDataRecord.PoachedDates)
      oXmlWriter.WriteElementString("were_eggs_removed", oDataRecord.WereEggsRemoved)
      oXmlWriter.WriteElementString("drop_date", oDataRecord.DropDate)
      oXmlWriter.WriteElementString("hatch_date", oDataRecord.HatchDate)
      oXmlWriter.WriteElementString("additional_hatch_dates", oDataRecord.AdditionalHatchDates)
      oXmlWriter.WriteElementString("disorientation", oDataRecord.Disorientation)
      oXmlWriter.WriteElementString("disorientation_dates", oDataRecord.DisorientationDates)
      oXmlWriter.WriteElementString("excavation_date", oDataRecord.ExcavationDate)
      oXmlWriter.WriteElementString("excavated_by", oDataRecord.ExcavatedBy)
      oXmlWriter.WriteElementString("surface_to_eggs", oDataRecord.SurfaceToEggs)
      oXmlWriter.WriteElementString("surface_to_bottom", oDataRecord.SurfaceToBottom)
      oXmlWriter.WriteElementString("cavity_width", oDataRecord.CavityWidth)
      oXmlWriter.WriteElementString("sand_sample_taken", oDataRecord.SandSampleTaken)
      oXmlWriter.WriteElementString("live_in_nest", oDataRecord.LiveInNest)
      oXmlWriter.WriteElementString("dead_in_nest", oDataRecord.DeadInNest)
      oXmlWriter.WriteElementString("hatched_shells", oDataRecord.HatchedShells)
      oXmlWriter.WriteElementString("live_pipped", oDataRecord.LivePipped)
      oXmlWriter.WriteElementString("dead_pipped", oDataRecord.DeadPipped)
      oXmlWriter.WriteElementString("unhatched", oDataRecord.Unhatched)
      oXmlWriter.WriteElementString("eggs_destroyed", oDataRecord.EggsDestroyed)
      oXmlWriter.WriteElementString("total_eggs", oDataRecord.TotalEggs)
      oXmlWriter.WriteElementString("yolkless_eggs", oDataRecord.YolklessEggs)
      oXmlWriter.WriteElementString("overall_comments", oDataRecord.OverallComments)
      ' Closes this record's element. The two WriteEndElement calls after the loop close records
      ' and then strcp2007, matching the three start elements.
      oXmlWriter.WriteEndElement()
    Next

    oXmlWriter.WriteEndElement()
    oXmlWriter.WriteEndElement()

    ' Close flushes the buffered output and releases the file; until then the written content may
    ' not all be on disk.
    oXmlWriter.Close()
  End If
End Sub

#End Region

End Class
