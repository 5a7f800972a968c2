Partial Public Class frmMainForm
    Inherits System.Windows.Forms.Form

#Region "Controls"
    ''' <summary>
    ''' Being WithEvents, this field ties any Handles clause in the class to whichever instance it
    ''' holds, so assigning a new control moves those handlers to it.
    ''' </summary>
    Private WithEvents lblIfRelocated As System.Windows.Forms.Label
    ''' <summary>
    ''' Relocated coordinates are kept as plain text, so their format and range must be checked by
    ''' the code that reads them.
    ''' </summary>
    Private WithEvents txtRelocatedLongitude As System.Windows.Forms.TextBox
    Private WithEvents txtRelocatedLatitude As System.Windows.Forms.TextBox

    ''' <summary>
    ''' The location notes panel is Private, so only this class can show, hide or reach it. Code
    ''' elsewhere in the assembly cannot toggle this section directly.
    ''' </summary>
    Private WithEvents pnlLocationNotes As System.Windows.Forms.Panel
    ''' <summary>
    ''' These four measurements arrive as strings and need converting before use as numbers.
    ''' </summary>
    Private WithEvents txtEscarpmentLength As System.Windows.Forms.TextBox
    Private WithEvents txtEscarpmentHeight As System.Windows.Forms.TextBox
    Private WithEvents txtDistanceFromBarrier As System.Windows.Forms.TextBox
    Private WithEvents txtDistanceFromMhw As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The declaration fixes neither these lists' items nor whether typing outside them is allowed.
    ''' </summary>
    Private WithEvents cboObstructionList As System.Windows.Forms.ComboBox
    Private WithEvents cboNestLocationList As System.Windows.Forms.ComboBox
    Private WithEvents lblLocationNotes As System.Windows.Forms.Label
    Private WithEvents cboEscarpmentTypeList As System.Windows.Forms.ComboBox
    Private WithEvents lblNestTreatment As System.Windows.Forms.Label
    Private WithEvents lblNestTreatmentDalvovioOnly As System.Windows.Forms.Label

    ''' <summary>
    ''' A separate panel lets the initial activity comments be shown or hidden as one section.
    ''' </summary>
    Private WithEvents pnlInitialActivityComments As System.Windows.Forms.Panel
    Private WithEvents txtInitialActivityComments As System.Windows.Forms.TextBox
    Private WithEvents lblInitialActivityComments As System.Windows.Forms.Label

    ''' <summary>
    ''' The tag number boxes and their labels share this panel, so hiding it hides all of them
    ''' together.
    ''' </summary>
    Private WithEvents pnlTagNumbers As System.Windows.Forms.Panel
    Private WithEvents txtLeftFrontFlipperTagNumber As System.Windows.Forms.TextBox
    Private WithEvents lblTagNumbers As System.Windows.Forms.Label
    Private WithEvents lblCaseyKey As System.Windows.Forms.Label
    Private WithEvents txtPitTagNumber As System.Windows.Forms.TextBox
    Private WithEvents txtRightFrontFlipperTagNumber As System.Windows.Forms.TextBox
    Private WithEvents txtTurtleNumber As System.Windows.Forms.TextBox
    Private WithEvents lblTagNumbersDalvovioOnly As System.Windows.Forms.Label

#End Region
End Class
