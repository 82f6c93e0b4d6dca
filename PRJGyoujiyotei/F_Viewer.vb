' Shows a report handed in by the caller in a modal window with a trimmed viewer toolbar.
' ShowDialog stores the report in mobjRpt before showing the form, and Form_Load then runs it,
' binds its document to the viewer and rearranges the toolbar by fixed item positions. Form_Load
' reads mobjRpt, so opening the form any other way leaves it Nothing and the load fails.
Imports GrapeCity.ActiveReports.Viewer
Imports GrapeCity.ActiveReports

Public Class F_Viewer
#Region "変数定義"
    ''' <summary>
    ''' Report shown by the viewer; set by ShowDialog and run in Form_Load.
    ''' </summary>
    Private mobjRpt As SectionReport                     '印刷レポートオブジェクト
    Private mstrExcelFileName As String               'Excelファイル名

#End Region

#Region "コンストラクタ処理"
#End Region

#Region "初期処理"
#End Region

#Region "終了処理"
#End Region

#Region "コントロールイベント"
#End Region

#Region "プロパティ"
#End Region

#Region "ファンクション"
    ''' <summary>
    ''' Use this overload rather than the inherited ShowDialog, so the report is stored before Load
    ''' fires; it returns once the window closes.
    ''' </summary>
    Public Overloads Sub ShowDialog(ByVal objRpt As SectionReport)
        mobjRpt = objRpt
        MyBase.ShowDialog()

    End Sub
#End Region
    Private Sub Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Try
                ' The viewer stays hidden while the report runs and the toolbar is rebuilt.
                rvwSindan.Visible = False
                Call mobjRpt.Run()
            Catch objExcept As Exception
                Throw objExcept
            End Try

            rvwSindan.Document = mobjRpt.Document
            rvwSindan.ReportViewer.Zoom = -2
            DirectCast(rvwSindan.Toolbar.ToolStrip.Items(10), ToolStripComboBox).SelectedIndex = 9
            ' Removals go from the highest index down, so each removal leaves the positions of the
            ' items still to be removed unchanged.
            rvwSindan.Toolbar.ToolStrip.Items.RemoveAt(37)
            rvwSindan.Toolbar.ToolStrip.Items.RemoveAt(36)
            rvwSindan.Toolbar.ToolStrip.Items.RemoveAt(35)
            rvwSindan.Toolbar.ToolStrip.Items.RemoveAt(34)
            rvwSindan.Toolbar.ToolStrip.Items.RemoveAt(33)
            rvwSindan.Toolbar.ToolStrip.Items.RemoveAt(32)
            rvwSindan.Toolbar.ToolStrip.Items.RemoveAt(31)
            rvwSindan.Toolbar.ToolStrip.Items.RemoveAt(30)
            rvwSindan.Toolbar.ToolStrip.Items.RemoveAt(29)
            rvwSindan.Toolbar.ToolStrip.Items.RemoveAt(28)
            rvwSindan.Toolbar.ToolStrip.Items.RemoveAt(27)
            rvwSindan.Toolbar.ToolStrip.Items.RemoveAt(26)
            rvwSindan.Toolbar.ToolStrip.Items.RemoveAt(25)
            rvwSindan.Toolbar.ToolStrip.Items.RemoveAt(24)
            rvwSindan.Toolbar.ToolStrip.Items.RemoveAt(23)
            ' Item 21 is kept before it is removed, and it is reinserted at position 7 of the
            ' trimmed toolbar with a new separator after it.
            Dim btn21 As ToolStripItem = rvwSindan.Toolbar.ToolStrip.Items(21)
            rvwSindan.Toolbar.ToolStrip.Items.RemoveAt(21)
            rvwSindan.Toolbar.ToolStrip.Items.RemoveAt(19)
            rvwSindan.Toolbar.ToolStrip.Items.RemoveAt(18)
            rvwSindan.Toolbar.ToolStrip.Items.RemoveAt(17)
            rvwSindan.Toolbar.ToolStrip.Items.RemoveAt(16)
            rvwSindan.Toolbar.ToolStrip.Items.RemoveAt(15)
            rvwSindan.Toolbar.ToolStrip.Items.RemoveAt(14)
            rvwSindan.Toolbar.ToolStrip.Items.RemoveAt(13)
            rvwSindan.Toolbar.ToolStrip.Items.RemoveAt(12)
            rvwSindan.Toolbar.ToolStrip.Items.RemoveAt(11)
            rvwSindan.Toolbar.ToolStrip.Items.RemoveAt(7)
            rvwSindan.Toolbar.ToolStrip.Items.RemoveAt(6)
            rvwSindan.Toolbar.ToolStrip.Items.RemoveAt(5)
            rvwSindan.Toolbar.ToolStrip.Items.RemoveAt(4)
            rvwSindan.Toolbar.ToolStrip.Items.RemoveAt(1)
            rvwSindan.Toolbar.ToolStrip.Items.RemoveAt(0)
            Dim sep As ToolStripSeparator = New ToolStripSeparator
            rvwSindan.Toolbar.ToolStrip.Items.Insert(7, btn21)
            rvwSindan.Toolbar.ToolStrip.Items.Insert(8, sep)
            rvwSindan.TouchModeButtonVisibility = GrapeCity.Viewer.Common.Model.TouchModeButtonVisibility.None
            rvwSindan.Visible = True
            ' Processes pending window messages so the viewer is drawn before Activate brings the
            ' form to the front.
            Application.DoEvents()
            Activate()
        Catch objExcept As Exception
            Throw objExcept
        End Try

    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

End Class
