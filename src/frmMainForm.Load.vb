Imports System.IO
Imports System.ComponentModel

Partial Public Class frmMainForm
    Inherits System.Windows.Forms.Form


#Region " Controls "

    Private WithEvents pnlExistingDataRecords As System.Windows.Forms.Panel
    Private WithEvents lblNumberOfExistingDataRecords As System.Windows.Forms.Label
    Private WithEvents lnkEnterNewDataRecord As System.Windows.Forms.LinkLabel
    Private WithEvents lblSeasonSummaryList As System.Windows.Forms.Label
    Private WithEvents lblSummaryDetail As System.Windows.Forms.Label

#End Region

#Region " Form Code "

    ''' <summary>
    ''' Steps run in a fixed order. The lists and file names are set before any section is built,
    ''' and navigation is set up before ShowSection uses the panel indexes.
    ''' </summary>
    Private Sub MainForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'instantiate global variables
        moDataRecordList = New DataRecordList
        ' These lists start empty and hold the labels and links for existing data records on the
        ' current data tab.
        moExistingDataRecordItemLabelList = New List(Of Label)
        moExistingDataRecordEditLinkLabelList = New List(Of LinkLabel)
        moExistingDataRecordDeleteLinkLabelList = New List(Of LinkLabel)

        moSummaryRecordList = New SummaryRecordList
        ' These lists hold the field number links and item labels of the season summary list.
        moSummaryRecordFieldNumberLinkLabelList = New List(Of LinkLabel)
        moSummaryRecordItemLabelList = New List(Of Label)


        'set file names for data records and data recorders
        msAppDir = Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.GetModules()(0).FullyQualifiedName) & "\"
        msDataRecordsFileName = msAppDir & MANIFEST_DATA_RECORDS_FILE
        msDataObserversFileName = msAppDir & MANIFEST_DATA_OBSERVERS_FILE
        msSummaryRecordsFileName = msAppDir & MANIFEST_SUMMARY_RECORDS_FILE

        'minimize/maximize
        Me.ControlBox = True
        ' With MinimizeBox off, the title-bar button closes the form instead of minimizing it.
        ' That close raises Closing, which is the only place records are saved here.
        Me.MinimizeBox = False

        'set up structure of sections/panels and controls
        SetUpSectionNavigation()

        'valid lists from dropdown list values
        PopulateListBoxes()

        'populate all list boxes in the sections up with valid values
        InitializeSectionControls()

        'set to main screen
        ShowSection(0)


    End Sub 'end sub MainForm_Load

    ''' <summary>
    ''' Records are written only when a record is current (index above -1). With no current record,
    ''' closing writes nothing, so data on disk stays as last saved.
    ''' </summary>
    Private Sub MainForm_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

        'if there's a current data record, save it into file at exit
        If miCurrentDataRecordIndex > -1 Then

            'first save any changes for current record back to the data recorder object list
            ReadCurrentDataRecordValuesFromScreen()

            ' The screen values must be read back first. Saving before that would drop whatever
            ' was typed on the visible panel since the last read.
            moDataRecordList.SaveDataRecordsToFile(msDataRecordsFileName)

        End If

    End Sub 'MainForm_Closing


    ''' <summary>
    ''' Each panel's Tag must equal its position in the name list. Panels are added in Tag order 0
    ''' to 14, so inserting a panel means renumbering every later Tag to keep them in step.
    ''' </summary>
    Private Sub SetUpSectionNavigation()

        'fill section panel name array with values and set the tag of each panel to its index
        miCurrentSectionNumber = 0

        ' A new list is built on each call, so calling this again resets navigation rather than
        ' appending duplicate panel names.
        moSectionPanelNameArrayList = New ArrayList()

        'main menu panel
        pnlMainScreen.Tag = 0
        ' The main screen must stay at index 0, because the form opens with ShowSection(0).
        moSectionPanelNameArrayList.Add("pnlMainScreen")

        'basic data panel
        pnlBasicData.Tag = 1
        moSectionPanelNameArrayList.Add("pnlBasicData")

        'activity panel
        pnlActivityDetails.Tag = 2
        moSectionPanelNameArrayList.Add("pnlActivityDetails")

        'if relocated panel
        pnlIfRelocated.Tag = 3
        moSectionPanelNameArrayList.Add("pnlIfRelocated")

        'location notes panel
        pnlLocationNotes.Tag = 4
        moSectionPanelNameArrayList.Add("pnlLocationNotes")

        'nest treatment panel
        pnlNestTreatment.Tag = 5
        moSectionPanelNameArrayList.Add("pnlNestTreatment")

        'initial activity comments
        pnlInitialActivityComments.Tag = 6
        moSectionPanelNameArrayList.Add("pnlInitialActivityComments")

        'original tag numbers
        pnlTagNumbers.Tag = 7
        moSectionPanelNameArrayList.Add("pnlTagNumbers")

        'nest predation
        pnlNestPredation.Tag = 8
        moSectionPanelNameArrayList.Add("pnlNestPredation")

        'water damage
        pnlWaterDamage.Tag = 9
        moSectionPanelNameArrayList.Add("pnlWaterDamage")

        'human damage
        pnlHumanDamage.Tag = 10
        moSectionPanelNameArrayList.Add("pnlHumanDamage")

        'hatch excavation dates
        pnlHatchExcavationDates.Tag = 11
        moSectionPanelNameArrayList.Add("pnlHatchExcavationDates")

        'nest cavity data
        pnlNestCavityData.Tag = 12
        moSectionPanelNameArrayList.Add("pnlNestCavityData")

        'hatchlings
        pnlHatchlingData.Tag = 13
        moSectionPanelNameArrayList.Add("pnlHatchlingData")

        'overall comments
        pnlOverallComments.Tag = 14
        moSectionPanelNameArrayList.Add("pnlOverallComments")

    End Sub 'SetUpSectionNavigation


#End Region

End Class
