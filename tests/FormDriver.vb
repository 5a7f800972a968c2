''' <summary>
''' Makes the real main form, shows it so that MainForm_Load runs, and drives it as a user does.
''' </summary>
Public Class FormDriver
    Implements IDisposable

    Private Const ANY_INSTANCE As BindingFlags = BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic

    Public ReadOnly Form As frmMainForm

    Public Sub New()
        Form = New frmMainForm()
        Form.Show()
        Application.DoEvents()
    End Sub

    Public Function Find(Of T As Control)(ByVal sName As String) As T
        Return CType(Form.Controls.Find(sName, True)(0), T)
    End Function

    Public Function Text(ByVal sName As String) As String
        Return Find(Of Control)(sName).Text
    End Function

    Public Sub Type(ByVal sName As String, ByVal sValue As String)
        Find(Of Control)(sName).Text = sValue
    End Sub

    ''' <summary>A component of the form that is not a control, such as a menu item.</summary>
    Public Function Member(ByVal sName As String) As Object
        Return GetType(frmMainForm).GetProperty(sName, ANY_INSTANCE).GetValue(Form, Nothing)
    End Function

    Public Sub ClickMenu(ByVal sName As String)
        CType(Member(sName), MenuItem).PerformClick()
        Application.DoEvents()
    End Sub

    ''' <summary>Clicks a control through its own OnClick, as a tap on it does.</summary>
    Public Sub Tap(ByVal oControl As Control)
        GetType(Control).GetMethod("OnClick", ANY_INSTANCE).Invoke(oControl, New Object() {EventArgs.Empty})
        Application.DoEvents()
    End Sub

    Public Sub Tap(ByVal sName As String)
        Tap(Find(Of Control)(sName))
    End Sub

    ''' <summary>Taps the link of a list panel whose text is given, on the row given.</summary>
    Public Sub TapLink(ByVal sPanelName As String, ByVal sText As String, Optional ByVal iRow As Integer = 0)
        Dim oLinks As New List(Of Control)
        For Each oControl As Control In Find(Of Control)(sPanelName).Controls
            If TypeOf oControl Is LinkLabel AndAlso oControl.Text = sText Then oLinks.Add(oControl)
        Next
        Tap(oLinks(iRow))
    End Sub

    Public Sub Focus(ByVal sName As String)
        GetType(Control).GetMethod("OnGotFocus", ANY_INSTANCE).Invoke(Find(Of Control)(sName), New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>Sends one key to a text box; True when the box lets it through.</summary>
    Public Function KeyPasses(ByVal sName As String, ByVal cKey As Char) As Boolean
        Dim e As New KeyPressEventArgs(cKey)
        GetType(Control).GetMethod("OnKeyPress", ANY_INSTANCE).Invoke(Find(Of Control)(sName), New Object() {e})
        Return Not e.Handled
    End Function

    ''' <summary>The panels of pnlBackground that are shown now.</summary>
    Public Function VisiblePanels() As List(Of Panel)
        Dim oPanels As New List(Of Panel)
        For Each oControl As Control In Find(Of Control)("pnlBackground").Controls
            If TypeOf oControl Is Panel AndAlso oControl.Visible Then oPanels.Add(CType(oControl, Panel))
        Next
        Return oPanels
    End Function

    ''' <summary>The texts of a panel's controls of exactly the type given, in the order added.</summary>
    Public Function Texts(Of T As Control)(ByVal sPanelName As String) As List(Of String)
        Dim oTexts As New List(Of String)
        For Each oControl As Control In Find(Of Control)(sPanelName).Controls
            If oControl.GetType() Is GetType(T) Then oTexts.Add(oControl.Text)
        Next
        Return oTexts
    End Function

    ''' <summary>Answers the next message box with the button of the given text.</summary>
    Public Shared Sub Answer(ByVal sButton As String)
        Dim oTimer As New Timer()
        oTimer.Interval = 50
        AddHandler oTimer.Tick, Sub()
                                    For Each oOpen As Form In Application.OpenForms
                                        If TypeOf oOpen Is frmMainForm Then Continue For
                                        For Each oControl As Control In oOpen.Controls
                                            If TypeOf oControl Is Button AndAlso oControl.Text.Replace("&", "") = sButton Then
                                                oTimer.Stop()
                                                CType(oControl, Button).PerformClick()
                                                Return
                                            End If
                                        Next
                                    Next
                                End Sub
        oTimer.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Form.Dispose()
    End Sub

#Region " Record files "

    Public Shared Function FilePath(ByVal sFileName As String) As String
        Return Path.Combine(Path.GetDirectoryName(GetType(frmMainForm).Assembly.Location), sFileName)
    End Function

    Public Shared Sub RemoveFiles()
        For Each sFileName As String In New String() {"ManifestDataRecords.xml", "ManifestDataObservers.xml", "ManifestSummaryRecords.xml"}
            File.Delete(FilePath(sFileName))
        Next
    End Sub

    Public Shared Sub WriteRecords(ByVal ParamArray oRecords As DataRecord())
        Dim oList As New DataRecordList
        For Each oRecord As DataRecord In oRecords
            oList.Add(oRecord)
        Next
        oList.SaveDataRecordsToFile(FilePath("ManifestDataRecords.xml"))
    End Sub

    Public Shared Function ReadRecords() As DataRecordList
        Dim oList As New DataRecordList
        oList.LoadDataRecordsFromFile(FilePath("ManifestDataRecords.xml"))
        Return oList
    End Function

    Public Shared Function NewRecord(ByVal sNestFcNumber As String) As DataRecord
        Dim oRecord As New DataRecord
        oRecord.NestFcNumber = sNestFcNumber
        Return oRecord
    End Function

    ''' <summary>
    ''' A record with every field filled and every section on: each free field holds a number of
    ''' its own, and the others a code, flag or date that the form offers.
    ''' </summary>
    Public Shared Function FullRecord() As DataRecord
        Dim oRecord As New DataRecord
        Dim iNumber As Integer = 10
        For Each oProperty As PropertyInfo In GetType(DataRecord).GetProperties()
            If oProperty.CanWrite Then
                oProperty.SetValue(oRecord, iNumber.ToString(), Nothing)
                iNumber += 1
            End If
        Next
        For Each sSetting As String In FULL_RECORD_SETTINGS.Split(";"c)
            Dim sParts As String() = sSetting.Split("="c)
            GetType(DataRecord).GetProperty(sParts(0)).SetValue(oRecord, sParts(1), Nothing)
        Next
        Return oRecord
    End Function

    Private Const FULL_RECORD_SETTINGS As String =
        "ObservationDate=01/02/2026;RelocationDate=01/03/2026;CagedDate=01/04/2026;RootDamageDate=01/05/2026;" &
        "DropDate=01/06/2026;HatchDate=01/07/2026;ExcavationDate=01/08/2026;" &
        "ObservationKey=LB;Species=CM;BeachCategory=ESC;EscarpmentType=SLOPED;CageType=S;InitialTreatment=B;" &
        "FinalTreatment=C;RootDamageEffect=INVADED EGGS;WhenCaged=a;" &
        "NneFalseCrawl=0;NotVerifiedNest=0;VerifiedNest=1;Triangulated=1;Relocated=1;RelocationMeanHighWater=0;" &
        "RelocationPredation=1;RelocationWashingOut=0;EscarpmentCrawledOver=1;Caged=1;Predated=1;RootDamage=1;" &
        "NestWashedOver=1;StakeLoss=1;StandingWater=1;NestWashedOut=1;Vandalized=1;Poached=1;WereEggsRemoved=1;" &
        "Disorientation=1;SandSampleTaken=1"

    ''' <summary>Fails with the names of the fields, of the actual record's type, in which two records differ.</summary>
    Public Shared Sub AssertSameRecord(ByVal oExpected As SummaryRecord, ByVal oActual As SummaryRecord)
        Dim oDifferent As New List(Of String)
        For Each oProperty As PropertyInfo In oActual.GetType().GetProperties()
            If Not Equals(oProperty.GetValue(oExpected, Nothing), oProperty.GetValue(oActual, Nothing)) Then
                oDifferent.Add(String.Format("{0}: {1} <> {2}", oProperty.Name, oProperty.GetValue(oExpected, Nothing), oProperty.GetValue(oActual, Nothing)))
            End If
        Next
        Assert.IsEmpty(oDifferent)
    End Sub

#End Region

End Class

''' <summary>Starts and ends each test with none of the program's files beside it.</summary>
Public MustInherit Class FileTests

    <SetUp, TearDown>
    Public Sub RemoveFiles()
        FormDriver.RemoveFiles()
    End Sub

End Class
