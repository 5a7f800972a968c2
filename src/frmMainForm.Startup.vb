' Starts the program on the main form and holds the form's teardown and state: data file names,
' the current section and the current record positions.
Imports System.Windows.Forms
Imports System.Environment
Partial Public Class frmMainForm
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Shared Sub Main()
        ' Runs the My.Forms default instance, so the message loop lasts until that form closes.
        Application.Run(My.Forms.frmMainForm)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' AndAlso skips disposal when no designer components exist.
        If disposing AndAlso components IsNot Nothing Then components.Dispose()
        MyBase.Dispose(disposing)
    End Sub

#End Region
#Region "Form Level Declarations"

    Private msAppDir As String = String.Empty
    Private msDataRecordsFileName As String = String.Empty
    Private msDataObserversFileName As String = String.Empty
    Private msSummaryRecordsFileName As String = String.Empty

    Private miCurrentSectionNumber As Integer = 0

    Private miCurrentDataRecordIndex As Integer = -1
    Private miCurrentSummaryRecordIndex As Integer = -1

#End Region

End Class
