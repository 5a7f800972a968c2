Partial Public Class frmMainForm
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Private WithEvents pnlBackground As System.Windows.Forms.Panel
    Private WithEvents pnlMainScreen As System.Windows.Forms.Panel
    Private WithEvents lblHeader02 As System.Windows.Forms.Label
    Private WithEvents pnlBasicData As System.Windows.Forms.Panel
    Private WithEvents lblBasicData As System.Windows.Forms.Label
    Private WithEvents lnkObserver As System.Windows.Forms.LinkLabel
    Private WithEvents cboObserverList As System.Windows.Forms.ComboBox
    Private WithEvents lblHeader01 As System.Windows.Forms.Label
    Friend WithEvents lblDate As System.Windows.Forms.Label
    Friend WithEvents txtNestFcNumber As System.Windows.Forms.TextBox
    Friend WithEvents lblNestFcNumber As System.Windows.Forms.Label
    Friend WithEvents dtpDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents mnuMainMenu As System.Windows.Forms.MainMenu
    Friend WithEvents mnuSave As System.Windows.Forms.MenuItem
    Friend WithEvents mnuCancel As System.Windows.Forms.MenuItem
    Friend WithEvents mnuPrevious As System.Windows.Forms.MenuItem
    Friend WithEvents mnuNext As System.Windows.Forms.MenuItem
    Private WithEvents cboKeyList As System.Windows.Forms.ComboBox
    Friend WithEvents lblKey_Zone As System.Windows.Forms.Label
    Friend WithEvents txtZone As System.Windows.Forms.TextBox
    Private WithEvents cboSpeciesList As System.Windows.Forms.ComboBox
    Friend WithEvents lblSpecies As System.Windows.Forms.Label
    Friend WithEvents pnlActivityDetails As System.Windows.Forms.Panel
    Private WithEvents lblActivityDetails As System.Windows.Forms.Label
    Friend WithEvents inpInputPanel As Microsoft.WindowsCE.Forms.InputPanel
    Private WithEvents txtLongitude As System.Windows.Forms.TextBox
    Friend WithEvents lbl82_1 As System.Windows.Forms.Label
    Private WithEvents txtLatitude As System.Windows.Forms.TextBox
    Friend WithEvents lbl27_1 As System.Windows.Forms.Label
    Friend WithEvents lblLat_Lon As System.Windows.Forms.Label
    Private WithEvents txtFeetSouth As System.Windows.Forms.TextBox
    Friend WithEvents lblFeetSouth As System.Windows.Forms.Label
    Private WithEvents txtDnrMonumentNumber As System.Windows.Forms.TextBox
    Friend WithEvents lblDnrMonumentNumber As System.Windows.Forms.Label
    Private WithEvents txtCondoResortParkName As System.Windows.Forms.TextBox
    Friend WithEvents lblCondoResortParkName As System.Windows.Forms.Label
    Private WithEvents txtAddress As System.Windows.Forms.TextBox
    Friend WithEvents lblAddress As System.Windows.Forms.Label
    Friend WithEvents radNneFalseCrawl As System.Windows.Forms.RadioButton
    Friend WithEvents lblNneBodyPits As System.Windows.Forms.Label
    Friend WithEvents lblInitialSurfaceToEggs As System.Windows.Forms.Label
    Friend WithEvents radVerifiedNest As System.Windows.Forms.RadioButton
    Friend WithEvents radNotVerifiedNest As System.Windows.Forms.RadioButton
    Friend WithEvents lblNneAbandonedCavities As System.Windows.Forms.Label
    Friend WithEvents txtInitialSurfaceToEggs As System.Windows.Forms.TextBox
    Friend WithEvents txtNneAbandonedCavities As System.Windows.Forms.TextBox
    Friend WithEvents txtNneBodyPits As System.Windows.Forms.TextBox
    Friend WithEvents txtStakeA As System.Windows.Forms.TextBox
    Friend WithEvents lblStakeC As System.Windows.Forms.Label
    Friend WithEvents lblStakeB As System.Windows.Forms.Label
    Friend WithEvents lblStakeA As System.Windows.Forms.Label
    Friend WithEvents chkTriangulated As System.Windows.Forms.CheckBox
    Friend WithEvents txtStakeC As System.Windows.Forms.TextBox
    Friend WithEvents txtStakeB As System.Windows.Forms.TextBox
    Friend WithEvents pnlIfRelocated As System.Windows.Forms.Panel
    Friend WithEvents chkRelocated As System.Windows.Forms.CheckBox
    Friend WithEvents txtNumberEggsDestroyed As System.Windows.Forms.TextBox
    Friend WithEvents txtNumberEggsRelocated As System.Windows.Forms.TextBox
    Friend WithEvents lblNumberEggsDestroyed As System.Windows.Forms.Label
    Friend WithEvents lblNumberEggsRelocated As System.Windows.Forms.Label
    Friend WithEvents radRelocationPredation As System.Windows.Forms.RadioButton
    Friend WithEvents radRelocationMeanHighWater As System.Windows.Forms.RadioButton
#End Region

End Class
