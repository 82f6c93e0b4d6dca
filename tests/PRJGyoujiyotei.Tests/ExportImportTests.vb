Imports ComDB.DBGlobal
Imports ComShare.GL
Imports ComShare.MS
Imports PRJ_Gyoujiyotei

''' <summary>Export the year to a file and import months from such a file or from another
''' teacher (F_Settei, opened by the export/import button after a save).</summary>
<TestFixture, Apartment(Threading.ApartmentState.STA)>
Public Class ExportImportTests

    ''' <summary>
    ''' SetUp deletes this file before each test, so Export and the refusal checks start with
    ''' nothing at this path.
    ''' </summary>
    Private ReadOnly _File As String = IO.Path.Combine(IO.Path.GetTempPath(), "schedule-export.db")

    <SetUp>
    Public Sub SetUp()
        NewSchool()
        IO.File.Delete(_File)
    End Sub

    ''' <summary>Opens the schedule, presses the export/import button and runs the action on the dialog.</summary>
    Private Shared Sub WithSettei(ByVal action As Action(Of F_Settei))
        ' WhenShown is called before the button is pressed so the action is ready when F_Settei
        ' opens. Each call opens and disposes its own schedule form.
        Using form = OpenSchedule()
            WhenShown(action)
            form.btnEventPlanWR.PerformClick()
            ThrowFailure()
        End Using
    End Sub

    ''' <summary>
    ''' source is an index into cmbTeacherId, where 0 is the entry for reading an exported file and
    ''' the later ones are teachers. An empty months list ticks no chkmon box.
    ''' </summary>
    Private Shared Sub Import(ByVal dialog As F_Settei, ByVal source As Integer, ByVal ParamArray months() As Integer)
        dialog.rdbReadTable.Checked = True
        For Each month As Integer In months
            Find(Of ComControl.ComCheckBox)(dialog, "chkmon" & month).Checked = True
        Next
        dialog.cmbTeacherId.SelectedIndex = source
        dialog.btnOk.PerformClick()
    End Sub

    Private Sub Export()
        QueuePath(_File)
        clsMsg.QueuedAnswers.Enqueue(DialogResult.OK)
        WithSettei(Sub(d) d.btnOk.PerformClick())
        Assert.That(clsMsg.Log.Last(), [Is].EqualTo(clsMsg.メッセージID.確認9))
    End Sub

    Private Shared Sub QueuePath(ByVal path As String)
        ComShare.clsUtil.QueuedPaths.Enqueue(path)
    End Sub

    ''' <summary>
    ''' Dates are stored as the year followed by mmdd, and January to March fall in the calendar
    ''' year after G_Nendo. So 25 March is looked up as G_Nendo + 1 followed by 0325. Nothing is
    ''' returned when no row matches, and the Finally block disconnects even if the query throws.
    ''' </summary>
    Private Shared Function Yotei(ByVal teacherId As String, ByVal mmdd As String, Optional ByVal nextYear As Boolean = False) As String
        G_DB.Connect()
        Try
            Dim dt As DataTable = G_DB.FillParam("SELECT Yotei FROM M_YOTEI WHERE TeacherId = @p0 AND datDate = @p1", teacherId, (clsGlobal.G_Nendo + If(nextYear, 1, 0)) & mmdd)
            Return If(dt.Rows.Count = 0, Nothing, dt.Rows(0)(0).ToString())
        Finally
            G_DB.DisConnect(True)
        End Try
    End Function

    <Test>
    Public Sub ExportedMonthsAndAnotherTeachersMonthAreImported()
        Export()
        ' The export runs before Login("T003"), so T003 imports rows exported under the earlier
        ' login.
        Login("T003")
        ' From the file: April and March. From 山田 花子 directly: November.
        QueuePath(_File)
        ' Yes answers the consent asked before importing (a No gives 確認10 in the next test), and
        ' OK answers the message shown afterwards.
        clsMsg.QueuedAnswers.Enqueue(DialogResult.Yes)
        clsMsg.QueuedAnswers.Enqueue(DialogResult.OK)
        WithSettei(Sub(d)
                       Dim names As List(Of String) = d.cmbTeacherId.Items.Cast(Of Object)().Select(Function(x) x.ToString()).ToList()
                       Assert.That(names, [Is].EqualTo({"書き出したファイルを読み込む", "佐藤 一郎", "山田 花子"}))
                       Import(d, 0, 4, 3)
                       Assert.That(d.DialogResult, [Is].EqualTo(DialogResult.OK))
                   End Sub)
        ' A save that fails is no success, and the schedule keeps what was saved.
        G_DB.Connect()
        ' The trigger makes every insert into M_YOTEI abort, so the import from 山田 花子 fails at its
        ' first insert.
        G_DB.ExecuteParam("CREATE TRIGGER fail_save BEFORE INSERT ON M_YOTEI BEGIN SELECT RAISE(ABORT, 'full'); END")
        G_DB.DisConnect(True)
        ' Only Yes is queued here. The failed import throws out of the OK click before any later
        ' message, and the dialog result must not become OK.
        clsMsg.QueuedAnswers.Enqueue(DialogResult.Yes)
        WithSettei(Sub(d)
                       Assert.Catch(Sub() Import(d, 2, 11))
                       Assert.That(d.DialogResult, [Is].Not.EqualTo(DialogResult.OK))
                       d.btnCancel.PerformClick()
                   End Sub)
        ' 3 November is still absent from L_TC_YOTEI, so the failed save left the loaded schedule
        ' as it was.
        Assert.That(G_TC.L_TC_YOTEI.FindData(clsGlobal.G_Nendo & "1103").datDate, [Is].Empty)
        G_DB.Connect()
        G_DB.ExecuteParam("DROP TRIGGER fail_save")
        G_DB.DisConnect(True)
        clsMsg.QueuedAnswers.Enqueue(DialogResult.Yes)
        clsMsg.QueuedAnswers.Enqueue(DialogResult.OK)
        WithSettei(Sub(d) Import(d, 2, 11))
        Assert.That(clsMsg.Log.Last(), [Is].EqualTo(clsMsg.メッセージID.確認24))
        ' April and March came from the file and November from 山田 花子. 20 July stays empty for T003
        ' because July was not ticked.
        Assert.That(Yotei("T003", "0408"), [Is].EqualTo("始業式"))
        Assert.That(Yotei("T003", "0325", True), [Is].EqualTo("修了式"))
        Assert.That(Yotei("T003", "1103"), [Is].EqualTo("文化の日"))
        Assert.That(Yotei("T003", "0720"), [Is].Null)

        ' Started again, the schedule shows them.
        Login("T003")
        Using form = OpenSchedule()
            form.rdoList.PerformClick()
            ChooseMonth(form, 4)
            Assert.That(form.txtDay8.Text, [Is].EqualTo("始業式"))
            ' The holiday flag of 29 April survives the export and the import.
            Assert.That(form.chkDay29.Checked, [Is].True)
        End Using
    End Sub

    <Test>
    Public Sub ExportWithoutEntriesAndImportWithoutMonthOrConsentAreRefused()
        Login("T003")
        ' Only OK is queued and no path, since T003 has no entries and the export is refused with
        ' 警告6 before any file is written.
        clsMsg.QueuedAnswers.Enqueue(DialogResult.OK)
        WithSettei(Sub(d)
                       d.btnOk.PerformClick()
                       Assert.That(clsMsg.Log.Last(), [Is].EqualTo(clsMsg.メッセージID.警告6))
                       Assert.That(IO.File.Exists(_File), [Is].False)
                       clsMsg.QueuedAnswers.Enqueue(DialogResult.OK)
                       ' With no month ticked, the import is refused with 確認4. With April ticked
                       ' but the consent answered No, it gives 確認10 and the dialog stays open, so
                       ' 15 April remains empty for T003.
                       Import(d, 1)
                       Assert.That(clsMsg.Log.Last(), [Is].EqualTo(clsMsg.メッセージID.確認4))
                       clsMsg.QueuedAnswers.Enqueue(DialogResult.No)
                       Import(d, 1, 4)
                       Assert.That(clsMsg.Log.Last(), [Is].EqualTo(clsMsg.メッセージID.確認10))
                       Assert.That(d.Visible, [Is].True)
                       d.btnCancel.PerformClick()
                   End Sub)
        Assert.That(Yotei("T003", "0415"), [Is].Null)
    End Sub

    <Test>
    Public Sub FilesOfAnotherKindOrYearAreRefused()
        Export()
        Dim noMarker As String = _File & ".new"
        ' Three files are built from the export: a new empty database, a copy whose M_SYSTEM year
        ' is one lower, and a copy whose M_EXPORT_YOTEI year is one lower.
        ComLib.DB.clsDB.CreateDataBase(noMarker)
        Dim otherYear As String = _File & ".other"
        IO.File.Copy(_File, otherYear, True)
        Dim markerYear As String = _File & ".marker"
        IO.File.Copy(_File, markerYear, True)
        Dim db As New ComLib.DB.clsDB
        db.Connect(otherYear, False)
        db.ExecuteParam("UPDATE M_SYSTEM SET Nendo = Nendo - 1")
        db.Connect(markerYear, False)
        db.ExecuteParam("UPDATE M_EXPORT_YOTEI SET Nendo = Nendo - 1")
        db.DisConnect(True)

        Login("T003")
        Dim refusals As New Dictionary(Of String, clsMsg.メッセージID) From {
            {otherYear, clsMsg.メッセージID.警告99},
            {noMarker, clsMsg.メッセージID.警告10}, {markerYear, clsMsg.メッセージID.エラー23}}
        WithSettei(Sub(d)
                       For Each refusal In refusals
                           ' Each attempt queues its own path, Yes and OK. The file name is passed
                           ' as the assert message, so a failure names the file that was accepted.
                           QueuePath(refusal.Key)
                           clsMsg.QueuedAnswers.Enqueue(DialogResult.Yes)
                           clsMsg.QueuedAnswers.Enqueue(DialogResult.OK)
                           Import(d, 0, 4)
                           Assert.That(clsMsg.Log.Last(), [Is].EqualTo(refusal.Value), refusal.Key)
                       Next
                       d.btnCancel.PerformClick()
                   End Sub)
        ' None of the three refused files may have brought April into T003's schedule.
        Assert.That(Yotei("T003", "0408"), [Is].Null)
    End Sub

End Class
