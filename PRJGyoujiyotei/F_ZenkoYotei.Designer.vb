<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_ZenkoYotei
    Inherits ComControl.ComHimaSubFormA

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_ZenkoYotei))
        Dim FpScrollBarRenderer1 As FarPoint.Win.Spread.DefaultScrollBarRenderer = New FarPoint.Win.Spread.DefaultScrollBarRenderer()
        Dim InputMap1 As FarPoint.Win.Spread.InputMap = New FarPoint.Win.Spread.InputMap()
        Dim InputMap2 As FarPoint.Win.Spread.InputMap = New FarPoint.Win.Spread.InputMap()
        Me.btnBack = New ComControl.ComHimaButton()
        Me.sprZenko = New PRJ_Gyoujiyotei.ZenkoYoteiSpread()
        Me.sprZenko_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.btnNext = New ComControl.ComHimaButton()
        Me.pnlBottom.SuspendLayout()
        CType(Me.sprZenko, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprZenko_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlBottom
        '
        Me.pnlBottom.Location = New System.Drawing.Point(4, 359)
        Me.pnlBottom.Size = New System.Drawing.Size(574, 63)
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(154, 17)
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(307, 17)
        '
        'btnBack
        '
        Me.btnBack.AutoValidate = System.Windows.Forms.AutoValidate.EnablePreventFocusChange
        Me.btnBack.BackColor = System.Drawing.Color.Transparent
        Me.btnBack.ImageName = "左"
        Me.btnBack.Location = New System.Drawing.Point(53, 4)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(33, 33)
        Me.btnBack.TabIndex = 50
        '
        'sprZenko
        '
        Me.sprZenko.AccessibleDescription = ""
        Me.sprZenko.CellModified = False
        Me.sprZenko.ClipboardPasteFlg = True
        Me.sprZenko.EditCell = Nothing
        Me.sprZenko.EnterMove = True
        Me.sprZenko.ExcelPaste = False
        Me.sprZenko.FirstExecActionH = ComSpread.ComSpread.先頭セルアクション.なし
        Me.sprZenko.FirstExecActionV = ComSpread.ComSpread.先頭セルアクション.なし
        Me.sprZenko.FocusRenderer = New FarPoint.Win.Spread.SolidFocusIndicatorRenderer(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer)), 1)
        Me.sprZenko.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprZenko.HorizontalScrollBar.Name = ""
        Me.sprZenko.HorizontalScrollBar.Renderer = FpScrollBarRenderer1
        Me.sprZenko.HorizontalScrollBar.TabIndex = 0
        Me.sprZenko.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        Me.sprZenko.LastExecActionH = ComSpread.ComSpread.最終セルアクション.なし
        Me.sprZenko.LastExecActionV = ComSpread.ComSpread.最終セルアクション.なし
        Me.sprZenko.Location = New System.Drawing.Point(30, 63)
        Me.sprZenko.MoveCellAction = ComSpread.ComSpread.カーソル方向.下
        Me.sprZenko.Name = "sprZenko"
        Me.sprZenko.PairSpread = Nothing
        Me.sprZenko.PasteFromExcel = False
        Me.sprZenko.PasteNextSpread = Nothing
        Me.sprZenko.ScrollBarControl = True
        Me.sprZenko.SetContextMenu = True
        Me.sprZenko.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprZenko_Sheet1})
        Me.sprZenko.Size = New System.Drawing.Size(522, 268)
        Me.sprZenko.SubjectWordWrapEndRow = Nothing
        Me.sprZenko.SubjectWordWrapPairMoveRow = -1
        Me.sprZenko.SubjectWordWrapStaRow = Nothing
        Me.sprZenko.TabIndex = 51
        Me.sprZenko.TangenWordWrapEndColumn = Nothing
        Me.sprZenko.TangenWordWrapStaColumn = Nothing
        Me.sprZenko.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprZenko.VerticalScrollBar.Name = ""
        Me.sprZenko.VerticalScrollBar.Renderer = FpScrollBarRenderer1
        Me.sprZenko.VerticalScrollBar.TabIndex = 1
        Me.sprZenko.VerticalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        InputMap1.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.C, System.Windows.Forms.Keys.Control), FarPoint.Win.Spread.SpreadActions.ClipboardCopyAsStringSkipHidden)
        InputMap1.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Z, System.Windows.Forms.Keys.Control), FarPoint.Win.Spread.SpreadActions.ClipboardCopyAsStringSkipHidden)
        Me.sprZenko.SetInputMap(FarPoint.Win.Spread.InputMapMode.WhenFocused, FarPoint.Win.Spread.OperationMode.Normal, InputMap1)
        InputMap2.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Z, System.Windows.Forms.Keys.Control), "CustomUndoAction")
        Me.sprZenko.SetInputMap(FarPoint.Win.Spread.InputMapMode.WhenAncestorOfFocused, FarPoint.Win.Spread.OperationMode.Normal, InputMap2)
        '
        'sprZenko_Sheet1
        '
        Me.sprZenko_Sheet1.Reset()
        Me.sprZenko_Sheet1.SheetName = "Sheet1"
        '
        'btnNext
        '
        Me.btnNext.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNext.AutoValidate = System.Windows.Forms.AutoValidate.EnablePreventFocusChange
        Me.btnNext.BackColor = System.Drawing.Color.Transparent
        Me.btnNext.ImageName = "右"
        Me.btnNext.Location = New System.Drawing.Point(496, 4)
        Me.btnNext.Margin = New System.Windows.Forms.Padding(6)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(33, 33)
        Me.btnNext.TabIndex = 52
        '
        'F_ZenkoYotei
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(582, 426)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.sprZenko)
        Me.Controls.Add(Me.btnBack)
        Me.Icon = CType(Resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "F_ZenkoYotei"
        Me.Text = "　　　　　　　　MM月DD日の行事予定"
        Me.TitleString = "　　　　　　　　MM月DD日の行事予定"
        Me.Controls.SetChildIndex(Me.pnlBottom, 0)
        Me.Controls.SetChildIndex(Me.btnBack, 0)
        Me.Controls.SetChildIndex(Me.sprZenko, 0)
        Me.Controls.SetChildIndex(Me.btnNext, 0)
        Me.pnlBottom.ResumeLayout(False)
        CType(Me.sprZenko, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprZenko_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnBack As ComControl.ComHimaButton
    Friend WithEvents sprZenko As PRJ_Gyoujiyotei.ZenkoYoteiSpread
    Friend WithEvents sprZenko_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents btnNext As ComControl.ComHimaButton
End Class
