Partial Class ScheduleForm
    Inherits ComControl.ComHimaFormC

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'txtDayC3_4
        '
        Me.txtDayC3_4.ReadOnly = True
        Me.txtDayC3_4.ScrollBarControl = False
        Me.txtDayC3_4.ScrollBarMode = GrapeCity.Win.Input.Interop.ScrollBarMode.GM_SCROLLBAR_NONE
        Me.txtDayC3_4.ShowContextMenu = False
        Me.txtDayC3_4.Size = New System.Drawing.Size(120, 64)
        Me.txtDayC3_4.TabIndex = 18
        Me.txtDayC3_4.TagSave = False
        Me.txtDayC3_4.TextMargins = New GrapeCity.Win.Input.Interop.Margins(1, 0, 1, 1)
        Me.txtDayC3_4.WordWrapEx = True
        Me.txtDayC3_4.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.GM_WORDWRAP_NONE
        '
        'pnlDayC6_2
        '
        Me.pnlDayC6_2.BackColor = System.Drawing.Color.Transparent
        Me.pnlDayC6_2.Controls.Add(Me.lblDayC6_2)
        Me.pnlDayC6_2.Controls.Add(Me.txtDayC6_2)
        Me.pnlDayC6_2.Location = New System.Drawing.Point(126, 472)
        Me.pnlDayC6_2.Name = "pnlDayC6_2"
        Me.pnlDayC6_2.Size = New System.Drawing.Size(122, 86)
        Me.pnlDayC6_2.TabIndex = 37
        '
        'lblDayC6_2
        '
        Me.lblDayC6_2.BackColor = System.Drawing.Color.White
        Me.lblDayC6_2.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDayC6_2.Location = New System.Drawing.Point(1, 1)
        Me.lblDayC6_2.Name = "lblDayC6_2"
        Me.lblDayC6_2.Size = New System.Drawing.Size(120, 20)
        Me.lblDayC6_2.TabIndex = 707
        Me.lblDayC6_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDayC6_2
        '
        Me.txtDayC6_2.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtDayC6_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.txtDayC6_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDayC6_2.DisabledForeColor = System.Nullable(Of System.Drawing.Color).op_Implicit(System.Drawing.Color.Black)
        Me.txtDayC6_2.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.GM_ELLIPSIS_END
        Me.txtDayC6_2.EnableFromExcel = True
        Me.txtDayC6_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDayC6_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.txtDayC6_2.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.GM_LINESTYLE_NONE, System.Drawing.Color.Black)
        Me.txtDayC6_2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtDayC6_2.Location = New System.Drawing.Point(1, 20)
        Me.txtDayC6_2.MaxLength = 2000
        Me.txtDayC6_2.MoveType = ComControl.ComEdit.遷移タイプ.Ver1
        Me.txtDayC6_2.Multiline = True
        Me.txtDayC6_2.Name = "txtDayC6_2"
        Me.txtDayC6_2.NoChangeBackColor = True
        Me.txtDayC6_2.ReadOnly = True
        Me.txtDayC6_2.ScrollBarControl = False
        Me.txtDayC6_2.ScrollBarMode = GrapeCity.Win.Input.Interop.ScrollBarMode.GM_SCROLLBAR_NONE
        Me.txtDayC6_2.ShowContextMenu = False
        Me.txtDayC6_2.Size = New System.Drawing.Size(120, 65)
        Me.txtDayC6_2.TabIndex = 37
        Me.txtDayC6_2.TagSave = False
        Me.txtDayC6_2.TextMargins = New GrapeCity.Win.Input.Interop.Margins(1, 0, 1, 1)
        Me.txtDayC6_2.WordWrapEx = True
        Me.txtDayC6_2.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.GM_WORDWRAP_NONE
        '
        'pnlDayC2_4
        '
        Me.pnlDayC2_4.BackColor = System.Drawing.Color.Transparent
        Me.pnlDayC2_4.Controls.Add(Me.lblDayC2_4)
        Me.pnlDayC2_4.Controls.Add(Me.txtDayC2_4)
        Me.pnlDayC2_4.Location = New System.Drawing.Point(376, 116)
        Me.pnlDayC2_4.Name = "pnlDayC2_4"
        Me.pnlDayC2_4.Size = New System.Drawing.Size(122, 86)
        Me.pnlDayC2_4.TabIndex = 11
        '
        'lblDayC2_4
        '
        Me.lblDayC2_4.BackColor = System.Drawing.Color.White
        Me.lblDayC2_4.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDayC2_4.Location = New System.Drawing.Point(1, 1)
        Me.lblDayC2_4.Name = "lblDayC2_4"
        Me.lblDayC2_4.Size = New System.Drawing.Size(120, 20)
        Me.lblDayC2_4.TabIndex = 655
        Me.lblDayC2_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDayC2_4
        '
        Me.txtDayC2_4.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtDayC2_4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.txtDayC2_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDayC2_4.DisabledForeColor = System.Nullable(Of System.Drawing.Color).op_Implicit(System.Drawing.Color.Black)
        Me.txtDayC2_4.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.GM_ELLIPSIS_END
        Me.txtDayC2_4.EnableFromExcel = True
        Me.txtDayC2_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDayC2_4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.txtDayC2_4.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.GM_LINESTYLE_NONE, System.Drawing.Color.Black)
        Me.txtDayC2_4.Location = New System.Drawing.Point(1, 21)
        Me.txtDayC2_4.MaxLength = 2000
        Me.txtDayC2_4.MoveType = ComControl.ComEdit.遷移タイプ.Ver1
        Me.txtDayC2_4.Multiline = True
        Me.txtDayC2_4.Name = "txtDayC2_4"
        Me.txtDayC2_4.NoChangeBackColor = True
        Me.txtDayC2_4.ReadOnly = True
        Me.txtDayC2_4.ScrollBarControl = False
        Me.txtDayC2_4.ScrollBarMode = GrapeCity.Win.Input.Interop.ScrollBarMode.GM_SCROLLBAR_NONE
        Me.txtDayC2_4.ShowContextMenu = False
        Me.txtDayC2_4.Size = New System.Drawing.Size(120, 64)
        Me.txtDayC2_4.TabIndex = 11
        Me.txtDayC2_4.TagSave = False
        Me.txtDayC2_4.TextMargins = New GrapeCity.Win.Input.Interop.Margins(1, 0, 1, 1)
        Me.txtDayC2_4.WordWrapEx = True
        Me.txtDayC2_4.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.GM_WORDWRAP_NONE
        '
        'pnlDayC4_3
        '
        Me.pnlDayC4_3.BackColor = System.Drawing.Color.Transparent
        Me.pnlDayC4_3.Controls.Add(Me.lblDayC4_3)
        Me.pnlDayC4_3.Controls.Add(Me.txtDayC4_3)
        Me.pnlDayC4_3.Location = New System.Drawing.Point(251, 295)
        Me.pnlDayC4_3.Name = "pnlDayC4_3"
        Me.pnlDayC4_3.Size = New System.Drawing.Size(122, 86)
        Me.pnlDayC4_3.TabIndex = 24
        '
        'lblDayC4_3
        '
        Me.lblDayC4_3.BackColor = System.Drawing.Color.White
        Me.lblDayC4_3.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDayC4_3.Location = New System.Drawing.Point(1, 1)
        Me.lblDayC4_3.Name = "lblDayC4_3"
        Me.lblDayC4_3.Size = New System.Drawing.Size(120, 20)
        Me.lblDayC4_3.TabIndex = 681
        Me.lblDayC4_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDayC4_3
        '
        Me.txtDayC4_3.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtDayC4_3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.txtDayC4_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDayC4_3.DisabledForeColor = System.Nullable(Of System.Drawing.Color).op_Implicit(System.Drawing.Color.Black)
        Me.txtDayC4_3.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.GM_ELLIPSIS_END
        Me.txtDayC4_3.EnableFromExcel = True
        Me.txtDayC4_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDayC4_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.txtDayC4_3.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.GM_LINESTYLE_NONE, System.Drawing.Color.Black)
        Me.txtDayC4_3.Location = New System.Drawing.Point(1, 21)
        Me.txtDayC4_3.MaxLength = 2000
        Me.txtDayC4_3.MoveType = ComControl.ComEdit.遷移タイプ.Ver1
        Me.txtDayC4_3.Multiline = True
        Me.txtDayC4_3.Name = "txtDayC4_3"
        Me.txtDayC4_3.NoChangeBackColor = True
        Me.txtDayC4_3.ReadOnly = True
        Me.txtDayC4_3.ScrollBarControl = False
        Me.txtDayC4_3.ScrollBarMode = GrapeCity.Win.Input.Interop.ScrollBarMode.GM_SCROLLBAR_NONE
        Me.txtDayC4_3.ShowContextMenu = False
        Me.txtDayC4_3.Size = New System.Drawing.Size(120, 64)
        Me.txtDayC4_3.TabIndex = 24
        Me.txtDayC4_3.TagSave = False
        Me.txtDayC4_3.TextMargins = New GrapeCity.Win.Input.Interop.Margins(1, 0, 1, 1)
        Me.txtDayC4_3.WordWrapEx = True
        Me.txtDayC4_3.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.GM_WORDWRAP_NONE
        '
        'pnlDayC6_1
        '
        Me.pnlDayC6_1.BackColor = System.Drawing.Color.Transparent
        Me.pnlDayC6_1.Controls.Add(Me.lblDayC6_1)
        Me.pnlDayC6_1.Controls.Add(Me.txtDayC6_1)
        Me.pnlDayC6_1.Location = New System.Drawing.Point(0, 472)
        Me.pnlDayC6_1.Name = "pnlDayC6_1"
        Me.pnlDayC6_1.Size = New System.Drawing.Size(122, 86)
        Me.pnlDayC6_1.TabIndex = 36
        '
        'lblDayC6_1
        '
        Me.lblDayC6_1.BackColor = System.Drawing.Color.White
        Me.lblDayC6_1.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDayC6_1.Location = New System.Drawing.Point(1, 1)
        Me.lblDayC6_1.Name = "lblDayC6_1"
        Me.lblDayC6_1.Size = New System.Drawing.Size(120, 20)
        Me.lblDayC6_1.TabIndex = 705
        Me.lblDayC6_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDayC6_1
        '
        Me.txtDayC6_1.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtDayC6_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.txtDayC6_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDayC6_1.DisabledForeColor = System.Nullable(Of System.Drawing.Color).op_Implicit(System.Drawing.Color.Black)
        Me.txtDayC6_1.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.GM_ELLIPSIS_END
        Me.txtDayC6_1.EnableFromExcel = True
        Me.txtDayC6_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDayC6_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.txtDayC6_1.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.GM_LINESTYLE_NONE, System.Drawing.Color.Black)
        Me.txtDayC6_1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtDayC6_1.Location = New System.Drawing.Point(1, 20)
        Me.txtDayC6_1.MaxLength = 2000
        Me.txtDayC6_1.MoveType = ComControl.ComEdit.遷移タイプ.Ver1
        Me.txtDayC6_1.Multiline = True
        Me.txtDayC6_1.Name = "txtDayC6_1"
        Me.txtDayC6_1.NoChangeBackColor = True
        Me.txtDayC6_1.ReadOnly = True
        Me.txtDayC6_1.ScrollBarControl = False
        Me.txtDayC6_1.ScrollBarMode = GrapeCity.Win.Input.Interop.ScrollBarMode.GM_SCROLLBAR_NONE
        Me.txtDayC6_1.ShowContextMenu = False
        Me.txtDayC6_1.Size = New System.Drawing.Size(120, 65)
        Me.txtDayC6_1.TabIndex = 36
        Me.txtDayC6_1.TagSave = False
        Me.txtDayC6_1.TextMargins = New GrapeCity.Win.Input.Interop.Margins(1, 0, 1, 1)
        Me.txtDayC6_1.WordWrapEx = True
        Me.txtDayC6_1.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.GM_WORDWRAP_NONE
        '
        'pnlDayC3_3
        '
        Me.pnlDayC3_3.BackColor = System.Drawing.Color.Transparent
        Me.pnlDayC3_3.Controls.Add(Me.lblDayC3_3)
        Me.pnlDayC3_3.Controls.Add(Me.txtDayC3_3)
        Me.pnlDayC3_3.Location = New System.Drawing.Point(251, 205)
        Me.pnlDayC3_3.Name = "pnlDayC3_3"
        Me.pnlDayC3_3.Size = New System.Drawing.Size(122, 86)
        Me.pnlDayC3_3.TabIndex = 17
        '
        'lblDayC3_3
        '
        Me.lblDayC3_3.BackColor = System.Drawing.Color.White
        Me.lblDayC3_3.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDayC3_3.Location = New System.Drawing.Point(1, 1)
        Me.lblDayC3_3.Name = "lblDayC3_3"
        Me.lblDayC3_3.Size = New System.Drawing.Size(120, 20)
        Me.lblDayC3_3.TabIndex = 667
        Me.lblDayC3_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDayC3_3
        '
        Me.txtDayC3_3.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtDayC3_3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.txtDayC3_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDayC3_3.DisabledForeColor = System.Nullable(Of System.Drawing.Color).op_Implicit(System.Drawing.Color.Black)
        Me.txtDayC3_3.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.GM_ELLIPSIS_END
        Me.txtDayC3_3.EnableFromExcel = True
        Me.txtDayC3_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDayC3_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.txtDayC3_3.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.GM_LINESTYLE_NONE, System.Drawing.Color.Black)
        Me.txtDayC3_3.Location = New System.Drawing.Point(1, 21)
        Me.txtDayC3_3.MaxLength = 2000
        Me.txtDayC3_3.MoveType = ComControl.ComEdit.遷移タイプ.Ver1
        Me.txtDayC3_3.Multiline = True
        Me.txtDayC3_3.Name = "txtDayC3_3"
        Me.txtDayC3_3.NoChangeBackColor = True
        Me.txtDayC3_3.ReadOnly = True
        Me.txtDayC3_3.ScrollBarControl = False
        Me.txtDayC3_3.ScrollBarMode = GrapeCity.Win.Input.Interop.ScrollBarMode.GM_SCROLLBAR_NONE
        Me.txtDayC3_3.ShowContextMenu = False
        Me.txtDayC3_3.Size = New System.Drawing.Size(120, 64)
        Me.txtDayC3_3.TabIndex = 17
        Me.txtDayC3_3.TagSave = False
        Me.txtDayC3_3.TextMargins = New GrapeCity.Win.Input.Interop.Margins(1, 0, 1, 1)
        Me.txtDayC3_3.WordWrapEx = True
        Me.txtDayC3_3.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.GM_WORDWRAP_NONE
        '
        'pnlDayC5_2
        '
        Me.pnlDayC5_2.BackColor = System.Drawing.Color.Transparent
        Me.pnlDayC5_2.Controls.Add(Me.lblDayC5_2)
        Me.pnlDayC5_2.Controls.Add(Me.txtDayC5_2)
        Me.pnlDayC5_2.Location = New System.Drawing.Point(126, 383)
        Me.pnlDayC5_2.Name = "pnlDayC5_2"
        Me.pnlDayC5_2.Size = New System.Drawing.Size(122, 86)
        Me.pnlDayC5_2.TabIndex = 30
        '
        'lblDayC5_2
        '
        Me.lblDayC5_2.BackColor = System.Drawing.Color.White
        Me.lblDayC5_2.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDayC5_2.Location = New System.Drawing.Point(1, 1)
        Me.lblDayC5_2.Name = "lblDayC5_2"
        Me.lblDayC5_2.Size = New System.Drawing.Size(120, 20)
        Me.lblDayC5_2.TabIndex = 693
        Me.lblDayC5_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDayC5_2
        '
        Me.txtDayC5_2.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtDayC5_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.txtDayC5_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDayC5_2.DisabledForeColor = System.Nullable(Of System.Drawing.Color).op_Implicit(System.Drawing.Color.Black)
        Me.txtDayC5_2.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.GM_ELLIPSIS_END
        Me.txtDayC5_2.EnableFromExcel = True
        Me.txtDayC5_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDayC5_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.txtDayC5_2.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.GM_LINESTYLE_NONE, System.Drawing.Color.Black)
        Me.txtDayC5_2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtDayC5_2.Location = New System.Drawing.Point(1, 20)
        Me.txtDayC5_2.MaxLength = 2000
        Me.txtDayC5_2.MoveType = ComControl.ComEdit.遷移タイプ.Ver1
        Me.txtDayC5_2.Multiline = True
        Me.txtDayC5_2.Name = "txtDayC5_2"
        Me.txtDayC5_2.NoChangeBackColor = True
        Me.txtDayC5_2.ReadOnly = True
        Me.txtDayC5_2.ScrollBarControl = False
        Me.txtDayC5_2.ScrollBarMode = GrapeCity.Win.Input.Interop.ScrollBarMode.GM_SCROLLBAR_NONE
        Me.txtDayC5_2.ShowContextMenu = False
        Me.txtDayC5_2.Size = New System.Drawing.Size(120, 65)
        Me.txtDayC5_2.TabIndex = 30
        Me.txtDayC5_2.TagSave = False
        Me.txtDayC5_2.TextMargins = New GrapeCity.Win.Input.Interop.Margins(1, 0, 1, 1)
        Me.txtDayC5_2.WordWrapEx = True
        Me.txtDayC5_2.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.GM_WORDWRAP_NONE
        '
        'pnlDayC2_3
        '
        Me.pnlDayC2_3.BackColor = System.Drawing.Color.Transparent
        Me.pnlDayC2_3.Controls.Add(Me.lblDayC2_3)
        Me.pnlDayC2_3.Controls.Add(Me.txtDayC2_3)
        Me.pnlDayC2_3.Location = New System.Drawing.Point(251, 116)
        Me.pnlDayC2_3.Name = "pnlDayC2_3"
        Me.pnlDayC2_3.Size = New System.Drawing.Size(122, 86)
        Me.pnlDayC2_3.TabIndex = 10
        '
        'lblDayC2_3
        '
        Me.lblDayC2_3.BackColor = System.Drawing.Color.White
        Me.lblDayC2_3.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDayC2_3.Location = New System.Drawing.Point(1, 1)
        Me.lblDayC2_3.Name = "lblDayC2_3"
        Me.lblDayC2_3.Size = New System.Drawing.Size(120, 20)
        Me.lblDayC2_3.TabIndex = 653
        Me.lblDayC2_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDayC2_3
        '
        Me.txtDayC2_3.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtDayC2_3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.txtDayC2_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDayC2_3.DisabledForeColor = System.Nullable(Of System.Drawing.Color).op_Implicit(System.Drawing.Color.Black)
        Me.txtDayC2_3.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.GM_ELLIPSIS_END
        Me.txtDayC2_3.EnableFromExcel = True
        Me.txtDayC2_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDayC2_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.txtDayC2_3.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.GM_LINESTYLE_NONE, System.Drawing.Color.Black)
        Me.txtDayC2_3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtDayC2_3.Location = New System.Drawing.Point(1, 21)
        Me.txtDayC2_3.MaxLength = 2000
        Me.txtDayC2_3.MoveType = ComControl.ComEdit.遷移タイプ.Ver1
        Me.txtDayC2_3.Multiline = True
        Me.txtDayC2_3.Name = "txtDayC2_3"
        Me.txtDayC2_3.NoChangeBackColor = True
        Me.txtDayC2_3.ReadOnly = True
        Me.txtDayC2_3.ScrollBarControl = False
        Me.txtDayC2_3.ScrollBarMode = GrapeCity.Win.Input.Interop.ScrollBarMode.GM_SCROLLBAR_NONE
        Me.txtDayC2_3.ShowContextMenu = False
        Me.txtDayC2_3.Size = New System.Drawing.Size(120, 64)
        Me.txtDayC2_3.TabIndex = 10
        Me.txtDayC2_3.TagSave = False
        Me.txtDayC2_3.TextMargins = New GrapeCity.Win.Input.Interop.Margins(1, 0, 1, 1)
        Me.txtDayC2_3.WordWrapEx = True
        Me.txtDayC2_3.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.GM_WORDWRAP_NONE
        '
        'pnlDayC1_6
        '
        Me.pnlDayC1_6.BackColor = System.Drawing.Color.Transparent
        Me.pnlDayC1_6.Controls.Add(Me.lblDayC1_6)
        Me.pnlDayC1_6.Controls.Add(Me.txtDayC1_6)
        Me.pnlDayC1_6.Location = New System.Drawing.Point(626, 28)
        Me.pnlDayC1_6.Name = "pnlDayC1_6"
        Me.pnlDayC1_6.Size = New System.Drawing.Size(122, 86)
        Me.pnlDayC1_6.TabIndex = 6
        '
        'lblDayC1_6
        '
        Me.lblDayC1_6.BackColor = System.Drawing.Color.White
        Me.lblDayC1_6.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDayC1_6.Location = New System.Drawing.Point(1, 1)
        Me.lblDayC1_6.Name = "lblDayC1_6"
        Me.lblDayC1_6.Size = New System.Drawing.Size(120, 20)
        Me.lblDayC1_6.TabIndex = 645
        Me.lblDayC1_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDayC1_6
        '
        Me.txtDayC1_6.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtDayC1_6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.txtDayC1_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDayC1_6.DisabledForeColor = System.Nullable(Of System.Drawing.Color).op_Implicit(System.Drawing.Color.Black)
        Me.txtDayC1_6.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.GM_ELLIPSIS_END
        Me.txtDayC1_6.EnableFromExcel = True
        Me.txtDayC1_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDayC1_6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.txtDayC1_6.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.GM_LINESTYLE_NONE, System.Drawing.Color.Black)
        Me.txtDayC1_6.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtDayC1_6.Location = New System.Drawing.Point(1, 21)
        Me.txtDayC1_6.MaxLength = 2000
        Me.txtDayC1_6.MoveType = ComControl.ComEdit.遷移タイプ.Ver1
        Me.txtDayC1_6.Multiline = True
        Me.txtDayC1_6.Name = "txtDayC1_6"
        Me.txtDayC1_6.NoChangeBackColor = True
        Me.txtDayC1_6.ReadOnly = True
        Me.txtDayC1_6.ScrollBarControl = False
        Me.txtDayC1_6.ScrollBarMode = GrapeCity.Win.Input.Interop.ScrollBarMode.GM_SCROLLBAR_NONE
        Me.txtDayC1_6.ShowContextMenu = False
        Me.txtDayC1_6.Size = New System.Drawing.Size(120, 64)
        Me.txtDayC1_6.TabIndex = 6
        Me.txtDayC1_6.TagSave = False
        Me.txtDayC1_6.TextMargins = New GrapeCity.Win.Input.Interop.Margins(1, 0, 1, 1)
        Me.txtDayC1_6.WordWrapEx = True
        Me.txtDayC1_6.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.GM_WORDWRAP_NONE
        '
        'pnlDayC3_2
        '
        Me.pnlDayC3_2.BackColor = System.Drawing.Color.Transparent
        Me.pnlDayC3_2.Controls.Add(Me.lblDayC3_2)
        Me.pnlDayC3_2.Controls.Add(Me.txtDayC3_2)
        Me.pnlDayC3_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.pnlDayC3_2.Location = New System.Drawing.Point(126, 205)
        Me.pnlDayC3_2.Name = "pnlDayC3_2"
        Me.pnlDayC3_2.Size = New System.Drawing.Size(122, 86)
        Me.pnlDayC3_2.TabIndex = 16
        '
        'lblDayC3_2
        '
        Me.lblDayC3_2.BackColor = System.Drawing.Color.White
        Me.lblDayC3_2.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDayC3_2.Location = New System.Drawing.Point(1, 1)
        Me.lblDayC3_2.Name = "lblDayC3_2"
        Me.lblDayC3_2.Size = New System.Drawing.Size(120, 20)
        Me.lblDayC3_2.TabIndex = 665
        Me.lblDayC3_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDayC3_2
        '
        Me.txtDayC3_2.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtDayC3_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.txtDayC3_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDayC3_2.DisabledForeColor = System.Nullable(Of System.Drawing.Color).op_Implicit(System.Drawing.Color.Black)
        Me.txtDayC3_2.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.GM_ELLIPSIS_END
        Me.txtDayC3_2.EnableFromExcel = True
        Me.txtDayC3_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDayC3_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.txtDayC3_2.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.GM_LINESTYLE_NONE, System.Drawing.Color.Black)
        Me.txtDayC3_2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtDayC3_2.Location = New System.Drawing.Point(1, 21)
        Me.txtDayC3_2.MaxLength = 2000
        Me.txtDayC3_2.MoveType = ComControl.ComEdit.遷移タイプ.Ver1
        Me.txtDayC3_2.Multiline = True
        Me.txtDayC3_2.Name = "txtDayC3_2"
        Me.txtDayC3_2.NoChangeBackColor = True
        Me.txtDayC3_2.ReadOnly = True
        Me.txtDayC3_2.ScrollBarControl = False
        Me.txtDayC3_2.ScrollBarMode = GrapeCity.Win.Input.Interop.ScrollBarMode.GM_SCROLLBAR_NONE
        Me.txtDayC3_2.ShowContextMenu = False
        Me.txtDayC3_2.Size = New System.Drawing.Size(120, 64)
        Me.txtDayC3_2.TabIndex = 16
        Me.txtDayC3_2.TagSave = False
        Me.txtDayC3_2.TextMargins = New GrapeCity.Win.Input.Interop.Margins(1, 0, 1, 1)
        Me.txtDayC3_2.WordWrapEx = True
        Me.txtDayC3_2.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.GM_WORDWRAP_NONE
        '
        'pnlDayC1_5
        '
        Me.pnlDayC1_5.BackColor = System.Drawing.Color.Transparent
        Me.pnlDayC1_5.Controls.Add(Me.lblDayC1_5)
        Me.pnlDayC1_5.Controls.Add(Me.txtDayC1_5)
        Me.pnlDayC1_5.Location = New System.Drawing.Point(501, 28)
        Me.pnlDayC1_5.Name = "pnlDayC1_5"
        Me.pnlDayC1_5.Size = New System.Drawing.Size(122, 86)
        Me.pnlDayC1_5.TabIndex = 5
        '
        'lblDayC1_5
        '
        Me.lblDayC1_5.BackColor = System.Drawing.Color.White
        Me.lblDayC1_5.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDayC1_5.Location = New System.Drawing.Point(1, 1)
        Me.lblDayC1_5.Name = "lblDayC1_5"
        Me.lblDayC1_5.Size = New System.Drawing.Size(120, 20)
        Me.lblDayC1_5.TabIndex = 643
        Me.lblDayC1_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDayC1_5
        '
        Me.txtDayC1_5.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtDayC1_5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.txtDayC1_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDayC1_5.DisabledForeColor = System.Nullable(Of System.Drawing.Color).op_Implicit(System.Drawing.Color.Black)
        Me.txtDayC1_5.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.GM_ELLIPSIS_END
        Me.txtDayC1_5.EnableFromExcel = True
        Me.txtDayC1_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDayC1_5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.txtDayC1_5.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.GM_LINESTYLE_NONE, System.Drawing.Color.Black)
        Me.txtDayC1_5.Location = New System.Drawing.Point(1, 21)
        Me.txtDayC1_5.MaxLength = 2000
        Me.txtDayC1_5.MoveType = ComControl.ComEdit.遷移タイプ.Ver1
        Me.txtDayC1_5.Multiline = True
        Me.txtDayC1_5.Name = "txtDayC1_5"
        Me.txtDayC1_5.NoChangeBackColor = True
        Me.txtDayC1_5.ReadOnly = True
        Me.txtDayC1_5.ScrollBarControl = False
        Me.txtDayC1_5.ScrollBarMode = GrapeCity.Win.Input.Interop.ScrollBarMode.GM_SCROLLBAR_NONE
        Me.txtDayC1_5.ShowContextMenu = False
        Me.txtDayC1_5.Size = New System.Drawing.Size(120, 64)
        Me.txtDayC1_5.TabIndex = 5
        Me.txtDayC1_5.TagSave = False
        Me.txtDayC1_5.TextMargins = New GrapeCity.Win.Input.Interop.Margins(1, 0, 1, 1)
        Me.txtDayC1_5.WordWrapEx = True
        Me.txtDayC1_5.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.GM_WORDWRAP_NONE
        '
        'pnlDayC2_2
        '
        Me.pnlDayC2_2.BackColor = System.Drawing.Color.Transparent
        Me.pnlDayC2_2.Controls.Add(Me.lblDayC2_2)
        Me.pnlDayC2_2.Controls.Add(Me.txtDayC2_2)
        Me.pnlDayC2_2.Location = New System.Drawing.Point(126, 116)
        Me.pnlDayC2_2.Name = "pnlDayC2_2"
        Me.pnlDayC2_2.Size = New System.Drawing.Size(122, 86)
        Me.pnlDayC2_2.TabIndex = 9
        '
        'lblDayC2_2
        '
        Me.lblDayC2_2.BackColor = System.Drawing.Color.White
        Me.lblDayC2_2.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDayC2_2.Location = New System.Drawing.Point(1, 1)
        Me.lblDayC2_2.Name = "lblDayC2_2"
        Me.lblDayC2_2.Size = New System.Drawing.Size(120, 20)
        Me.lblDayC2_2.TabIndex = 651
        Me.lblDayC2_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDayC2_2
        '
        Me.txtDayC2_2.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtDayC2_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.txtDayC2_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDayC2_2.DisabledForeColor = System.Nullable(Of System.Drawing.Color).op_Implicit(System.Drawing.Color.Black)
        Me.txtDayC2_2.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.GM_ELLIPSIS_END
        Me.txtDayC2_2.EnableFromExcel = True
        Me.txtDayC2_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDayC2_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.txtDayC2_2.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.GM_LINESTYLE_NONE, System.Drawing.Color.Black)
        Me.txtDayC2_2.Location = New System.Drawing.Point(1, 21)
        Me.txtDayC2_2.MaxLength = 2000
        Me.txtDayC2_2.MoveType = ComControl.ComEdit.遷移タイプ.Ver1
        Me.txtDayC2_2.Multiline = True
        Me.txtDayC2_2.Name = "txtDayC2_2"
        Me.txtDayC2_2.NoChangeBackColor = True
        Me.txtDayC2_2.ReadOnly = True
        Me.txtDayC2_2.ScrollBarControl = False
        Me.txtDayC2_2.ScrollBarMode = GrapeCity.Win.Input.Interop.ScrollBarMode.GM_SCROLLBAR_NONE
        Me.txtDayC2_2.ShowContextMenu = False
        Me.txtDayC2_2.Size = New System.Drawing.Size(120, 64)
        Me.txtDayC2_2.TabIndex = 9
        Me.txtDayC2_2.TagSave = False
        Me.txtDayC2_2.TextMargins = New GrapeCity.Win.Input.Interop.Margins(1, 0, 1, 1)
        Me.txtDayC2_2.WordWrapEx = True
        Me.txtDayC2_2.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.GM_WORDWRAP_NONE
        '
        'pnlDayC4_1
        '
        Me.pnlDayC4_1.BackColor = System.Drawing.Color.Transparent
        Me.pnlDayC4_1.Controls.Add(Me.lblDayC4_1)
        Me.pnlDayC4_1.Controls.Add(Me.txtDayC4_1)
        Me.pnlDayC4_1.Location = New System.Drawing.Point(1, 294)
        Me.pnlDayC4_1.Name = "pnlDayC4_1"
        Me.pnlDayC4_1.Size = New System.Drawing.Size(122, 86)
        Me.pnlDayC4_1.TabIndex = 22
        '
        'lblDayC4_1
        '
        Me.lblDayC4_1.BackColor = System.Drawing.Color.White
        Me.lblDayC4_1.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDayC4_1.Location = New System.Drawing.Point(1, 1)
        Me.lblDayC4_1.Name = "lblDayC4_1"
        Me.lblDayC4_1.Size = New System.Drawing.Size(120, 20)
        Me.lblDayC4_1.TabIndex = 677
        Me.lblDayC4_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDayC4_1
        '
        Me.txtDayC4_1.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtDayC4_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.txtDayC4_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDayC4_1.DisabledForeColor = System.Nullable(Of System.Drawing.Color).op_Implicit(System.Drawing.Color.Black)
        Me.txtDayC4_1.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.GM_ELLIPSIS_END
        Me.txtDayC4_1.EnableFromExcel = True
        Me.txtDayC4_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDayC4_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.txtDayC4_1.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.GM_LINESTYLE_NONE, System.Drawing.Color.Black)
        Me.txtDayC4_1.Location = New System.Drawing.Point(1, 21)
        Me.txtDayC4_1.MaxLength = 2000
        Me.txtDayC4_1.MoveType = ComControl.ComEdit.遷移タイプ.Ver1
        Me.txtDayC4_1.Multiline = True
        Me.txtDayC4_1.Name = "txtDayC4_1"
        Me.txtDayC4_1.NoChangeBackColor = True
        Me.txtDayC4_1.ReadOnly = True
        Me.txtDayC4_1.ScrollBarControl = False
        Me.txtDayC4_1.ScrollBarMode = GrapeCity.Win.Input.Interop.ScrollBarMode.GM_SCROLLBAR_NONE
        Me.txtDayC4_1.ShowContextMenu = False
        Me.txtDayC4_1.Size = New System.Drawing.Size(120, 64)
        Me.txtDayC4_1.TabIndex = 22
        Me.txtDayC4_1.TagSave = False
        Me.txtDayC4_1.TextMargins = New GrapeCity.Win.Input.Interop.Margins(1, 0, 1, 1)
        Me.txtDayC4_1.WordWrapEx = True
        Me.txtDayC4_1.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.GM_WORDWRAP_NONE
        '
        'pnlDayC1_2
        '
        Me.pnlDayC1_2.BackColor = System.Drawing.Color.Transparent
        Me.pnlDayC1_2.Controls.Add(Me.lblDayC1_2)
        Me.pnlDayC1_2.Controls.Add(Me.txtDayC1_2)
        Me.pnlDayC1_2.Location = New System.Drawing.Point(126, 28)
        Me.pnlDayC1_2.Name = "pnlDayC1_2"
        Me.pnlDayC1_2.Size = New System.Drawing.Size(122, 86)
        Me.pnlDayC1_2.TabIndex = 2
        '
        'lblDayC1_2
        '
        Me.lblDayC1_2.BackColor = System.Drawing.Color.White
        Me.lblDayC1_2.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDayC1_2.Location = New System.Drawing.Point(1, 1)
        Me.lblDayC1_2.Name = "lblDayC1_2"
        Me.lblDayC1_2.Size = New System.Drawing.Size(120, 20)
        Me.lblDayC1_2.TabIndex = 637
        Me.lblDayC1_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDayC1_2
        '
        Me.txtDayC1_2.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtDayC1_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.txtDayC1_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDayC1_2.DisabledForeColor = System.Nullable(Of System.Drawing.Color).op_Implicit(System.Drawing.Color.Black)
        Me.txtDayC1_2.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.GM_ELLIPSIS_END
        Me.txtDayC1_2.EnableFromExcel = True
        Me.txtDayC1_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDayC1_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.txtDayC1_2.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.GM_LINESTYLE_NONE, System.Drawing.Color.Black)
        Me.txtDayC1_2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtDayC1_2.Location = New System.Drawing.Point(1, 21)
        Me.txtDayC1_2.MaxLength = 2000
        Me.txtDayC1_2.MoveType = ComControl.ComEdit.遷移タイプ.Ver1
        Me.txtDayC1_2.Multiline = True
        Me.txtDayC1_2.Name = "txtDayC1_2"
        Me.txtDayC1_2.NoChangeBackColor = True
        Me.txtDayC1_2.ReadOnly = True
        Me.txtDayC1_2.ScrollBarControl = False
        Me.txtDayC1_2.ScrollBarMode = GrapeCity.Win.Input.Interop.ScrollBarMode.GM_SCROLLBAR_NONE
        Me.txtDayC1_2.ShowContextMenu = False
        Me.txtDayC1_2.Size = New System.Drawing.Size(120, 64)
        Me.txtDayC1_2.TabIndex = 2
        Me.txtDayC1_2.TagSave = False
        Me.txtDayC1_2.TextMargins = New GrapeCity.Win.Input.Interop.Margins(1, 0, 1, 1)
        Me.txtDayC1_2.WordWrapEx = True
        Me.txtDayC1_2.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.GM_WORDWRAP_NONE
        '
        'pnlDayC3_1
        '
        Me.pnlDayC3_1.BackColor = System.Drawing.Color.Transparent
        Me.pnlDayC3_1.Controls.Add(Me.lblDayC3_1)
        Me.pnlDayC3_1.Controls.Add(Me.txtDayC3_1)
        Me.pnlDayC3_1.Location = New System.Drawing.Point(1, 205)
        Me.pnlDayC3_1.Name = "pnlDayC3_1"
        Me.pnlDayC3_1.Size = New System.Drawing.Size(122, 86)
        Me.pnlDayC3_1.TabIndex = 15
        '
        'lblDayC3_1
        '
        Me.lblDayC3_1.BackColor = System.Drawing.Color.White
        Me.lblDayC3_1.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDayC3_1.Location = New System.Drawing.Point(1, 1)
        Me.lblDayC3_1.Name = "lblDayC3_1"
        Me.lblDayC3_1.Size = New System.Drawing.Size(120, 20)
        Me.lblDayC3_1.TabIndex = 663
        Me.lblDayC3_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDayC3_1
        '
        Me.txtDayC3_1.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtDayC3_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.txtDayC3_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDayC3_1.DisabledForeColor = System.Nullable(Of System.Drawing.Color).op_Implicit(System.Drawing.Color.Black)
        Me.txtDayC3_1.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.GM_ELLIPSIS_END
        Me.txtDayC3_1.EnableFromExcel = True
        Me.txtDayC3_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDayC3_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.txtDayC3_1.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.GM_LINESTYLE_NONE, System.Drawing.Color.Black)
        Me.txtDayC3_1.Location = New System.Drawing.Point(1, 21)
        Me.txtDayC3_1.MaxLength = 2000
        Me.txtDayC3_1.MoveType = ComControl.ComEdit.遷移タイプ.Ver1
        Me.txtDayC3_1.Multiline = True
        Me.txtDayC3_1.Name = "txtDayC3_1"
        Me.txtDayC3_1.NoChangeBackColor = True
        Me.txtDayC3_1.ReadOnly = True
        Me.txtDayC3_1.ScrollBarControl = False
        Me.txtDayC3_1.ScrollBarMode = GrapeCity.Win.Input.Interop.ScrollBarMode.GM_SCROLLBAR_NONE
        Me.txtDayC3_1.ShowContextMenu = False
        Me.txtDayC3_1.Size = New System.Drawing.Size(120, 64)
        Me.txtDayC3_1.TabIndex = 15
        Me.txtDayC3_1.TagSave = False
        Me.txtDayC3_1.TextMargins = New GrapeCity.Win.Input.Interop.Margins(1, 0, 1, 1)
        Me.txtDayC3_1.WordWrapEx = True
        Me.txtDayC3_1.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.GM_WORDWRAP_NONE
        '
        'pnlDayC1_4
        '
        Me.pnlDayC1_4.BackColor = System.Drawing.Color.Transparent
        Me.pnlDayC1_4.Controls.Add(Me.lblDayC1_4)
        Me.pnlDayC1_4.Controls.Add(Me.txtDayC1_4)
        Me.pnlDayC1_4.Location = New System.Drawing.Point(376, 28)
        Me.pnlDayC1_4.Name = "pnlDayC1_4"
        Me.pnlDayC1_4.Size = New System.Drawing.Size(122, 86)
        Me.pnlDayC1_4.TabIndex = 4
        '
        'lblDayC1_4
        '
        Me.lblDayC1_4.BackColor = System.Drawing.Color.White
        Me.lblDayC1_4.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDayC1_4.Location = New System.Drawing.Point(1, 1)
        Me.lblDayC1_4.Name = "lblDayC1_4"
        Me.lblDayC1_4.Size = New System.Drawing.Size(120, 20)
        Me.lblDayC1_4.TabIndex = 641
        Me.lblDayC1_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDayC1_4
        '
        Me.txtDayC1_4.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtDayC1_4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.txtDayC1_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDayC1_4.DisabledForeColor = System.Nullable(Of System.Drawing.Color).op_Implicit(System.Drawing.Color.Black)
        Me.txtDayC1_4.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.GM_ELLIPSIS_END
        Me.txtDayC1_4.EnableFromExcel = True
        Me.txtDayC1_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDayC1_4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.txtDayC1_4.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.GM_LINESTYLE_NONE, System.Drawing.Color.Black)
        Me.txtDayC1_4.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtDayC1_4.Location = New System.Drawing.Point(1, 21)
        Me.txtDayC1_4.MaxLength = 2000
        Me.txtDayC1_4.MoveType = ComControl.ComEdit.遷移タイプ.Ver1
        Me.txtDayC1_4.Multiline = True
        Me.txtDayC1_4.Name = "txtDayC1_4"
        Me.txtDayC1_4.NoChangeBackColor = True
        Me.txtDayC1_4.ReadOnly = True
        Me.txtDayC1_4.ScrollBarControl = False
        Me.txtDayC1_4.ScrollBarMode = GrapeCity.Win.Input.Interop.ScrollBarMode.GM_SCROLLBAR_NONE
        Me.txtDayC1_4.ShowContextMenu = False
        Me.txtDayC1_4.Size = New System.Drawing.Size(120, 64)
        Me.txtDayC1_4.TabIndex = 4
        Me.txtDayC1_4.TagSave = False
        Me.txtDayC1_4.TextMargins = New GrapeCity.Win.Input.Interop.Margins(1, 0, 1, 1)
        Me.txtDayC1_4.WordWrapEx = True
        Me.txtDayC1_4.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.GM_WORDWRAP_NONE
        '
        'pnlDayC2_1
        '
        Me.pnlDayC2_1.BackColor = System.Drawing.Color.Transparent
        Me.pnlDayC2_1.Controls.Add(Me.lblDayC2_1)
        Me.pnlDayC2_1.Controls.Add(Me.txtDayC2_1)
        Me.pnlDayC2_1.Location = New System.Drawing.Point(1, 116)
        Me.pnlDayC2_1.Name = "pnlDayC2_1"
        Me.pnlDayC2_1.Size = New System.Drawing.Size(122, 86)
        Me.pnlDayC2_1.TabIndex = 8
        '
        'lblDayC2_1
        '
        Me.lblDayC2_1.BackColor = System.Drawing.Color.White
        Me.lblDayC2_1.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDayC2_1.Location = New System.Drawing.Point(1, 1)
        Me.lblDayC2_1.Name = "lblDayC2_1"
        Me.lblDayC2_1.Size = New System.Drawing.Size(120, 20)
        Me.lblDayC2_1.TabIndex = 649
        Me.lblDayC2_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDayC2_1
        '
        Me.txtDayC2_1.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtDayC2_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.txtDayC2_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDayC2_1.DisabledForeColor = System.Nullable(Of System.Drawing.Color).op_Implicit(System.Drawing.Color.Black)
        Me.txtDayC2_1.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.GM_ELLIPSIS_END
        Me.txtDayC2_1.EnableFromExcel = True
        Me.txtDayC2_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDayC2_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.txtDayC2_1.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.GM_LINESTYLE_NONE, System.Drawing.Color.Black)
        Me.txtDayC2_1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtDayC2_1.Location = New System.Drawing.Point(1, 21)
        Me.txtDayC2_1.MaxLength = 2000
        Me.txtDayC2_1.MoveType = ComControl.ComEdit.遷移タイプ.Ver1
        Me.txtDayC2_1.Multiline = True
        Me.txtDayC2_1.Name = "txtDayC2_1"
        Me.txtDayC2_1.NoChangeBackColor = True
        Me.txtDayC2_1.ReadOnly = True
        Me.txtDayC2_1.ScrollBarControl = False
        Me.txtDayC2_1.ScrollBarMode = GrapeCity.Win.Input.Interop.ScrollBarMode.GM_SCROLLBAR_NONE
        Me.txtDayC2_1.ShowContextMenu = False
        Me.txtDayC2_1.Size = New System.Drawing.Size(120, 64)
        Me.txtDayC2_1.TabIndex = 8
        Me.txtDayC2_1.TagSave = False
        Me.txtDayC2_1.TextMargins = New GrapeCity.Win.Input.Interop.Margins(1, 0, 1, 1)
        Me.txtDayC2_1.WordWrapEx = True
        Me.txtDayC2_1.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.GM_WORDWRAP_NONE
        '
        'pnlDayC1_3
        '
        Me.pnlDayC1_3.BackColor = System.Drawing.Color.Transparent
        Me.pnlDayC1_3.Controls.Add(Me.lblDayC1_3)
        Me.pnlDayC1_3.Controls.Add(Me.txtDayC1_3)
        Me.pnlDayC1_3.Location = New System.Drawing.Point(251, 28)
        Me.pnlDayC1_3.Name = "pnlDayC1_3"
        Me.pnlDayC1_3.Size = New System.Drawing.Size(122, 86)
        Me.pnlDayC1_3.TabIndex = 3
        '
        'lblDayC1_3
        '
        Me.lblDayC1_3.BackColor = System.Drawing.Color.White
    End Sub

End Class
