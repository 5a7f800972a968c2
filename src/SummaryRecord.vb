''' <summary>
''' One observation record. Every field is kept as the string entered or read from the XML file,
''' with no parsing or validation, and starts as an empty string rather than Nothing.
''' </summary>
Public Class SummaryRecord

#Region " Member Variables "

    ''' <summary>
    ''' Every backing field starts as String.Empty, so a fresh record reads as empty strings on
    ''' every property. The setters store whatever they are given unchanged, including Nothing, so
    ''' that holds only until a caller assigns Nothing.
    ''' </summary>
    Private msNestFcNumber As String = String.Empty
    ''' <summary>
    ''' This empty initializer runs before the constructor body, which replaces it with today's
    ''' date. A new record therefore never shows an empty observation date unless a caller clears it
    ''' afterwards.
    ''' </summary>
    Private msObservationDate As String = String.Empty
    Private msObserver As String = String.Empty
    Private msObservationKey As String = String.Empty
    Private msZone As String = String.Empty
    Private msSpecies As String = String.Empty
    Private msAddress As String = String.Empty
    Private msCondoResortParkName As String = String.Empty
    Private msDnrMonumentNumber As String = String.Empty
    Private msFeetSouth As String = String.Empty
    Private msLatitude As String = String.Empty
    Private msLongitude As String = String.Empty
    Private msNneFalseCrawl As String = String.Empty
    Private msNneBodyPits As String = String.Empty
    Private msNneAbandonedCavities As String = String.Empty
    Private msNotVerifiedNest As String = String.Empty
    Private msVerifiedNest As String = String.Empty
    Private msInitialSurfaceToEggs As String = String.Empty
    Private msTriangulated As String = String.Empty
    Private msStakeA As String = String.Empty
    Private msStakeB As String = String.Empty
    Private msStakeC As String = String.Empty

#End Region

#Region " Properties "

    ''' <summary>
    ''' Saved as an attribute of the record element, not as a child element like the other
    ''' fields.
    ''' </summary>
    Public Property NestFcNumber() As String
        Get
            Return msNestFcNumber
        End Get
        Set(ByVal Value As String)
            ' The value is stored exactly as given, with no check for empty or repeated numbers.
            ' Any uniqueness across records has to be enforced by the code that holds the
            ' collection of records.
            msNestFcNumber = Value
        End Set
    End Property
    ''' <summary>
    ''' Because the constructor fills this with a date formatted under the current culture, code
    ''' that parses it back should use the same culture, or the separator may not match what the
    ''' parser expects.
    ''' </summary>
    Public Property ObservationDate() As String
        Get
            Return msObservationDate
        End Get
        Set(ByVal Value As String)
            msObservationDate = Value
        End Set
    End Property
    Public Property Observer() As String
        Get
            Return msObserver
        End Get
        Set(ByVal Value As String)
            msObserver = Value
        End Set
    End Property
    ''' <summary>
    ''' The key is kept as entered, and nothing in this class ties it to NestFcNumber or checks it
    ''' against other records.
    ''' </summary>
    Public Property ObservationKey() As String
        Get
            Return msObservationKey
        End Get
        Set(ByVal Value As String)
            msObservationKey = Value
        End Set
    End Property
    Public Property Zone() As String
        Get
            Return msZone
        End Get
        Set(ByVal Value As String)
            msZone = Value
        End Set
    End Property
    ''' <summary>
    ''' Setting Species changes what SpeciesDescription returns on its next read, because the
    ''' description is worked out from this field each time rather than stored.
    ''' </summary>
    Public Property Species() As String
        Get
            Return msSpecies
        End Get
        Set(ByVal Value As String)
            msSpecies = Value
        End Set
    End Property
    ''' <summary>
    ''' Derived from the species code and never saved. An unknown or empty code gives an empty
    ''' string rather than an error, so callers should treat an empty result as "no
    ''' description".
    ''' </summary>
    Public ReadOnly Property SpeciesDescription() As String
        Get
            ' With Visual Basic's default binary comparison the match is exact and case-sensitive.
            ' "CC" gives "Loggerhead", while "cc" or "CC " with a trailing space falls through to
            ' Case Else.
            Select Case msSpecies
                Case "CC" : Return "Loggerhead"
                Case "CM" : Return "Green"
                Case "LK" : Return "Kemp's Ridley"
                Case "DC" : Return "Leatherback"
                Case "EI" : Return "Hawksbill"
                ' Any code other than the five listed lands here, including an empty or Nothing
                ' species field.
                Case Else : Return String.Empty
            End Select
        End Get
    End Property
    Public Property Address() As String
        Get
            Return msAddress
        End Get
        Set(ByVal Value As String)
            msAddress = Value
        End Set
    End Property
    Public Property CondoResortParkName() As String
        Get
            Return msCondoResortParkName
        End Get
        Set(ByVal Value As String)
            msCondoResortParkName = Value
        End Set
    End Property
    Public Property DnrMonumentNumber() As String
        Get
            Return msDnrMonumentNumber
        End Get
        Set(ByVal Value As String)
            msDnrMonumentNumber = Value
        End Set
    End Property
    ''' <summary>
    ''' Distances and coordinates are text like every other field, so "12.5", "12,5" and "abc" are
    ''' all accepted. Callers that compute with these values must parse them and handle failure
    ''' themselves.
    ''' </summary>
    Public Property FeetSouth() As String
        Get
            Return msFeetSouth
        End Get
        Set(ByVal Value As String)
            msFeetSouth = Value
        End Set
    End Property
    Public Property Latitude() As String
        Get
            Return msLatitude
        End Get
        Set(ByVal Value As String)
            msLatitude = Value
        End Set
    End Property
    Public Property Longitude() As String
        Get
            Return msLongitude
        End Get
        Set(ByVal Value As String)
            msLongitude = Value
        End Set
    End Property
    ''' <summary>
    ''' The three Nne fields are independent strings. Nothing here keeps them consistent with each
    ''' other or with the NotVerifiedNest and VerifiedNest values that follow.
    ''' </summary>
    Public Property NneFalseCrawl() As String
        Get
            Return msNneFalseCrawl
        End Get
        Set(ByVal Value As String)
            msNneFalseCrawl = Value
        End Set
    End Property
    Public Property NneBodyPits() As String
        Get
            Return msNneBodyPits
        End Get
        Set(ByVal Value As String)
            msNneBodyPits = Value
        End Set
    End Property
    Public Property NneAbandonedCavities() As String
        Get
            Return msNneAbandonedCavities
        End Get
        Set(ByVal Value As String)
            msNneAbandonedCavities = Value
        End Set
    End Property
    Public Property NotVerifiedNest() As String
        Get
            Return msNotVerifiedNest
        End Get
        Set(ByVal Value As String)
            msNotVerifiedNest = Value
        End Set
    End Property
    Public Property VerifiedNest() As String
        Get
            Return msVerifiedNest
        End Get
        Set(ByVal Value As String)
            msVerifiedNest = Value
        End Set
    End Property
    Public Property InitialSurfaceToEggs() As String
        Get
            Return msInitialSurfaceToEggs
        End Get
        Set(ByVal Value As String)
            msInitialSurfaceToEggs = Value
        End Set
    End Property
    ''' <summary>
    ''' Triangulated is stored separately from the stake values below. Setting it does not fill,
    ''' clear or check StakeA, StakeB or StakeC.
    ''' </summary>
    Public Property Triangulated() As String
        Get
            Return msTriangulated
        End Get
        Set(ByVal Value As String)
            msTriangulated = Value
        End Set
    End Property
    ''' <summary>
    ''' Each stake setter touches only its own field, so setting StakeA leaves StakeB and StakeC as
    ''' they were.
    ''' </summary>
    Public Property StakeA() As String
        Get
            Return msStakeA
        End Get
        Set(ByVal Value As String)
            msStakeA = Value
        End Set
    End Property
    Public Property StakeB() As String
        Get
            Return msStakeB
        End Get
        Set(ByVal Value As String)
            msStakeB = Value
        End Set
    End Property
    ''' <summary>
    ''' As with every setter here, assigning an empty string leaves the record looking the same as
    ''' one where the value was never set.
    ''' </summary>
    Public Property StakeC() As String
        Get
            Return msStakeC
        End Get
        Set(ByVal Value As String)
            msStakeC = Value
        End Set
    End Property

#End Region

    ' specify the observation date as "now"
    Public Sub New()
        ' A new record always starts with today's date as two-digit month and day and a
        ' four-digit year. The "/" takes the current culture's date separator. Loading
        ' overwrites it only when the file has an observation_date element.
        msObservationDate = Now.ToString("MM/dd/yyyy")
    End Sub

End Class
