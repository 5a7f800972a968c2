Partial Class frmMainForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMainForm))
        Me.pnlBackground = New System.Windows.Forms.Panel()
        Me.pnlMainScreen = New System.Windows.Forms.Panel()
        Me.tabMainPage = New System.Windows.Forms.TabControl()
        Me.tpgMainCurrentData = New System.Windows.Forms.TabPage()
        Me.pnlExistingDataRecords = New System.Windows.Forms.Panel()
        Me.lnkDeleteAllDataRecords = New System.Windows.Forms.LinkLabel()
        Me.lblNumberOfExistingDataRecords = New System.Windows.Forms.Label()
        Me.lnkEnterNewDataRecord = New System.Windows.Forms.LinkLabel()
        Me.tpgMainSeasonSummary = New System.Windows.Forms.TabPage()
        Me.pnlSummaryRecords = New System.Windows.Forms.Panel()
        Me.lnkDeleteAllSummaryRecords = New System.Windows.Forms.LinkLabel()
        Me.pnlSummaryRecordsList = New System.Windows.Forms.Panel()
        Me.lblSeasonSummaryList = New System.Windows.Forms.Label()
        Me.pnlSummaryDetail = New System.Windows.Forms.Panel()
        Me.lblSummaryLongitudeValue = New System.Windows.Forms.Label()
        Me.lblSummaryLongitude = New System.Windows.Forms.Label()
        Me.lnkNextSummaryDetail = New System.Windows.Forms.LinkLabel()
        Me.lnkPreviousSummaryDetail = New System.Windows.Forms.LinkLabel()
        Me.lblSummaryStakeABCValue = New System.Windows.Forms.Label()
        Me.lblSummaryStakeABC = New System.Windows.Forms.Label()
        Me.lblSummaryTriangulatedValue = New System.Windows.Forms.Label()
        Me.lblSummaryTriangulated = New System.Windows.Forms.Label()
        Me.lblSummaryInitialSurfaceToEggsValue = New System.Windows.Forms.Label()
        Me.lblSummaryInitialSurfaceToEggs = New System.Windows.Forms.Label()
        Me.lblSummaryActivityValue = New System.Windows.Forms.Label()
        Me.lblSummaryActivity = New System.Windows.Forms.Label()
        Me.lblSummaryLatitudeValue = New System.Windows.Forms.Label()
        Me.lblSummaryLatitude = New System.Windows.Forms.Label()
        Me.lblSummaryFeetSouthValue = New System.Windows.Forms.Label()
        Me.lblSummaryFeetSouth = New System.Windows.Forms.Label()
        Me.lblSummaryDnrMonumentNumberValue = New System.Windows.Forms.Label()
        Me.lblSummaryDnrMonumentNumber = New System.Windows.Forms.Label()
        Me.lblSummaryCondoResortParkNameValue = New System.Windows.Forms.Label()
        Me.lblSummaryCondoResortParkName = New System.Windows.Forms.Label()
        Me.lblSummaryAddressValue = New System.Windows.Forms.Label()
        Me.lblSummaryAddress = New System.Windows.Forms.Label()
        Me.lblSummarySpeciesValue = New System.Windows.Forms.Label()
        Me.lblSummarySpecies = New System.Windows.Forms.Label()
        Me.lblSummaryKeyZoneValue = New System.Windows.Forms.Label()
        Me.lblSummaryKeyZone = New System.Windows.Forms.Label()
        Me.lblSummaryObserverValue = New System.Windows.Forms.Label()
        Me.lblSummaryObserver = New System.Windows.Forms.Label()
        Me.lblSummaryObservationDateValue = New System.Windows.Forms.Label()
        Me.lblSummaryObservationDate = New System.Windows.Forms.Label()
        Me.lblSummaryFieldNumberValue = New System.Windows.Forms.Label()
        Me.lblSummaryFieldNumber = New System.Windows.Forms.Label()
        Me.lnkBackToSummaryList = New System.Windows.Forms.LinkLabel()
        Me.lblSummaryDetail = New System.Windows.Forms.Label()
        Me.pnlLocationNotes = New System.Windows.Forms.Panel()
        Me.chkEscarpmentCrawledOver = New System.Windows.Forms.CheckBox()
        Me.cboEscarpmentTypeList = New System.Windows.Forms.ComboBox()
        Me.txtEscarpmentLength = New System.Windows.Forms.TextBox()
        Me.lblEscarpmentLength = New System.Windows.Forms.Label()
        Me.txtEscarpmentHeight = New System.Windows.Forms.TextBox()
        Me.lblEscarpmentHeight = New System.Windows.Forms.Label()
        Me.txtDistanceFromBarrier = New System.Windows.Forms.TextBox()
        Me.lblDistanceFromBarrier = New System.Windows.Forms.Label()
        Me.txtDistanceFromMhw = New System.Windows.Forms.TextBox()
        Me.lblDistanceFromMhw = New System.Windows.Forms.Label()
        Me.lblEscarpments = New System.Windows.Forms.Label()
        Me.cboObstructionList = New System.Windows.Forms.ComboBox()
        Me.lblObstructions = New System.Windows.Forms.Label()
        Me.cboNestLocationList = New System.Windows.Forms.ComboBox()
        Me.lblNestLocation = New System.Windows.Forms.Label()
        Me.lblLocationNotes = New System.Windows.Forms.Label()
        Me.pnlActivityDetails = New System.Windows.Forms.Panel()
        Me.lblActivityDetailsLine1 = New System.Windows.Forms.Label()
        Me.txtStakeC = New System.Windows.Forms.TextBox()
        Me.txtStakeB = New System.Windows.Forms.TextBox()
        Me.txtStakeA = New System.Windows.Forms.TextBox()
        Me.lblStakeC = New System.Windows.Forms.Label()
        Me.lblStakeB = New System.Windows.Forms.Label()
        Me.lblStakeA = New System.Windows.Forms.Label()
        Me.chkTriangulated = New System.Windows.Forms.CheckBox()
        Me.txtInitialSurfaceToEggs = New System.Windows.Forms.TextBox()
        Me.txtNneAbandonedCavities = New System.Windows.Forms.TextBox()
        Me.txtNneBodyPits = New System.Windows.Forms.TextBox()
        Me.lblNneAbandonedCavities = New System.Windows.Forms.Label()
        Me.lblNneBodyPits = New System.Windows.Forms.Label()
        Me.lblInitialSurfaceToEggs = New System.Windows.Forms.Label()
        Me.radVerifiedNest = New System.Windows.Forms.RadioButton()
        Me.radNotVerifiedNest = New System.Windows.Forms.RadioButton()
        Me.radNneFalseCrawl = New System.Windows.Forms.RadioButton()
        Me.lblActivityDetails = New System.Windows.Forms.Label()
        Me.pnlHatchlingData = New System.Windows.Forms.Panel()
        Me.lblDoNotInclude = New System.Windows.Forms.Label()
        Me.lblMarbleSized = New System.Windows.Forms.Label()
        Me.txtYolklessEggs = New System.Windows.Forms.TextBox()
        Me.lblYolklessEggs = New System.Windows.Forms.Label()
        Me.txtEggsDestroyed = New System.Windows.Forms.TextBox()
        Me.txtUnhatched = New System.Windows.Forms.TextBox()
        Me.lblUnhatched = New System.Windows.Forms.Label()
        Me.txtDeadPipped = New System.Windows.Forms.TextBox()
        Me.lblDeadPipped = New System.Windows.Forms.Label()
        Me.txtDeadInNest = New System.Windows.Forms.TextBox()
        Me.lblDeadInNest = New System.Windows.Forms.Label()
        Me.lblTotalEggs = New System.Windows.Forms.Label()
        Me.txtTotalEggs = New System.Windows.Forms.TextBox()
        Me.lblEggsDestroyed = New System.Windows.Forms.Label()
        Me.lblHatchlingDataDalvovioOnly1 = New System.Windows.Forms.Label()
        Me.txtLivePipped = New System.Windows.Forms.TextBox()
        Me.txtHatchedShells = New System.Windows.Forms.TextBox()
        Me.lblHatchlingData = New System.Windows.Forms.Label()
        Me.txtLiveInNest = New System.Windows.Forms.TextBox()
        Me.lblLiveInNest = New System.Windows.Forms.Label()
        Me.lblHatchedShells = New System.Windows.Forms.Label()
        Me.lblLivePipped = New System.Windows.Forms.Label()
        Me.pnlOverallComments = New System.Windows.Forms.Panel()
        Me.txtOverallComments = New System.Windows.Forms.TextBox()
        Me.lblOverallCommentsLabel = New System.Windows.Forms.Label()
        Me.lblOverallComments = New System.Windows.Forms.Label()
        Me.pnlNestCavityData = New System.Windows.Forms.Panel()
        Me.picNestCavityDiagram = New System.Windows.Forms.PictureBox()
        Me.lblCavityWidthCm = New System.Windows.Forms.Label()
        Me.lblCavityWidthC = New System.Windows.Forms.Label()
        Me.txtCavityWidth = New System.Windows.Forms.TextBox()
        Me.lblCavityWidth = New System.Windows.Forms.Label()
        Me.lblSurfaceToBottomCm = New System.Windows.Forms.Label()
        Me.lblSurfaceToBottomB = New System.Windows.Forms.Label()
        Me.txtSurfaceToBottom = New System.Windows.Forms.TextBox()
        Me.lblSurfaceToBottom = New System.Windows.Forms.Label()
        Me.lblSurfaceToEggsCm = New System.Windows.Forms.Label()
        Me.lblSurfaceToEggsA = New System.Windows.Forms.Label()
        Me.txtSurfaceToEggs = New System.Windows.Forms.TextBox()
        Me.lblSurfaceToEggs = New System.Windows.Forms.Label()
        Me.lblNestCavityDataLbkOnly = New System.Windows.Forms.Label()
        Me.chkSandSampleTaken = New System.Windows.Forms.CheckBox()
        Me.lblNestCavityData = New System.Windows.Forms.Label()
        Me.pnlHatchExcavationDates = New System.Windows.Forms.Panel()
        Me.picExcavationDateClear = New System.Windows.Forms.PictureBox()
        Me.picHatchDateClear = New System.Windows.Forms.PictureBox()
        Me.picDropDateClear = New System.Windows.Forms.PictureBox()
        Me.cboExcavatedByList = New System.Windows.Forms.ComboBox()
        Me.lblExcavatedBy = New System.Windows.Forms.Label()
        Me.dtpExcavationDate = New System.Windows.Forms.DateTimePicker()
        Me.lblExcavationDate = New System.Windows.Forms.Label()
        Me.dtpHatchDate = New System.Windows.Forms.DateTimePicker()
        Me.lblHatchDate = New System.Windows.Forms.Label()
        Me.dtpDropDate = New System.Windows.Forms.DateTimePicker()
        Me.lblDropDate = New System.Windows.Forms.Label()
        Me.lblHatchExcavationDates = New System.Windows.Forms.Label()
        Me.chkDisorientation = New System.Windows.Forms.CheckBox()
        Me.txtAdditionalHatchDates = New System.Windows.Forms.TextBox()
        Me.lblDisorientationDates = New System.Windows.Forms.Label()
        Me.lblAdditionalHatchDates = New System.Windows.Forms.Label()
        Me.txtDisorientationDates = New System.Windows.Forms.TextBox()
        Me.lblDisorientationFormNotice = New System.Windows.Forms.Label()
        Me.pnlHumanDamage = New System.Windows.Forms.Panel()
        Me.chkWereEggsRemoved = New System.Windows.Forms.CheckBox()
        Me.lblHumanDamage = New System.Windows.Forms.Label()
        Me.chkVandalized = New System.Windows.Forms.CheckBox()
        Me.txtPoachedDates = New System.Windows.Forms.TextBox()
        Me.lblVandalizedDates = New System.Windows.Forms.Label()
        Me.lblPoachedDates = New System.Windows.Forms.Label()
        Me.txtVandalizedDates = New System.Windows.Forms.TextBox()
        Me.chkPoached = New System.Windows.Forms.CheckBox()
        Me.lblTypeOfVandalism = New System.Windows.Forms.Label()
        Me.txtTypeOfVandalism = New System.Windows.Forms.TextBox()
        Me.pnlWaterDamage = New System.Windows.Forms.Panel()
        Me.lblNestWashedOutDates = New System.Windows.Forms.Label()
        Me.lblStandingWaterDates = New System.Windows.Forms.Label()
        Me.lblStakeLossDates = New System.Windows.Forms.Label()
        Me.chkNestWashedOut = New System.Windows.Forms.CheckBox()
        Me.chkStandingWater = New System.Windows.Forms.CheckBox()
        Me.chkStakeLoss = New System.Windows.Forms.CheckBox()
        Me.txtNestWashedOutDates = New System.Windows.Forms.TextBox()
        Me.txtStandingWaterDates = New System.Windows.Forms.TextBox()
        Me.txtStakeLossDates = New System.Windows.Forms.TextBox()
        Me.chkNestWashedOver = New System.Windows.Forms.CheckBox()
        Me.lblWaterDamage = New System.Windows.Forms.Label()
        Me.txtNestWashedOverDates = New System.Windows.Forms.TextBox()
        Me.lblNestWashedOverDates = New System.Windows.Forms.Label()
        Me.pnlNestPredation = New System.Windows.Forms.Panel()
        Me.picRootDamageDateClear = New System.Windows.Forms.PictureBox()
        Me.cboRootDamageEffectList = New System.Windows.Forms.ComboBox()
        Me.lblRootDamageEffect = New System.Windows.Forms.Label()
        Me.lblRootDamageEggs = New System.Windows.Forms.Label()
        Me.txtRootDamageEggs = New System.Windows.Forms.TextBox()
        Me.dtpRootDamageDate = New System.Windows.Forms.DateTimePicker()
        Me.chkRootDamage = New System.Windows.Forms.CheckBox()
        Me.lblRootDamageDate = New System.Windows.Forms.Label()
        Me.lblRootDamage = New System.Windows.Forms.Label()
        Me.cboPredator4List = New System.Windows.Forms.ComboBox()
        Me.txtPredation4Eggs = New System.Windows.Forms.TextBox()
        Me.txtPredation4Dates = New System.Windows.Forms.TextBox()
        Me.cboPredator3List = New System.Windows.Forms.ComboBox()
        Me.txtPredation3Eggs = New System.Windows.Forms.TextBox()
        Me.txtPredation3Dates = New System.Windows.Forms.TextBox()
        Me.cboPredator2List = New System.Windows.Forms.ComboBox()
        Me.txtPredation2Eggs = New System.Windows.Forms.TextBox()
        Me.txtPredation2Dates = New System.Windows.Forms.TextBox()
        Me.cboPredator1List = New System.Windows.Forms.ComboBox()
        Me.chkPredated = New System.Windows.Forms.CheckBox()
        Me.lblNestPredation = New System.Windows.Forms.Label()
        Me.txtPredation1Eggs = New System.Windows.Forms.TextBox()
        Me.lblPredationEggs = New System.Windows.Forms.Label()
        Me.lblPredator = New System.Windows.Forms.Label()
        Me.txtPredation1Dates = New System.Windows.Forms.TextBox()
        Me.lblPredationDate = New System.Windows.Forms.Label()
        Me.pnlTagNumbers = New System.Windows.Forms.Panel()
        Me.lblAttachCopyOfTagForm = New System.Windows.Forms.Label()
        Me.txtTurtleNumber = New System.Windows.Forms.TextBox()
        Me.lblTurtleNumber = New System.Windows.Forms.Label()
        Me.lblTagNumbersDalvovioOnly = New System.Windows.Forms.Label()
        Me.txtPitTagNumber = New System.Windows.Forms.TextBox()
        Me.lblPitTagNumber = New System.Windows.Forms.Label()
        Me.txtRightFrontFlipperTagNumber = New System.Windows.Forms.TextBox()
        Me.lblRightFrontFlipperTagNumber = New System.Windows.Forms.Label()
        Me.pnlTagNumberHeader = New System.Windows.Forms.Panel()
        Me.lblCaseyKey = New System.Windows.Forms.Label()
        Me.lblTagNumbers = New System.Windows.Forms.Label()
        Me.txtLeftFrontFlipperTagNumber = New System.Windows.Forms.TextBox()
        Me.lblLeftFrontFlipperTagNumber = New System.Windows.Forms.Label()
        Me.pnlInitialActivityComments = New System.Windows.Forms.Panel()
        Me.txtInitialActivityComments = New System.Windows.Forms.TextBox()
        Me.lblInitialActivityCommentsLabel = New System.Windows.Forms.Label()
        Me.lblInitialActivityComments = New System.Windows.Forms.Label()
        Me.pnlIfRelocated = New System.Windows.Forms.Panel()
        Me.picRelocationDateClear = New System.Windows.Forms.PictureBox()
        Me.txtRelocatedLongitude = New System.Windows.Forms.TextBox()
        Me.lbl82_2 = New System.Windows.Forms.Label()
        Me.txtRelocatedLatitude = New System.Windows.Forms.TextBox()
        Me.lbl27_2 = New System.Windows.Forms.Label()
        Me.lblNewLat_Lon = New System.Windows.Forms.Label()
        Me.lblReasonForRelocation = New System.Windows.Forms.Label()
        Me.txtNewLocation = New System.Windows.Forms.TextBox()
        Me.lblNewLocation = New System.Windows.Forms.Label()
        Me.dtpRelocationDate = New System.Windows.Forms.DateTimePicker()
        Me.lblRelocationDate = New System.Windows.Forms.Label()
        Me.chkRelocated = New System.Windows.Forms.CheckBox()
        Me.txtNumberEggsDestroyed = New System.Windows.Forms.TextBox()
        Me.txtNumberEggsRelocated = New System.Windows.Forms.TextBox()
        Me.lblNumberEggsDestroyed = New System.Windows.Forms.Label()
        Me.lblNumberEggsRelocated = New System.Windows.Forms.Label()
        Me.radRelocationPredation = New System.Windows.Forms.RadioButton()
        Me.radRelocationMeanHighWater = New System.Windows.Forms.RadioButton()
        Me.radRelocationWashingOut = New System.Windows.Forms.RadioButton()
        Me.lblIfRelocated = New System.Windows.Forms.Label()
        Me.pnlBasicData = New System.Windows.Forms.Panel()
        Me.picDateClear = New System.Windows.Forms.PictureBox()
        Me.lblObserver = New System.Windows.Forms.Label()
        Me.txtLongitude = New System.Windows.Forms.TextBox()
        Me.lbl82_1 = New System.Windows.Forms.Label()
        Me.txtLatitude = New System.Windows.Forms.TextBox()
        Me.lbl27_1 = New System.Windows.Forms.Label()
        Me.lblLat_Lon = New System.Windows.Forms.Label()
        Me.txtFeetSouth = New System.Windows.Forms.TextBox()
        Me.lblFeetSouth = New System.Windows.Forms.Label()
        Me.txtDnrMonumentNumber = New System.Windows.Forms.TextBox()
        Me.lblDnrMonumentNumber = New System.Windows.Forms.Label()
        Me.txtCondoResortParkName = New System.Windows.Forms.TextBox()
        Me.lblCondoResortParkName = New System.Windows.Forms.Label()
        Me.txtAddress = New System.Windows.Forms.TextBox()
        Me.lblAddress = New System.Windows.Forms.Label()
        Me.cboSpeciesList = New System.Windows.Forms.ComboBox()
        Me.lblSpecies = New System.Windows.Forms.Label()
        Me.txtZone = New System.Windows.Forms.TextBox()
        Me.cboKeyList = New System.Windows.Forms.ComboBox()
        Me.lblKey_Zone = New System.Windows.Forms.Label()
        Me.txtNestFcNumber = New System.Windows.Forms.TextBox()
        Me.lblNestFcNumber = New System.Windows.Forms.Label()
        Me.dtpDate = New System.Windows.Forms.DateTimePicker()
        Me.lblDate = New System.Windows.Forms.Label()
        Me.lblBasicData = New System.Windows.Forms.Label()
        Me.cboObserverList = New System.Windows.Forms.ComboBox()
        Me.lnkObserver = New System.Windows.Forms.LinkLabel()
        Me.pnlNestTreatment = New System.Windows.Forms.Panel()
        Me.lblNestTreatmentDalvovioOnly = New System.Windows.Forms.Label()
        Me.cboFinalTreatmentList = New System.Windows.Forms.ComboBox()
        Me.lblFinalTreatment = New System.Windows.Forms.Label()
        Me.cboInitialTreatmentList = New System.Windows.Forms.ComboBox()
        Me.lblInitialTreatment = New System.Windows.Forms.Label()
        Me.cboCageTypeList = New System.Windows.Forms.ComboBox()
        Me.lblWhenCaged = New System.Windows.Forms.Label()
        Me.lblCageType = New System.Windows.Forms.Label()
        Me.dtpCagedDate = New System.Windows.Forms.DateTimePicker()
        Me.chkCaged = New System.Windows.Forms.CheckBox()
        Me.radCagedAfterPredation = New System.Windows.Forms.RadioButton()
        Me.radCagedBeforePredation = New System.Windows.Forms.RadioButton()
        Me.lblNestTreatment = New System.Windows.Forms.Label()
        Me.picCagedDateClear = New System.Windows.Forms.PictureBox()
        Me.lblCagedDate = New System.Windows.Forms.Label()
        Me.lblHeader02 = New System.Windows.Forms.Label()
        Me.lblHeader01 = New System.Windows.Forms.Label()
        Me.mnuMainMenu = New System.Windows.Forms.MainMenu()
        Me.mnuSave = New System.Windows.Forms.MenuItem()
        Me.mnuCancel = New System.Windows.Forms.MenuItem()
        Me.mnuPrevious = New System.Windows.Forms.MenuItem()
        Me.mnuNext = New System.Windows.Forms.MenuItem()
        Me.mnuGoto = New System.Windows.Forms.MenuItem()
        Me.mnuGotoBasicData = New System.Windows.Forms.MenuItem()
        Me.mnuGotoActivityDetails = New System.Windows.Forms.MenuItem()
        Me.mnuGotoIfRelocated = New System.Windows.Forms.MenuItem()
        Me.mnuGotoLocationNotes = New System.Windows.Forms.MenuItem()
        Me.mnuGotoNestTreatment = New System.Windows.Forms.MenuItem()
        Me.mnuGotoInitialActivityComments = New System.Windows.Forms.MenuItem()
        Me.mnuGotoTagNumbers = New System.Windows.Forms.MenuItem()
        Me.mnuGotoNestPredation = New System.Windows.Forms.MenuItem()
        Me.mnuGotoWaterDamage = New System.Windows.Forms.MenuItem()
        Me.mnuGotoHumanDamage = New System.Windows.Forms.MenuItem()
        Me.mnuGotoHatchExcavationDates = New System.Windows.Forms.MenuItem()
        Me.mnuGotoNestCavityData = New System.Windows.Forms.MenuItem()
        Me.mnuGotoHatchlingData = New System.Windows.Forms.MenuItem()
        Me.mnuGotoOverallComments = New System.Windows.Forms.MenuItem()
        Me.inpInputPanel = New Microsoft.WindowsCE.Forms.InputPanel()
        Me.pnlBackground.SuspendLayout()
        Me.pnlMainScreen.SuspendLayout()
        Me.tabMainPage.SuspendLayout()
        Me.tpgMainCurrentData.SuspendLayout()
        Me.pnlExistingDataRecords.SuspendLayout()
        Me.tpgMainSeasonSummary.SuspendLayout()
        Me.pnlSummaryRecords.SuspendLayout()
        Me.pnlSummaryDetail.SuspendLayout()
        Me.pnlLocationNotes.SuspendLayout()
        Me.pnlActivityDetails.SuspendLayout()
        Me.pnlHatchlingData.SuspendLayout()
        Me.pnlOverallComments.SuspendLayout()
        Me.pnlNestCavityData.SuspendLayout()
        Me.pnlHatchExcavationDates.SuspendLayout()
        Me.pnlHumanDamage.SuspendLayout()
        Me.pnlWaterDamage.SuspendLayout()
        Me.pnlNestPredation.SuspendLayout()
        Me.pnlTagNumbers.SuspendLayout()
        Me.pnlTagNumberHeader.SuspendLayout()
        Me.pnlInitialActivityComments.SuspendLayout()
        Me.pnlIfRelocated.SuspendLayout()
        Me.pnlBasicData.SuspendLayout()
        Me.pnlNestTreatment.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlBackground
        '
        Me.pnlBackground.Controls.Add(Me.pnlMainScreen)
        Me.pnlBackground.Controls.Add(Me.pnlSummaryDetail)
        Me.pnlBackground.Controls.Add(Me.pnlLocationNotes)
        Me.pnlBackground.Controls.Add(Me.pnlActivityDetails)
        Me.pnlBackground.Controls.Add(Me.pnlHatchlingData)
        Me.pnlBackground.Controls.Add(Me.pnlOverallComments)
        Me.pnlBackground.Controls.Add(Me.pnlNestCavityData)
        Me.pnlBackground.Controls.Add(Me.pnlHatchExcavationDates)
        Me.pnlBackground.Controls.Add(Me.pnlHumanDamage)
        Me.pnlBackground.Controls.Add(Me.pnlWaterDamage)
        Me.pnlBackground.Controls.Add(Me.pnlNestPredation)
        Me.pnlBackground.Controls.Add(Me.pnlTagNumbers)
        Me.pnlBackground.Controls.Add(Me.pnlInitialActivityComments)
        Me.pnlBackground.Controls.Add(Me.pnlIfRelocated)
        Me.pnlBackground.Controls.Add(Me.pnlBasicData)
        Me.pnlBackground.Controls.Add(Me.pnlNestTreatment)
        Me.pnlBackground.Controls.Add(Me.lblHeader02)
        Me.pnlBackground.Controls.Add(Me.lblHeader01)
        Me.pnlBackground.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlBackground.Location = New System.Drawing.Point(0, 0)
        Me.pnlBackground.Name = "pnlBackground"
        Me.pnlBackground.Size = New System.Drawing.Size(240, 268)
        '
        'pnlMainScreen
        '
        Me.pnlMainScreen.Controls.Add(Me.tabMainPage)
        Me.pnlMainScreen.Location = New System.Drawing.Point(7, 4)
        Me.pnlMainScreen.Name = "pnlMainScreen"
        Me.pnlMainScreen.Size = New System.Drawing.Size(240, 270)
        '
        'tabMainPage
        '
        Me.tabMainPage.Controls.Add(Me.tpgMainCurrentData)
        Me.tabMainPage.Controls.Add(Me.tpgMainSeasonSummary)
        Me.tabMainPage.Location = New System.Drawing.Point(0, 0)
        Me.tabMainPage.Name = "tabMainPage"
        Me.tabMainPage.SelectedIndex = 0
        Me.tabMainPage.Size = New System.Drawing.Size(240, 267)
        Me.tabMainPage.TabIndex = 2
        '
        'tpgMainCurrentData
        '
        Me.tpgMainCurrentData.Controls.Add(Me.pnlExistingDataRecords)
        Me.tpgMainCurrentData.Controls.Add(Me.lnkEnterNewDataRecord)
        Me.tpgMainCurrentData.Location = New System.Drawing.Point(0, 0)
        Me.tpgMainCurrentData.Name = "tpgMainCurrentData"
        Me.tpgMainCurrentData.Size = New System.Drawing.Size(240, 244)
        Me.tpgMainCurrentData.Text = "Current Data"
        '
        'pnlExistingDataRecords
        '
        Me.pnlExistingDataRecords.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlExistingDataRecords.AutoScroll = True
        Me.pnlExistingDataRecords.BackColor = System.Drawing.Color.Ivory
        Me.pnlExistingDataRecords.Controls.Add(Me.lnkDeleteAllDataRecords)
        Me.pnlExistingDataRecords.Controls.Add(Me.lblNumberOfExistingDataRecords)
        Me.pnlExistingDataRecords.Location = New System.Drawing.Point(0, 46)
        Me.pnlExistingDataRecords.Name = "pnlExistingDataRecords"
        Me.pnlExistingDataRecords.Size = New System.Drawing.Size(240, 197)
        '
        'lnkDeleteAllDataRecords
        '
        Me.lnkDeleteAllDataRecords.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnkDeleteAllDataRecords.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.lnkDeleteAllDataRecords.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Underline)
        Me.lnkDeleteAllDataRecords.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lnkDeleteAllDataRecords.Location = New System.Drawing.Point(179, 0)
        Me.lnkDeleteAllDataRecords.Name = "lnkDeleteAllDataRecords"
        Me.lnkDeleteAllDataRecords.Size = New System.Drawing.Size(61, 14)
        Me.lnkDeleteAllDataRecords.TabIndex = 2
        Me.lnkDeleteAllDataRecords.Text = "(delete all)"
        Me.lnkDeleteAllDataRecords.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblNumberOfExistingDataRecords
        '
        Me.lblNumberOfExistingDataRecords.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNumberOfExistingDataRecords.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.lblNumberOfExistingDataRecords.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.lblNumberOfExistingDataRecords.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblNumberOfExistingDataRecords.Location = New System.Drawing.Point(0, 0)
        Me.lblNumberOfExistingDataRecords.Name = "lblNumberOfExistingDataRecords"
        Me.lblNumberOfExistingDataRecords.Size = New System.Drawing.Size(240, 14)
        Me.lblNumberOfExistingDataRecords.Text = "{0} data records exist on this device"
        '
        'lnkEnterNewDataRecord
        '
        Me.lnkEnterNewDataRecord.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnkEnterNewDataRecord.Location = New System.Drawing.Point(41, 12)
        Me.lnkEnterNewDataRecord.Name = "lnkEnterNewDataRecord"
        Me.lnkEnterNewDataRecord.Size = New System.Drawing.Size(159, 16)
        Me.lnkEnterNewDataRecord.TabIndex = 1
        Me.lnkEnterNewDataRecord.Text = "Enter new data record"
        Me.lnkEnterNewDataRecord.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'tpgMainSeasonSummary
        '
        Me.tpgMainSeasonSummary.Controls.Add(Me.pnlSummaryRecords)
        Me.tpgMainSeasonSummary.Location = New System.Drawing.Point(0, 0)
        Me.tpgMainSeasonSummary.Name = "tpgMainSeasonSummary"
        Me.tpgMainSeasonSummary.Size = New System.Drawing.Size(240, 244)
        Me.tpgMainSeasonSummary.Text = "Season Summary"
        '
        'pnlSummaryRecords
        '
        Me.pnlSummaryRecords.Controls.Add(Me.lnkDeleteAllSummaryRecords)
        Me.pnlSummaryRecords.Controls.Add(Me.pnlSummaryRecordsList)
        Me.pnlSummaryRecords.Controls.Add(Me.lblSeasonSummaryList)
        Me.pnlSummaryRecords.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlSummaryRecords.Location = New System.Drawing.Point(0, 0)
        Me.pnlSummaryRecords.Name = "pnlSummaryRecords"
        Me.pnlSummaryRecords.Size = New System.Drawing.Size(240, 244)
        Me.pnlSummaryRecords.Tag = "98"
        '
        'lnkDeleteAllSummaryRecords
        '
        Me.lnkDeleteAllSummaryRecords.BackColor = System.Drawing.SystemColors.Control
        Me.lnkDeleteAllSummaryRecords.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Underline)
        Me.lnkDeleteAllSummaryRecords.ForeColor = System.Drawing.Color.ForestGreen
        Me.lnkDeleteAllSummaryRecords.Location = New System.Drawing.Point(174, -1)
        Me.lnkDeleteAllSummaryRecords.Name = "lnkDeleteAllSummaryRecords"
        Me.lnkDeleteAllSummaryRecords.Size = New System.Drawing.Size(60, 14)
        Me.lnkDeleteAllSummaryRecords.TabIndex = 0
        Me.lnkDeleteAllSummaryRecords.Text = "(delete all)"
        '
        'pnlSummaryRecordsList
        '
        Me.pnlSummaryRecordsList.AutoScroll = True
        Me.pnlSummaryRecordsList.BackColor = System.Drawing.Color.Honeydew
        Me.pnlSummaryRecordsList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlSummaryRecordsList.Location = New System.Drawing.Point(0, 13)
        Me.pnlSummaryRecordsList.Name = "pnlSummaryRecordsList"
        Me.pnlSummaryRecordsList.Size = New System.Drawing.Size(240, 231)
        '
        'lblSeasonSummaryList
        '
        Me.lblSeasonSummaryList.BackColor = System.Drawing.SystemColors.Control
        Me.lblSeasonSummaryList.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblSeasonSummaryList.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblSeasonSummaryList.ForeColor = System.Drawing.Color.ForestGreen
        Me.lblSeasonSummaryList.Location = New System.Drawing.Point(0, 0)
        Me.lblSeasonSummaryList.Name = "lblSeasonSummaryList"
        Me.lblSeasonSummaryList.Size = New System.Drawing.Size(240, 13)
        Me.lblSeasonSummaryList.Text = "              Season Summary List"
        '
        'pnlSummaryDetail
        '
        Me.pnlSummaryDetail.AutoScroll = True
        Me.pnlSummaryDetail.BackColor = System.Drawing.Color.Honeydew
        Me.pnlSummaryDetail.Controls.Add(Me.lblSummaryLongitudeValue)
        Me.pnlSummaryDetail.Controls.Add(Me.lblSummaryLongitude)
        Me.pnlSummaryDetail.Controls.Add(Me.lnkNextSummaryDetail)
        Me.pnlSummaryDetail.Controls.Add(Me.lnkPreviousSummaryDetail)
        Me.pnlSummaryDetail.Controls.Add(Me.lblSummaryStakeABCValue)
        Me.pnlSummaryDetail.Controls.Add(Me.lblSummaryStakeABC)
        Me.pnlSummaryDetail.Controls.Add(Me.lblSummaryTriangulatedValue)
        Me.pnlSummaryDetail.Controls.Add(Me.lblSummaryTriangulated)
        Me.pnlSummaryDetail.Controls.Add(Me.lblSummaryInitialSurfaceToEggsValue)
        Me.pnlSummaryDetail.Controls.Add(Me.lblSummaryInitialSurfaceToEggs)
        Me.pnlSummaryDetail.Controls.Add(Me.lblSummaryActivityValue)
        Me.pnlSummaryDetail.Controls.Add(Me.lblSummaryActivity)
        Me.pnlSummaryDetail.Controls.Add(Me.lblSummaryLatitudeValue)
        Me.pnlSummaryDetail.Controls.Add(Me.lblSummaryLatitude)
        Me.pnlSummaryDetail.Controls.Add(Me.lblSummaryFeetSouthValue)
        Me.pnlSummaryDetail.Controls.Add(Me.lblSummaryFeetSouth)
        Me.pnlSummaryDetail.Controls.Add(Me.lblSummaryDnrMonumentNumberValue)
        Me.pnlSummaryDetail.Controls.Add(Me.lblSummaryDnrMonumentNumber)
        Me.pnlSummaryDetail.Controls.Add(Me.lblSummaryCondoResortParkNameValue)
        Me.pnlSummaryDetail.Controls.Add(Me.lblSummaryCondoResortParkName)
        Me.pnlSummaryDetail.Controls.Add(Me.lblSummaryAddressValue)
        Me.pnlSummaryDetail.Controls.Add(Me.lblSummaryAddress)
        Me.pnlSummaryDetail.Controls.Add(Me.lblSummarySpeciesValue)
        Me.pnlSummaryDetail.Controls.Add(Me.lblSummarySpecies)
        Me.pnlSummaryDetail.Controls.Add(Me.lblSummaryKeyZoneValue)
        Me.pnlSummaryDetail.Controls.Add(Me.lblSummaryKeyZone)
        Me.pnlSummaryDetail.Controls.Add(Me.lblSummaryObserverValue)
        Me.pnlSummaryDetail.Controls.Add(Me.lblSummaryObserver)
        Me.pnlSummaryDetail.Controls.Add(Me.lblSummaryObservationDateValue)
        Me.pnlSummaryDetail.Controls.Add(Me.lblSummaryObservationDate)
        Me.pnlSummaryDetail.Controls.Add(Me.lblSummaryFieldNumberValue)
        Me.pnlSummaryDetail.Controls.Add(Me.lblSummaryFieldNumber)
        Me.pnlSummaryDetail.Controls.Add(Me.lnkBackToSummaryList)
        Me.pnlSummaryDetail.Controls.Add(Me.lblSummaryDetail)
        Me.pnlSummaryDetail.Location = New System.Drawing.Point(-1, 29)
        Me.pnlSummaryDetail.Name = "pnlSummaryDetail"
        Me.pnlSummaryDetail.Size = New System.Drawing.Size(240, 225)
        Me.pnlSummaryDetail.Tag = "99"
        '
        'lblSummaryLongitudeValue
        '
        Me.lblSummaryLongitudeValue.Location = New System.Drawing.Point(90, 156)
        Me.lblSummaryLongitudeValue.Name = "lblSummaryLongitudeValue"
        Me.lblSummaryLongitudeValue.Size = New System.Drawing.Size(143, 14)
        Me.lblSummaryLongitudeValue.Text = "--"
        '
        'lblSummaryLongitude
        '
        Me.lblSummaryLongitude.Location = New System.Drawing.Point(5, 156)
        Me.lblSummaryLongitude.Name = "lblSummaryLongitude"
        Me.lblSummaryLongitude.Size = New System.Drawing.Size(86, 14)
        Me.lblSummaryLongitude.Text = "Longitude:"
        '
        'lnkNextSummaryDetail
        '
        Me.lnkNextSummaryDetail.BackColor = System.Drawing.SystemColors.Control
        Me.lnkNextSummaryDetail.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Underline)
        Me.lnkNextSummaryDetail.ForeColor = System.Drawing.Color.ForestGreen
        Me.lnkNextSummaryDetail.Location = New System.Drawing.Point(222, 0)
        Me.lnkNextSummaryDetail.Name = "lnkNextSummaryDetail"
        Me.lnkNextSummaryDetail.Size = New System.Drawing.Size(16, 14)
        Me.lnkNextSummaryDetail.TabIndex = 2
        Me.lnkNextSummaryDetail.Text = ">"
        '
        'lnkPreviousSummaryDetail
        '
        Me.lnkPreviousSummaryDetail.BackColor = System.Drawing.SystemColors.Control
        Me.lnkPreviousSummaryDetail.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Underline)
        Me.lnkPreviousSummaryDetail.ForeColor = System.Drawing.Color.ForestGreen
        Me.lnkPreviousSummaryDetail.Location = New System.Drawing.Point(205, 0)
        Me.lnkPreviousSummaryDetail.Name = "lnkPreviousSummaryDetail"
        Me.lnkPreviousSummaryDetail.Size = New System.Drawing.Size(16, 14)
        Me.lnkPreviousSummaryDetail.TabIndex = 1
        Me.lnkPreviousSummaryDetail.Text = "<"
        '
        'lblSummaryStakeABCValue
        '
        Me.lblSummaryStakeABCValue.ForeColor = System.Drawing.Color.Red
        Me.lblSummaryStakeABCValue.Location = New System.Drawing.Point(90, 211)
        Me.lblSummaryStakeABCValue.Name = "lblSummaryStakeABCValue"
        Me.lblSummaryStakeABCValue.Size = New System.Drawing.Size(143, 14)
        Me.lblSummaryStakeABCValue.Text = "--"
        Me.lblSummaryStakeABCValue.Visible = False
        '
        'lblSummaryStakeABC
        '
        Me.lblSummaryStakeABC.ForeColor = System.Drawing.Color.Red
        Me.lblSummaryStakeABC.Location = New System.Drawing.Point(5, 211)
        Me.lblSummaryStakeABC.Name = "lblSummaryStakeABC"
        Me.lblSummaryStakeABC.Size = New System.Drawing.Size(86, 14)
        Me.lblSummaryStakeABC.Text = "Stake A/B/C:"
        Me.lblSummaryStakeABC.Visible = False
        '
        'lblSummaryTriangulatedValue
        '
        Me.lblSummaryTriangulatedValue.ForeColor = System.Drawing.Color.Red
        Me.lblSummaryTriangulatedValue.Location = New System.Drawing.Point(90, 197)
        Me.lblSummaryTriangulatedValue.Name = "lblSummaryTriangulatedValue"
        Me.lblSummaryTriangulatedValue.Size = New System.Drawing.Size(143, 14)
        Me.lblSummaryTriangulatedValue.Text = "--"
        Me.lblSummaryTriangulatedValue.Visible = False
        '
        'lblSummaryTriangulated
        '
        Me.lblSummaryTriangulated.ForeColor = System.Drawing.Color.Red
        Me.lblSummaryTriangulated.Location = New System.Drawing.Point(5, 197)
        Me.lblSummaryTriangulated.Name = "lblSummaryTriangulated"
        Me.lblSummaryTriangulated.Size = New System.Drawing.Size(86, 14)
        Me.lblSummaryTriangulated.Text = "Triangulated:"
        Me.lblSummaryTriangulated.Visible = False
        '
        'lblSummaryInitialSurfaceToEggsValue
        '
        Me.lblSummaryInitialSurfaceToEggsValue.Location = New System.Drawing.Point(90, 183)
        Me.lblSummaryInitialSurfaceToEggsValue.Name = "lblSummaryInitialSurfaceToEggsValue"
        Me.lblSummaryInitialSurfaceToEggsValue.Size = New System.Drawing.Size(143, 14)
        Me.lblSummaryInitialSurfaceToEggsValue.Text = "--"
        '
        'lblSummaryInitialSurfaceToEggs
        '
        Me.lblSummaryInitialSurfaceToEggs.Location = New System.Drawing.Point(5, 183)
        Me.lblSummaryInitialSurfaceToEggs.Name = "lblSummaryInitialSurfaceToEggs"
        Me.lblSummaryInitialSurfaceToEggs.Size = New System.Drawing.Size(86, 14)
        Me.lblSummaryInitialSurfaceToEggs.Text = "Dist top eggs:"
        '
        'lblSummaryActivityValue
        '
        Me.lblSummaryActivityValue.Location = New System.Drawing.Point(90, 169)
        Me.lblSummaryActivityValue.Name = "lblSummaryActivityValue"
        Me.lblSummaryActivityValue.Size = New System.Drawing.Size(143, 14)
        Me.lblSummaryActivityValue.Text = "--"
        '
        'lblSummaryActivity
        '
        Me.lblSummaryActivity.Location = New System.Drawing.Point(5, 169)
        Me.lblSummaryActivity.Name = "lblSummaryActivity"
        Me.lblSummaryActivity.Size = New System.Drawing.Size(86, 14)
        Me.lblSummaryActivity.Text = "Activity:"
        '
        'lblSummaryLatitudeValue
        '
        Me.lblSummaryLatitudeValue.Location = New System.Drawing.Point(90, 142)
        Me.lblSummaryLatitudeValue.Name = "lblSummaryLatitudeValue"
        Me.lblSummaryLatitudeValue.Size = New System.Drawing.Size(143, 14)
        Me.lblSummaryLatitudeValue.Text = "--"
        '
        'lblSummaryLatitude
        '
        Me.lblSummaryLatitude.Location = New System.Drawing.Point(5, 142)
        Me.lblSummaryLatitude.Name = "lblSummaryLatitude"
        Me.lblSummaryLatitude.Size = New System.Drawing.Size(86, 14)
        Me.lblSummaryLatitude.Text = "Latitude:"
        '
        'lblSummaryFeetSouthValue
        '
        Me.lblSummaryFeetSouthValue.Location = New System.Drawing.Point(90, 128)
        Me.lblSummaryFeetSouthValue.Name = "lblSummaryFeetSouthValue"
        Me.lblSummaryFeetSouthValue.Size = New System.Drawing.Size(143, 14)
        Me.lblSummaryFeetSouthValue.Text = "--"
        '
        'lblSummaryFeetSouth
        '
        Me.lblSummaryFeetSouth.Location = New System.Drawing.Point(5, 128)
        Me.lblSummaryFeetSouth.Name = "lblSummaryFeetSouth"
        Me.lblSummaryFeetSouth.Size = New System.Drawing.Size(86, 14)
        Me.lblSummaryFeetSouth.Text = "Feet south:"
        '
        'lblSummaryDnrMonumentNumberValue
        '
        Me.lblSummaryDnrMonumentNumberValue.Location = New System.Drawing.Point(90, 114)
        Me.lblSummaryDnrMonumentNumberValue.Name = "lblSummaryDnrMonumentNumberValue"
        Me.lblSummaryDnrMonumentNumberValue.Size = New System.Drawing.Size(143, 14)
        Me.lblSummaryDnrMonumentNumberValue.Text = "--"
        '
        'lblSummaryDnrMonumentNumber
        '
        Me.lblSummaryDnrMonumentNumber.Location = New System.Drawing.Point(5, 114)
        Me.lblSummaryDnrMonumentNumber.Name = "lblSummaryDnrMonumentNumber"
        Me.lblSummaryDnrMonumentNumber.Size = New System.Drawing.Size(86, 14)
        Me.lblSummaryDnrMonumentNumber.Text = "FDEP Mon.:"
        '
        'lblSummaryCondoResortParkNameValue
        '
        Me.lblSummaryCondoResortParkNameValue.Location = New System.Drawing.Point(90, 100)
        Me.lblSummaryCondoResortParkNameValue.Name = "lblSummaryCondoResortParkNameValue"
        Me.lblSummaryCondoResortParkNameValue.Size = New System.Drawing.Size(143, 14)
        Me.lblSummaryCondoResortParkNameValue.Text = "--"
        '
        'lblSummaryCondoResortParkName
        '
        Me.lblSummaryCondoResortParkName.Location = New System.Drawing.Point(5, 100)
        Me.lblSummaryCondoResortParkName.Name = "lblSummaryCondoResortParkName"
        Me.lblSummaryCondoResortParkName.Size = New System.Drawing.Size(86, 14)
        Me.lblSummaryCondoResortParkName.Text = "Condo/Hotel:"
        '
        'lblSummaryAddressValue
        '
        Me.lblSummaryAddressValue.Location = New System.Drawing.Point(90, 86)
        Me.lblSummaryAddressValue.Name = "lblSummaryAddressValue"
        Me.lblSummaryAddressValue.Size = New System.Drawing.Size(143, 14)
        Me.lblSummaryAddressValue.Text = "--"
        '
        'lblSummaryAddress
        '
        Me.lblSummaryAddress.Location = New System.Drawing.Point(5, 86)
        Me.lblSummaryAddress.Name = "lblSummaryAddress"
        Me.lblSummaryAddress.Size = New System.Drawing.Size(86, 14)
        Me.lblSummaryAddress.Text = "Address:"
        '
        'lblSummarySpeciesValue
        '
        Me.lblSummarySpeciesValue.Location = New System.Drawing.Point(90, 72)
        Me.lblSummarySpeciesValue.Name = "lblSummarySpeciesValue"
        Me.lblSummarySpeciesValue.Size = New System.Drawing.Size(143, 14)
        Me.lblSummarySpeciesValue.Text = "--"
        '
        'lblSummarySpecies
        '
        Me.lblSummarySpecies.Location = New System.Drawing.Point(5, 72)
        Me.lblSummarySpecies.Name = "lblSummarySpecies"
        Me.lblSummarySpecies.Size = New System.Drawing.Size(86, 14)
        Me.lblSummarySpecies.Text = "Species:"
        '
        'lblSummaryKeyZoneValue
        '
        Me.lblSummaryKeyZoneValue.Location = New System.Drawing.Point(90, 58)
        Me.lblSummaryKeyZoneValue.Name = "lblSummaryKeyZoneValue"
        Me.lblSummaryKeyZoneValue.Size = New System.Drawing.Size(143, 14)
        Me.lblSummaryKeyZoneValue.Text = "--"
        '
        'lblSummaryKeyZone
        '
        Me.lblSummaryKeyZone.Location = New System.Drawing.Point(5, 58)
        Me.lblSummaryKeyZone.Name = "lblSummaryKeyZone"
        Me.lblSummaryKeyZone.Size = New System.Drawing.Size(86, 14)
        Me.lblSummaryKeyZone.Text = "Key/Zone:"
        '
        'lblSummaryObserverValue
        '
        Me.lblSummaryObserverValue.Location = New System.Drawing.Point(90, 44)
        Me.lblSummaryObserverValue.Name = "lblSummaryObserverValue"
        Me.lblSummaryObserverValue.Size = New System.Drawing.Size(143, 14)
        Me.lblSummaryObserverValue.Text = "--"
        '
        'lblSummaryObserver
        '
        Me.lblSummaryObserver.Location = New System.Drawing.Point(5, 44)
        Me.lblSummaryObserver.Name = "lblSummaryObserver"
        Me.lblSummaryObserver.Size = New System.Drawing.Size(86, 14)
        Me.lblSummaryObserver.Text = "Observer:"
        '
        'lblSummaryObservationDateValue
        '
        Me.lblSummaryObservationDateValue.Location = New System.Drawing.Point(90, 30)
        Me.lblSummaryObservationDateValue.Name = "lblSummaryObservationDateValue"
        Me.lblSummaryObservationDateValue.Size = New System.Drawing.Size(143, 14)
        Me.lblSummaryObservationDateValue.Text = "--"
        '
        'lblSummaryObservationDate
        '
        Me.lblSummaryObservationDate.Location = New System.Drawing.Point(5, 30)
        Me.lblSummaryObservationDate.Name = "lblSummaryObservationDate"
        Me.lblSummaryObservationDate.Size = New System.Drawing.Size(86, 14)
        Me.lblSummaryObservationDate.Text = "Date:"
        '
        'lblSummaryFieldNumberValue
        '
        Me.lblSummaryFieldNumberValue.Location = New System.Drawing.Point(90, 16)
        Me.lblSummaryFieldNumberValue.Name = "lblSummaryFieldNumberValue"
        Me.lblSummaryFieldNumberValue.Size = New System.Drawing.Size(143, 14)
        Me.lblSummaryFieldNumberValue.Text = "--"
        '
        'lblSummaryFieldNumber
        '
        Me.lblSummaryFieldNumber.Location = New System.Drawing.Point(5, 16)
        Me.lblSummaryFieldNumber.Name = "lblSummaryFieldNumber"
        Me.lblSummaryFieldNumber.Size = New System.Drawing.Size(86, 14)
        Me.lblSummaryFieldNumber.Text = "Field number:"
        '
        'lnkBackToSummaryList
        '
        Me.lnkBackToSummaryList.BackColor = System.Drawing.SystemColors.Control
        Me.lnkBackToSummaryList.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Underline)
        Me.lnkBackToSummaryList.ForeColor = System.Drawing.Color.ForestGreen
        Me.lnkBackToSummaryList.Location = New System.Drawing.Point(4, 0)
        Me.lnkBackToSummaryList.Name = "lnkBackToSummaryList"
        Me.lnkBackToSummaryList.Size = New System.Drawing.Size(30, 14)
        Me.lnkBackToSummaryList.TabIndex = 0
        Me.lnkBackToSummaryList.Text = "(list)"
        '
        'lblSummaryDetail
        '
        Me.lblSummaryDetail.BackColor = System.Drawing.SystemColors.Control
        Me.lblSummaryDetail.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblSummaryDetail.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblSummaryDetail.ForeColor = System.Drawing.Color.ForestGreen
        Me.lblSummaryDetail.Location = New System.Drawing.Point(0, 0)
        Me.lblSummaryDetail.Name = "lblSummaryDetail"
        Me.lblSummaryDetail.Size = New System.Drawing.Size(240, 14)
        Me.lblSummaryDetail.Text = "Season Summary Detail"
        Me.lblSummaryDetail.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'pnlLocationNotes
        '
        Me.pnlLocationNotes.AutoScroll = True
        Me.pnlLocationNotes.Controls.Add(Me.chkEscarpmentCrawledOver)
        Me.pnlLocationNotes.Controls.Add(Me.cboEscarpmentTypeList)
        Me.pnlLocationNotes.Controls.Add(Me.txtEscarpmentLength)
        Me.pnlLocationNotes.Controls.Add(Me.lblEscarpmentLength)
        Me.pnlLocationNotes.Controls.Add(Me.txtEscarpmentHeight)
        Me.pnlLocationNotes.Controls.Add(Me.lblEscarpmentHeight)
        Me.pnlLocationNotes.Controls.Add(Me.txtDistanceFromBarrier)
        Me.pnlLocationNotes.Controls.Add(Me.lblDistanceFromBarrier)
        Me.pnlLocationNotes.Controls.Add(Me.txtDistanceFromMhw)
        Me.pnlLocationNotes.Controls.Add(Me.lblDistanceFromMhw)
        Me.pnlLocationNotes.Controls.Add(Me.lblEscarpments)
        Me.pnlLocationNotes.Controls.Add(Me.cboObstructionList)
        Me.pnlLocationNotes.Controls.Add(Me.lblObstructions)
        Me.pnlLocationNotes.Controls.Add(Me.cboNestLocationList)
        Me.pnlLocationNotes.Controls.Add(Me.lblNestLocation)
        Me.pnlLocationNotes.Controls.Add(Me.lblLocationNotes)
        Me.pnlLocationNotes.Location = New System.Drawing.Point(10, 62)
        Me.pnlLocationNotes.Name = "pnlLocationNotes"
        Me.pnlLocationNotes.Size = New System.Drawing.Size(240, 242)
        '
        'chkEscarpmentCrawledOver
        '
        Me.chkEscarpmentCrawledOver.Location = New System.Drawing.Point(88, 84)
        Me.chkEscarpmentCrawledOver.Name = "chkEscarpmentCrawledOver"
        Me.chkEscarpmentCrawledOver.Size = New System.Drawing.Size(100, 20)
        Me.chkEscarpmentCrawledOver.TabIndex = 3
        Me.chkEscarpmentCrawledOver.Text = "Crawl Over"
        '
        'cboEscarpmentTypeList
        '
        Me.cboEscarpmentTypeList.Location = New System.Drawing.Point(88, 61)
        Me.cboEscarpmentTypeList.Name = "cboEscarpmentTypeList"
        Me.cboEscarpmentTypeList.Size = New System.Drawing.Size(137, 22)
        Me.cboEscarpmentTypeList.TabIndex = 2
        '
        'txtEscarpmentLength
        '
        Me.txtEscarpmentLength.Location = New System.Drawing.Point(160, 128)
        Me.txtEscarpmentLength.MaxLength = 5
        Me.txtEscarpmentLength.Name = "txtEscarpmentLength"
        Me.txtEscarpmentLength.Size = New System.Drawing.Size(64, 21)
        Me.txtEscarpmentLength.TabIndex = 5
        '
        'lblEscarpmentLength
        '
        Me.lblEscarpmentLength.Location = New System.Drawing.Point(88, 131)
        Me.lblEscarpmentLength.Name = "lblEscarpmentLength"
        Me.lblEscarpmentLength.Size = New System.Drawing.Size(88, 16)
        Me.lblEscarpmentLength.Text = "Length (m):"
        '
        'txtEscarpmentHeight
        '
        Me.txtEscarpmentHeight.Location = New System.Drawing.Point(160, 104)
        Me.txtEscarpmentHeight.MaxLength = 5
        Me.txtEscarpmentHeight.Name = "txtEscarpmentHeight"
        Me.txtEscarpmentHeight.Size = New System.Drawing.Size(64, 21)
        Me.txtEscarpmentHeight.TabIndex = 4
        '
        'lblEscarpmentHeight
        '
        Me.lblEscarpmentHeight.Location = New System.Drawing.Point(88, 107)
        Me.lblEscarpmentHeight.Name = "lblEscarpmentHeight"
        Me.lblEscarpmentHeight.Size = New System.Drawing.Size(83, 16)
        Me.lblEscarpmentHeight.Text = "Height (m):"
        '
        'txtDistanceFromBarrier
        '
        Me.txtDistanceFromBarrier.Location = New System.Drawing.Point(117, 188)
        Me.txtDistanceFromBarrier.MaxLength = 7
        Me.txtDistanceFromBarrier.Name = "txtDistanceFromBarrier"
        Me.txtDistanceFromBarrier.Size = New System.Drawing.Size(108, 21)
        Me.txtDistanceFromBarrier.TabIndex = 7
        '
        'lblDistanceFromBarrier
        '
        Me.lblDistanceFromBarrier.Location = New System.Drawing.Point(3, 191)
        Me.lblDistanceFromBarrier.Name = "lblDistanceFromBarrier"
        Me.lblDistanceFromBarrier.Size = New System.Drawing.Size(112, 16)
        Me.lblDistanceFromBarrier.Text = "Upland barrier (m):"
        '
        'txtDistanceFromMhw
        '
        Me.txtDistanceFromMhw.Location = New System.Drawing.Point(117, 165)
        Me.txtDistanceFromMhw.MaxLength = 7
        Me.txtDistanceFromMhw.Name = "txtDistanceFromMhw"
        Me.txtDistanceFromMhw.Size = New System.Drawing.Size(108, 21)
        Me.txtDistanceFromMhw.TabIndex = 6
        '
        'lblDistanceFromMhw
        '
        Me.lblDistanceFromMhw.Location = New System.Drawing.Point(3, 168)
        Me.lblDistanceFromMhw.Name = "lblDistanceFromMhw"
        Me.lblDistanceFromMhw.Size = New System.Drawing.Size(108, 16)
        Me.lblDistanceFromMhw.Text = "Dist. to MWH (m):"
        '
        'lblEscarpments
        '
        Me.lblEscarpments.Location = New System.Drawing.Point(3, 63)
        Me.lblEscarpments.Name = "lblEscarpments"
        Me.lblEscarpments.Size = New System.Drawing.Size(78, 16)
        Me.lblEscarpments.Text = "Escarpments:"
        '
        'cboObstructionList
        '
        Me.cboObstructionList.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.cboObstructionList.Location = New System.Drawing.Point(88, 39)
        Me.cboObstructionList.Name = "cboObstructionList"
        Me.cboObstructionList.Size = New System.Drawing.Size(137, 22)
        Me.cboObstructionList.TabIndex = 1
        '
        'lblObstructions
        '
        Me.lblObstructions.Location = New System.Drawing.Point(3, 41)
        Me.lblObstructions.Name = "lblObstructions"
        Me.lblObstructions.Size = New System.Drawing.Size(79, 16)
        Me.lblObstructions.Text = "Obstructions:"
        '
        'cboNestLocationList
        '
        Me.cboNestLocationList.Location = New System.Drawing.Point(88, 17)
        Me.cboNestLocationList.Name = "cboNestLocationList"
        Me.cboNestLocationList.Size = New System.Drawing.Size(137, 22)
        Me.cboNestLocationList.TabIndex = 0
        '
        'lblNestLocation
        '
        Me.lblNestLocation.Location = New System.Drawing.Point(3, 19)
        Me.lblNestLocation.Name = "lblNestLocation"
        Me.lblNestLocation.Size = New System.Drawing.Size(85, 16)
        Me.lblNestLocation.Text = "Nest Location:"
        '
        'lblLocationNotes
        '
        Me.lblLocationNotes.BackColor = System.Drawing.SystemColors.Control
        Me.lblLocationNotes.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblLocationNotes.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblLocationNotes.ForeColor = System.Drawing.Color.ForestGreen
        Me.lblLocationNotes.Location = New System.Drawing.Point(0, 0)
        Me.lblLocationNotes.Name = "lblLocationNotes"
        Me.lblLocationNotes.Size = New System.Drawing.Size(240, 13)
        Me.lblLocationNotes.Text = "Location Notes"
        Me.lblLocationNotes.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'pnlActivityDetails
        '
        Me.pnlActivityDetails.AutoScroll = True
        Me.pnlActivityDetails.Controls.Add(Me.lblActivityDetailsLine1)
        Me.pnlActivityDetails.Controls.Add(Me.txtStakeC)
        Me.pnlActivityDetails.Controls.Add(Me.txtStakeB)
        Me.pnlActivityDetails.Controls.Add(Me.txtStakeA)
        Me.pnlActivityDetails.Controls.Add(Me.lblStakeC)
        Me.pnlActivityDetails.Controls.Add(Me.lblStakeB)
        Me.pnlActivityDetails.Controls.Add(Me.lblStakeA)
        Me.pnlActivityDetails.Controls.Add(Me.chkTriangulated)
        Me.pnlActivityDetails.Controls.Add(Me.txtInitialSurfaceToEggs)
        Me.pnlActivityDetails.Controls.Add(Me.txtNneAbandonedCavities)
        Me.pnlActivityDetails.Controls.Add(Me.txtNneBodyPits)
        Me.pnlActivityDetails.Controls.Add(Me.lblNneAbandonedCavities)
        Me.pnlActivityDetails.Controls.Add(Me.lblNneBodyPits)
        Me.pnlActivityDetails.Controls.Add(Me.lblInitialSurfaceToEggs)
        Me.pnlActivityDetails.Controls.Add(Me.radVerifiedNest)
        Me.pnlActivityDetails.Controls.Add(Me.radNotVerifiedNest)
        Me.pnlActivityDetails.Controls.Add(Me.radNneFalseCrawl)
        Me.pnlActivityDetails.Controls.Add(Me.lblActivityDetails)
        Me.pnlActivityDetails.Location = New System.Drawing.Point(12, 32)
        Me.pnlActivityDetails.Name = "pnlActivityDetails"
        Me.pnlActivityDetails.Size = New System.Drawing.Size(240, 225)
        '
        'lblActivityDetailsLine1
        '
        Me.lblActivityDetailsLine1.BackColor = System.Drawing.Color.Gray
        Me.lblActivityDetailsLine1.Location = New System.Drawing.Point(3, 179)
        Me.lblActivityDetailsLine1.Name = "lblActivityDetailsLine1"
        Me.lblActivityDetailsLine1.Size = New System.Drawing.Size(222, 1)
        '
        'txtStakeC
        '
        Me.txtStakeC.Location = New System.Drawing.Point(169, 157)
        Me.txtStakeC.MaxLength = 6
        Me.txtStakeC.Name = "txtStakeC"
        Me.txtStakeC.Size = New System.Drawing.Size(52, 21)
        Me.txtStakeC.TabIndex = 7
        '
        'txtStakeB
        '
        Me.txtStakeB.Location = New System.Drawing.Point(169, 134)
        Me.txtStakeB.MaxLength = 6
        Me.txtStakeB.Name = "txtStakeB"
        Me.txtStakeB.Size = New System.Drawing.Size(52, 21)
        Me.txtStakeB.TabIndex = 6
        '
        'txtStakeA
        '
        Me.txtStakeA.Location = New System.Drawing.Point(169, 111)
        Me.txtStakeA.MaxLength = 6
        Me.txtStakeA.Name = "txtStakeA"
        Me.txtStakeA.Size = New System.Drawing.Size(52, 21)
        Me.txtStakeA.TabIndex = 5
        '
        'lblStakeC
        '
        Me.lblStakeC.Location = New System.Drawing.Point(35, 161)
        Me.lblStakeC.Name = "lblStakeC"
        Me.lblStakeC.Size = New System.Drawing.Size(93, 14)
        Me.lblStakeC.Text = "Stake C (m):"
        '
        'lblStakeB
        '
        Me.lblStakeB.Location = New System.Drawing.Point(35, 138)
        Me.lblStakeB.Name = "lblStakeB"
        Me.lblStakeB.Size = New System.Drawing.Size(93, 14)
        Me.lblStakeB.Text = "Stake B (m):"
        '
        'lblStakeA
        '
        Me.lblStakeA.Location = New System.Drawing.Point(35, 115)
        Me.lblStakeA.Name = "lblStakeA"
        Me.lblStakeA.Size = New System.Drawing.Size(93, 14)
        Me.lblStakeA.Text = "Stake A (m):"
        '
        'chkTriangulated
        '
        Me.chkTriangulated.Location = New System.Drawing.Point(12, 96)
        Me.chkTriangulated.Name = "chkTriangulated"
        Me.chkTriangulated.Size = New System.Drawing.Size(111, 16)
        Me.chkTriangulated.TabIndex = 4
        Me.chkTriangulated.Text = "Triangulated"
        '
        'txtInitialSurfaceToEggs
        '
        Me.txtInitialSurfaceToEggs.Location = New System.Drawing.Point(169, 74)
        Me.txtInitialSurfaceToEggs.MaxLength = 6
        Me.txtInitialSurfaceToEggs.Name = "txtInitialSurfaceToEggs"
        Me.txtInitialSurfaceToEggs.Size = New System.Drawing.Size(52, 21)
        Me.txtInitialSurfaceToEggs.TabIndex = 3
        '
        'txtNneAbandonedCavities
        '
        Me.txtNneAbandonedCavities.Location = New System.Drawing.Point(189, 203)
        Me.txtNneAbandonedCavities.MaxLength = 2
        Me.txtNneAbandonedCavities.Name = "txtNneAbandonedCavities"
        Me.txtNneAbandonedCavities.Size = New System.Drawing.Size(32, 21)
        Me.txtNneAbandonedCavities.TabIndex = 9
        '
        'txtNneBodyPits
        '
        Me.txtNneBodyPits.Location = New System.Drawing.Point(189, 181)
        Me.txtNneBodyPits.MaxLength = 2
        Me.txtNneBodyPits.Name = "txtNneBodyPits"
        Me.txtNneBodyPits.Size = New System.Drawing.Size(32, 21)
        Me.txtNneBodyPits.TabIndex = 8
        '
        'lblNneAbandonedCavities
        '
        Me.lblNneAbandonedCavities.Location = New System.Drawing.Point(5, 205)
        Me.lblNneAbandonedCavities.Name = "lblNneAbandonedCavities"
        Me.lblNneAbandonedCavities.Size = New System.Drawing.Size(183, 14)
        Me.lblNneAbandonedCavities.Text = "# of Abandoned Egg Chambers:"
        '
        'lblNneBodyPits
        '
        Me.lblNneBodyPits.Location = New System.Drawing.Point(5, 186)
        Me.lblNneBodyPits.Name = "lblNneBodyPits"
        Me.lblNneBodyPits.Size = New System.Drawing.Size(147, 14)
        Me.lblNneBodyPits.Text = "# of Body Pits:"
        '
        'lblInitialSurfaceToEggs
        '
        Me.lblInitialSurfaceToEggs.Location = New System.Drawing.Point(12, 77)
        Me.lblInitialSurfaceToEggs.Name = "lblInitialSurfaceToEggs"
        Me.lblInitialSurfaceToEggs.Size = New System.Drawing.Size(147, 14)
        Me.lblInitialSurfaceToEggs.Text = "Dist to top of eggs (cm):"
        '
        'radVerifiedNest
        '
        Me.radVerifiedNest.Location = New System.Drawing.Point(5, 58)
        Me.radVerifiedNest.Name = "radVerifiedNest"
        Me.radVerifiedNest.Size = New System.Drawing.Size(123, 16)
        Me.radVerifiedNest.TabIndex = 2
        Me.radVerifiedNest.Text = "Verified Nest"
        '
        'radNotVerifiedNest
        '
        Me.radNotVerifiedNest.Location = New System.Drawing.Point(5, 37)
        Me.radNotVerifiedNest.Name = "radNotVerifiedNest"
        Me.radNotVerifiedNest.Size = New System.Drawing.Size(123, 16)
        Me.radNotVerifiedNest.TabIndex = 1
        Me.radNotVerifiedNest.Text = "Not Verified Nest"
        '
        'radNneFalseCrawl
        '
        Me.radNneFalseCrawl.Location = New System.Drawing.Point(5, 16)
        Me.radNneFalseCrawl.Name = "radNneFalseCrawl"
        Me.radNneFalseCrawl.Size = New System.Drawing.Size(123, 16)
        Me.radNneFalseCrawl.TabIndex = 0
        Me.radNneFalseCrawl.Text = "NNE (False Crawl)"
        '
        'lblActivityDetails
        '
        Me.lblActivityDetails.BackColor = System.Drawing.SystemColors.Control
        Me.lblActivityDetails.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblActivityDetails.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblActivityDetails.ForeColor = System.Drawing.Color.ForestGreen
        Me.lblActivityDetails.Location = New System.Drawing.Point(0, 0)
        Me.lblActivityDetails.Name = "lblActivityDetails"
        Me.lblActivityDetails.Size = New System.Drawing.Size(240, 13)
        Me.lblActivityDetails.Text = "Activity Details"
        Me.lblActivityDetails.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'pnlHatchlingData
        '
        Me.pnlHatchlingData.AutoScroll = True
        Me.pnlHatchlingData.Controls.Add(Me.lblDoNotInclude)
        Me.pnlHatchlingData.Controls.Add(Me.lblMarbleSized)
        Me.pnlHatchlingData.Controls.Add(Me.txtYolklessEggs)
        Me.pnlHatchlingData.Controls.Add(Me.lblYolklessEggs)
        Me.pnlHatchlingData.Controls.Add(Me.txtEggsDestroyed)
        Me.pnlHatchlingData.Controls.Add(Me.txtUnhatched)
        Me.pnlHatchlingData.Controls.Add(Me.lblUnhatched)
        Me.pnlHatchlingData.Controls.Add(Me.txtDeadPipped)
        Me.pnlHatchlingData.Controls.Add(Me.lblDeadPipped)
        Me.pnlHatchlingData.Controls.Add(Me.txtDeadInNest)
        Me.pnlHatchlingData.Controls.Add(Me.lblDeadInNest)
        Me.pnlHatchlingData.Controls.Add(Me.lblTotalEggs)
        Me.pnlHatchlingData.Controls.Add(Me.txtTotalEggs)
        Me.pnlHatchlingData.Controls.Add(Me.lblEggsDestroyed)
        Me.pnlHatchlingData.Controls.Add(Me.lblHatchlingDataDalvovioOnly1)
        Me.pnlHatchlingData.Controls.Add(Me.txtLivePipped)
        Me.pnlHatchlingData.Controls.Add(Me.txtHatchedShells)
        Me.pnlHatchlingData.Controls.Add(Me.lblHatchlingData)
        Me.pnlHatchlingData.Controls.Add(Me.txtLiveInNest)
        Me.pnlHatchlingData.Controls.Add(Me.lblLiveInNest)
        Me.pnlHatchlingData.Controls.Add(Me.lblHatchedShells)
        Me.pnlHatchlingData.Controls.Add(Me.lblLivePipped)
        Me.pnlHatchlingData.Location = New System.Drawing.Point(0, 68)
        Me.pnlHatchlingData.Name = "pnlHatchlingData"
        Me.pnlHatchlingData.Size = New System.Drawing.Size(240, 242)
        '
        'lblDoNotInclude
        '
        Me.lblDoNotInclude.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Italic)
        Me.lblDoNotInclude.ForeColor = System.Drawing.Color.Red
        Me.lblDoNotInclude.Location = New System.Drawing.Point(-3, 161)
        Me.lblDoNotInclude.Name = "lblDoNotInclude"
        Me.lblDoNotInclude.Size = New System.Drawing.Size(86, 68)
        Me.lblDoNotInclude.Text = "DO NOT include 'Live In Nest' and 'Dead In Nest' in Total Eggs sum"
        Me.lblDoNotInclude.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblMarbleSized
        '
        Me.lblMarbleSized.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Italic)
        Me.lblMarbleSized.ForeColor = System.Drawing.Color.Red
        Me.lblMarbleSized.Location = New System.Drawing.Point(104, 178)
        Me.lblMarbleSized.Name = "lblMarbleSized"
        Me.lblMarbleSized.Size = New System.Drawing.Size(135, 30)
        Me.lblMarbleSized.Text = "Marble-sized eggs DO NOT add to 'Total Eggs'"
        Me.lblMarbleSized.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtYolklessEggs
        '
        Me.txtYolklessEggs.Location = New System.Drawing.Point(197, 156)
        Me.txtYolklessEggs.MaxLength = 3
        Me.txtYolklessEggs.Name = "txtYolklessEggs"
        Me.txtYolklessEggs.Size = New System.Drawing.Size(28, 21)
        Me.txtYolklessEggs.TabIndex = 8
        '
        'lblYolklessEggs
        '
        Me.lblYolklessEggs.Location = New System.Drawing.Point(110, 160)
        Me.lblYolklessEggs.Name = "lblYolklessEggs"
        Me.lblYolklessEggs.Size = New System.Drawing.Size(89, 16)
        Me.lblYolklessEggs.Text = "Yolkless Eggs:"
        '
        'txtEggsDestroyed
        '
        Me.txtEggsDestroyed.Location = New System.Drawing.Point(197, 108)
        Me.txtEggsDestroyed.MaxLength = 3
        Me.txtEggsDestroyed.Name = "txtEggsDestroyed"
        Me.txtEggsDestroyed.Size = New System.Drawing.Size(28, 21)
        Me.txtEggsDestroyed.TabIndex = 6
        '
        'txtUnhatched
        '
        Me.txtUnhatched.Location = New System.Drawing.Point(197, 82)
        Me.txtUnhatched.MaxLength = 3
        Me.txtUnhatched.Name = "txtUnhatched"
        Me.txtUnhatched.Size = New System.Drawing.Size(28, 21)
        Me.txtUnhatched.TabIndex = 5
        '
        'lblUnhatched
        '
        Me.lblUnhatched.Location = New System.Drawing.Point(110, 86)
        Me.lblUnhatched.Name = "lblUnhatched"
        Me.lblUnhatched.Size = New System.Drawing.Size(89, 16)
        Me.lblUnhatched.Text = "Unhatched:"
        '
        'txtDeadPipped
        '
        Me.txtDeadPipped.Location = New System.Drawing.Point(197, 60)
        Me.txtDeadPipped.MaxLength = 3
        Me.txtDeadPipped.Name = "txtDeadPipped"
        Me.txtDeadPipped.Size = New System.Drawing.Size(28, 21)
        Me.txtDeadPipped.TabIndex = 4
        '
        'lblDeadPipped
        '
        Me.lblDeadPipped.Location = New System.Drawing.Point(110, 64)
        Me.lblDeadPipped.Name = "lblDeadPipped"
        Me.lblDeadPipped.Size = New System.Drawing.Size(89, 16)
        Me.lblDeadPipped.Text = "Dead Pipped:"
        '
        'txtDeadInNest
        '
        Me.txtDeadInNest.Location = New System.Drawing.Point(81, 38)
        Me.txtDeadInNest.MaxLength = 3
        Me.txtDeadInNest.Name = "txtDeadInNest"
        Me.txtDeadInNest.Size = New System.Drawing.Size(28, 21)
        Me.txtDeadInNest.TabIndex = 1
        '
        'lblDeadInNest
        '
        Me.lblDeadInNest.Location = New System.Drawing.Point(2, 42)
        Me.lblDeadInNest.Name = "lblDeadInNest"
        Me.lblDeadInNest.Size = New System.Drawing.Size(84, 16)
        Me.lblDeadInNest.Text = "Dead In Nest:"
        '
        'lblTotalEggs
        '
        Me.lblTotalEggs.BackColor = System.Drawing.SystemColors.Control
        Me.lblTotalEggs.Location = New System.Drawing.Point(110, 134)
        Me.lblTotalEggs.Name = "lblTotalEggs"
        Me.lblTotalEggs.Size = New System.Drawing.Size(85, 16)
        Me.lblTotalEggs.Text = "TOTAL Eggs:"
        '
        'txtTotalEggs
        '
        Me.txtTotalEggs.Location = New System.Drawing.Point(197, 130)
        Me.txtTotalEggs.MaxLength = 3
        Me.txtTotalEggs.Name = "txtTotalEggs"
        Me.txtTotalEggs.Size = New System.Drawing.Size(28, 21)
        Me.txtTotalEggs.TabIndex = 7
        '
        'lblEggsDestroyed
        '
        Me.lblEggsDestroyed.BackColor = System.Drawing.SystemColors.Control
        Me.lblEggsDestroyed.Location = New System.Drawing.Point(105, 112)
        Me.lblEggsDestroyed.Name = "lblEggsDestroyed"
        Me.lblEggsDestroyed.Size = New System.Drawing.Size(96, 16)
        Me.lblEggsDestroyed.Text = "Eggs Destroyed:"
        '
        'lblHatchlingDataDalvovioOnly1
        '
        Me.lblHatchlingDataDalvovioOnly1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblHatchlingDataDalvovioOnly1.BackColor = System.Drawing.SystemColors.Control
        Me.lblHatchlingDataDalvovioOnly1.Font = New System.Drawing.Font("Tahoma", 8.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.lblHatchlingDataDalvovioOnly1.ForeColor = System.Drawing.Color.ForestGreen
        Me.lblHatchlingDataDalvovioOnly1.Location = New System.Drawing.Point(0, 105)
        Me.lblHatchlingDataDalvovioOnly1.Name = "lblHatchlingDataDalvovioOnly1"
        Me.lblHatchlingDataDalvovioOnly1.Size = New System.Drawing.Size(240, 48)
        Me.lblHatchlingDataDalvovioOnly1.Text = "Dalvovio Only"
        '
        'txtLivePipped
        '
        Me.txtLivePipped.Location = New System.Drawing.Point(197, 38)
        Me.txtLivePipped.MaxLength = 3
        Me.txtLivePipped.Name = "txtLivePipped"
        Me.txtLivePipped.Size = New System.Drawing.Size(28, 21)
        Me.txtLivePipped.TabIndex = 12
        '
        'txtHatchedShells
        '
        Me.txtHatchedShells.Location = New System.Drawing.Point(197, 16)
        Me.txtHatchedShells.MaxLength = 3
        Me.txtHatchedShells.Name = "txtHatchedShells"
        Me.txtHatchedShells.Size = New System.Drawing.Size(28, 21)
        Me.txtHatchedShells.TabIndex = 3
        '
        'lblHatchlingData
        '
        Me.lblHatchlingData.BackColor = System.Drawing.SystemColors.Control
        Me.lblHatchlingData.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblHatchlingData.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblHatchlingData.ForeColor = System.Drawing.Color.ForestGreen
        Me.lblHatchlingData.Location = New System.Drawing.Point(0, 0)
        Me.lblHatchlingData.Name = "lblHatchlingData"
        Me.lblHatchlingData.Size = New System.Drawing.Size(240, 13)
        Me.lblHatchlingData.Text = "Hatchling Data"
        Me.lblHatchlingData.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtLiveInNest
        '
        Me.txtLiveInNest.Location = New System.Drawing.Point(81, 16)
        Me.txtLiveInNest.MaxLength = 3
        Me.txtLiveInNest.Name = "txtLiveInNest"
        Me.txtLiveInNest.Size = New System.Drawing.Size(28, 21)
        Me.txtLiveInNest.TabIndex = 0
        '
        'lblLiveInNest
        '
        Me.lblLiveInNest.Location = New System.Drawing.Point(3, 20)
        Me.lblLiveInNest.Name = "lblLiveInNest"
        Me.lblLiveInNest.Size = New System.Drawing.Size(79, 16)
        Me.lblLiveInNest.Text = "Live In Nest:"
        '
        'lblHatchedShells
        '
        Me.lblHatchedShells.Location = New System.Drawing.Point(110, 20)
        Me.lblHatchedShells.Name = "lblHatchedShells"
        Me.lblHatchedShells.Size = New System.Drawing.Size(89, 16)
        Me.lblHatchedShells.Text = "Hatched Shells:"
        '
        'lblLivePipped
        '
        Me.lblLivePipped.Location = New System.Drawing.Point(110, 42)
        Me.lblLivePipped.Name = "lblLivePipped"
        Me.lblLivePipped.Size = New System.Drawing.Size(89, 16)
        Me.lblLivePipped.Text = "Live Pipped:"
        '
        'pnlOverallComments
        '
        Me.pnlOverallComments.AutoScroll = True
        Me.pnlOverallComments.Controls.Add(Me.txtOverallComments)
        Me.pnlOverallComments.Controls.Add(Me.lblOverallCommentsLabel)
        Me.pnlOverallComments.Controls.Add(Me.lblOverallComments)
        Me.pnlOverallComments.Location = New System.Drawing.Point(0, 60)
        Me.pnlOverallComments.Name = "pnlOverallComments"
        Me.pnlOverallComments.Size = New System.Drawing.Size(240, 242)
        '
        'txtOverallComments
        '
        Me.txtOverallComments.Location = New System.Drawing.Point(3, 30)
        Me.txtOverallComments.MaxLength = 125
        Me.txtOverallComments.Multiline = True
        Me.txtOverallComments.Name = "txtOverallComments"
        Me.txtOverallComments.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtOverallComments.Size = New System.Drawing.Size(218, 101)
        Me.txtOverallComments.TabIndex = 0
        '
        'lblOverallCommentsLabel
        '
        Me.lblOverallCommentsLabel.Location = New System.Drawing.Point(3, 14)
        Me.lblOverallCommentsLabel.Name = "lblOverallCommentsLabel"
        Me.lblOverallCommentsLabel.Size = New System.Drawing.Size(150, 16)
        Me.lblOverallCommentsLabel.Text = "Overall Comments:"
        '
        'lblOverallComments
        '
        Me.lblOverallComments.BackColor = System.Drawing.SystemColors.Control
        Me.lblOverallComments.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblOverallComments.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblOverallComments.ForeColor = System.Drawing.Color.ForestGreen
        Me.lblOverallComments.Location = New System.Drawing.Point(0, 0)
        Me.lblOverallComments.Name = "lblOverallComments"
        Me.lblOverallComments.Size = New System.Drawing.Size(240, 13)
        Me.lblOverallComments.Text = "Overall Comments"
        Me.lblOverallComments.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'pnlNestCavityData
        '
        Me.pnlNestCavityData.AutoScroll = True
        Me.pnlNestCavityData.Controls.Add(Me.picNestCavityDiagram)
        Me.pnlNestCavityData.Controls.Add(Me.lblCavityWidthCm)
        Me.pnlNestCavityData.Controls.Add(Me.lblCavityWidthC)
        Me.pnlNestCavityData.Controls.Add(Me.txtCavityWidth)
        Me.pnlNestCavityData.Controls.Add(Me.lblCavityWidth)
        Me.pnlNestCavityData.Controls.Add(Me.lblSurfaceToBottomCm)
        Me.pnlNestCavityData.Controls.Add(Me.lblSurfaceToBottomB)
        Me.pnlNestCavityData.Controls.Add(Me.txtSurfaceToBottom)
        Me.pnlNestCavityData.Controls.Add(Me.lblSurfaceToBottom)
        Me.pnlNestCavityData.Controls.Add(Me.lblSurfaceToEggsCm)
        Me.pnlNestCavityData.Controls.Add(Me.lblSurfaceToEggsA)
        Me.pnlNestCavityData.Controls.Add(Me.txtSurfaceToEggs)
        Me.pnlNestCavityData.Controls.Add(Me.lblSurfaceToEggs)
        Me.pnlNestCavityData.Controls.Add(Me.lblNestCavityDataLbkOnly)
        Me.pnlNestCavityData.Controls.Add(Me.chkSandSampleTaken)
        Me.pnlNestCavityData.Controls.Add(Me.lblNestCavityData)
        Me.pnlNestCavityData.Location = New System.Drawing.Point(7, 53)
        Me.pnlNestCavityData.Name = "pnlNestCavityData"
        Me.pnlNestCavityData.Size = New System.Drawing.Size(240, 242)
        '
        'picNestCavityDiagram
        '
        Me.picNestCavityDiagram.Image = CType(resources.GetObject("picNestCavityDiagram.Image"), System.Drawing.Image)
        Me.picNestCavityDiagram.Location = New System.Drawing.Point(70, 94)
        Me.picNestCavityDiagram.Name = "picNestCavityDiagram"
        Me.picNestCavityDiagram.Size = New System.Drawing.Size(100, 102)
        '
        'lblCavityWidthCm
        '
        Me.lblCavityWidthCm.Location = New System.Drawing.Point(196, 70)
        Me.lblCavityWidthCm.Name = "lblCavityWidthCm"
        Me.lblCavityWidthCm.Size = New System.Drawing.Size(33, 14)
        Me.lblCavityWidthCm.Text = "(cm)"
        '
        'lblCavityWidthC
        '
        Me.lblCavityWidthC.Location = New System.Drawing.Point(113, 70)
        Me.lblCavityWidthC.Name = "lblCavityWidthC"
        Me.lblCavityWidthC.Size = New System.Drawing.Size(29, 14)
        Me.lblCavityWidthC.Text = "(C):"
        '
        'txtCavityWidth
        '
        Me.txtCavityWidth.Location = New System.Drawing.Point(142, 67)
        Me.txtCavityWidth.MaxLength = 6
        Me.txtCavityWidth.Name = "txtCavityWidth"
        Me.txtCavityWidth.Size = New System.Drawing.Size(52, 21)
        Me.txtCavityWidth.TabIndex = 2
        '
        'lblCavityWidth
        '
        Me.lblCavityWidth.Location = New System.Drawing.Point(3, 70)
        Me.lblCavityWidth.Name = "lblCavityWidth"
        Me.lblCavityWidth.Size = New System.Drawing.Size(116, 14)
        Me.lblCavityWidth.Text = "Cavity Width"
        '
        'lblSurfaceToBottomCm
        '
        Me.lblSurfaceToBottomCm.Location = New System.Drawing.Point(196, 45)
        Me.lblSurfaceToBottomCm.Name = "lblSurfaceToBottomCm"
        Me.lblSurfaceToBottomCm.Size = New System.Drawing.Size(33, 14)
        Me.lblSurfaceToBottomCm.Text = "(cm)"
        '
        'lblSurfaceToBottomB
        '
        Me.lblSurfaceToBottomB.Location = New System.Drawing.Point(113, 45)
        Me.lblSurfaceToBottomB.Name = "lblSurfaceToBottomB"
        Me.lblSurfaceToBottomB.Size = New System.Drawing.Size(29, 14)
        Me.lblSurfaceToBottomB.Text = "(B):"
        '
        'txtSurfaceToBottom
        '
        Me.txtSurfaceToBottom.Location = New System.Drawing.Point(142, 42)
        Me.txtSurfaceToBottom.MaxLength = 6
        Me.txtSurfaceToBottom.Name = "txtSurfaceToBottom"
        Me.txtSurfaceToBottom.Size = New System.Drawing.Size(52, 21)
        Me.txtSurfaceToBottom.TabIndex = 1
        '
        'lblSurfaceToBottom
        '
        Me.lblSurfaceToBottom.Location = New System.Drawing.Point(3, 45)
        Me.lblSurfaceToBottom.Name = "lblSurfaceToBottom"
        Me.lblSurfaceToBottom.Size = New System.Drawing.Size(116, 14)
        Me.lblSurfaceToBottom.Text = "Surface To Bottom"
        '
        'lblSurfaceToEggsCm
        '
        Me.lblSurfaceToEggsCm.Location = New System.Drawing.Point(196, 20)
        Me.lblSurfaceToEggsCm.Name = "lblSurfaceToEggsCm"
        Me.lblSurfaceToEggsCm.Size = New System.Drawing.Size(33, 14)
        Me.lblSurfaceToEggsCm.Text = "(cm)"
        '
        'lblSurfaceToEggsA
        '
        Me.lblSurfaceToEggsA.Location = New System.Drawing.Point(113, 20)
        Me.lblSurfaceToEggsA.Name = "lblSurfaceToEggsA"
        Me.lblSurfaceToEggsA.Size = New System.Drawing.Size(29, 14)
        Me.lblSurfaceToEggsA.Text = "(A):"
        '
        'txtSurfaceToEggs
        '
        Me.txtSurfaceToEggs.Location = New System.Drawing.Point(142, 17)
        Me.txtSurfaceToEggs.MaxLength = 6
        Me.txtSurfaceToEggs.Name = "txtSurfaceToEggs"
        Me.txtSurfaceToEggs.Size = New System.Drawing.Size(52, 21)
        Me.txtSurfaceToEggs.TabIndex = 0
        '
        'lblSurfaceToEggs
        '
        Me.lblSurfaceToEggs.Location = New System.Drawing.Point(3, 20)
        Me.lblSurfaceToEggs.Name = "lblSurfaceToEggs"
        Me.lblSurfaceToEggs.Size = New System.Drawing.Size(116, 14)
        Me.lblSurfaceToEggs.Text = "Surface To Eggs"
        '
        'lblNestCavityDataLbkOnly
        '
        Me.lblNestCavityDataLbkOnly.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNestCavityDataLbkOnly.BackColor = System.Drawing.SystemColors.Control
        Me.lblNestCavityDataLbkOnly.Font = New System.Drawing.Font("Tahoma", 8.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.lblNestCavityDataLbkOnly.ForeColor = System.Drawing.Color.ForestGreen
        Me.lblNestCavityDataLbkOnly.Location = New System.Drawing.Point(0, 199)
        Me.lblNestCavityDataLbkOnly.Name = "lblNestCavityDataLbkOnly"
        Me.lblNestCavityDataLbkOnly.Size = New System.Drawing.Size(240, 13)
        Me.lblNestCavityDataLbkOnly.Text = "LBK Only"
        Me.lblNestCavityDataLbkOnly.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'chkSandSampleTaken
        '
        Me.chkSandSampleTaken.Location = New System.Drawing.Point(2, 216)
        Me.chkSandSampleTaken.Name = "chkSandSampleTaken"
        Me.chkSandSampleTaken.Size = New System.Drawing.Size(204, 16)
        Me.chkSandSampleTaken.TabIndex = 3
        Me.chkSandSampleTaken.Text = "100g Sand Sample Taken"
        '
        'lblNestCavityData
        '
        Me.lblNestCavityData.BackColor = System.Drawing.SystemColors.Control
        Me.lblNestCavityData.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblNestCavityData.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblNestCavityData.ForeColor = System.Drawing.Color.ForestGreen
        Me.lblNestCavityData.Location = New System.Drawing.Point(0, 0)
        Me.lblNestCavityData.Name = "lblNestCavityData"
        Me.lblNestCavityData.Size = New System.Drawing.Size(240, 13)
        Me.lblNestCavityData.Text = "Nest Cavity Data"
        Me.lblNestCavityData.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'pnlHatchExcavationDates
        '
        Me.pnlHatchExcavationDates.AutoScroll = True
        Me.pnlHatchExcavationDates.Controls.Add(Me.picExcavationDateClear)
        Me.pnlHatchExcavationDates.Controls.Add(Me.picHatchDateClear)
        Me.pnlHatchExcavationDates.Controls.Add(Me.picDropDateClear)
        Me.pnlHatchExcavationDates.Controls.Add(Me.cboExcavatedByList)
        Me.pnlHatchExcavationDates.Controls.Add(Me.lblExcavatedBy)
        Me.pnlHatchExcavationDates.Controls.Add(Me.dtpExcavationDate)
        Me.pnlHatchExcavationDates.Controls.Add(Me.lblExcavationDate)
        Me.pnlHatchExcavationDates.Controls.Add(Me.dtpHatchDate)
        Me.pnlHatchExcavationDates.Controls.Add(Me.lblHatchDate)
        Me.pnlHatchExcavationDates.Controls.Add(Me.dtpDropDate)
        Me.pnlHatchExcavationDates.Controls.Add(Me.lblDropDate)
        Me.pnlHatchExcavationDates.Controls.Add(Me.lblHatchExcavationDates)
        Me.pnlHatchExcavationDates.Controls.Add(Me.chkDisorientation)
        Me.pnlHatchExcavationDates.Controls.Add(Me.txtAdditionalHatchDates)
        Me.pnlHatchExcavationDates.Controls.Add(Me.lblDisorientationDates)
        Me.pnlHatchExcavationDates.Controls.Add(Me.lblAdditionalHatchDates)
        Me.pnlHatchExcavationDates.Controls.Add(Me.txtDisorientationDates)
        Me.pnlHatchExcavationDates.Controls.Add(Me.lblDisorientationFormNotice)
        Me.pnlHatchExcavationDates.Location = New System.Drawing.Point(0, 57)
        Me.pnlHatchExcavationDates.Name = "pnlHatchExcavationDates"
        Me.pnlHatchExcavationDates.Size = New System.Drawing.Size(240, 242)
        '
        'picExcavationDateClear
        '
        Me.picExcavationDateClear.Image = CType(resources.GetObject("picExcavationDateClear.Image"), System.Drawing.Image)
        Me.picExcavationDateClear.Location = New System.Drawing.Point(107, 192)
        Me.picExcavationDateClear.Name = "picExcavationDateClear"
        Me.picExcavationDateClear.Size = New System.Drawing.Size(16, 16)
        '
        'picHatchDateClear
        '
        Me.picHatchDateClear.Image = CType(resources.GetObject("picHatchDateClear.Image"), System.Drawing.Image)
        Me.picHatchDateClear.Location = New System.Drawing.Point(107, 50)
        Me.picHatchDateClear.Name = "picHatchDateClear"
        Me.picHatchDateClear.Size = New System.Drawing.Size(16, 16)
        '
        'picDropDateClear
        '
        Me.picDropDateClear.Image = CType(resources.GetObject("picDropDateClear.Image"), System.Drawing.Image)
        Me.picDropDateClear.Location = New System.Drawing.Point(107, 22)
        Me.picDropDateClear.Name = "picDropDateClear"
        Me.picDropDateClear.Size = New System.Drawing.Size(16, 16)
        '
        'cboExcavatedByList
        '
        Me.cboExcavatedByList.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.cboExcavatedByList.Location = New System.Drawing.Point(84, 215)
        Me.cboExcavatedByList.Name = "cboExcavatedByList"
        Me.cboExcavatedByList.Size = New System.Drawing.Size(139, 22)
        Me.cboExcavatedByList.TabIndex = 6
        '
        'lblExcavatedBy
        '
        Me.lblExcavatedBy.Location = New System.Drawing.Point(3, 216)
        Me.lblExcavatedBy.Name = "lblExcavatedBy"
        Me.lblExcavatedBy.Size = New System.Drawing.Size(83, 16)
        Me.lblExcavatedBy.Text = "Excavated By:"
        '
        'dtpExcavationDate
        '
        Me.dtpExcavationDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpExcavationDate.Location = New System.Drawing.Point(123, 189)
        Me.dtpExcavationDate.Name = "dtpExcavationDate"
        Me.dtpExcavationDate.Size = New System.Drawing.Size(100, 22)
        Me.dtpExcavationDate.TabIndex = 5
        '
        'lblExcavationDate
        '
        Me.lblExcavationDate.Location = New System.Drawing.Point(3, 193)
        Me.lblExcavationDate.Name = "lblExcavationDate"
        Me.lblExcavationDate.Size = New System.Drawing.Size(106, 16)
        Me.lblExcavationDate.Text = "Excavation Date:"
        '
        'dtpHatchDate
        '
        Me.dtpHatchDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpHatchDate.Location = New System.Drawing.Point(123, 47)
        Me.dtpHatchDate.Name = "dtpHatchDate"
        Me.dtpHatchDate.Size = New System.Drawing.Size(100, 22)
        Me.dtpHatchDate.TabIndex = 1
        '
        'lblHatchDate
        '
        Me.lblHatchDate.Location = New System.Drawing.Point(3, 51)
        Me.lblHatchDate.Name = "lblHatchDate"
        Me.lblHatchDate.Size = New System.Drawing.Size(89, 16)
        Me.lblHatchDate.Text = "Hatch Date:"
        '
        'dtpDropDate
        '
        Me.dtpDropDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpDropDate.Location = New System.Drawing.Point(123, 19)
        Me.dtpDropDate.Name = "dtpDropDate"
        Me.dtpDropDate.Size = New System.Drawing.Size(100, 22)
        Me.dtpDropDate.TabIndex = 0
        '
        'lblDropDate
        '
        Me.lblDropDate.Location = New System.Drawing.Point(3, 23)
        Me.lblDropDate.Name = "lblDropDate"
        Me.lblDropDate.Size = New System.Drawing.Size(89, 16)
        Me.lblDropDate.Text = "Drop Date:"
        '
        'lblHatchExcavationDates
        '
        Me.lblHatchExcavationDates.BackColor = System.Drawing.SystemColors.Control
        Me.lblHatchExcavationDates.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblHatchExcavationDates.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblHatchExcavationDates.ForeColor = System.Drawing.Color.ForestGreen
        Me.lblHatchExcavationDates.Location = New System.Drawing.Point(0, 0)
        Me.lblHatchExcavationDates.Name = "lblHatchExcavationDates"
        Me.lblHatchExcavationDates.Size = New System.Drawing.Size(240, 13)
        Me.lblHatchExcavationDates.Text = "Hatch / Excavation Dates"
        Me.lblHatchExcavationDates.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'chkDisorientation
        '
        Me.chkDisorientation.Location = New System.Drawing.Point(2, 107)
        Me.chkDisorientation.Name = "chkDisorientation"
        Me.chkDisorientation.Size = New System.Drawing.Size(111, 16)
        Me.chkDisorientation.TabIndex = 3
        Me.chkDisorientation.Text = "Disorientation"
        '
        'txtAdditionalHatchDates
        '
        Me.txtAdditionalHatchDates.Location = New System.Drawing.Point(123, 75)
        Me.txtAdditionalHatchDates.MaxLength = 10
        Me.txtAdditionalHatchDates.Name = "txtAdditionalHatchDates"
        Me.txtAdditionalHatchDates.Size = New System.Drawing.Size(100, 21)
        Me.txtAdditionalHatchDates.TabIndex = 2
        '
        'lblDisorientationDates
        '
        Me.lblDisorientationDates.Location = New System.Drawing.Point(20, 129)
        Me.lblDisorientationDates.Name = "lblDisorientationDates"
        Me.lblDisorientationDates.Size = New System.Drawing.Size(54, 16)
        Me.lblDisorientationDates.Text = "Date(s):"
        '
        'lblAdditionalHatchDates
        '
        Me.lblAdditionalHatchDates.Location = New System.Drawing.Point(3, 79)
        Me.lblAdditionalHatchDates.Name = "lblAdditionalHatchDates"
        Me.lblAdditionalHatchDates.Size = New System.Drawing.Size(116, 16)
        Me.lblAdditionalHatchDates.Text = "Add'l Hatch Date(s):"
        '
        'txtDisorientationDates
        '
        Me.txtDisorientationDates.Location = New System.Drawing.Point(76, 125)
        Me.txtDisorientationDates.MaxLength = 10
        Me.txtDisorientationDates.Name = "txtDisorientationDates"
        Me.txtDisorientationDates.Size = New System.Drawing.Size(147, 21)
        Me.txtDisorientationDates.TabIndex = 4
        '
        'lblDisorientationFormNotice
        '
        Me.lblDisorientationFormNotice.Font = New System.Drawing.Font("Tahoma", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.lblDisorientationFormNotice.ForeColor = System.Drawing.Color.Red
        Me.lblDisorientationFormNotice.Location = New System.Drawing.Point(3, 147)
        Me.lblDisorientationFormNotice.Name = "lblDisorientationFormNotice"
        Me.lblDisorientationFormNotice.Size = New System.Drawing.Size(234, 27)
        Me.lblDisorientationFormNotice.Text = "Fill out, copy, and attach disorientation form"
        Me.lblDisorientationFormNotice.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'pnlHumanDamage
        '
        Me.pnlHumanDamage.AutoScroll = True
        Me.pnlHumanDamage.Controls.Add(Me.chkWereEggsRemoved)
        Me.pnlHumanDamage.Controls.Add(Me.lblHumanDamage)
        Me.pnlHumanDamage.Controls.Add(Me.chkVandalized)
        Me.pnlHumanDamage.Controls.Add(Me.txtPoachedDates)
        Me.pnlHumanDamage.Controls.Add(Me.lblVandalizedDates)
        Me.pnlHumanDamage.Controls.Add(Me.lblPoachedDates)
        Me.pnlHumanDamage.Controls.Add(Me.txtVandalizedDates)
        Me.pnlHumanDamage.Controls.Add(Me.chkPoached)
        Me.pnlHumanDamage.Controls.Add(Me.lblTypeOfVandalism)
        Me.pnlHumanDamage.Controls.Add(Me.txtTypeOfVandalism)
        Me.pnlHumanDamage.Location = New System.Drawing.Point(16, 39)
        Me.pnlHumanDamage.Name = "pnlHumanDamage"
        Me.pnlHumanDamage.Size = New System.Drawing.Size(240, 242)
        '
        'chkWereEggsRemoved
        '
        Me.chkWereEggsRemoved.Location = New System.Drawing.Point(21, 141)
        Me.chkWereEggsRemoved.Name = "chkWereEggsRemoved"
        Me.chkWereEggsRemoved.Size = New System.Drawing.Size(111, 16)
        Me.chkWereEggsRemoved.TabIndex = 6
        Me.chkWereEggsRemoved.Text = "Eggs Removed"
        '
        'lblHumanDamage
        '
        Me.lblHumanDamage.BackColor = System.Drawing.SystemColors.Control
        Me.lblHumanDamage.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblHumanDamage.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblHumanDamage.ForeColor = System.Drawing.Color.ForestGreen
        Me.lblHumanDamage.Location = New System.Drawing.Point(0, 0)
        Me.lblHumanDamage.Name = "lblHumanDamage"
        Me.lblHumanDamage.Size = New System.Drawing.Size(240, 13)
        Me.lblHumanDamage.Text = "Human Damage"
        Me.lblHumanDamage.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'chkVandalized
        '
        Me.chkVandalized.Location = New System.Drawing.Point(2, 16)
        Me.chkVandalized.Name = "chkVandalized"
        Me.chkVandalized.Size = New System.Drawing.Size(111, 16)
        Me.chkVandalized.TabIndex = 0
        Me.chkVandalized.Text = "Vandalized"
        '
        'txtPoachedDates
        '
        Me.txtPoachedDates.Location = New System.Drawing.Point(76, 114)
        Me.txtPoachedDates.MaxLength = 25
        Me.txtPoachedDates.Name = "txtPoachedDates"
        Me.txtPoachedDates.Size = New System.Drawing.Size(155, 21)
        Me.txtPoachedDates.TabIndex = 5
        '
        'lblVandalizedDates
        '
        Me.lblVandalizedDates.Location = New System.Drawing.Point(20, 38)
        Me.lblVandalizedDates.Name = "lblVandalizedDates"
        Me.lblVandalizedDates.Size = New System.Drawing.Size(54, 16)
        Me.lblVandalizedDates.Text = "Date(s):"
        '
        'lblPoachedDates
        '
        Me.lblPoachedDates.Location = New System.Drawing.Point(20, 118)
        Me.lblPoachedDates.Name = "lblPoachedDates"
        Me.lblPoachedDates.Size = New System.Drawing.Size(54, 16)
        Me.lblPoachedDates.Text = "Date(s):"
        '
        'txtVandalizedDates
        '
        Me.txtVandalizedDates.Location = New System.Drawing.Point(76, 34)
        Me.txtVandalizedDates.MaxLength = 25
        Me.txtVandalizedDates.Name = "txtVandalizedDates"
        Me.txtVandalizedDates.Size = New System.Drawing.Size(155, 21)
        Me.txtVandalizedDates.TabIndex = 2
        '
        'chkPoached
        '
        Me.chkPoached.Location = New System.Drawing.Point(2, 96)
        Me.chkPoached.Name = "chkPoached"
        Me.chkPoached.Size = New System.Drawing.Size(111, 16)
        Me.chkPoached.TabIndex = 4
        Me.chkPoached.Text = "Poached"
        '
        'lblTypeOfVandalism
        '
        Me.lblTypeOfVandalism.Location = New System.Drawing.Point(20, 61)
        Me.lblTypeOfVandalism.Name = "lblTypeOfVandalism"
        Me.lblTypeOfVandalism.Size = New System.Drawing.Size(54, 16)
        Me.lblTypeOfVandalism.Text = "Type:"
        '
        'txtTypeOfVandalism
        '
        Me.txtTypeOfVandalism.Location = New System.Drawing.Point(76, 58)
        Me.txtTypeOfVandalism.MaxLength = 25
        Me.txtTypeOfVandalism.Name = "txtTypeOfVandalism"
        Me.txtTypeOfVandalism.Size = New System.Drawing.Size(155, 21)
        Me.txtTypeOfVandalism.TabIndex = 3
        '
        'pnlWaterDamage
        '
        Me.pnlWaterDamage.AutoScroll = True
        Me.pnlWaterDamage.Controls.Add(Me.lblNestWashedOutDates)
        Me.pnlWaterDamage.Controls.Add(Me.lblStandingWaterDates)
        Me.pnlWaterDamage.Controls.Add(Me.lblStakeLossDates)
        Me.pnlWaterDamage.Controls.Add(Me.chkNestWashedOut)
        Me.pnlWaterDamage.Controls.Add(Me.chkStandingWater)
        Me.pnlWaterDamage.Controls.Add(Me.chkStakeLoss)
        Me.pnlWaterDamage.Controls.Add(Me.txtNestWashedOutDates)
        Me.pnlWaterDamage.Controls.Add(Me.txtStandingWaterDates)
        Me.pnlWaterDamage.Controls.Add(Me.txtStakeLossDates)
        Me.pnlWaterDamage.Controls.Add(Me.chkNestWashedOver)
        Me.pnlWaterDamage.Controls.Add(Me.lblWaterDamage)
        Me.pnlWaterDamage.Controls.Add(Me.txtNestWashedOverDates)
        Me.pnlWaterDamage.Controls.Add(Me.lblNestWashedOverDates)
        Me.pnlWaterDamage.Location = New System.Drawing.Point(37, 65)
        Me.pnlWaterDamage.Name = "pnlWaterDamage"
        Me.pnlWaterDamage.Size = New System.Drawing.Size(240, 242)
        '
        'lblNestWashedOutDates
        '
        Me.lblNestWashedOutDates.Location = New System.Drawing.Point(16, 188)
        Me.lblNestWashedOutDates.Name = "lblNestWashedOutDates"
        Me.lblNestWashedOutDates.Size = New System.Drawing.Size(54, 16)
        Me.lblNestWashedOutDates.Text = "Date(s):"
        '
        'lblStandingWaterDates
        '
        Me.lblStandingWaterDates.Location = New System.Drawing.Point(16, 138)
        Me.lblStandingWaterDates.Name = "lblStandingWaterDates"
        Me.lblStandingWaterDates.Size = New System.Drawing.Size(54, 16)
        Me.lblStandingWaterDates.Text = "Date(s):"
        '
        'lblStakeLossDates
        '
        Me.lblStakeLossDates.Location = New System.Drawing.Point(16, 88)
        Me.lblStakeLossDates.Name = "lblStakeLossDates"
        Me.lblStakeLossDates.Size = New System.Drawing.Size(54, 16)
        Me.lblStakeLossDates.Text = "Date(s):"
        '
        'chkNestWashedOut
        '
        Me.chkNestWashedOut.Location = New System.Drawing.Point(2, 166)
        Me.chkNestWashedOut.Name = "chkNestWashedOut"
        Me.chkNestWashedOut.Size = New System.Drawing.Size(146, 16)
        Me.chkNestWashedOut.TabIndex = 6
        Me.chkNestWashedOut.Text = "Partial/Total Washout"
        '
        'chkStandingWater
        '
        Me.chkStandingWater.Location = New System.Drawing.Point(2, 116)
        Me.chkStandingWater.Name = "chkStandingWater"
        Me.chkStandingWater.Size = New System.Drawing.Size(137, 16)
        Me.chkStandingWater.TabIndex = 4
        Me.chkStandingWater.Text = "Standing Water"
        '
        'chkStakeLoss
        '
        Me.chkStakeLoss.Location = New System.Drawing.Point(2, 66)
        Me.chkStakeLoss.Name = "chkStakeLoss"
        Me.chkStakeLoss.Size = New System.Drawing.Size(137, 16)
        Me.chkStakeLoss.TabIndex = 2
        Me.chkStakeLoss.Text = "Stake Loss"
        '
        'txtNestWashedOutDates
        '
        Me.txtNestWashedOutDates.Location = New System.Drawing.Point(71, 185)
        Me.txtNestWashedOutDates.MaxLength = 25
        Me.txtNestWashedOutDates.Name = "txtNestWashedOutDates"
        Me.txtNestWashedOutDates.Size = New System.Drawing.Size(148, 21)
        Me.txtNestWashedOutDates.TabIndex = 7
        '
        'txtStandingWaterDates
        '
        Me.txtStandingWaterDates.Location = New System.Drawing.Point(71, 134)
        Me.txtStandingWaterDates.MaxLength = 25
        Me.txtStandingWaterDates.Name = "txtStandingWaterDates"
        Me.txtStandingWaterDates.Size = New System.Drawing.Size(148, 21)
        Me.txtStandingWaterDates.TabIndex = 5
        '
        'txtStakeLossDates
        '
        Me.txtStakeLossDates.Location = New System.Drawing.Point(71, 85)
        Me.txtStakeLossDates.MaxLength = 25
        Me.txtStakeLossDates.Name = "txtStakeLossDates"
        Me.txtStakeLossDates.Size = New System.Drawing.Size(148, 21)
        Me.txtStakeLossDates.TabIndex = 3
        '
        'chkNestWashedOver
        '
        Me.chkNestWashedOver.Location = New System.Drawing.Point(2, 16)
        Me.chkNestWashedOver.Name = "chkNestWashedOver"
        Me.chkNestWashedOver.Size = New System.Drawing.Size(137, 16)
        Me.chkNestWashedOver.TabIndex = 0
        Me.chkNestWashedOver.Text = "Nest Washed Over"
        '
        'lblWaterDamage
        '
        Me.lblWaterDamage.BackColor = System.Drawing.SystemColors.Control
        Me.lblWaterDamage.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblWaterDamage.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblWaterDamage.ForeColor = System.Drawing.Color.ForestGreen
        Me.lblWaterDamage.Location = New System.Drawing.Point(0, 0)
        Me.lblWaterDamage.Name = "lblWaterDamage"
        Me.lblWaterDamage.Size = New System.Drawing.Size(240, 13)
        Me.lblWaterDamage.Text = "Water Damage"
        Me.lblWaterDamage.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtNestWashedOverDates
        '
        Me.txtNestWashedOverDates.Location = New System.Drawing.Point(71, 35)
        Me.txtNestWashedOverDates.MaxLength = 25
        Me.txtNestWashedOverDates.Name = "txtNestWashedOverDates"
        Me.txtNestWashedOverDates.Size = New System.Drawing.Size(148, 21)
        Me.txtNestWashedOverDates.TabIndex = 1
        '
        'lblNestWashedOverDates
        '
        Me.lblNestWashedOverDates.Location = New System.Drawing.Point(16, 38)
        Me.lblNestWashedOverDates.Name = "lblNestWashedOverDates"
        Me.lblNestWashedOverDates.Size = New System.Drawing.Size(54, 16)
        Me.lblNestWashedOverDates.Text = "Date(s):"
        '
        'pnlNestPredation
        '
        Me.pnlNestPredation.AutoScroll = True
        Me.pnlNestPredation.Controls.Add(Me.picRootDamageDateClear)
        Me.pnlNestPredation.Controls.Add(Me.cboRootDamageEffectList)
        Me.pnlNestPredation.Controls.Add(Me.lblRootDamageEffect)
        Me.pnlNestPredation.Controls.Add(Me.lblRootDamageEggs)
        Me.pnlNestPredation.Controls.Add(Me.txtRootDamageEggs)
        Me.pnlNestPredation.Controls.Add(Me.dtpRootDamageDate)
        Me.pnlNestPredation.Controls.Add(Me.chkRootDamage)
        Me.pnlNestPredation.Controls.Add(Me.lblRootDamageDate)
        Me.pnlNestPredation.Controls.Add(Me.lblRootDamage)
        Me.pnlNestPredation.Controls.Add(Me.cboPredator4List)
        Me.pnlNestPredation.Controls.Add(Me.txtPredation4Eggs)
        Me.pnlNestPredation.Controls.Add(Me.txtPredation4Dates)
        Me.pnlNestPredation.Controls.Add(Me.cboPredator3List)
        Me.pnlNestPredation.Controls.Add(Me.txtPredation3Eggs)
        Me.pnlNestPredation.Controls.Add(Me.txtPredation3Dates)
        Me.pnlNestPredation.Controls.Add(Me.cboPredator2List)
        Me.pnlNestPredation.Controls.Add(Me.txtPredation2Eggs)
        Me.pnlNestPredation.Controls.Add(Me.txtPredation2Dates)
        Me.pnlNestPredation.Controls.Add(Me.cboPredator1List)
        Me.pnlNestPredation.Controls.Add(Me.chkPredated)
        Me.pnlNestPredation.Controls.Add(Me.lblNestPredation)
        Me.pnlNestPredation.Controls.Add(Me.txtPredation1Eggs)
        Me.pnlNestPredation.Controls.Add(Me.lblPredationEggs)
        Me.pnlNestPredation.Controls.Add(Me.lblPredator)
        Me.pnlNestPredation.Controls.Add(Me.txtPredation1Dates)
        Me.pnlNestPredation.Controls.Add(Me.lblPredationDate)
        Me.pnlNestPredation.Location = New System.Drawing.Point(0, 37)
        Me.pnlNestPredation.Name = "pnlNestPredation"
        Me.pnlNestPredation.Size = New System.Drawing.Size(240, 242)
        '
        'picRootDamageDateClear
        '
        Me.picRootDamageDateClear.Image = CType(resources.GetObject("picRootDamageDateClear.Image"), System.Drawing.Image)
        Me.picRootDamageDateClear.Location = New System.Drawing.Point(77, 176)
        Me.picRootDamageDateClear.Name = "picRootDamageDateClear"
        Me.picRootDamageDateClear.Size = New System.Drawing.Size(16, 16)
        '
        'cboRootDamageEffectList
        '
        Me.cboRootDamageEffectList.Location = New System.Drawing.Point(93, 196)
        Me.cboRootDamageEffectList.Name = "cboRootDamageEffectList"
        Me.cboRootDamageEffectList.Size = New System.Drawing.Size(132, 22)
        Me.cboRootDamageEffectList.TabIndex = 15
        '
        'lblRootDamageEffect
        '
        Me.lblRootDamageEffect.Location = New System.Drawing.Point(17, 197)
        Me.lblRootDamageEffect.Name = "lblRootDamageEffect"
        Me.lblRootDamageEffect.Size = New System.Drawing.Size(53, 16)
        Me.lblRootDamageEffect.Text = "Effect:"
        '
        'lblRootDamageEggs
        '
        Me.lblRootDamageEggs.Location = New System.Drawing.Point(17, 221)
        Me.lblRootDamageEggs.Name = "lblRootDamageEggs"
        Me.lblRootDamageEggs.Size = New System.Drawing.Size(38, 16)
        Me.lblRootDamageEggs.Text = "Eggs:"
        '
        'txtRootDamageEggs
        '
        Me.txtRootDamageEggs.Location = New System.Drawing.Point(93, 218)
        Me.txtRootDamageEggs.MaxLength = 3
        Me.txtRootDamageEggs.Name = "txtRootDamageEggs"
        Me.txtRootDamageEggs.Size = New System.Drawing.Size(28, 21)
        Me.txtRootDamageEggs.TabIndex = 16
        '
        'dtpRootDamageDate
        '
        Me.dtpRootDamageDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpRootDamageDate.Location = New System.Drawing.Point(93, 173)
        Me.dtpRootDamageDate.Name = "dtpRootDamageDate"
        Me.dtpRootDamageDate.Size = New System.Drawing.Size(98, 22)
        Me.dtpRootDamageDate.TabIndex = 14
        '
        'chkRootDamage
        '
        Me.chkRootDamage.Location = New System.Drawing.Point(2, 157)
        Me.chkRootDamage.Name = "chkRootDamage"
        Me.chkRootDamage.Size = New System.Drawing.Size(111, 16)
        Me.chkRootDamage.TabIndex = 13
        Me.chkRootDamage.Text = "Root Damage"
        '
        'lblRootDamageDate
        '
        Me.lblRootDamageDate.Location = New System.Drawing.Point(16, 176)
        Me.lblRootDamageDate.Name = "lblRootDamageDate"
        Me.lblRootDamageDate.Size = New System.Drawing.Size(38, 16)
        Me.lblRootDamageDate.Text = "Date:"
        '
        'lblRootDamage
        '
        Me.lblRootDamage.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblRootDamage.BackColor = System.Drawing.SystemColors.Control
        Me.lblRootDamage.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblRootDamage.ForeColor = System.Drawing.Color.ForestGreen
        Me.lblRootDamage.Location = New System.Drawing.Point(0, 141)
        Me.lblRootDamage.Name = "lblRootDamage"
        Me.lblRootDamage.Size = New System.Drawing.Size(240, 13)
        Me.lblRootDamage.Text = "Root Damage"
        Me.lblRootDamage.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'cboPredator4List
        '
        Me.cboPredator4List.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.cboPredator4List.Location = New System.Drawing.Point(93, 115)
        Me.cboPredator4List.Name = "cboPredator4List"
        Me.cboPredator4List.Size = New System.Drawing.Size(98, 22)
        Me.cboPredator4List.TabIndex = 11
        '
        'txtPredation4Eggs
        '
        Me.txtPredation4Eggs.Location = New System.Drawing.Point(197, 115)
        Me.txtPredation4Eggs.MaxLength = 3
        Me.txtPredation4Eggs.Name = "txtPredation4Eggs"
        Me.txtPredation4Eggs.Size = New System.Drawing.Size(28, 21)
        Me.txtPredation4Eggs.TabIndex = 12
        '
        'txtPredation4Dates
        '
        Me.txtPredation4Dates.Location = New System.Drawing.Point(16, 115)
        Me.txtPredation4Dates.MaxLength = 25
        Me.txtPredation4Dates.Name = "txtPredation4Dates"
        Me.txtPredation4Dates.Size = New System.Drawing.Size(71, 21)
        Me.txtPredation4Dates.TabIndex = 10
        '
        'cboPredator3List
        '
        Me.cboPredator3List.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.cboPredator3List.Location = New System.Drawing.Point(93, 93)
        Me.cboPredator3List.Name = "cboPredator3List"
        Me.cboPredator3List.Size = New System.Drawing.Size(98, 22)
        Me.cboPredator3List.TabIndex = 8
        '
        'txtPredation3Eggs
        '
        Me.txtPredation3Eggs.Location = New System.Drawing.Point(197, 93)
        Me.txtPredation3Eggs.MaxLength = 3
        Me.txtPredation3Eggs.Name = "txtPredation3Eggs"
        Me.txtPredation3Eggs.Size = New System.Drawing.Size(28, 21)
        Me.txtPredation3Eggs.TabIndex = 9
        '
        'txtPredation3Dates
        '
        Me.txtPredation3Dates.Location = New System.Drawing.Point(16, 93)
        Me.txtPredation3Dates.MaxLength = 25
        Me.txtPredation3Dates.Name = "txtPredation3Dates"
        Me.txtPredation3Dates.Size = New System.Drawing.Size(71, 21)
        Me.txtPredation3Dates.TabIndex = 7
        '
        'cboPredator2List
        '
        Me.cboPredator2List.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.cboPredator2List.Location = New System.Drawing.Point(93, 71)
        Me.cboPredator2List.Name = "cboPredator2List"
        Me.cboPredator2List.Size = New System.Drawing.Size(98, 22)
        Me.cboPredator2List.TabIndex = 6
        '
        'txtPredation2Eggs
        '
        Me.txtPredation2Eggs.Location = New System.Drawing.Point(197, 71)
        Me.txtPredation2Eggs.MaxLength = 3
        Me.txtPredation2Eggs.Name = "txtPredation2Eggs"
        Me.txtPredation2Eggs.Size = New System.Drawing.Size(28, 21)
        Me.txtPredation2Eggs.TabIndex = 9
        '
        'txtPredation2Dates
        '
        Me.txtPredation2Dates.Location = New System.Drawing.Point(16, 71)
        Me.txtPredation2Dates.MaxLength = 25
        Me.txtPredation2Dates.Name = "txtPredation2Dates"
        Me.txtPredation2Dates.Size = New System.Drawing.Size(71, 21)
        Me.txtPredation2Dates.TabIndex = 4
        '
        'cboPredator1List
        '
        Me.cboPredator1List.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.cboPredator1List.Location = New System.Drawing.Point(93, 49)
        Me.cboPredator1List.Name = "cboPredator1List"
        Me.cboPredator1List.Size = New System.Drawing.Size(98, 22)
        Me.cboPredator1List.TabIndex = 2
        '
        'chkPredated
        '
        Me.chkPredated.Location = New System.Drawing.Point(2, 16)
        Me.chkPredated.Name = "chkPredated"
        Me.chkPredated.Size = New System.Drawing.Size(111, 16)
        Me.chkPredated.TabIndex = 0
        Me.chkPredated.Text = "Predated"
        '
        'lblNestPredation
        '
        Me.lblNestPredation.BackColor = System.Drawing.SystemColors.Control
        Me.lblNestPredation.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblNestPredation.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblNestPredation.ForeColor = System.Drawing.Color.ForestGreen
        Me.lblNestPredation.Location = New System.Drawing.Point(0, 0)
        Me.lblNestPredation.Name = "lblNestPredation"
        Me.lblNestPredation.Size = New System.Drawing.Size(240, 13)
        Me.lblNestPredation.Text = "Nest Predation"
        Me.lblNestPredation.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtPredation1Eggs
        '
        Me.txtPredation1Eggs.Location = New System.Drawing.Point(197, 49)
        Me.txtPredation1Eggs.MaxLength = 3
        Me.txtPredation1Eggs.Name = "txtPredation1Eggs"
        Me.txtPredation1Eggs.Size = New System.Drawing.Size(28, 21)
        Me.txtPredation1Eggs.TabIndex = 3
        '
        'lblPredationEggs
        '
        Me.lblPredationEggs.Location = New System.Drawing.Point(197, 33)
        Me.lblPredationEggs.Name = "lblPredationEggs"
        Me.lblPredationEggs.Size = New System.Drawing.Size(38, 16)
        Me.lblPredationEggs.Text = "Eggs:"
        '
        'lblPredator
        '
        Me.lblPredator.Location = New System.Drawing.Point(93, 33)
        Me.lblPredator.Name = "lblPredator"
        Me.lblPredator.Size = New System.Drawing.Size(55, 16)
        Me.lblPredator.Text = "Predator:"
        '
        'txtPredation1Dates
        '
        Me.txtPredation1Dates.Location = New System.Drawing.Point(16, 49)
        Me.txtPredation1Dates.MaxLength = 25
        Me.txtPredation1Dates.Name = "txtPredation1Dates"
        Me.txtPredation1Dates.Size = New System.Drawing.Size(71, 21)
        Me.txtPredation1Dates.TabIndex = 1
        '
        'lblPredationDate
        '
        Me.lblPredationDate.Location = New System.Drawing.Point(16, 33)
        Me.lblPredationDate.Name = "lblPredationDate"
        Me.lblPredationDate.Size = New System.Drawing.Size(54, 16)
        Me.lblPredationDate.Text = "Date(s):"
        '
        'pnlTagNumbers
        '
        Me.pnlTagNumbers.AutoScroll = True
        Me.pnlTagNumbers.Controls.Add(Me.lblAttachCopyOfTagForm)
        Me.pnlTagNumbers.Controls.Add(Me.txtTurtleNumber)
        Me.pnlTagNumbers.Controls.Add(Me.lblTurtleNumber)
        Me.pnlTagNumbers.Controls.Add(Me.lblTagNumbersDalvovioOnly)
        Me.pnlTagNumbers.Controls.Add(Me.txtPitTagNumber)
        Me.pnlTagNumbers.Controls.Add(Me.lblPitTagNumber)
        Me.pnlTagNumbers.Controls.Add(Me.txtRightFrontFlipperTagNumber)
        Me.pnlTagNumbers.Controls.Add(Me.lblRightFrontFlipperTagNumber)
        Me.pnlTagNumbers.Controls.Add(Me.pnlTagNumberHeader)
        Me.pnlTagNumbers.Controls.Add(Me.txtLeftFrontFlipperTagNumber)
        Me.pnlTagNumbers.Controls.Add(Me.lblLeftFrontFlipperTagNumber)
        Me.pnlTagNumbers.Location = New System.Drawing.Point(7, 66)
        Me.pnlTagNumbers.Name = "pnlTagNumbers"
        Me.pnlTagNumbers.Size = New System.Drawing.Size(240, 242)
        '
        'lblAttachCopyOfTagForm
        '
        Me.lblAttachCopyOfTagForm.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblAttachCopyOfTagForm.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Italic)
        Me.lblAttachCopyOfTagForm.ForeColor = System.Drawing.Color.Red
        Me.lblAttachCopyOfTagForm.Location = New System.Drawing.Point(0, 98)
        Me.lblAttachCopyOfTagForm.Name = "lblAttachCopyOfTagForm"
        Me.lblAttachCopyOfTagForm.Size = New System.Drawing.Size(240, 17)
        Me.lblAttachCopyOfTagForm.Text = "Attach copy of Tag Form"
        Me.lblAttachCopyOfTagForm.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtTurtleNumber
        '
        Me.txtTurtleNumber.Location = New System.Drawing.Point(69, 141)
        Me.txtTurtleNumber.MaxLength = 50
        Me.txtTurtleNumber.Name = "txtTurtleNumber"
        Me.txtTurtleNumber.Size = New System.Drawing.Size(156, 21)
        Me.txtTurtleNumber.TabIndex = 4
        '
        'lblTurtleNumber
        '
        Me.lblTurtleNumber.Location = New System.Drawing.Point(3, 144)
        Me.lblTurtleNumber.Name = "lblTurtleNumber"
        Me.lblTurtleNumber.Size = New System.Drawing.Size(60, 16)
        Me.lblTurtleNumber.Text = "Turtle #:"
        '
        'lblTagNumbersDalvovioOnly
        '
        Me.lblTagNumbersDalvovioOnly.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTagNumbersDalvovioOnly.BackColor = System.Drawing.SystemColors.Control
        Me.lblTagNumbersDalvovioOnly.Font = New System.Drawing.Font("Tahoma", 8.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.lblTagNumbersDalvovioOnly.ForeColor = System.Drawing.Color.ForestGreen
        Me.lblTagNumbersDalvovioOnly.Location = New System.Drawing.Point(0, 125)
        Me.lblTagNumbersDalvovioOnly.Name = "lblTagNumbersDalvovioOnly"
        Me.lblTagNumbersDalvovioOnly.Size = New System.Drawing.Size(240, 13)
        Me.lblTagNumbersDalvovioOnly.Text = "Dalvovio Only"
        Me.lblTagNumbersDalvovioOnly.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtPitTagNumber
        '
        Me.txtPitTagNumber.Location = New System.Drawing.Point(69, 66)
        Me.txtPitTagNumber.MaxLength = 50
        Me.txtPitTagNumber.Name = "txtPitTagNumber"
        Me.txtPitTagNumber.Size = New System.Drawing.Size(156, 21)
        Me.txtPitTagNumber.TabIndex = 2
        '
        'lblPitTagNumber
        '
        Me.lblPitTagNumber.Location = New System.Drawing.Point(3, 69)
        Me.lblPitTagNumber.Name = "lblPitTagNumber"
        Me.lblPitTagNumber.Size = New System.Drawing.Size(45, 16)
        Me.lblPitTagNumber.Text = "PIT #:"
        '
        'txtRightFrontFlipperTagNumber
        '
        Me.txtRightFrontFlipperTagNumber.Location = New System.Drawing.Point(69, 41)
        Me.txtRightFrontFlipperTagNumber.MaxLength = 50
        Me.txtRightFrontFlipperTagNumber.Name = "txtRightFrontFlipperTagNumber"
        Me.txtRightFrontFlipperTagNumber.Size = New System.Drawing.Size(156, 21)
        Me.txtRightFrontFlipperTagNumber.TabIndex = 1
        '
        'lblRightFrontFlipperTagNumber
        '
        Me.lblRightFrontFlipperTagNumber.Location = New System.Drawing.Point(3, 44)
        Me.lblRightFrontFlipperTagNumber.Name = "lblRightFrontFlipperTagNumber"
        Me.lblRightFrontFlipperTagNumber.Size = New System.Drawing.Size(31, 16)
        Me.lblRightFrontFlipperTagNumber.Text = "RFF:"
        '
        'pnlTagNumberHeader
        '
        Me.pnlTagNumberHeader.Controls.Add(Me.lblCaseyKey)
        Me.pnlTagNumberHeader.Controls.Add(Me.lblTagNumbers)
        Me.pnlTagNumberHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTagNumberHeader.Location = New System.Drawing.Point(0, 0)
        Me.pnlTagNumberHeader.Name = "pnlTagNumberHeader"
        Me.pnlTagNumberHeader.Size = New System.Drawing.Size(240, 13)
        '
        'lblCaseyKey
        '
        Me.lblCaseyKey.BackColor = System.Drawing.SystemColors.Control
        Me.lblCaseyKey.Font = New System.Drawing.Font("Tahoma", 8.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.lblCaseyKey.ForeColor = System.Drawing.Color.ForestGreen
        Me.lblCaseyKey.Location = New System.Drawing.Point(120, 0)
        Me.lblCaseyKey.Name = "lblCaseyKey"
        Me.lblCaseyKey.Size = New System.Drawing.Size(120, 13)
        Me.lblCaseyKey.Text = "(Casey Key)"
        '
        'lblTagNumbers
        '
        Me.lblTagNumbers.BackColor = System.Drawing.SystemColors.Control
        Me.lblTagNumbers.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblTagNumbers.ForeColor = System.Drawing.Color.ForestGreen
        Me.lblTagNumbers.Location = New System.Drawing.Point(0, 0)
        Me.lblTagNumbers.Name = "lblTagNumbers"
        Me.lblTagNumbers.Size = New System.Drawing.Size(120, 13)
        Me.lblTagNumbers.Text = "Tag Numbers"
        Me.lblTagNumbers.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtLeftFrontFlipperTagNumber
        '
        Me.txtLeftFrontFlipperTagNumber.Location = New System.Drawing.Point(69, 16)
        Me.txtLeftFrontFlipperTagNumber.MaxLength = 50
        Me.txtLeftFrontFlipperTagNumber.Name = "txtLeftFrontFlipperTagNumber"
        Me.txtLeftFrontFlipperTagNumber.Size = New System.Drawing.Size(156, 21)
        Me.txtLeftFrontFlipperTagNumber.TabIndex = 0
        '
        'lblLeftFrontFlipperTagNumber
        '
        Me.lblLeftFrontFlipperTagNumber.Location = New System.Drawing.Point(3, 19)
        Me.lblLeftFrontFlipperTagNumber.Name = "lblLeftFrontFlipperTagNumber"
        Me.lblLeftFrontFlipperTagNumber.Size = New System.Drawing.Size(31, 16)
        Me.lblLeftFrontFlipperTagNumber.Text = "LFF:"
        '
        'pnlInitialActivityComments
        '
        Me.pnlInitialActivityComments.AutoScroll = True
        Me.pnlInitialActivityComments.Controls.Add(Me.txtInitialActivityComments)
        Me.pnlInitialActivityComments.Controls.Add(Me.lblInitialActivityCommentsLabel)
        Me.pnlInitialActivityComments.Controls.Add(Me.lblInitialActivityComments)
        Me.pnlInitialActivityComments.Location = New System.Drawing.Point(17, 80)
        Me.pnlInitialActivityComments.Name = "pnlInitialActivityComments"
        Me.pnlInitialActivityComments.Size = New System.Drawing.Size(240, 242)
        '
        'txtInitialActivityComments
        '
        Me.txtInitialActivityComments.Location = New System.Drawing.Point(3, 30)
        Me.txtInitialActivityComments.MaxLength = 125
        Me.txtInitialActivityComments.Multiline = True
        Me.txtInitialActivityComments.Name = "txtInitialActivityComments"
        Me.txtInitialActivityComments.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtInitialActivityComments.Size = New System.Drawing.Size(218, 101)
        Me.txtInitialActivityComments.TabIndex = 0
        '
        'lblInitialActivityCommentsLabel
        '
        Me.lblInitialActivityCommentsLabel.Location = New System.Drawing.Point(3, 14)
        Me.lblInitialActivityCommentsLabel.Name = "lblInitialActivityCommentsLabel"
        Me.lblInitialActivityCommentsLabel.Size = New System.Drawing.Size(150, 16)
        Me.lblInitialActivityCommentsLabel.Text = "Initial Activity Comments:"
        '
        'lblInitialActivityComments
        '
        Me.lblInitialActivityComments.BackColor = System.Drawing.SystemColors.Control
        Me.lblInitialActivityComments.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblInitialActivityComments.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblInitialActivityComments.ForeColor = System.Drawing.Color.ForestGreen
        Me.lblInitialActivityComments.Location = New System.Drawing.Point(0, 0)
        Me.lblInitialActivityComments.Name = "lblInitialActivityComments"
        Me.lblInitialActivityComments.Size = New System.Drawing.Size(240, 13)
        Me.lblInitialActivityComments.Text = "Initial Activity Comments"
        Me.lblInitialActivityComments.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'pnlIfRelocated
        '
        Me.pnlIfRelocated.AutoScroll = True
        Me.pnlIfRelocated.Controls.Add(Me.picRelocationDateClear)
        Me.pnlIfRelocated.Controls.Add(Me.txtRelocatedLongitude)
        Me.pnlIfRelocated.Controls.Add(Me.lbl82_2)
        Me.pnlIfRelocated.Controls.Add(Me.txtRelocatedLatitude)
        Me.pnlIfRelocated.Controls.Add(Me.lbl27_2)
        Me.pnlIfRelocated.Controls.Add(Me.lblNewLat_Lon)
        Me.pnlIfRelocated.Controls.Add(Me.lblReasonForRelocation)
        Me.pnlIfRelocated.Controls.Add(Me.txtNewLocation)
        Me.pnlIfRelocated.Controls.Add(Me.lblNewLocation)
        Me.pnlIfRelocated.Controls.Add(Me.dtpRelocationDate)
        Me.pnlIfRelocated.Controls.Add(Me.lblRelocationDate)
        Me.pnlIfRelocated.Controls.Add(Me.chkRelocated)
        Me.pnlIfRelocated.Controls.Add(Me.txtNumberEggsDestroyed)
        Me.pnlIfRelocated.Controls.Add(Me.txtNumberEggsRelocated)
        Me.pnlIfRelocated.Controls.Add(Me.lblNumberEggsDestroyed)
        Me.pnlIfRelocated.Controls.Add(Me.lblNumberEggsRelocated)
        Me.pnlIfRelocated.Controls.Add(Me.radRelocationPredation)
        Me.pnlIfRelocated.Controls.Add(Me.radRelocationMeanHighWater)
        Me.pnlIfRelocated.Controls.Add(Me.radRelocationWashingOut)
        Me.pnlIfRelocated.Controls.Add(Me.lblIfRelocated)
        Me.pnlIfRelocated.Location = New System.Drawing.Point(0, 61)
        Me.pnlIfRelocated.Name = "pnlIfRelocated"
        Me.pnlIfRelocated.Size = New System.Drawing.Size(240, 242)
        '
        'picRelocationDateClear
        '
        Me.picRelocationDateClear.Image = CType(resources.GetObject("picRelocationDateClear.Image"), System.Drawing.Image)
        Me.picRelocationDateClear.Location = New System.Drawing.Point(97, 37)
        Me.picRelocationDateClear.Name = "picRelocationDateClear"
        Me.picRelocationDateClear.Size = New System.Drawing.Size(16, 16)
        '
        'txtRelocatedLongitude
        '
        Me.txtRelocatedLongitude.Location = New System.Drawing.Point(181, 83)
        Me.txtRelocatedLongitude.MaxLength = 5
        Me.txtRelocatedLongitude.Name = "txtRelocatedLongitude"
        Me.txtRelocatedLongitude.Size = New System.Drawing.Size(43, 21)
        Me.txtRelocatedLongitude.TabIndex = 4
        '
        'lbl82_2
        '
        Me.lbl82_2.Location = New System.Drawing.Point(156, 86)
        Me.lbl82_2.Name = "lbl82_2"
        Me.lbl82_2.Size = New System.Drawing.Size(29, 16)
        Me.lbl82_2.Text = "-82."
        '
        'txtRelocatedLatitude
        '
        Me.txtRelocatedLatitude.Location = New System.Drawing.Point(105, 83)
        Me.txtRelocatedLatitude.MaxLength = 5
        Me.txtRelocatedLatitude.Name = "txtRelocatedLatitude"
        Me.txtRelocatedLatitude.Size = New System.Drawing.Size(43, 21)
        Me.txtRelocatedLatitude.TabIndex = 3
        '
        'lbl27_2
        '
        Me.lbl27_2.Location = New System.Drawing.Point(84, 86)
        Me.lbl27_2.Name = "lbl27_2"
        Me.lbl27_2.Size = New System.Drawing.Size(24, 16)
        Me.lbl27_2.Text = "27."
        '
        'lblNewLat_Lon
        '
        Me.lblNewLat_Lon.Location = New System.Drawing.Point(3, 86)
        Me.lblNewLat_Lon.Name = "lblNewLat_Lon"
        Me.lblNewLat_Lon.Size = New System.Drawing.Size(78, 16)
        Me.lblNewLat_Lon.Text = "New Lat/Lon:"
        '
        'lblReasonForRelocation
        '
        Me.lblReasonForRelocation.Location = New System.Drawing.Point(3, 159)
        Me.lblReasonForRelocation.Name = "lblReasonForRelocation"
        Me.lblReasonForRelocation.Size = New System.Drawing.Size(141, 14)
        Me.lblReasonForRelocation.Text = "Reason for Relocation:"
        '
        'txtNewLocation
        '
        Me.txtNewLocation.Location = New System.Drawing.Point(89, 59)
        Me.txtNewLocation.MaxLength = 33
        Me.txtNewLocation.Name = "txtNewLocation"
        Me.txtNewLocation.Size = New System.Drawing.Size(135, 21)
        Me.txtNewLocation.TabIndex = 2
        '
        'lblNewLocation
        '
        Me.lblNewLocation.Location = New System.Drawing.Point(3, 62)
        Me.lblNewLocation.Name = "lblNewLocation"
        Me.lblNewLocation.Size = New System.Drawing.Size(88, 14)
        Me.lblNewLocation.Text = "New Location:"
        '
        'dtpRelocationDate
        '
        Me.dtpRelocationDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpRelocationDate.Location = New System.Drawing.Point(113, 34)
        Me.dtpRelocationDate.Name = "dtpRelocationDate"
        Me.dtpRelocationDate.Size = New System.Drawing.Size(111, 22)
        Me.dtpRelocationDate.TabIndex = 1
        '
        'lblRelocationDate
        '
        Me.lblRelocationDate.Location = New System.Drawing.Point(3, 38)
        Me.lblRelocationDate.Name = "lblRelocationDate"
        Me.lblRelocationDate.Size = New System.Drawing.Size(103, 16)
        Me.lblRelocationDate.Text = "Relocation Date:"
        '
        'chkRelocated
        '
        Me.chkRelocated.Location = New System.Drawing.Point(2, 16)
        Me.chkRelocated.Name = "chkRelocated"
        Me.chkRelocated.Size = New System.Drawing.Size(111, 16)
        Me.chkRelocated.TabIndex = 0
        Me.chkRelocated.Text = "Relocated"
        '
        'txtNumberEggsDestroyed
        '
        Me.txtNumberEggsDestroyed.Location = New System.Drawing.Point(181, 131)
        Me.txtNumberEggsDestroyed.MaxLength = 3
        Me.txtNumberEggsDestroyed.Name = "txtNumberEggsDestroyed"
        Me.txtNumberEggsDestroyed.Size = New System.Drawing.Size(43, 21)
        Me.txtNumberEggsDestroyed.TabIndex = 6
        '
        'txtNumberEggsRelocated
        '
        Me.txtNumberEggsRelocated.Location = New System.Drawing.Point(181, 107)
        Me.txtNumberEggsRelocated.MaxLength = 3
        Me.txtNumberEggsRelocated.Name = "txtNumberEggsRelocated"
        Me.txtNumberEggsRelocated.Size = New System.Drawing.Size(43, 21)
        Me.txtNumberEggsRelocated.TabIndex = 5
        '
        'lblNumberEggsDestroyed
        '
        Me.lblNumberEggsDestroyed.Location = New System.Drawing.Point(3, 134)
        Me.lblNumberEggsDestroyed.Name = "lblNumberEggsDestroyed"
        Me.lblNumberEggsDestroyed.Size = New System.Drawing.Size(171, 14)
        Me.lblNumberEggsDestroyed.Text = "Number of Eggs Destroyed:"
        '
        'lblNumberEggsRelocated
        '
        Me.lblNumberEggsRelocated.Location = New System.Drawing.Point(3, 111)
        Me.lblNumberEggsRelocated.Name = "lblNumberEggsRelocated"
        Me.lblNumberEggsRelocated.Size = New System.Drawing.Size(171, 14)
        Me.lblNumberEggsRelocated.Text = "Number of Eggs Relocated:"
        '
        'radRelocationPredation
        '
        Me.radRelocationPredation.Location = New System.Drawing.Point(24, 196)
        Me.radRelocationPredation.Name = "radRelocationPredation"
        Me.radRelocationPredation.Size = New System.Drawing.Size(123, 16)
        Me.radRelocationPredation.TabIndex = 8
        Me.radRelocationPredation.Text = "Predation"
        '
        'radRelocationMeanHighWater
        '
        Me.radRelocationMeanHighWater.Location = New System.Drawing.Point(24, 177)
        Me.radRelocationMeanHighWater.Name = "radRelocationMeanHighWater"
        Me.radRelocationMeanHighWater.Size = New System.Drawing.Size(123, 16)
        Me.radRelocationMeanHighWater.TabIndex = 7
        Me.radRelocationMeanHighWater.Text = "Mean High Water"
        '
        'radRelocationWashingOut
        '
        Me.radRelocationWashingOut.Location = New System.Drawing.Point(24, 215)
        Me.radRelocationWashingOut.Name = "radRelocationWashingOut"
        Me.radRelocationWashingOut.Size = New System.Drawing.Size(123, 16)
        Me.radRelocationWashingOut.TabIndex = 9
        Me.radRelocationWashingOut.Text = "Washing Out"
        '
        'lblIfRelocated
        '
        Me.lblIfRelocated.BackColor = System.Drawing.SystemColors.Control
        Me.lblIfRelocated.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblIfRelocated.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblIfRelocated.ForeColor = System.Drawing.Color.ForestGreen
        Me.lblIfRelocated.Location = New System.Drawing.Point(0, 0)
        Me.lblIfRelocated.Name = "lblIfRelocated"
        Me.lblIfRelocated.Size = New System.Drawing.Size(240, 13)
        Me.lblIfRelocated.Text = "If Relocated"
        Me.lblIfRelocated.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'pnlBasicData
        '
        Me.pnlBasicData.AutoScroll = True
        Me.pnlBasicData.Controls.Add(Me.picDateClear)
        Me.pnlBasicData.Controls.Add(Me.lblObserver)
        Me.pnlBasicData.Controls.Add(Me.txtLongitude)
        Me.pnlBasicData.Controls.Add(Me.lbl82_1)
        Me.pnlBasicData.Controls.Add(Me.txtLatitude)
        Me.pnlBasicData.Controls.Add(Me.lbl27_1)
        Me.pnlBasicData.Controls.Add(Me.lblLat_Lon)
        Me.pnlBasicData.Controls.Add(Me.txtFeetSouth)
        Me.pnlBasicData.Controls.Add(Me.lblFeetSouth)
        Me.pnlBasicData.Controls.Add(Me.txtDnrMonumentNumber)
        Me.pnlBasicData.Controls.Add(Me.lblDnrMonumentNumber)
        Me.pnlBasicData.Controls.Add(Me.txtCondoResortParkName)
        Me.pnlBasicData.Controls.Add(Me.lblCondoResortParkName)
        Me.pnlBasicData.Controls.Add(Me.txtAddress)
        Me.pnlBasicData.Controls.Add(Me.lblAddress)
        Me.pnlBasicData.Controls.Add(Me.cboSpeciesList)
        Me.pnlBasicData.Controls.Add(Me.lblSpecies)
        Me.pnlBasicData.Controls.Add(Me.txtZone)
        Me.pnlBasicData.Controls.Add(Me.cboKeyList)
        Me.pnlBasicData.Controls.Add(Me.lblKey_Zone)
        Me.pnlBasicData.Controls.Add(Me.txtNestFcNumber)
        Me.pnlBasicData.Controls.Add(Me.lblNestFcNumber)
        Me.pnlBasicData.Controls.Add(Me.dtpDate)
        Me.pnlBasicData.Controls.Add(Me.lblDate)
        Me.pnlBasicData.Controls.Add(Me.lblBasicData)
        Me.pnlBasicData.Controls.Add(Me.cboObserverList)
        Me.pnlBasicData.Controls.Add(Me.lnkObserver)
        Me.pnlBasicData.Location = New System.Drawing.Point(0, 34)
        Me.pnlBasicData.Name = "pnlBasicData"
        Me.pnlBasicData.Size = New System.Drawing.Size(240, 242)
        '
        'picDateClear
        '
        Me.picDateClear.Image = CType(resources.GetObject("picDateClear.Image"), System.Drawing.Image)
        Me.picDateClear.Location = New System.Drawing.Point(53, 42)
        Me.picDateClear.Name = "picDateClear"
        Me.picDateClear.Size = New System.Drawing.Size(16, 16)
        '
        'lblObserver
        '
        Me.lblObserver.Location = New System.Drawing.Point(3, 64)
        Me.lblObserver.Name = "lblObserver"
        Me.lblObserver.Size = New System.Drawing.Size(58, 16)
        Me.lblObserver.Text = "Observer:"
        '
        'txtLongitude
        '
        Me.txtLongitude.Location = New System.Drawing.Point(181, 221)
        Me.txtLongitude.MaxLength = 5
        Me.txtLongitude.Name = "txtLongitude"
        Me.txtLongitude.Size = New System.Drawing.Size(43, 21)
        Me.txtLongitude.TabIndex = 11
        '
        'lbl82_1
        '
        Me.lbl82_1.Location = New System.Drawing.Point(156, 224)
        Me.lbl82_1.Name = "lbl82_1"
        Me.lbl82_1.Size = New System.Drawing.Size(29, 16)
        Me.lbl82_1.Text = "-82."
        '
        'txtLatitude
        '
        Me.txtLatitude.Location = New System.Drawing.Point(105, 221)
        Me.txtLatitude.MaxLength = 5
        Me.txtLatitude.Name = "txtLatitude"
        Me.txtLatitude.Size = New System.Drawing.Size(43, 21)
        Me.txtLatitude.TabIndex = 10
        '
        'lbl27_1
        '
        Me.lbl27_1.Location = New System.Drawing.Point(84, 224)
        Me.lbl27_1.Name = "lbl27_1"
        Me.lbl27_1.Size = New System.Drawing.Size(24, 16)
        Me.lbl27_1.Text = "27."
        '
        'lblLat_Lon
        '
        Me.lblLat_Lon.Location = New System.Drawing.Point(3, 224)
        Me.lblLat_Lon.Name = "lblLat_Lon"
        Me.lblLat_Lon.Size = New System.Drawing.Size(76, 16)
        Me.lblLat_Lon.Text = "GPS Lat/Lon:"
        '
        'txtFeetSouth
        '
        Me.txtFeetSouth.Location = New System.Drawing.Point(105, 198)
        Me.txtFeetSouth.MaxLength = 5
        Me.txtFeetSouth.Name = "txtFeetSouth"
        Me.txtFeetSouth.Size = New System.Drawing.Size(119, 21)
        Me.txtFeetSouth.TabIndex = 9
        '
        'lblFeetSouth
        '
        Me.lblFeetSouth.Location = New System.Drawing.Point(3, 201)
        Me.lblFeetSouth.Name = "lblFeetSouth"
        Me.lblFeetSouth.Size = New System.Drawing.Size(103, 16)
        Me.lblFeetSouth.Text = "Feet S. of FDEP:"
        '
        'txtDnrMonumentNumber
        '
        Me.txtDnrMonumentNumber.Location = New System.Drawing.Point(105, 175)
        Me.txtDnrMonumentNumber.MaxLength = 5
        Me.txtDnrMonumentNumber.Name = "txtDnrMonumentNumber"
        Me.txtDnrMonumentNumber.Size = New System.Drawing.Size(119, 21)
        Me.txtDnrMonumentNumber.TabIndex = 8
        '
        'lblDnrMonumentNumber
        '
        Me.lblDnrMonumentNumber.Location = New System.Drawing.Point(3, 178)
        Me.lblDnrMonumentNumber.Name = "lblDnrMonumentNumber"
        Me.lblDnrMonumentNumber.Size = New System.Drawing.Size(103, 16)
        Me.lblDnrMonumentNumber.Text = "FDEP Monument:"
        '
        'txtCondoResortParkName
        '
        Me.txtCondoResortParkName.Location = New System.Drawing.Point(82, 152)
        Me.txtCondoResortParkName.MaxLength = 50
        Me.txtCondoResortParkName.Name = "txtCondoResortParkName"
        Me.txtCondoResortParkName.Size = New System.Drawing.Size(142, 21)
        Me.txtCondoResortParkName.TabIndex = 7
        '
        'lblCondoResortParkName
        '
        Me.lblCondoResortParkName.Location = New System.Drawing.Point(3, 155)
        Me.lblCondoResortParkName.Name = "lblCondoResortParkName"
        Me.lblCondoResortParkName.Size = New System.Drawing.Size(85, 16)
        Me.lblCondoResortParkName.Text = "Condo/Hotel:"
        '
        'txtAddress
        '
        Me.txtAddress.Location = New System.Drawing.Point(69, 129)
        Me.txtAddress.MaxLength = 52
        Me.txtAddress.Name = "txtAddress"
        Me.txtAddress.Size = New System.Drawing.Size(155, 21)
        Me.txtAddress.TabIndex = 6
        '
        'lblAddress
        '
        Me.lblAddress.Location = New System.Drawing.Point(3, 132)
        Me.lblAddress.Name = "lblAddress"
        Me.lblAddress.Size = New System.Drawing.Size(60, 16)
        Me.lblAddress.Text = "Address:"
        '
        'cboSpeciesList
        '
        Me.cboSpeciesList.Location = New System.Drawing.Point(69, 107)
        Me.cboSpeciesList.Name = "cboSpeciesList"
        Me.cboSpeciesList.Size = New System.Drawing.Size(155, 22)
        Me.cboSpeciesList.TabIndex = 5
        '
        'lblSpecies
        '
        Me.lblSpecies.Location = New System.Drawing.Point(3, 109)
        Me.lblSpecies.Name = "lblSpecies"
        Me.lblSpecies.Size = New System.Drawing.Size(60, 16)
        Me.lblSpecies.Text = "Species:"
        '
        'txtZone
        '
        Me.txtZone.Location = New System.Drawing.Point(149, 85)
        Me.txtZone.MaxLength = 6
        Me.txtZone.Name = "txtZone"
        Me.txtZone.Size = New System.Drawing.Size(75, 21)
        Me.txtZone.TabIndex = 4
        '
        'cboKeyList
        '
        Me.cboKeyList.Location = New System.Drawing.Point(69, 85)
        Me.cboKeyList.Name = "cboKeyList"
        Me.cboKeyList.Size = New System.Drawing.Size(74, 22)
        Me.cboKeyList.TabIndex = 3
        '
        'lblKey_Zone
        '
        Me.lblKey_Zone.Location = New System.Drawing.Point(3, 87)
        Me.lblKey_Zone.Name = "lblKey_Zone"
        Me.lblKey_Zone.Size = New System.Drawing.Size(67, 16)
        Me.lblKey_Zone.Text = "Key/Zone:"
        '
        'txtNestFcNumber
        '
        Me.txtNestFcNumber.Location = New System.Drawing.Point(69, 16)
        Me.txtNestFcNumber.MaxLength = 25
        Me.txtNestFcNumber.Name = "txtNestFcNumber"
        Me.txtNestFcNumber.Size = New System.Drawing.Size(155, 21)
        Me.txtNestFcNumber.TabIndex = 0
        '
        'lblNestFcNumber
        '
        Me.lblNestFcNumber.Location = New System.Drawing.Point(3, 19)
        Me.lblNestFcNumber.Name = "lblNestFcNumber"
        Me.lblNestFcNumber.Size = New System.Drawing.Size(67, 16)
        Me.lblNestFcNumber.Text = "Nest/FC #:"
        '
        'dtpDate
        '
        Me.dtpDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpDate.Location = New System.Drawing.Point(69, 39)
        Me.dtpDate.Name = "dtpDate"
        Me.dtpDate.Size = New System.Drawing.Size(155, 22)
        Me.dtpDate.TabIndex = 1
        '
        'lblDate
        '
        Me.lblDate.Location = New System.Drawing.Point(3, 42)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Size = New System.Drawing.Size(42, 16)
        Me.lblDate.Text = "Date:"
        '
        'lblBasicData
        '
        Me.lblBasicData.BackColor = System.Drawing.SystemColors.Control
        Me.lblBasicData.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblBasicData.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblBasicData.ForeColor = System.Drawing.Color.ForestGreen
        Me.lblBasicData.Location = New System.Drawing.Point(0, 0)
        Me.lblBasicData.Name = "lblBasicData"
        Me.lblBasicData.Size = New System.Drawing.Size(240, 13)
        Me.lblBasicData.Text = "Basic Data"
        Me.lblBasicData.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'cboObserverList
        '
        Me.cboObserverList.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.cboObserverList.Location = New System.Drawing.Point(69, 63)
        Me.cboObserverList.Name = "cboObserverList"
        Me.cboObserverList.Size = New System.Drawing.Size(155, 22)
        Me.cboObserverList.TabIndex = 2
        '
        'lnkObserver
        '
        Me.lnkObserver.Location = New System.Drawing.Point(2, 75)
        Me.lnkObserver.Name = "lnkObserver"
        Me.lnkObserver.Size = New System.Drawing.Size(60, 16)
        Me.lnkObserver.TabIndex = 3
        Me.lnkObserver.Text = "Observer:"
        Me.lnkObserver.Visible = False
        '
        'pnlNestTreatment
        '
        Me.pnlNestTreatment.AutoScroll = True
        Me.pnlNestTreatment.Controls.Add(Me.lblNestTreatmentDalvovioOnly)
        Me.pnlNestTreatment.Controls.Add(Me.cboFinalTreatmentList)
        Me.pnlNestTreatment.Controls.Add(Me.lblFinalTreatment)
        Me.pnlNestTreatment.Controls.Add(Me.cboInitialTreatmentList)
        Me.pnlNestTreatment.Controls.Add(Me.lblInitialTreatment)
        Me.pnlNestTreatment.Controls.Add(Me.cboCageTypeList)
        Me.pnlNestTreatment.Controls.Add(Me.lblWhenCaged)
        Me.pnlNestTreatment.Controls.Add(Me.lblCageType)
        Me.pnlNestTreatment.Controls.Add(Me.dtpCagedDate)
        Me.pnlNestTreatment.Controls.Add(Me.chkCaged)
        Me.pnlNestTreatment.Controls.Add(Me.radCagedAfterPredation)
        Me.pnlNestTreatment.Controls.Add(Me.radCagedBeforePredation)
        Me.pnlNestTreatment.Controls.Add(Me.lblNestTreatment)
        Me.pnlNestTreatment.Controls.Add(Me.picCagedDateClear)
        Me.pnlNestTreatment.Controls.Add(Me.lblCagedDate)
        Me.pnlNestTreatment.Location = New System.Drawing.Point(0, 34)
        Me.pnlNestTreatment.Name = "pnlNestTreatment"
        Me.pnlNestTreatment.Size = New System.Drawing.Size(240, 242)
        '
        'lblNestTreatmentDalvovioOnly
        '
        Me.lblNestTreatmentDalvovioOnly.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNestTreatmentDalvovioOnly.BackColor = System.Drawing.SystemColors.Control
        Me.lblNestTreatmentDalvovioOnly.Font = New System.Drawing.Font("Tahoma", 8.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.lblNestTreatmentDalvovioOnly.ForeColor = System.Drawing.Color.ForestGreen
        Me.lblNestTreatmentDalvovioOnly.Location = New System.Drawing.Point(0, 158)
        Me.lblNestTreatmentDalvovioOnly.Name = "lblNestTreatmentDalvovioOnly"
        Me.lblNestTreatmentDalvovioOnly.Size = New System.Drawing.Size(240, 13)
        Me.lblNestTreatmentDalvovioOnly.Text = "Dalvovio Only"
        Me.lblNestTreatmentDalvovioOnly.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'cboFinalTreatmentList
        '
        Me.cboFinalTreatmentList.Location = New System.Drawing.Point(104, 199)
        Me.cboFinalTreatmentList.Name = "cboFinalTreatmentList"
        Me.cboFinalTreatmentList.Size = New System.Drawing.Size(120, 22)
        Me.cboFinalTreatmentList.TabIndex = 6
        '
        'lblFinalTreatment
        '
        Me.lblFinalTreatment.Location = New System.Drawing.Point(5, 202)
        Me.lblFinalTreatment.Name = "lblFinalTreatment"
        Me.lblFinalTreatment.Size = New System.Drawing.Size(98, 14)
        Me.lblFinalTreatment.Text = "Final Treatment:"
        '
        'cboInitialTreatmentList
        '
        Me.cboInitialTreatmentList.Location = New System.Drawing.Point(104, 177)
        Me.cboInitialTreatmentList.Name = "cboInitialTreatmentList"
        Me.cboInitialTreatmentList.Size = New System.Drawing.Size(120, 22)
        Me.cboInitialTreatmentList.TabIndex = 5
        '
        'lblInitialTreatment
        '
        Me.lblInitialTreatment.Location = New System.Drawing.Point(5, 180)
        Me.lblInitialTreatment.Name = "lblInitialTreatment"
        Me.lblInitialTreatment.Size = New System.Drawing.Size(101, 14)
        Me.lblInitialTreatment.Text = "Initial Treatment:"
        '
        'cboCageTypeList
        '
        Me.cboCageTypeList.Location = New System.Drawing.Point(104, 59)
        Me.cboCageTypeList.Name = "cboCageTypeList"
        Me.cboCageTypeList.Size = New System.Drawing.Size(120, 22)
        Me.cboCageTypeList.TabIndex = 2
        '
        'lblWhenCaged
        '
        Me.lblWhenCaged.Location = New System.Drawing.Point(12, 86)
        Me.lblWhenCaged.Name = "lblWhenCaged"
        Me.lblWhenCaged.Size = New System.Drawing.Size(103, 14)
        Me.lblWhenCaged.Text = "When Caged"
        '
        'lblCageType
        '
        Me.lblCageType.Location = New System.Drawing.Point(12, 62)
        Me.lblCageType.Name = "lblCageType"
        Me.lblCageType.Size = New System.Drawing.Size(86, 14)
        Me.lblCageType.Text = "Type of Cage:"
        '
        'dtpCagedDate
        '
        Me.dtpCagedDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpCagedDate.Location = New System.Drawing.Point(104, 34)
        Me.dtpCagedDate.Name = "dtpCagedDate"
        Me.dtpCagedDate.Size = New System.Drawing.Size(82, 22)
        Me.dtpCagedDate.TabIndex = 1
        '
        'chkCaged
        '
        Me.chkCaged.Location = New System.Drawing.Point(2, 16)
        Me.chkCaged.Name = "chkCaged"
        Me.chkCaged.Size = New System.Drawing.Size(111, 16)
        Me.chkCaged.TabIndex = 0
        Me.chkCaged.Text = "Caged"
        '
        'radCagedAfterPredation
        '
        Me.radCagedAfterPredation.Location = New System.Drawing.Point(33, 123)
        Me.radCagedAfterPredation.Name = "radCagedAfterPredation"
        Me.radCagedAfterPredation.Size = New System.Drawing.Size(123, 16)
        Me.radCagedAfterPredation.TabIndex = 4
        Me.radCagedAfterPredation.Text = "After Predation"
        '
        'radCagedBeforePredation
        '
        Me.radCagedBeforePredation.Location = New System.Drawing.Point(33, 104)
        Me.radCagedBeforePredation.Name = "radCagedBeforePredation"
        Me.radCagedBeforePredation.Size = New System.Drawing.Size(123, 16)
        Me.radCagedBeforePredation.TabIndex = 3
        Me.radCagedBeforePredation.Text = "Before Predation"
        '
        'lblNestTreatment
        '
        Me.lblNestTreatment.BackColor = System.Drawing.SystemColors.Control
        Me.lblNestTreatment.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblNestTreatment.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblNestTreatment.ForeColor = System.Drawing.Color.ForestGreen
        Me.lblNestTreatment.Location = New System.Drawing.Point(0, 0)
        Me.lblNestTreatment.Name = "lblNestTreatment"
        Me.lblNestTreatment.Size = New System.Drawing.Size(240, 13)
        Me.lblNestTreatment.Text = "Nest Treatment"
        Me.lblNestTreatment.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'picCagedDateClear
        '
        Me.picCagedDateClear.Image = CType(resources.GetObject("picCagedDateClear.Image"), System.Drawing.Image)
        Me.picCagedDateClear.Location = New System.Drawing.Point(88, 37)
        Me.picCagedDateClear.Name = "picCagedDateClear"
        Me.picCagedDateClear.Size = New System.Drawing.Size(16, 16)
        '
        'lblCagedDate
        '
        Me.lblCagedDate.Location = New System.Drawing.Point(12, 39)
        Me.lblCagedDate.Name = "lblCagedDate"
        Me.lblCagedDate.Size = New System.Drawing.Size(74, 16)
        Me.lblCagedDate.Text = "Date Caged:"
        '
        'lblHeader02
        '
        Me.lblHeader02.BackColor = System.Drawing.SystemColors.Control
        Me.lblHeader02.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblHeader02.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblHeader02.ForeColor = System.Drawing.Color.ForestGreen
        Me.lblHeader02.Location = New System.Drawing.Point(0, 13)
        Me.lblHeader02.Name = "lblHeader02"
        Me.lblHeader02.Size = New System.Drawing.Size(240, 13)
        Me.lblHeader02.Text = "2007 Data Form (Section {0} of {1})"
        Me.lblHeader02.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblHeader01
        '
        Me.lblHeader01.BackColor = System.Drawing.SystemColors.Control
        Me.lblHeader01.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblHeader01.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblHeader01.ForeColor = System.Drawing.Color.ForestGreen
        Me.lblHeader01.Location = New System.Drawing.Point(0, 0)
        Me.lblHeader01.Name = "lblHeader01"
        Me.lblHeader01.Size = New System.Drawing.Size(240, 13)
        Me.lblHeader01.Text = "Dalvovio Marine Lab Sea Turtle Program"
        Me.lblHeader01.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'mnuMainMenu
        '
        Me.mnuMainMenu.MenuItems.Add(Me.mnuSave)
        Me.mnuMainMenu.MenuItems.Add(Me.mnuCancel)
        Me.mnuMainMenu.MenuItems.Add(Me.mnuPrevious)
        Me.mnuMainMenu.MenuItems.Add(Me.mnuNext)
        Me.mnuMainMenu.MenuItems.Add(Me.mnuGoto)
        '
        'mnuSave
        '
        Me.mnuSave.Text = "Save"
        '
        'mnuCancel
        '
        Me.mnuCancel.Text = "Cancel"
        '
        'mnuPrevious
        '
        Me.mnuPrevious.Text = "Prev"
        '
        'mnuNext
        '
        Me.mnuNext.Text = "Next"
        '
        'mnuGoto
        '
        Me.mnuGoto.MenuItems.Add(Me.mnuGotoBasicData)
        Me.mnuGoto.MenuItems.Add(Me.mnuGotoActivityDetails)
        Me.mnuGoto.MenuItems.Add(Me.mnuGotoIfRelocated)
        Me.mnuGoto.MenuItems.Add(Me.mnuGotoLocationNotes)
        Me.mnuGoto.MenuItems.Add(Me.mnuGotoNestTreatment)
        Me.mnuGoto.MenuItems.Add(Me.mnuGotoInitialActivityComments)
        Me.mnuGoto.MenuItems.Add(Me.mnuGotoTagNumbers)
        Me.mnuGoto.MenuItems.Add(Me.mnuGotoNestPredation)
        Me.mnuGoto.MenuItems.Add(Me.mnuGotoWaterDamage)
        Me.mnuGoto.MenuItems.Add(Me.mnuGotoHumanDamage)
        Me.mnuGoto.MenuItems.Add(Me.mnuGotoHatchExcavationDates)
        Me.mnuGoto.MenuItems.Add(Me.mnuGotoNestCavityData)
        Me.mnuGoto.MenuItems.Add(Me.mnuGotoHatchlingData)
        Me.mnuGoto.MenuItems.Add(Me.mnuGotoOverallComments)
        Me.mnuGoto.Text = "GoTo"
        '
        'mnuGotoBasicData
        '
        Me.mnuGotoBasicData.Text = "Basic Data"
        '
        'mnuGotoActivityDetails
        '
        Me.mnuGotoActivityDetails.Text = "Activity Details"
        '
        'mnuGotoIfRelocated
        '
        Me.mnuGotoIfRelocated.Text = "If Relocated"
        '
        'mnuGotoLocationNotes
        '
        Me.mnuGotoLocationNotes.Text = "Location Notes"
        '
        'mnuGotoNestTreatment
        '
        Me.mnuGotoNestTreatment.Text = "Nest Treatment"
        '
        'mnuGotoInitialActivityComments
        '
        Me.mnuGotoInitialActivityComments.Text = "Initial Activity Comments"
        '
        'mnuGotoTagNumbers
        '
        Me.mnuGotoTagNumbers.Text = "Tag Numbers (Casey Key)"
        '
        'mnuGotoNestPredation
        '
        Me.mnuGotoNestPredation.Text = "Nest Predation / Root Damage"
        '
        'mnuGotoWaterDamage
        '
        Me.mnuGotoWaterDamage.Text = "Water Damage"
        '
        'mnuGotoHumanDamage
        '
        Me.mnuGotoHumanDamage.Text = "Human Damage"
        '
        'mnuGotoHatchExcavationDates
        '
        Me.mnuGotoHatchExcavationDates.Text = "Hatch / Excavation Dates"
        '
        'mnuGotoNestCavityData
        '
        Me.mnuGotoNestCavityData.Text = "Nest Cavity Data"
        '
        'mnuGotoHatchlingData
        '
        Me.mnuGotoHatchlingData.Text = "Hatchling Data"
        '
        'mnuGotoOverallComments
        '
        Me.mnuGotoOverallComments.Text = "Overall Comments"
        '
        'frmMainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.pnlBackground)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Menu = Me.mnuMainMenu
        Me.Name = "frmMainForm"
        Me.Text = "ManifestInHand"
        Me.pnlBackground.ResumeLayout(False)
        Me.pnlMainScreen.ResumeLayout(False)
        Me.tabMainPage.ResumeLayout(False)
        Me.tpgMainCurrentData.ResumeLayout(False)
        Me.pnlExistingDataRecords.ResumeLayout(False)
        Me.tpgMainSeasonSummary.ResumeLayout(False)
        Me.pnlSummaryRecords.ResumeLayout(False)
        Me.pnlSummaryDetail.ResumeLayout(False)
        Me.pnlLocationNotes.ResumeLayout(False)
        Me.pnlActivityDetails.ResumeLayout(False)
        Me.pnlHatchlingData.ResumeLayout(False)
        Me.pnlOverallComments.ResumeLayout(False)
        Me.pnlNestCavityData.ResumeLayout(False)
        Me.pnlHatchExcavationDates.ResumeLayout(False)
        Me.pnlHumanDamage.ResumeLayout(False)
        Me.pnlWaterDamage.ResumeLayout(False)
        Me.pnlNestPredation.ResumeLayout(False)
        Me.pnlTagNumbers.ResumeLayout(False)
        Me.pnlTagNumberHeader.ResumeLayout(False)
        Me.pnlInitialActivityComments.ResumeLayout(False)
        Me.pnlIfRelocated.ResumeLayout(False)
        Me.pnlBasicData.ResumeLayout(False)
        Me.pnlNestTreatment.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
