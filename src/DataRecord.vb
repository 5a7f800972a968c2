''' <summary>
''' One nest observation record as entered on the form. The first fields are the summary
''' record's; the rest are the other sections' fields, kept as strings like them.
''' </summary>
Public Class DataRecord
    Inherits SummaryRecord

#Region " Member Variables "

    ''' <summary>
    ''' Every field starts as String.Empty, so a new record reads as unset everywhere. For a flag
    ''' such as this one, "" is not "1", so the form shows the section unchecked with its fields
    ''' cleared. Only the exact string "1" turns relocation on. "Y", "true" or " 1" all count as not
    ''' relocated, and the relocation values below are then left off the screen.
    ''' </summary>
    Private msRelocated As String = String.Empty
    ''' <summary>
    ''' This date reaches SetDateTimePickerValue only when Relocated is "1". Otherwise the form
    ''' passes String.Empty itself, so a date kept here for an unrelocated nest is never displayed.
    ''' </summary>
    Private msRelocationDate As String = String.Empty
    ''' <summary>
    ''' The new location and the two relocated coordinates are shown as stored text. Nothing in this
    ''' class parses them or checks their range.
    ''' </summary>
    Private msNewLocation As String = String.Empty
    Private msRelocatedLatitude As String = String.Empty
    Private msRelocatedLongitude As String = String.Empty
    ''' <summary>
    ''' Egg counts are text, so "12" and "twelve" are held alike. Any sum or comparison must parse
    ''' them first.
    ''' </summary>
    Private msNumberEggsRelocated As String = String.Empty
    Private msNumberEggsDestroyed As String = String.Empty
    ''' <summary>
    ''' The three relocation reasons are separate fields, each read through SetRadioButtonByZeroOne,
    ''' even though the form shows them as one group of radio buttons. Nothing here stops more than
    ''' one of them from holding "1".
    ''' </summary>
    Private msRelocationMeanHighWater As String = String.Empty
    Private msRelocationPredation As String = String.Empty
    Private msRelocationWashingOut As String = String.Empty
    ''' <summary>
    ''' This value is matched by value against the nest location codes BCH, ESC and VEG, not against
    ''' shown names such as "Open Beach".
    ''' </summary>
    Private msBeachCategory As String = String.Empty
    ''' <summary>
    ''' Unlike most coded fields, this one goes into its combo box through Text. Its list pairs
    ''' identical text and codes, for example "ROC" with "ROC".
    ''' </summary>
    Private msObstructions As String = String.Empty
    ''' <summary>
    ''' This value is matched by value against NONE, SLOPED and VERTICAL. The codes are upper case
    ''' and the shown names are not, so "Sloped" stored here matches none of the list's codes.
    ''' </summary>
    Private msEscarpmentType As String = String.Empty
    ''' <summary>
    ''' Read through SetCheckBoxByZeroOne. This flag and the height and length after it are loaded
    ''' whatever EscarpmentType holds, even NONE or an empty string.
    ''' </summary>
    Private msEscarpmentCrawledOver As String = String.Empty
    Private msEscarpmentHeight As String = String.Empty
    Private msEscarpmentLength As String = String.Empty
    ''' <summary>
    ''' Both distances are shown as stored text, with no unit or number check.
    ''' </summary>
    Private msDistanceFromMhw As String = String.Empty
    Private msDistanceFromBarrier As String = String.Empty
    ''' <summary>
    ''' This flag gates CagedDate, CageType and WhenCaged. Unless it is exactly "1", the form clears
    ''' those controls whatever they hold here.
    ''' </summary>
    Private msCaged As String = String.Empty
    Private msCagedDate As String = String.Empty
    ''' <summary>
    ''' This value is matched by value against the cage type codes B, S and R.
    ''' </summary>
    Private msCageType As String = String.Empty
    ''' <summary>
    ''' Because the String.Empty default is not "a", a record with only Caged set to "1" shows as
    ''' caged before predation. Setting this field to Nothing while Caged is "1" makes the form's
    ''' Trim call throw a NullReferenceException.
    ''' </summary>
    Private msWhenCaged As String = String.Empty
    ''' <summary>
    ''' Both treatments are matched by value against A to H and "0". The last code is the character
    ''' "0", not a number.
    ''' </summary>
    Private msInitialTreatment As String = String.Empty
    Private msFinalTreatment As String = String.Empty
    Private msInitialActivityComments As String = String.Empty
    ''' <summary>
    ''' Tag and turtle numbers are free text shown as stored. This class checks neither their format
    ''' nor their uniqueness across records.
    ''' </summary>
    Private msLeftFrontFlipperTagNumber As String = String.Empty
    Private msRightFrontFlipperTagNumber As String = String.Empty
    Private msPitTagNumber As String = String.Empty
    Private msTurtleNumber As String = String.Empty
    ''' <summary>
    ''' This flag gates all twelve predation fields. Unless it is "1", the form blanks every slot on
    ''' screen, but the values stay held in this record.
    ''' </summary>
    Private msPredated As String = String.Empty
    ''' <summary>
    ''' There are four slots, each with dates, a predator and an egg count. Each slot's dates are
    ''' one string, so several dates in a slot are kept in whatever form they were typed.
    ''' </summary>
    Private msPredation1Dates As String = String.Empty
    ''' <summary>
    ''' Each predator is stored as one string. The predator lists pair shown names such as "Raccoon"
    ''' with codes such as "RAC", and the combo box's Text receives whichever of the two is stored
    ''' here.
    ''' </summary>
    Private msPredator1 As String = String.Empty
    Private msPredation1Eggs As String = String.Empty
    Private msPredation2Dates As String = String.Empty
    Private msPredator2 As String = String.Empty
    Private msPredation2Eggs As String = String.Empty
    Private msPredation3Dates As String = String.Empty
    Private msPredator3 As String = String.Empty
    Private msPredation3Eggs As String = String.Empty
    ''' <summary>
    ''' Slot 4 is the last one. A fifth predation event has no field of its own.
    ''' </summary>
    Private msPredation4Dates As String = String.Empty
    Private msPredator4 As String = String.Empty
    Private msPredation4Eggs As String = String.Empty
    ''' <summary>
    ''' This flag gates the date, effect and egg count after it. When it is not "1", the form shows
    ''' those three empty.
    ''' </summary>
    Private msRootDamage As String = String.Empty
    Private msRootDamageDate As String = String.Empty
    ''' <summary>
    ''' This value goes into its combo box through Text. The effect list pairs upper-case codes such
    ''' as "ENCASED EGGS" with names such as "Encased Eggs".
    ''' </summary>
    Private msRootDamageEffect As String = String.Empty
    Private msRootDamageEggs As String = String.Empty
    ''' <summary>
    ''' Each of the four water flags gates only its own dates field. Washed over, stake loss,
    ''' standing water and washed out are independent, so a record may hold any mix of them.
    ''' </summary>
    Private msNestWashedOver As String = String.Empty
    Private msNestWashedOverDates As String = String.Empty
    Private msStakeLoss As String = String.Empty
    Private msStakeLossDates As String = String.Empty
    Private msStandingWater As String = String.Empty
    Private msStandingWaterDates As String = String.Empty
    Private msNestWashedOut As String = String.Empty
    Private msNestWashedOutDates As String = String.Empty
    ''' <summary>
    ''' This flag gates both the vandalism dates and the vandalism type.
    ''' </summary>
    Private msVandalized As String = String.Empty
    Private msVandalizedDates As String = String.Empty
    Private msTypeOfVandalism As String = String.Empty
    ''' <summary>
    ''' This flag gates PoachedDates and WereEggsRemoved. When it is not "1", the form shows
    ''' eggs-removed unchecked, whatever this record holds.
    ''' </summary>
    Private msPoached As String = String.Empty
    Private msPoachedDates As String = String.Empty
    ''' <summary>
    ''' Read with SetCheckBoxByZeroOne, and only while Poached is "1".
    ''' </summary>
    Private msWereEggsRemoved As String = String.Empty
    ''' <summary>
    ''' The drop and hatch dates have no flag. They are always passed to SetDateTimePickerValue, so
    ''' an empty string here goes straight to that helper.
    ''' </summary>
    Private msDropDate As String = String.Empty
    Private msHatchDate As String = String.Empty
    ''' <summary>
    ''' Additional hatch dates are plain text in a text box, while HatchDate goes to a date picker.
    ''' </summary>
    Private msAdditionalHatchDates As String = String.Empty
    ''' <summary>
    ''' This flag gates DisorientationDates only.
    ''' </summary>
    Private msDisorientation As String = String.Empty
    Private msDisorientationDates As String = String.Empty
    ''' <summary>
    ''' The excavation fields have no gate and are all loaded on every display.
    ''' </summary>
    Private msExcavationDate As String = String.Empty
    ''' <summary>
    ''' Set through the combo box's Text. The excavated-by list holds the same entries as the
    ''' observer list: each is read from the observers file with the last name shown and the
    ''' initials as the code.
    ''' </summary>
    Private msExcavatedBy As String = String.Empty
    Private msSurfaceToEggs As String = String.Empty
    Private msSurfaceToBottom As String = String.Empty
    Private msCavityWidth As String = String.Empty
    ''' <summary>
    ''' Read through SetCheckBoxByZeroOne, like the other zero/one flags.
    ''' </summary>
    Private msSandSampleTaken As String = String.Empty
    ''' <summary>
    ''' The nest-content counts are separate strings. TotalEggs is stored, not computed from them by
    ''' this class, so changing one count leaves TotalEggs as it was.
    ''' </summary>
    Private msLiveInNest As String = String.Empty
    Private msDeadInNest As String = String.Empty
    Private msHatchedShells As String = String.Empty
    Private msLivePipped As String = String.Empty
    Private msDeadPipped As String = String.Empty
    Private msUnhatched As String = String.Empty
    ''' <summary>
    ''' This count is separate from NumberEggsDestroyed in the relocation section. That one is
    ''' blanked on screen when Relocated is not "1", while this one is always shown.
    ''' </summary>
    Private msEggsDestroyed As String = String.Empty
    Private msTotalEggs As String = String.Empty
    Private msYolklessEggs As String = String.Empty
    ''' <summary>
    ''' Free text, shown as stored and loaded last, after every section.
    ''' </summary>
    Private msOverallComments As String = String.Empty

#End Region

#Region " Properties "

    ''' <summary>
    ''' Every property in this region is a plain pass-through. The setter stores the string as
    ''' given, with no trimming, case change or check, and Nothing stays Nothing rather than
    ''' becoming String.Empty.
    ''' </summary>
    Public Property Relocated() As String
        Get
            Return msRelocated
        End Get
        Set(ByVal Value As String)
            msRelocated = Value
        End Set
    End Property
    ''' <summary>
    ''' The date is kept as text, not as a Date. Its form must be one that SetDateTimePickerValue
    ''' accepts when the record is shown.
    ''' </summary>
    Public Property RelocationDate() As String
        Get
            Return msRelocationDate
        End Get
        Set(ByVal Value As String)
            msRelocationDate = Value
        End Set
    End Property
    Public Property NewLocation() As String
        Get
            Return msNewLocation
        End Get
        Set(ByVal Value As String)
            msNewLocation = Value
        End Set
    End Property
    Public Property RelocatedLatitude() As String
        Get
            Return msRelocatedLatitude
        End Get
        Set(ByVal Value As String)
            msRelocatedLatitude = Value
        End Set
    End Property
    Public Property RelocatedLongitude() As String
        Get
            Return msRelocatedLongitude
        End Get
        Set(ByVal Value As String)
            msRelocatedLongitude = Value
        End Set
    End Property
    Public Property NumberEggsRelocated() As String
        Get
            Return msNumberEggsRelocated
        End Get
        Set(ByVal Value As String)
            msNumberEggsRelocated = Value
        End Set
    End Property
    Public Property NumberEggsDestroyed() As String
        Get
            Return msNumberEggsDestroyed
        End Get
        Set(ByVal Value As String)
            msNumberEggsDestroyed = Value
        End Set
    End Property
    Public Property RelocationMeanHighWater() As String
        Get
            Return msRelocationMeanHighWater
        End Get
        Set(ByVal Value As String)
            msRelocationMeanHighWater = Value
        End Set
    End Property
    Public Property RelocationPredation() As String
        Get
            Return msRelocationPredation
        End Get
        Set(ByVal Value As String)
            msRelocationPredation = Value
        End Set
    End Property
    Public Property RelocationWashingOut() As String
        Get
            Return msRelocationWashingOut
        End Get
        Set(ByVal Value As String)
            msRelocationWashingOut = Value
        End Set
    End Property
    Public Property BeachCategory() As String
        Get
            Return msBeachCategory
        End Get
        Set(ByVal Value As String)
            msBeachCategory = Value
        End Set
    End Property
    Public Property Obstructions() As String
        Get
            Return msObstructions
        End Get
        Set(ByVal Value As String)
            msObstructions = Value
        End Set
    End Property
    Public Property EscarpmentType() As String
        Get
            Return msEscarpmentType
        End Get
        Set(ByVal Value As String)
            msEscarpmentType = Value
        End Set
    End Property
    Public Property EscarpmentCrawledOver() As String
        Get
            Return msEscarpmentCrawledOver
        End Get
        Set(ByVal Value As String)
            msEscarpmentCrawledOver = Value
        End Set
    End Property
    Public Property EscarpmentHeight() As String
        Get
            Return msEscarpmentHeight
        End Get
        Set(ByVal Value As String)
            msEscarpmentHeight = Value
        End Set
    End Property
    Public Property EscarpmentLength() As String
        Get
            Return msEscarpmentLength
        End Get
        Set(ByVal Value As String)
            msEscarpmentLength = Value
        End Set
    End Property
    Public Property DistanceFromMhw() As String
        Get
            Return msDistanceFromMhw
        End Get
        Set(ByVal Value As String)
            msDistanceFromMhw = Value
        End Set
    End Property
    Public Property DistanceFromBarrier() As String
        Get
            Return msDistanceFromBarrier
        End Get
        Set(ByVal Value As String)
            msDistanceFromBarrier = Value
        End Set
    End Property
    ''' <summary>
    ''' Writing "0" here does not clear the caging properties below. They keep their values and
    ''' reappear on screen once this is set back to "1".
    ''' </summary>
    Public Property Caged() As String
        Get
            Return msCaged
        End Get
        Set(ByVal Value As String)
            msCaged = Value
        End Set
    End Property
    Public Property CagedDate() As String
        Get
            Return msCagedDate
        End Get
        Set(ByVal Value As String)
            msCagedDate = Value
        End Set
    End Property
    Public Property CageType() As String
        Get
            Return msCageType
        End Get
        Set(ByVal Value As String)
            msCageType = Value
        End Set
    End Property
    ''' <summary>
    ''' The form reads this value only while Caged is "1". With Caged off, anything written here has
    ''' no effect on what is displayed.
    ''' </summary>
    Public Property WhenCaged() As String
        Get
            Return msWhenCaged
        End Get
        Set(ByVal Value As String)
            msWhenCaged = Value
        End Set
    End Property
    Public Property InitialTreatment() As String
        Get
            Return msInitialTreatment
        End Get
        Set(ByVal Value As String)
            msInitialTreatment = Value
        End Set
    End Property
    Public Property FinalTreatment() As String
        Get
            Return msFinalTreatment
        End Get
        Set(ByVal Value As String)
            msFinalTreatment = Value
        End Set
    End Property
    Public Property InitialActivityComments() As String
        Get
            Return msInitialActivityComments
        End Get
        Set(ByVal Value As String)
            msInitialActivityComments = Value
        End Set
    End Property
    Public Property LeftFrontFlipperTagNumber() As String
        Get
            Return msLeftFrontFlipperTagNumber
        End Get
        Set(ByVal Value As String)
            msLeftFrontFlipperTagNumber = Value
        End Set
    End Property
    Public Property RightFrontFlipperTagNumber() As String
        Get
            Return msRightFrontFlipperTagNumber
        End Get
        Set(ByVal Value As String)
            msRightFrontFlipperTagNumber = Value
        End Set
    End Property
    Public Property PitTagNumber() As String
        Get
            Return msPitTagNumber
        End Get
        Set(ByVal Value As String)
            msPitTagNumber = Value
        End Set
    End Property
    Public Property TurtleNumber() As String
        Get
            Return msTurtleNumber
        End Get
        Set(ByVal Value As String)
            msTurtleNumber = Value
        End Set
    End Property
    ''' <summary>
    ''' Setting this to anything but "1" leaves the twelve slot properties untouched. Their old
    ''' values show again as soon as it returns to "1".
    ''' </summary>
    Public Property Predated() As String
        Get
            Return msPredated
        End Get
        Set(ByVal Value As String)
            msPredated = Value
        End Set
    End Property
    Public Property Predation1Dates() As String
        Get
            Return msPredation1Dates
        End Get
        Set(ByVal Value As String)
            msPredation1Dates = Value
        End Set
    End Property
    Public Property Predator1() As String
        Get
            Return msPredator1
        End Get
        Set(ByVal Value As String)
            msPredator1 = Value
        End Set
    End Property
    Public Property Predation1Eggs() As String
        Get
            Return msPredation1Eggs
        End Get
        Set(ByVal Value As String)
            msPredation1Eggs = Value
        End Set
    End Property
    Public Property Predation2Dates() As String
        Get
            Return msPredation2Dates
        End Get
        Set(ByVal Value As String)
            msPredation2Dates = Value
        End Set
    End Property
    Public Property Predator2() As String
        Get
            Return msPredator2
        End Get
        Set(ByVal Value As String)
            msPredator2 = Value
        End Set
    End Property
    Public Property Predation2Eggs() As String
        Get
            Return msPredation2Eggs
        End Get
        Set(ByVal Value As String)
            msPredation2Eggs = Value
        End Set
    End Property
    Public Property Predation3Dates() As String
        Get
            Return msPredation3Dates
        End Get
        Set(ByVal Value As String)
            msPredation3Dates = Value
        End Set
    End Property
    Public Property Predator3() As String
        Get
            Return msPredator3
        End Get
        Set(ByVal Value As String)
            msPredator3 = Value
        End Set
    End Property
    Public Property Predation3Eggs() As String
        Get
            Return msPredation3Eggs
        End Get
        Set(ByVal Value As String)
            msPredation3Eggs = Value
        End Set
    End Property
    Public Property Predation4Dates() As String
        Get
            Return msPredation4Dates
        End Get
        Set(ByVal Value As String)
            msPredation4Dates = Value
        End Set
    End Property
    Public Property Predator4() As String
        Get
            Return msPredator4
        End Get
        Set(ByVal Value As String)
            msPredator4 = Value
        End Set
    End Property
    Public Property Predation4Eggs() As String
        Get
            Return msPredation4Eggs
        End Get
        Set(ByVal Value As String)
            msPredation4Eggs = Value
        End Set
    End Property
    Public Property RootDamage() As String
        Get
            Return msRootDamage
        End Get
        Set(ByVal Value As String)
            msRootDamage = Value
        End Set
    End Property
    Public Property RootDamageDate() As String
        Get
            Return msRootDamageDate
        End Get
        Set(ByVal Value As String)
            msRootDamageDate = Value
        End Set
    End Property
    Public Property RootDamageEffect() As String
        Get
            Return msRootDamageEffect
        End Get
        Set(ByVal Value As String)
            msRootDamageEffect = Value
        End Set
    End Property
    Public Property RootDamageEggs() As String
        Get
            Return msRootDamageEggs
        End Get
        Set(ByVal Value As String)
            msRootDamageEggs = Value
        End Set
    End Property
    Public Property NestWashedOver() As String
        Get
            Return msNestWashedOver
        End Get
        Set(ByVal Value As String)
            msNestWashedOver = Value
        End Set
    End Property
    Public Property NestWashedOverDates() As String
        Get
            Return msNestWashedOverDates
        End Get
        Set(ByVal Value As String)
            msNestWashedOverDates = Value
        End Set
    End Property
    Public Property StakeLoss() As String
        Get
            Return msStakeLoss
        End Get
        Set(ByVal Value As String)
            msStakeLoss = Value
        End Set
    End Property
    Public Property StakeLossDates() As String
        Get
            Return msStakeLossDates
        End Get
        Set(ByVal Value As String)
            msStakeLossDates = Value
        End Set
    End Property
    Public Property StandingWater() As String
        Get
            Return msStandingWater
        End Get
        Set(ByVal Value As String)
            msStandingWater = Value
        End Set
    End Property
    Public Property StandingWaterDates() As String
        Get
            Return msStandingWaterDates
        End Get
        Set(ByVal Value As String)
            msStandingWaterDates = Value
        End Set
    End Property
    Public Property NestWashedOut() As String
        Get
            Return msNestWashedOut
        End Get
        Set(ByVal Value As String)
            msNestWashedOut = Value
        End Set
    End Property
    Public Property NestWashedOutDates() As String
        Get
            Return msNestWashedOutDates
        End Get
        Set(ByVal Value As String)
            msNestWashedOutDates = Value
        End Set
    End Property
    Public Property Vandalized() As String
        Get
            Return msVandalized
        End Get
        Set(ByVal Value As String)
            msVandalized = Value
        End Set
    End Property
    Public Property VandalizedDates() As String
        Get
            Return msVandalizedDates
        End Get
        Set(ByVal Value As String)
            msVandalizedDates = Value
        End Set
    End Property
    Public Property TypeOfVandalism() As String
        Get
            Return msTypeOfVandalism
        End Get
        Set(ByVal Value As String)
            msTypeOfVandalism = Value
        End Set
    End Property
    Public Property Poached() As String
        Get
            Return msPoached
        End Get
        Set(ByVal Value As String)
            msPoached = Value
        End Set
    End Property
    Public Property PoachedDates() As String
        Get
            Return msPoachedDates
        End Get
        Set(ByVal Value As String)
            msPoachedDates = Value
        End Set
    End Property
    ''' <summary>
    ''' Only a Poached value of "1" lets this reach the screen. For example, Poached "0" with this
    ''' at "1" still shows the box unchecked.
    ''' </summary>
    Public Property WereEggsRemoved() As String
        Get
            Return msWereEggsRemoved
        End Get
        Set(ByVal Value As String)
            msWereEggsRemoved = Value
        End Set
    End Property
    Public Property DropDate() As String
        Get
            Return msDropDate
        End Get
        Set(ByVal Value As String)
            msDropDate = Value
        End Set
    End Property
    ''' <summary>
    ''' Unlike the gated dates, this one is always handed to the date picker, even when it is empty.
    ''' </summary>
    Public Property HatchDate() As String
        Get
            Return msHatchDate
        End Get
        Set(ByVal Value As String)
            msHatchDate = Value
        End Set
    End Property
    Public Property AdditionalHatchDates() As String
        Get
            Return msAdditionalHatchDates
        End Get
        Set(ByVal Value As String)
            msAdditionalHatchDates = Value
        End Set
    End Property
    Public Property Disorientation() As String
        Get
            Return msDisorientation
        End Get
        Set(ByVal Value As String)
            msDisorientation = Value
        End Set
    End Property
    Public Property DisorientationDates() As String
        Get
            Return msDisorientationDates
        End Get
        Set(ByVal Value As String)
            msDisorientationDates = Value
        End Set
    End Property
    Public Property ExcavationDate() As String
        Get
            Return msExcavationDate
        End Get
        Set(ByVal Value As String)
            msExcavationDate = Value
        End Set
    End Property
    Public Property ExcavatedBy() As String
        Get
            Return msExcavatedBy
        End Get
        Set(ByVal Value As String)
            msExcavatedBy = Value
        End Set
    End Property
    Public Property SurfaceToEggs() As String
        Get
            Return msSurfaceToEggs
        End Get
        Set(ByVal Value As String)
            msSurfaceToEggs = Value
        End Set
    End Property
    Public Property SurfaceToBottom() As String
        Get
            Return msSurfaceToBottom
        End Get
        Set(ByVal Value As String)
            msSurfaceToBottom = Value
        End Set
    End Property
    Public Property CavityWidth() As String
        Get
            Return msCavityWidth
        End Get
        Set(ByVal Value As String)
            msCavityWidth = Value
        End Set
    End Property
    Public Property SandSampleTaken() As String
        Get
            Return msSandSampleTaken
        End Get
        Set(ByVal Value As String)
            msSandSampleTaken = Value
        End Set
    End Property
    Public Property LiveInNest() As String
        Get
            Return msLiveInNest
        End Get
        Set(ByVal Value As String)
            msLiveInNest = Value
        End Set
    End Property
    Public Property DeadInNest() As String
        Get
            Return msDeadInNest
        End Get
        Set(ByVal Value As String)
            msDeadInNest = Value
        End Set
    End Property
    Public Property HatchedShells() As String
        Get
            Return msHatchedShells
        End Get
        Set(ByVal Value As String)
            msHatchedShells = Value
        End Set
    End Property
    Public Property LivePipped() As String
        Get
            Return msLivePipped
        End Get
        Set(ByVal Value As String)
            msLivePipped = Value
        End Set
    End Property
    Public Property DeadPipped() As String
        Get
            Return msDeadPipped
        End Get
        Set(ByVal Value As String)
            msDeadPipped = Value
        End Set
    End Property
    Public Property Unhatched() As String
        Get
            Return msUnhatched
        End Get
        Set(ByVal Value As String)
            msUnhatched = Value
        End Set
    End Property
    Public Property EggsDestroyed() As String
        Get
            Return msEggsDestroyed
        End Get
        Set(ByVal Value As String)
            msEggsDestroyed = Value
        End Set
    End Property
    ''' <summary>
    ''' TotalEggs is set like any other field. Nothing here ties it to LiveInNest, HatchedShells,
    ''' Unhatched or the other counts.
    ''' </summary>
    Public Property TotalEggs() As String
        Get
            Return msTotalEggs
        End Get
        Set(ByVal Value As String)
            msTotalEggs = Value
        End Set
    End Property
    Public Property YolklessEggs() As String
        Get
            Return msYolklessEggs
        End Get
        Set(ByVal Value As String)
            msYolklessEggs = Value
        End Set
    End Property
    ''' <summary>
    ''' Comments have no flag and no length limit in this class. Whatever is stored is shown in
    ''' full.
    ''' </summary>
    Public Property OverallComments() As String
        Get
            Return msOverallComments
        End Get
        Set(ByVal Value As String)
            msOverallComments = Value
        End Set
    End Property

#End Region

End Class
