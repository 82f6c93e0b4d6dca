Partial Class ScheduleForm
    Inherits ComControl.ComHimaFormC

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'lblDayC1_3
        '
        Me.lblDayC1_3.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDayC1_3.Location = New System.Drawing.Point(1, 1)
        Me.lblDayC1_3.Name = "lblDayC1_3"
        Me.lblDayC1_3.Size = New System.Drawing.Size(120, 20)
        Me.lblDayC1_3.TabIndex = 639
        Me.lblDayC1_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDayC1_3
        '
        Me.txtDayC1_3.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtDayC1_3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.txtDayC1_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDayC1_3.DisabledForeColor = System.Drawing.Color.Black
        Me.txtDayC1_3.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.End
        Me.txtDayC1_3.EnableFromExcel = True
        Me.txtDayC1_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDayC1_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.txtDayC1_3.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Black)
        Me.txtDayC1_3.Location = New System.Drawing.Point(1, 21)
        Me.txtDayC1_3.MaxLength = 2000
        Me.txtDayC1_3.MoveType = ComControl.ComEdit.遷移タイプ.無し
        Me.txtDayC1_3.Multiline = True
        Me.txtDayC1_3.Name = "txtDayC1_3"
        Me.txtDayC1_3.NoChangeBackColor = True
        Me.txtDayC1_3.ReadOnly = True
        Me.txtDayC1_3.ScrollBarControl = False
        Me.txtDayC1_3.ScrollBarMode = GrapeCity.Win.Input.Interop.ScrollBarMode.Vertical
        Me.txtDayC1_3.ShowContextMenu = False
        Me.txtDayC1_3.Size = New System.Drawing.Size(120, 64)
        Me.txtDayC1_3.TabIndex = 3
        Me.txtDayC1_3.TagSave = False
        Me.txtDayC1_3.TextMargins = New GrapeCity.Win.Input.Interop.Margins(1, 0, 1, 1)
        Me.txtDayC1_3.WordWrapEx = True
        Me.txtDayC1_3.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.None
        '
        'pnlDayC1_1
        '
        Me.pnlDayC1_1.BackColor = System.Drawing.Color.Transparent
        Me.pnlDayC1_1.Controls.Add(Me.lblDayC1_1)
        Me.pnlDayC1_1.Controls.Add(Me.txtDayC1_1)
        Me.pnlDayC1_1.Location = New System.Drawing.Point(0, 28)
        Me.pnlDayC1_1.Name = "pnlDayC1_1"
        Me.pnlDayC1_1.Size = New System.Drawing.Size(122, 86)
        Me.pnlDayC1_1.TabIndex = 1
        '
        'lblDayC1_1
        '
        Me.lblDayC1_1.BackColor = System.Drawing.Color.White
        Me.lblDayC1_1.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDayC1_1.Location = New System.Drawing.Point(1, 1)
        Me.lblDayC1_1.Name = "lblDayC1_1"
        Me.lblDayC1_1.Size = New System.Drawing.Size(120, 20)
        Me.lblDayC1_1.TabIndex = 1
        Me.lblDayC1_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDayC1_1
        '
        Me.txtDayC1_1.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtDayC1_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.txtDayC1_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDayC1_1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtDayC1_1.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.End
        Me.txtDayC1_1.EnableFromExcel = True
        Me.txtDayC1_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDayC1_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.txtDayC1_1.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Black)
        Me.txtDayC1_1.Location = New System.Drawing.Point(1, 21)
        Me.txtDayC1_1.MaxLength = 2000
        Me.txtDayC1_1.MoveType = ComControl.ComEdit.遷移タイプ.無し
        Me.txtDayC1_1.Multiline = True
        Me.txtDayC1_1.Name = "txtDayC1_1"
        Me.txtDayC1_1.NoChangeBackColor = True
        Me.txtDayC1_1.ReadOnly = True
        Me.txtDayC1_1.ScrollBarControl = False
        Me.txtDayC1_1.ScrollBarMode = GrapeCity.Win.Input.Interop.ScrollBarMode.Vertical
        Me.txtDayC1_1.ShowContextMenu = False
        Me.txtDayC1_1.Size = New System.Drawing.Size(120, 64)
        Me.txtDayC1_1.TabIndex = 1
        Me.txtDayC1_1.TagSave = False
        Me.txtDayC1_1.TextMargins = New GrapeCity.Win.Input.Interop.Margins(1, 0, 1, 1)
        Me.txtDayC1_1.WordWrapEx = True
        Me.txtDayC1_1.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.None
        '
        'lblNiti
        '
        Me.lblNiti.BackColor = System.Drawing.Color.Transparent
        Me.lblNiti.Font = New System.Drawing.Font("メイリオ", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNiti.ForeColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.lblNiti.Location = New System.Drawing.Point(752, 1)
        Me.lblNiti.Name = "lblNiti"
        Me.lblNiti.Size = New System.Drawing.Size(120, 26)
        Me.lblNiti.TabIndex = 636
        Me.lblNiti.Text = "日"
        Me.lblNiti.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDo
        '
        Me.lblDo.BackColor = System.Drawing.Color.Transparent
        Me.lblDo.Font = New System.Drawing.Font("メイリオ", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.lblDo.Location = New System.Drawing.Point(627, 1)
        Me.lblDo.Name = "lblDo"
        Me.lblDo.Size = New System.Drawing.Size(120, 26)
        Me.lblDo.TabIndex = 635
        Me.lblDo.Text = "土"
        Me.lblDo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKin
        '
        Me.lblKin.BackColor = System.Drawing.Color.Transparent
        Me.lblKin.Font = New System.Drawing.Font("メイリオ", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKin.ForeColor = System.Drawing.Color.FromArgb(CType(CType(110, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.lblKin.Location = New System.Drawing.Point(502, 1)
        Me.lblKin.Name = "lblKin"
        Me.lblKin.Size = New System.Drawing.Size(120, 26)
        Me.lblKin.TabIndex = 634
        Me.lblKin.Text = "金"
        Me.lblKin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMoku
        '
        Me.lblMoku.BackColor = System.Drawing.Color.Transparent
        Me.lblMoku.Font = New System.Drawing.Font("メイリオ", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMoku.ForeColor = System.Drawing.Color.FromArgb(CType(CType(110, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.lblMoku.Location = New System.Drawing.Point(377, 1)
        Me.lblMoku.Name = "lblMoku"
        Me.lblMoku.Size = New System.Drawing.Size(120, 26)
        Me.lblMoku.TabIndex = 633
        Me.lblMoku.Text = "木"
        Me.lblMoku.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSui
        '
        Me.lblSui.BackColor = System.Drawing.Color.Transparent
        Me.lblSui.Font = New System.Drawing.Font("メイリオ", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSui.ForeColor = System.Drawing.Color.FromArgb(CType(CType(110, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.lblSui.Location = New System.Drawing.Point(252, 1)
        Me.lblSui.Name = "lblSui"
        Me.lblSui.Size = New System.Drawing.Size(120, 26)
        Me.lblSui.TabIndex = 632
        Me.lblSui.Text = "水"
        Me.lblSui.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKa
        '
        Me.lblKa.BackColor = System.Drawing.Color.Transparent
        Me.lblKa.Font = New System.Drawing.Font("メイリオ", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKa.ForeColor = System.Drawing.Color.FromArgb(CType(CType(110, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.lblKa.Location = New System.Drawing.Point(127, 1)
        Me.lblKa.Name = "lblKa"
        Me.lblKa.Size = New System.Drawing.Size(120, 26)
        Me.lblKa.TabIndex = 631
        Me.lblKa.Text = "火"
        Me.lblKa.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblGetu
        '
        Me.lblGetu.BackColor = System.Drawing.Color.Transparent
        Me.lblGetu.Font = New System.Drawing.Font("メイリオ", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGetu.ForeColor = System.Drawing.Color.FromArgb(CType(CType(110, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.lblGetu.Location = New System.Drawing.Point(2, 1)
        Me.lblGetu.Name = "lblGetu"
        Me.lblGetu.Size = New System.Drawing.Size(120, 26)
        Me.lblGetu.TabIndex = 630
        Me.lblGetu.Text = "月"
        Me.lblGetu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlDayC5_1
        '
        Me.pnlDayC5_1.BackColor = System.Drawing.Color.Transparent
        Me.pnlDayC5_1.Controls.Add(Me.lblDayC5_1)
        Me.pnlDayC5_1.Controls.Add(Me.txtDayC5_1)
        Me.pnlDayC5_1.Location = New System.Drawing.Point(0, 383)
        Me.pnlDayC5_1.Name = "pnlDayC5_1"
        Me.pnlDayC5_1.Size = New System.Drawing.Size(122, 86)
        Me.pnlDayC5_1.TabIndex = 29
        '
        'lblDayC5_1
        '
        Me.lblDayC5_1.BackColor = System.Drawing.Color.White
        Me.lblDayC5_1.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDayC5_1.Location = New System.Drawing.Point(1, 1)
        Me.lblDayC5_1.Name = "lblDayC5_1"
        Me.lblDayC5_1.Size = New System.Drawing.Size(120, 20)
        Me.lblDayC5_1.TabIndex = 691
        Me.lblDayC5_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDayC5_1
        '
        Me.txtDayC5_1.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtDayC5_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.txtDayC5_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDayC5_1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtDayC5_1.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.End
        Me.txtDayC5_1.EnableFromExcel = True
        Me.txtDayC5_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDayC5_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.txtDayC5_1.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Black)
        Me.txtDayC5_1.Location = New System.Drawing.Point(1, 20)
        Me.txtDayC5_1.MaxLength = 2000
        Me.txtDayC5_1.MoveType = ComControl.ComEdit.遷移タイプ.無し
        Me.txtDayC5_1.Multiline = True
        Me.txtDayC5_1.Name = "txtDayC5_1"
        Me.txtDayC5_1.NoChangeBackColor = True
        Me.txtDayC5_1.ReadOnly = True
        Me.txtDayC5_1.ScrollBarControl = False
        Me.txtDayC5_1.ScrollBarMode = GrapeCity.Win.Input.Interop.ScrollBarMode.Vertical
        Me.txtDayC5_1.ShowContextMenu = False
        Me.txtDayC5_1.Size = New System.Drawing.Size(120, 65)
        Me.txtDayC5_1.TabIndex = 29
        Me.txtDayC5_1.TagSave = False
        Me.txtDayC5_1.TextMargins = New GrapeCity.Win.Input.Interop.Margins(1, 0, 1, 1)
        Me.txtDayC5_1.WordWrapEx = True
        Me.txtDayC5_1.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.None
        '
        'pnlList
        '
        Me.pnlList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
        Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.pnlList.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.pnlList.Controls.Add(Me.chkDay31)
        Me.pnlList.Controls.Add(Me.chkDay30)
        Me.pnlList.Controls.Add(Me.chkDay29)
        Me.pnlList.Controls.Add(Me.chkDay27)
        Me.pnlList.Controls.Add(Me.chkDay28)
        Me.pnlList.Controls.Add(Me.chkDay26)
        Me.pnlList.Controls.Add(Me.chkDay25)
        Me.pnlList.Controls.Add(Me.chkDay24)
        Me.pnlList.Controls.Add(Me.chkDay23)
        Me.pnlList.Controls.Add(Me.chkDay22)
        Me.pnlList.Controls.Add(Me.chkDay21)
        Me.pnlList.Controls.Add(Me.chkDay20)
        Me.pnlList.Controls.Add(Me.chkDay19)
        Me.pnlList.Controls.Add(Me.chkDay18)
        Me.pnlList.Controls.Add(Me.chkDay17)
        Me.pnlList.Controls.Add(Me.chkDay16)
        Me.pnlList.Controls.Add(Me.chkDay15)
        Me.pnlList.Controls.Add(Me.chkDay14)
        Me.pnlList.Controls.Add(Me.chkDay13)
        Me.pnlList.Controls.Add(Me.chkDay11)
        Me.pnlList.Controls.Add(Me.chkDay12)
        Me.pnlList.Controls.Add(Me.chkDay10)
        Me.pnlList.Controls.Add(Me.chkDay9)
        Me.pnlList.Controls.Add(Me.chkDay8)
        Me.pnlList.Controls.Add(Me.chkDay7)
        Me.pnlList.Controls.Add(Me.chkDay6)
        Me.pnlList.Controls.Add(Me.chkDay5)
        Me.pnlList.Controls.Add(Me.chkDay4)
        Me.pnlList.Controls.Add(Me.chkDay3)
        Me.pnlList.Controls.Add(Me.chkDay2)
        Me.pnlList.Controls.Add(Me.chkDay1)
        Me.pnlList.Controls.Add(Me.txtDay31)
        Me.pnlList.Controls.Add(Me.txtDay30)
        Me.pnlList.Controls.Add(Me.txtDay29)
        Me.pnlList.Controls.Add(Me.txtDay28)
        Me.pnlList.Controls.Add(Me.txtDay27)
        Me.pnlList.Controls.Add(Me.txtDay26)
        Me.pnlList.Controls.Add(Me.txtDay25)
        Me.pnlList.Controls.Add(Me.txtDay24)
        Me.pnlList.Controls.Add(Me.txtDay23)
        Me.pnlList.Controls.Add(Me.txtDay22)
        Me.pnlList.Controls.Add(Me.txtDay21)
        Me.pnlList.Controls.Add(Me.txtDay20)
        Me.pnlList.Controls.Add(Me.txtDay19)
        Me.pnlList.Controls.Add(Me.txtDay18)
        Me.pnlList.Controls.Add(Me.txtDay17)
        Me.pnlList.Controls.Add(Me.txtDay16)
        Me.pnlList.Controls.Add(Me.txtDay15)
        Me.pnlList.Controls.Add(Me.txtDay14)
        Me.pnlList.Controls.Add(Me.txtDay13)
        Me.pnlList.Controls.Add(Me.txtDay12)
        Me.pnlList.Controls.Add(Me.txtDay11)
        Me.pnlList.Controls.Add(Me.txtDay10)
        Me.pnlList.Controls.Add(Me.txtDay9)
        Me.pnlList.Controls.Add(Me.txtDay8)
        Me.pnlList.Controls.Add(Me.txtDay7)
        Me.pnlList.Controls.Add(Me.txtDay6)
        Me.pnlList.Controls.Add(Me.txtDay5)
        Me.pnlList.Controls.Add(Me.txtDay4)
        Me.pnlList.Controls.Add(Me.txtDay3)
        Me.pnlList.Controls.Add(Me.txtDay2)
        Me.pnlList.Controls.Add(Me.txtDay1)
        Me.pnlList.Controls.Add(Me.lblWd31)
        Me.pnlList.Controls.Add(Me.lblDay31)
        Me.pnlList.Controls.Add(Me.lblWd30)
        Me.pnlList.Controls.Add(Me.lblDay30)
        Me.pnlList.Controls.Add(Me.lblWd29)
        Me.pnlList.Controls.Add(Me.lblDay29)
        Me.pnlList.Controls.Add(Me.lblWd28)
        Me.pnlList.Controls.Add(Me.lblDay28)
        Me.pnlList.Controls.Add(Me.lblWd27)
        Me.pnlList.Controls.Add(Me.lblDay27)
        Me.pnlList.Controls.Add(Me.lblWd26)
        Me.pnlList.Controls.Add(Me.lblDay26)
        Me.pnlList.Controls.Add(Me.lblWd25)
        Me.pnlList.Controls.Add(Me.lblDay25)
        Me.pnlList.Controls.Add(Me.lblWd24)
        Me.pnlList.Controls.Add(Me.lblDay24)
        Me.pnlList.Controls.Add(Me.lblWd23)
        Me.pnlList.Controls.Add(Me.lblDay23)
        Me.pnlList.Controls.Add(Me.lblWd22)
        Me.pnlList.Controls.Add(Me.lblDay22)
        Me.pnlList.Controls.Add(Me.lblWd21)
        Me.pnlList.Controls.Add(Me.lblDay21)
        Me.pnlList.Controls.Add(Me.lblWd20)
        Me.pnlList.Controls.Add(Me.lblDay20)
        Me.pnlList.Controls.Add(Me.lblWd19)
        Me.pnlList.Controls.Add(Me.lblDay19)
        Me.pnlList.Controls.Add(Me.lblWd18)
        Me.pnlList.Controls.Add(Me.lblDay18)
        Me.pnlList.Controls.Add(Me.lblWd17)
        Me.pnlList.Controls.Add(Me.lblDay17)
        Me.pnlList.Controls.Add(Me.lblWd16)
        Me.pnlList.Controls.Add(Me.lblDay16)
        Me.pnlList.Controls.Add(Me.lblWd15)
        Me.pnlList.Controls.Add(Me.lblDay15)
        Me.pnlList.Controls.Add(Me.lblWd14)
        Me.pnlList.Controls.Add(Me.lblDay14)
        Me.pnlList.Controls.Add(Me.lblWd13)
        Me.pnlList.Controls.Add(Me.lblDay13)
        Me.pnlList.Controls.Add(Me.lblWd12)
        Me.pnlList.Controls.Add(Me.lblDay12)
        Me.pnlList.Controls.Add(Me.lblWd11)
        Me.pnlList.Controls.Add(Me.lblDay11)
        Me.pnlList.Controls.Add(Me.lblWd10)
        Me.pnlList.Controls.Add(Me.lblDay10)
        Me.pnlList.Controls.Add(Me.lblWd9)
        Me.pnlList.Controls.Add(Me.lblDay9)
        Me.pnlList.Controls.Add(Me.lblWd8)
        Me.pnlList.Controls.Add(Me.lblDay8)
        Me.pnlList.Controls.Add(Me.lblWd7)
        Me.pnlList.Controls.Add(Me.lblDay7)
        Me.pnlList.Controls.Add(Me.lblWd6)
        Me.pnlList.Controls.Add(Me.lblDay6)
        Me.pnlList.Controls.Add(Me.lblWd5)
        Me.pnlList.Controls.Add(Me.lblDay5)
        Me.pnlList.Controls.Add(Me.lblWd4)
        Me.pnlList.Controls.Add(Me.lblDay4)
        Me.pnlList.Controls.Add(Me.lblWd3)
        Me.pnlList.Controls.Add(Me.lblDay3)
        Me.pnlList.Controls.Add(Me.lblWd2)
        Me.pnlList.Controls.Add(Me.lblDay2)
        Me.pnlList.Controls.Add(Me.lblWd1)
        Me.pnlList.Controls.Add(Me.lblDay1)
        Me.pnlList.Controls.Add(Me.Label44)
        Me.pnlList.Controls.Add(Me.Label45)
        Me.pnlList.Controls.Add(Me.Label46)
        Me.pnlList.Controls.Add(Me.Label47)
        Me.pnlList.Controls.Add(Me.Label48)
        Me.pnlList.Controls.Add(Me.Label49)
        Me.pnlList.Controls.Add(Me.Label50)
        Me.pnlList.Controls.Add(Me.Label51)
        Me.pnlList.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.pnlList.Location = New System.Drawing.Point(0, 0)
        Me.pnlList.Name = "pnlList"
        Me.pnlList.Size = New System.Drawing.Size(1004, 562)
        Me.pnlList.TabIndex = 2
        '
        'chkDay31
        '
        Me.chkDay31.AutoSize = True
        Me.chkDay31.Location = New System.Drawing.Point(530, 499)
        Me.chkDay31.Name = "chkDay31"
        Me.chkDay31.Size = New System.Drawing.Size(15, 14)
        Me.chkDay31.TabIndex = 227
        Me.chkDay31.TabStop = False
        Me.chkDay31.UseVisualStyleBackColor = True
        '
        'chkDay30
        '
        Me.chkDay30.AutoSize = True
        Me.chkDay30.Location = New System.Drawing.Point(530, 467)
        Me.chkDay30.Name = "chkDay30"
        Me.chkDay30.Size = New System.Drawing.Size(15, 14)
        Me.chkDay30.TabIndex = 226
        Me.chkDay30.TabStop = False
        Me.chkDay30.UseVisualStyleBackColor = True
        '
        'chkDay29
        '
        Me.chkDay29.AutoSize = True
        Me.chkDay29.Location = New System.Drawing.Point(530, 435)
        Me.chkDay29.Name = "chkDay29"
        Me.chkDay29.Size = New System.Drawing.Size(15, 14)
        Me.chkDay29.TabIndex = 225
        Me.chkDay29.TabStop = False
        Me.chkDay29.UseVisualStyleBackColor = True
        '
        'chkDay27
        '
        Me.chkDay27.AutoSize = True
        Me.chkDay27.Location = New System.Drawing.Point(530, 371)
        Me.chkDay27.Name = "chkDay27"
        Me.chkDay27.Size = New System.Drawing.Size(15, 14)
        Me.chkDay27.TabIndex = 223
        Me.chkDay27.TabStop = False
        Me.chkDay27.UseVisualStyleBackColor = True
        '
        'chkDay28
        '
        Me.chkDay28.AutoSize = True
        Me.chkDay28.Location = New System.Drawing.Point(530, 403)
        Me.chkDay28.Name = "chkDay28"
        Me.chkDay28.Size = New System.Drawing.Size(15, 14)
        Me.chkDay28.TabIndex = 224
        Me.chkDay28.TabStop = False
        Me.chkDay28.UseVisualStyleBackColor = True
        '
        'chkDay26
        '
        Me.chkDay26.AutoSize = True
        Me.chkDay26.Location = New System.Drawing.Point(530, 339)
        Me.chkDay26.Name = "chkDay26"
        Me.chkDay26.Size = New System.Drawing.Size(15, 14)
        Me.chkDay26.TabIndex = 222
        Me.chkDay26.TabStop = False
        Me.chkDay26.UseVisualStyleBackColor = True
        '
        'chkDay25
        '
        Me.chkDay25.AutoSize = True
        Me.chkDay25.Location = New System.Drawing.Point(530, 307)
        Me.chkDay25.Name = "chkDay25"
        Me.chkDay25.Size = New System.Drawing.Size(15, 14)
        Me.chkDay25.TabIndex = 221
        Me.chkDay25.TabStop = False
        Me.chkDay25.UseVisualStyleBackColor = True
        '
        'chkDay24
        '
        Me.chkDay24.AutoSize = True
        Me.chkDay24.Location = New System.Drawing.Point(530, 275)
        Me.chkDay24.Name = "chkDay24"
        Me.chkDay24.Size = New System.Drawing.Size(15, 14)
        Me.chkDay24.TabIndex = 220
        Me.chkDay24.TabStop = False
        Me.chkDay24.UseVisualStyleBackColor = True
        '
        'chkDay23
        '
        Me.chkDay23.AutoSize = True
        Me.chkDay23.Location = New System.Drawing.Point(530, 243)
        Me.chkDay23.Name = "chkDay23"
        Me.chkDay23.Size = New System.Drawing.Size(15, 14)
        Me.chkDay23.TabIndex = 219
        Me.chkDay23.TabStop = False
        Me.chkDay23.UseVisualStyleBackColor = True
        '
        'chkDay22
        '
        Me.chkDay22.AutoSize = True
        Me.chkDay22.Location = New System.Drawing.Point(530, 211)
        Me.chkDay22.Name = "chkDay22"
        Me.chkDay22.Size = New System.Drawing.Size(15, 14)
        Me.chkDay22.TabIndex = 218
        Me.chkDay22.TabStop = False
        Me.chkDay22.UseVisualStyleBackColor = True
        '
        'chkDay21
        '
        Me.chkDay21.AutoSize = True
        Me.chkDay21.Location = New System.Drawing.Point(530, 179)
        Me.chkDay21.Name = "chkDay21"
        Me.chkDay21.Size = New System.Drawing.Size(15, 14)
        Me.chkDay21.TabIndex = 217
        Me.chkDay21.TabStop = False
        Me.chkDay21.UseVisualStyleBackColor = True
        '
        'chkDay20
        '
        Me.chkDay20.AutoSize = True
        Me.chkDay20.Location = New System.Drawing.Point(530, 147)
        Me.chkDay20.Name = "chkDay20"
        Me.chkDay20.Size = New System.Drawing.Size(15, 14)
        Me.chkDay20.TabIndex = 216
        Me.chkDay20.TabStop = False
        Me.chkDay20.UseVisualStyleBackColor = True
        '
        'chkDay19
        '
        Me.chkDay19.AutoSize = True
        Me.chkDay19.Location = New System.Drawing.Point(530, 115)
        Me.chkDay19.Name = "chkDay19"
        Me.chkDay19.Size = New System.Drawing.Size(15, 14)
        Me.chkDay19.TabIndex = 215
        Me.chkDay19.TabStop = False
        Me.chkDay19.UseVisualStyleBackColor = True
        '
        'chkDay18
        '
        Me.chkDay18.AutoSize = True
        Me.chkDay18.Location = New System.Drawing.Point(530, 83)
        Me.chkDay18.Name = "chkDay18"
        Me.chkDay18.Size = New System.Drawing.Size(15, 14)
        Me.chkDay18.TabIndex = 214
        Me.chkDay18.TabStop = False
        Me.chkDay18.UseVisualStyleBackColor = True
        '
        'chkDay17
        '
        Me.chkDay17.AutoSize = True
        Me.chkDay17.Location = New System.Drawing.Point(530, 51)
        Me.chkDay17.Name = "chkDay17"
        Me.chkDay17.Size = New System.Drawing.Size(15, 14)
        Me.chkDay17.TabIndex = 213
        Me.chkDay17.TabStop = False
        Me.chkDay17.UseVisualStyleBackColor = True
        '
        'chkDay16
        '
        Me.chkDay16.AutoSize = True
        Me.chkDay16.Location = New System.Drawing.Point(94, 531)
        Me.chkDay16.Name = "chkDay16"
        Me.chkDay16.Size = New System.Drawing.Size(15, 14)
        Me.chkDay16.TabIndex = 212
        Me.chkDay16.TabStop = False
        Me.chkDay16.UseVisualStyleBackColor = True
        '
        'chkDay15
        '
        Me.chkDay15.AutoSize = True
        Me.chkDay15.Location = New System.Drawing.Point(94, 499)
        Me.chkDay15.Name = "chkDay15"
        Me.chkDay15.Size = New System.Drawing.Size(15, 14)
        Me.chkDay15.TabIndex = 211
        Me.chkDay15.TabStop = False
        Me.chkDay15.UseVisualStyleBackColor = True
        '
        'chkDay14
        '
        Me.chkDay14.AutoSize = True
        Me.chkDay14.Location = New System.Drawing.Point(94, 467)
        Me.chkDay14.Name = "chkDay14"
        Me.chkDay14.Size = New System.Drawing.Size(15, 14)
        Me.chkDay14.TabIndex = 210
        Me.chkDay14.TabStop = False
        Me.chkDay14.UseVisualStyleBackColor = True
        '
        'chkDay13
        '
        Me.chkDay13.AutoSize = True
        Me.chkDay13.Location = New System.Drawing.Point(94, 435)
        Me.chkDay13.Name = "chkDay13"
        Me.chkDay13.Size = New System.Drawing.Size(15, 14)
        Me.chkDay13.TabIndex = 209
        Me.chkDay13.TabStop = False
        Me.chkDay13.UseVisualStyleBackColor = True
        '
        'chkDay11
        '
        Me.chkDay11.AutoSize = True
        Me.chkDay11.Location = New System.Drawing.Point(94, 371)
        Me.chkDay11.Name = "chkDay11"
        Me.chkDay11.Size = New System.Drawing.Size(15, 14)
        Me.chkDay11.TabIndex = 208
        Me.chkDay11.TabStop = False
        Me.chkDay11.UseVisualStyleBackColor = True
        '
        'chkDay12
        '
        Me.chkDay12.AutoSize = True
        Me.chkDay12.Location = New System.Drawing.Point(94, 403)
        Me.chkDay12.Name = "chkDay12"
        Me.chkDay12.Size = New System.Drawing.Size(15, 14)
        Me.chkDay12.TabIndex = 208
        Me.chkDay12.TabStop = False
        Me.chkDay12.UseVisualStyleBackColor = True
        '
        'chkDay10
        '
        Me.chkDay10.AutoSize = True
        Me.chkDay10.Location = New System.Drawing.Point(94, 339)
        Me.chkDay10.Name = "chkDay10"
        Me.chkDay10.Size = New System.Drawing.Size(15, 14)
        Me.chkDay10.TabIndex = 207
        Me.chkDay10.TabStop = False
        Me.chkDay10.UseVisualStyleBackColor = True
        '
        'chkDay9
        '
        Me.chkDay9.AutoSize = True
        Me.chkDay9.Location = New System.Drawing.Point(94, 307)
        Me.chkDay9.Name = "chkDay9"
        Me.chkDay9.Size = New System.Drawing.Size(15, 14)
        Me.chkDay9.TabIndex = 206
        Me.chkDay9.TabStop = False
        Me.chkDay9.UseVisualStyleBackColor = True
        '
        'chkDay8
        '
        Me.chkDay8.AutoSize = True
        Me.chkDay8.Location = New System.Drawing.Point(94, 275)
        Me.chkDay8.Name = "chkDay8"
        Me.chkDay8.Size = New System.Drawing.Size(15, 14)
        Me.chkDay8.TabIndex = 205
        Me.chkDay8.TabStop = False
        Me.chkDay8.UseVisualStyleBackColor = True
        '
        'chkDay7
        '
        Me.chkDay7.AutoSize = True
        Me.chkDay7.Location = New System.Drawing.Point(94, 243)
        Me.chkDay7.Name = "chkDay7"
        Me.chkDay7.Size = New System.Drawing.Size(15, 14)
        Me.chkDay7.TabIndex = 204
        Me.chkDay7.TabStop = False
        Me.chkDay7.UseVisualStyleBackColor = True
        '
        'chkDay6
        '
        Me.chkDay6.AutoSize = True
        Me.chkDay6.Location = New System.Drawing.Point(94, 211)
        Me.chkDay6.Name = "chkDay6"
        Me.chkDay6.Size = New System.Drawing.Size(15, 14)
        Me.chkDay6.TabIndex = 203
        Me.chkDay6.TabStop = False
        Me.chkDay6.UseVisualStyleBackColor = True
        '
        'chkDay5
        '
        Me.chkDay5.AutoSize = True
        Me.chkDay5.Location = New System.Drawing.Point(94, 179)
        Me.chkDay5.Name = "chkDay5"
        Me.chkDay5.Size = New System.Drawing.Size(15, 14)
        Me.chkDay5.TabIndex = 202
        Me.chkDay5.TabStop = False
        Me.chkDay5.UseVisualStyleBackColor = True
        '
        'chkDay4
        '
        Me.chkDay4.AutoSize = True
        Me.chkDay4.Location = New System.Drawing.Point(94, 147)
        Me.chkDay4.Name = "chkDay4"
        Me.chkDay4.Size = New System.Drawing.Size(15, 14)
        Me.chkDay4.TabIndex = 35
        Me.chkDay4.TabStop = False
        Me.chkDay4.UseVisualStyleBackColor = True
        '
        'chkDay3
        '
        Me.chkDay3.AutoSize = True
        Me.chkDay3.Location = New System.Drawing.Point(94, 115)
        Me.chkDay3.Name = "chkDay3"
        Me.chkDay3.Size = New System.Drawing.Size(15, 14)
        Me.chkDay3.TabIndex = 34
        Me.chkDay3.TabStop = False
        Me.chkDay3.UseVisualStyleBackColor = True
        '
        'chkDay2
        '
        Me.chkDay2.AutoSize = True
        Me.chkDay2.Location = New System.Drawing.Point(94, 83)
        Me.chkDay2.Name = "chkDay2"
        Me.chkDay2.Size = New System.Drawing.Size(15, 14)
        Me.chkDay2.TabIndex = 33
        Me.chkDay2.TabStop = False
        Me.chkDay2.UseVisualStyleBackColor = True
        '
        'chkDay1
        '
        Me.chkDay1.AutoSize = True
        Me.chkDay1.Location = New System.Drawing.Point(94, 51)
        Me.chkDay1.Name = "chkDay1"
        Me.chkDay1.Size = New System.Drawing.Size(15, 14)
        Me.chkDay1.TabIndex = 32
        Me.chkDay1.TabStop = False
        Me.chkDay1.UseVisualStyleBackColor = True
        '
        'txtDay31
        '
        Me.txtDay31.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtDay31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDay31.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.None
        Me.txtDay31.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDay31.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Empty)
        Me.txtDay31.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtDay31.LengthAsByte = True
        Me.txtDay31.Location = New System.Drawing.Point(549, 491)
        Me.txtDay31.MaxLength = 50
        Me.txtDay31.MoveType = ComControl.ComEdit.遷移タイプ.無し
        Me.txtDay31.MoveTypeDown = ComControl.ComEdit.遷移タイプ.無し
        Me.txtDay31.MoveTypeUp = ComControl.ComEdit.遷移タイプ.前項目
        Me.txtDay31.Name = "txtDay31"
        Me.txtDay31.NoChangeBackColor = False
        Me.txtDay31.ScrollBarControl = True
        Me.txtDay31.ShowContextMenu = False
        Me.txtDay31.Size = New System.Drawing.Size(320, 30)
        Me.txtDay31.TabIndex = 31
        Me.txtDay31.TagSave = False
        Me.txtDay31.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Left
        Me.txtDay31.TextMargins = New GrapeCity.Win.Input.Interop.Margins(0, 0, 0, 0)
        Me.txtDay31.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Center
        Me.txtDay31.WordWrap = False
        Me.txtDay31.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.None
        '
        'txtDay30
        '
        Me.txtDay30.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtDay30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDay30.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.None
        Me.txtDay30.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDay30.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Empty)
        Me.txtDay30.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtDay30.LengthAsByte = True
        Me.txtDay30.Location = New System.Drawing.Point(549, 459)
        Me.txtDay30.MaxLength = 50
        Me.txtDay30.MoveType = ComControl.ComEdit.遷移タイプ.無し
        Me.txtDay30.MoveTypeDown = ComControl.ComEdit.遷移タイプ.無し
        Me.txtDay30.MoveTypeUp = ComControl.ComEdit.遷移タイプ.前項目
        Me.txtDay30.Name = "txtDay30"
        Me.txtDay30.NoChangeBackColor = False
        Me.txtDay30.ScrollBarControl = True
        Me.txtDay30.ShowContextMenu = False
        Me.txtDay30.Size = New System.Drawing.Size(320, 30)
        Me.txtDay30.TabIndex = 30
        Me.txtDay30.TagSave = False
        Me.txtDay30.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Left
        Me.txtDay30.TextMargins = New GrapeCity.Win.Input.Interop.Margins(0, 0, 0, 0)
        Me.txtDay30.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Center
        Me.txtDay30.WordWrap = False
        Me.txtDay30.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.None
        '
        'txtDay29
        '
        Me.txtDay29.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtDay29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDay29.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.None
        Me.txtDay29.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDay29.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Empty)
        Me.txtDay29.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtDay29.LengthAsByte = True
        Me.txtDay29.Location = New System.Drawing.Point(549, 427)
        Me.txtDay29.MaxLength = 50
        Me.txtDay29.MoveType = ComControl.ComEdit.遷移タイプ.無し
        Me.txtDay29.MoveTypeDown = ComControl.ComEdit.遷移タイプ.無し
        Me.txtDay29.MoveTypeUp = ComControl.ComEdit.遷移タイプ.前項目
        Me.txtDay29.Name = "txtDay29"
        Me.txtDay29.NoChangeBackColor = False
        Me.txtDay29.ScrollBarControl = True
        Me.txtDay29.ShowContextMenu = False
        Me.txtDay29.Size = New System.Drawing.Size(320, 30)
        Me.txtDay29.TabIndex = 29
        Me.txtDay29.TagSave = False
        Me.txtDay29.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Left
        Me.txtDay29.TextMargins = New GrapeCity.Win.Input.Interop.Margins(0, 0, 0, 0)
        Me.txtDay29.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Center
        Me.txtDay29.WordWrap = False
        Me.txtDay29.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.None
        '
        'txtDay28
        '
        Me.txtDay28.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtDay28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDay28.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.None
        Me.txtDay28.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDay28.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Empty)
        Me.txtDay28.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtDay28.LengthAsByte = True
        Me.txtDay28.Location = New System.Drawing.Point(549, 395)
        Me.txtDay28.MaxLength = 50
        Me.txtDay28.MoveType = ComControl.ComEdit.遷移タイプ.無し
        Me.txtDay28.MoveTypeDown = ComControl.ComEdit.遷移タイプ.無し
        Me.txtDay28.MoveTypeUp = ComControl.ComEdit.遷移タイプ.前項目
        Me.txtDay28.Name = "txtDay28"
        Me.txtDay28.NoChangeBackColor = False
        Me.txtDay28.ScrollBarControl = True
        Me.txtDay28.ShowContextMenu = False
        Me.txtDay28.Size = New System.Drawing.Size(320, 30)
        Me.txtDay28.TabIndex = 28
        Me.txtDay28.TagSave = False
        Me.txtDay28.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Left
        Me.txtDay28.TextMargins = New GrapeCity.Win.Input.Interop.Margins(0, 0, 0, 0)
        Me.txtDay28.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Center
        Me.txtDay28.WordWrap = False
        Me.txtDay28.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.None
        '
        'txtDay27
        '
        Me.txtDay27.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtDay27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDay27.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.None
        Me.txtDay27.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDay27.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Empty)
        Me.txtDay27.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtDay27.LengthAsByte = True
        Me.txtDay27.Location = New System.Drawing.Point(549, 363)
        Me.txtDay27.MaxLength = 50
        Me.txtDay27.MoveType = ComControl.ComEdit.遷移タイプ.無し
        Me.txtDay27.MoveTypeDown = ComControl.ComEdit.遷移タイプ.無し
        Me.txtDay27.MoveTypeUp = ComControl.ComEdit.遷移タイプ.前項目
        Me.txtDay27.Name = "txtDay27"
        Me.txtDay27.NoChangeBackColor = False
        Me.txtDay27.ScrollBarControl = True
        Me.txtDay27.ShowContextMenu = False
        Me.txtDay27.Size = New System.Drawing.Size(320, 30)
        Me.txtDay27.TabIndex = 27
        Me.txtDay27.TagSave = False
        Me.txtDay27.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Left
        Me.txtDay27.TextMargins = New GrapeCity.Win.Input.Interop.Margins(0, 0, 0, 0)
        Me.txtDay27.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Center
        Me.txtDay27.WordWrap = False
        Me.txtDay27.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.None
        '
        'txtDay26
        '
        Me.txtDay26.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtDay26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDay26.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.None
        Me.txtDay26.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDay26.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Empty)
        Me.txtDay26.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtDay26.LengthAsByte = True
        Me.txtDay26.Location = New System.Drawing.Point(549, 331)
        Me.txtDay26.MaxLength = 50
        Me.txtDay26.MoveType = ComControl.ComEdit.遷移タイプ.無し
        Me.txtDay26.MoveTypeDown = ComControl.ComEdit.遷移タイプ.無し
        Me.txtDay26.MoveTypeUp = ComControl.ComEdit.遷移タイプ.前項目
    End Sub

End Class
