Partial Class ScheduleForm
    Inherits ComControl.ComHimaFormC

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'txtDayC5_6
        '
        Me.txtDayC5_6.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtDayC5_6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.txtDayC5_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDayC5_6.DisabledForeColor = System.Nullable(Of System.Drawing.Color).op_Implicit(System.Drawing.Color.Black)
        Me.txtDayC5_6.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.CharEllipsis
        Me.txtDayC5_6.EnableFromExcel = True
        Me.txtDayC5_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDayC5_6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.txtDayC5_6.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Black)
        Me.txtDayC5_6.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtDayC5_6.Location = New System.Drawing.Point(1, 20)
        Me.txtDayC5_6.MaxLength = 2000
        Me.txtDayC5_6.MoveType = ComControl.ComEdit.遷移タイプ.通常
        Me.txtDayC5_6.Multiline = True
        Me.txtDayC5_6.Name = "txtDayC5_6"
        Me.txtDayC5_6.NoChangeBackColor = True
        Me.txtDayC5_6.ReadOnly = True
        Me.txtDayC5_6.ScrollBarControl = False
        Me.txtDayC5_6.ScrollBarMode = GrapeCity.Win.Input.Interop.ScrollBarMode.NoneMode
        Me.txtDayC5_6.ShowContextMenu = False
        Me.txtDayC5_6.Size = New System.Drawing.Size(120, 65)
        Me.txtDayC5_6.TabIndex = 34
        Me.txtDayC5_6.TagSave = False
        Me.txtDayC5_6.TextMargins = New GrapeCity.Win.Input.Interop.Margins(1, 0, 1, 1)
        Me.txtDayC5_6.WordWrapEx = True
        Me.txtDayC5_6.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.Custom
        '
        'pnlDayC3_7
        '
        Me.pnlDayC3_7.BackColor = System.Drawing.Color.Transparent
        Me.pnlDayC3_7.Controls.Add(Me.lblDayC3_7)
        Me.pnlDayC3_7.Controls.Add(Me.txtDayC3_7)
        Me.pnlDayC3_7.Location = New System.Drawing.Point(751, 205)
        Me.pnlDayC3_7.Name = "pnlDayC3_7"
        Me.pnlDayC3_7.Size = New System.Drawing.Size(122, 86)
        Me.pnlDayC3_7.TabIndex = 21
        '
        'lblDayC3_7
        '
        Me.lblDayC3_7.BackColor = System.Drawing.Color.White
        Me.lblDayC3_7.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDayC3_7.Location = New System.Drawing.Point(1, 1)
        Me.lblDayC3_7.Name = "lblDayC3_7"
        Me.lblDayC3_7.Size = New System.Drawing.Size(120, 20)
        Me.lblDayC3_7.TabIndex = 675
        Me.lblDayC3_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDayC3_7
        '
        Me.txtDayC3_7.ActiveBackColor = System.Drawing.Color.Empty
        Me.txtDayC3_7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.txtDayC3_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDayC3_7.DisabledForeColor = System.Nullable(Of System.Drawing.Color).op_Implicit(System.Drawing.Color.Black)
        Me.txtDayC3_7.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.CharEllipsis
        Me.txtDayC3_7.EnableFromExcel = True
        Me.txtDayC3_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDayC3_7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.txtDayC3_7.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Black)
        Me.txtDayC3_7.Location = New System.Drawing.Point(1, 21)
        Me.txtDayC3_7.MaxLength = 2000
        Me.txtDayC3_7.MoveType = ComControl.ComEdit.遷移タイプ.通常
        Me.txtDayC3_7.Multiline = True
        Me.txtDayC3_7.Name = "txtDayC3_7"
        Me.txtDayC3_7.NoChangeBackColor = True
        Me.txtDayC3_7.ReadOnly = True
        Me.txtDayC3_7.ScrollBarControl = False
        Me.txtDayC3_7.ScrollBarMode = GrapeCity.Win.Input.Interop.ScrollBarMode.NoneMode
        Me.txtDayC3_7.ShowContextMenu = False
        Me.txtDayC3_7.Size = New System.Drawing.Size(120, 64)
        Me.txtDayC3_7.TabIndex = 21
        Me.txtDayC3_7.TagSave = False
        Me.txtDayC3_7.TextMargins = New GrapeCity.Win.Input.Interop.Margins(1, 0, 1, 1)
        Me.txtDayC3_7.WordWrapEx = True
        Me.txtDayC3_7.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.Custom
        '
        'pnlDayC6_4
        '
        Me.pnlDayC6_4.BackColor = System.Drawing.Color.Transparent
        Me.pnlDayC6_4.Controls.Add(Me.lblDayC6_4)
        Me.pnlDayC6_4.Controls.Add(Me.txtDayC6_4)
        Me.pnlDayC6_4.Location = New System.Drawing.Point(376, 472)
        Me.pnlDayC6_4.Name = "pnlDayC6_4"
        Me.pnlDayC6_4.Size = New System.Drawing.Size(122, 86)
        Me.pnlDayC6_4.TabIndex = 39
        '
        'lblDayC6_4
        '
        Me.lblDayC6_4.BackColor = System.Drawing.Color.White
        Me.lblDayC6_4.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDayC6_4.Location = New System.Drawing.Point(1, 1)
        Me.lblDayC6_4.Name = "lblDayC6_4"
        Me.lblDayC6_4.Size = New System.Drawing.Size(120, 20)
        Me.lblDayC6_4.TabIndex = 711
        Me.lblDayC6_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDayC6_4
        '
        Me.txtDayC6_4.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtDayC6_4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.txtDayC6_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDayC6_4.DisabledForeColor = System.Nullable(Of System.Drawing.Color).op_Implicit(System.Drawing.Color.Black)
        Me.txtDayC6_4.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.CharEllipsis
        Me.txtDayC6_4.EnableFromExcel = True
        Me.txtDayC6_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDayC6_4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.txtDayC6_4.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Black)
        Me.txtDayC6_4.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtDayC6_4.Location = New System.Drawing.Point(1, 20)
        Me.txtDayC6_4.MaxLength = 2000
        Me.txtDayC6_4.MoveType = ComControl.ComEdit.遷移タイプ.通常
        Me.txtDayC6_4.Multiline = True
        Me.txtDayC6_4.Name = "txtDayC6_4"
        Me.txtDayC6_4.NoChangeBackColor = True
        Me.txtDayC6_4.ReadOnly = True
        Me.txtDayC6_4.ScrollBarControl = False
        Me.txtDayC6_4.ScrollBarMode = GrapeCity.Win.Input.Interop.ScrollBarMode.NoneMode
        Me.txtDayC6_4.ShowContextMenu = False
        Me.txtDayC6_4.Size = New System.Drawing.Size(120, 65)
        Me.txtDayC6_4.TabIndex = 39
        Me.txtDayC6_4.TagSave = False
        Me.txtDayC6_4.TextMargins = New GrapeCity.Win.Input.Interop.Margins(1, 0, 1, 1)
        Me.txtDayC6_4.WordWrapEx = True
        Me.txtDayC6_4.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.Custom
        '
        'pnlDayC2_7
        '
        Me.pnlDayC2_7.BackColor = System.Drawing.Color.Transparent
        Me.pnlDayC2_7.Controls.Add(Me.lblDayC2_7)
        Me.pnlDayC2_7.Controls.Add(Me.txtDayC2_7)
        Me.pnlDayC2_7.Location = New System.Drawing.Point(751, 117)
        Me.pnlDayC2_7.Name = "pnlDayC2_7"
        Me.pnlDayC2_7.Size = New System.Drawing.Size(122, 86)
        Me.pnlDayC2_7.TabIndex = 14
        '
        'lblDayC2_7
        '
        Me.lblDayC2_7.BackColor = System.Drawing.Color.White
        Me.lblDayC2_7.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDayC2_7.Location = New System.Drawing.Point(1, 1)
        Me.lblDayC2_7.Name = "lblDayC2_7"
        Me.lblDayC2_7.Size = New System.Drawing.Size(120, 20)
        Me.lblDayC2_7.TabIndex = 661
        Me.lblDayC2_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDayC2_7
        '
        Me.txtDayC2_7.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtDayC2_7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.txtDayC2_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDayC2_7.DisabledForeColor = System.Nullable(Of System.Drawing.Color).op_Implicit(System.Drawing.Color.Black)
        Me.txtDayC2_7.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.CharEllipsis
        Me.txtDayC2_7.EnableFromExcel = True
        Me.txtDayC2_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDayC2_7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.txtDayC2_7.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Black)
        Me.txtDayC2_7.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtDayC2_7.Location = New System.Drawing.Point(1, 21)
        Me.txtDayC2_7.MaxLength = 2000
        Me.txtDayC2_7.MoveType = ComControl.ComEdit.遷移タイプ.通常
        Me.txtDayC2_7.Multiline = True
        Me.txtDayC2_7.Name = "txtDayC2_7"
        Me.txtDayC2_7.NoChangeBackColor = True
        Me.txtDayC2_7.ReadOnly = True
        Me.txtDayC2_7.ScrollBarControl = False
        Me.txtDayC2_7.ScrollBarMode = GrapeCity.Win.Input.Interop.ScrollBarMode.NoneMode
        Me.txtDayC2_7.ShowContextMenu = False
        Me.txtDayC2_7.Size = New System.Drawing.Size(120, 64)
        Me.txtDayC2_7.TabIndex = 14
        Me.txtDayC2_7.TagSave = False
        Me.txtDayC2_7.TextMargins = New GrapeCity.Win.Input.Interop.Margins(1, 0, 1, 1)
        Me.txtDayC2_7.WordWrapEx = True
        Me.txtDayC2_7.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.Custom
        '
        'pnlDayC4_6
        '
        Me.pnlDayC4_6.BackColor = System.Drawing.Color.Transparent
        Me.pnlDayC4_6.Controls.Add(Me.lblDayC4_6)
        Me.pnlDayC4_6.Controls.Add(Me.txtDayC4_6)
        Me.pnlDayC4_6.Location = New System.Drawing.Point(626, 294)
        Me.pnlDayC4_6.Name = "pnlDayC4_6"
        Me.pnlDayC4_6.Size = New System.Drawing.Size(122, 86)
        Me.pnlDayC4_6.TabIndex = 27
        '
        'lblDayC4_6
        '
        Me.lblDayC4_6.BackColor = System.Drawing.Color.White
        Me.lblDayC4_6.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDayC4_6.Location = New System.Drawing.Point(1, 1)
        Me.lblDayC4_6.Name = "lblDayC4_6"
        Me.lblDayC4_6.Size = New System.Drawing.Size(120, 20)
        Me.lblDayC4_6.TabIndex = 687
        Me.lblDayC4_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDayC4_6
        '
        Me.txtDayC4_6.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtDayC4_6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.txtDayC4_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDayC4_6.DisabledForeColor = System.Nullable(Of System.Drawing.Color).op_Implicit(System.Drawing.Color.Black)
        Me.txtDayC4_6.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.CharEllipsis
        Me.txtDayC4_6.EnableFromExcel = True
        Me.txtDayC4_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDayC4_6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.txtDayC4_6.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Black)
        Me.txtDayC4_6.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtDayC4_6.Location = New System.Drawing.Point(1, 21)
        Me.txtDayC4_6.MaxLength = 2000
        Me.txtDayC4_6.MoveType = ComControl.ComEdit.遷移タイプ.通常
        Me.txtDayC4_6.Multiline = True
        Me.txtDayC4_6.Name = "txtDayC4_6"
        Me.txtDayC4_6.NoChangeBackColor = True
        Me.txtDayC4_6.ReadOnly = True
        Me.txtDayC4_6.ScrollBarControl = False
        Me.txtDayC4_6.ScrollBarMode = GrapeCity.Win.Input.Interop.ScrollBarMode.NoneMode
        Me.txtDayC4_6.ShowContextMenu = False
        Me.txtDayC4_6.Size = New System.Drawing.Size(120, 64)
        Me.txtDayC4_6.TabIndex = 27
        Me.txtDayC4_6.TagSave = False
        Me.txtDayC4_6.TextMargins = New GrapeCity.Win.Input.Interop.Margins(1, 0, 1, 1)
        Me.txtDayC4_6.WordWrapEx = True
        Me.txtDayC4_6.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.Custom
        '
        'pnlDayC5_5
        '
        Me.pnlDayC5_5.BackColor = System.Drawing.Color.Transparent
        Me.pnlDayC5_5.Controls.Add(Me.lblDayC5_5)
        Me.pnlDayC5_5.Controls.Add(Me.txtDayC5_5)
        Me.pnlDayC5_5.Location = New System.Drawing.Point(501, 383)
        Me.pnlDayC5_5.Name = "pnlDayC5_5"
        Me.pnlDayC5_5.Size = New System.Drawing.Size(122, 86)
        Me.pnlDayC5_5.TabIndex = 33
        '
        'lblDayC5_5
        '
        Me.lblDayC5_5.BackColor = System.Drawing.Color.White
        Me.lblDayC5_5.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDayC5_5.Location = New System.Drawing.Point(1, 1)
        Me.lblDayC5_5.Name = "lblDayC5_5"
        Me.lblDayC5_5.Size = New System.Drawing.Size(120, 20)
        Me.lblDayC5_5.TabIndex = 699
        Me.lblDayC5_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDayC5_5
        '
        Me.txtDayC5_5.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtDayC5_5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.txtDayC5_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDayC5_5.DisabledForeColor = System.Nullable(Of System.Drawing.Color).op_Implicit(System.Drawing.Color.Black)
        Me.txtDayC5_5.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.CharEllipsis
        Me.txtDayC5_5.EnableFromExcel = True
        Me.txtDayC5_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDayC5_5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.txtDayC5_5.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Black)
        Me.txtDayC5_5.Location = New System.Drawing.Point(1, 20)
        Me.txtDayC5_5.MaxLength = 2000
        Me.txtDayC5_5.MoveType = ComControl.ComEdit.遷移タイプ.通常
        Me.txtDayC5_5.Multiline = True
        Me.txtDayC5_5.Name = "txtDayC5_5"
        Me.txtDayC5_5.NoChangeBackColor = True
        Me.txtDayC5_5.ReadOnly = True
        Me.txtDayC5_5.ScrollBarControl = False
        Me.txtDayC5_5.ScrollBarMode = GrapeCity.Win.Input.Interop.ScrollBarMode.NoneMode
        Me.txtDayC5_5.ShowContextMenu = False
        Me.txtDayC5_5.Size = New System.Drawing.Size(120, 65)
        Me.txtDayC5_5.TabIndex = 33
        Me.txtDayC5_5.TagSave = False
        Me.txtDayC5_5.TextMargins = New GrapeCity.Win.Input.Interop.Margins(1, 0, 1, 1)
        Me.txtDayC5_5.WordWrapEx = True
        Me.txtDayC5_5.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.Custom
        '
        'pnlDayC3_6
        '
        Me.pnlDayC3_6.BackColor = System.Drawing.Color.Transparent
        Me.pnlDayC3_6.Controls.Add(Me.lblDayC3_6)
        Me.pnlDayC3_6.Controls.Add(Me.txtDayC3_6)
        Me.pnlDayC3_6.Location = New System.Drawing.Point(626, 205)
        Me.pnlDayC3_6.Name = "pnlDayC3_6"
        Me.pnlDayC3_6.Size = New System.Drawing.Size(122, 86)
        Me.pnlDayC3_6.TabIndex = 20
        '
        'lblDayC3_6
        '
        Me.lblDayC3_6.BackColor = System.Drawing.Color.White
        Me.lblDayC3_6.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDayC3_6.Location = New System.Drawing.Point(1, 1)
        Me.lblDayC3_6.Name = "lblDayC3_6"
        Me.lblDayC3_6.Size = New System.Drawing.Size(120, 20)
        Me.lblDayC3_6.TabIndex = 673
        Me.lblDayC3_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDayC3_6
        '
        Me.txtDayC3_6.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtDayC3_6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.txtDayC3_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDayC3_6.DisabledForeColor = System.Nullable(Of System.Drawing.Color).op_Implicit(System.Drawing.Color.Black)
        Me.txtDayC3_6.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.CharEllipsis
        Me.txtDayC3_6.EnableFromExcel = True
        Me.txtDayC3_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDayC3_6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.txtDayC3_6.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Black)
        Me.txtDayC3_6.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtDayC3_6.Location = New System.Drawing.Point(1, 21)
        Me.txtDayC3_6.MaxLength = 2000
        Me.txtDayC3_6.MoveType = ComControl.ComEdit.遷移タイプ.通常
        Me.txtDayC3_6.Multiline = True
        Me.txtDayC3_6.Name = "txtDayC3_6"
        Me.txtDayC3_6.NoChangeBackColor = True
        Me.txtDayC3_6.ReadOnly = True
        Me.txtDayC3_6.ScrollBarControl = False
        Me.txtDayC3_6.ScrollBarMode = GrapeCity.Win.Input.Interop.ScrollBarMode.NoneMode
        Me.txtDayC3_6.ShowContextMenu = False
        Me.txtDayC3_6.Size = New System.Drawing.Size(120, 64)
        Me.txtDayC3_6.TabIndex = 20
        Me.txtDayC3_6.TagSave = False
        Me.txtDayC3_6.TextMargins = New GrapeCity.Win.Input.Interop.Margins(1, 0, 1, 1)
        Me.txtDayC3_6.WordWrapEx = True
        Me.txtDayC3_6.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.Custom
        '
        'pnlDayC6_3
        '
        Me.pnlDayC6_3.BackColor = System.Drawing.Color.Transparent
        Me.pnlDayC6_3.Controls.Add(Me.lblDayC6_3)
        Me.pnlDayC6_3.Controls.Add(Me.txtDayC6_3)
        Me.pnlDayC6_3.Location = New System.Drawing.Point(251, 472)
        Me.pnlDayC6_3.Name = "pnlDayC6_3"
        Me.pnlDayC6_3.Size = New System.Drawing.Size(122, 86)
        Me.pnlDayC6_3.TabIndex = 38
        '
        'lblDayC6_3
        '
        Me.lblDayC6_3.BackColor = System.Drawing.Color.White
        Me.lblDayC6_3.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDayC6_3.Location = New System.Drawing.Point(1, 1)
        Me.lblDayC6_3.Name = "lblDayC6_3"
        Me.lblDayC6_3.Size = New System.Drawing.Size(120, 20)
        Me.lblDayC6_3.TabIndex = 709
        Me.lblDayC6_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDayC6_3
        '
        Me.txtDayC6_3.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtDayC6_3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.txtDayC6_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDayC6_3.DisabledForeColor = System.Nullable(Of System.Drawing.Color).op_Implicit(System.Drawing.Color.Black)
        Me.txtDayC6_3.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.CharEllipsis
        Me.txtDayC6_3.EnableFromExcel = True
        Me.txtDayC6_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDayC6_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.txtDayC6_3.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Black)
        Me.txtDayC6_3.Location = New System.Drawing.Point(1, 20)
        Me.txtDayC6_3.MaxLength = 2000
        Me.txtDayC6_3.MoveType = ComControl.ComEdit.遷移タイプ.通常
        Me.txtDayC6_3.Multiline = True
        Me.txtDayC6_3.Name = "txtDayC6_3"
        Me.txtDayC6_3.NoChangeBackColor = True
        Me.txtDayC6_3.ReadOnly = True
        Me.txtDayC6_3.ScrollBarControl = False
        Me.txtDayC6_3.ScrollBarMode = GrapeCity.Win.Input.Interop.ScrollBarMode.NoneMode
        Me.txtDayC6_3.ShowContextMenu = False
        Me.txtDayC6_3.Size = New System.Drawing.Size(120, 65)
        Me.txtDayC6_3.TabIndex = 38
        Me.txtDayC6_3.TagSave = False
        Me.txtDayC6_3.TextMargins = New GrapeCity.Win.Input.Interop.Margins(1, 0, 1, 1)
        Me.txtDayC6_3.WordWrapEx = True
        Me.txtDayC6_3.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.Custom
        '
        'pnlDayC2_6
        '
        Me.pnlDayC2_6.BackColor = System.Drawing.Color.Transparent
        Me.pnlDayC2_6.Controls.Add(Me.lblDayC2_6)
        Me.pnlDayC2_6.Controls.Add(Me.txtDayC2_6)
        Me.pnlDayC2_6.Location = New System.Drawing.Point(626, 117)
        Me.pnlDayC2_6.Name = "pnlDayC2_6"
        Me.pnlDayC2_6.Size = New System.Drawing.Size(122, 86)
        Me.pnlDayC2_6.TabIndex = 13
        '
        'lblDayC2_6
        '
        Me.lblDayC2_6.BackColor = System.Drawing.Color.White
        Me.lblDayC2_6.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDayC2_6.Location = New System.Drawing.Point(1, 1)
        Me.lblDayC2_6.Name = "lblDayC2_6"
        Me.lblDayC2_6.Size = New System.Drawing.Size(120, 20)
        Me.lblDayC2_6.TabIndex = 659
        Me.lblDayC2_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDayC2_6
        '
        Me.txtDayC2_6.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtDayC2_6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.txtDayC2_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDayC2_6.DisabledForeColor = System.Nullable(Of System.Drawing.Color).op_Implicit(System.Drawing.Color.Black)
        Me.txtDayC2_6.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.CharEllipsis
        Me.txtDayC2_6.EnableFromExcel = True
        Me.txtDayC2_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDayC2_6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.txtDayC2_6.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Black)
        Me.txtDayC2_6.Location = New System.Drawing.Point(1, 21)
        Me.txtDayC2_6.MaxLength = 2000
        Me.txtDayC2_6.MoveType = ComControl.ComEdit.遷移タイプ.通常
        Me.txtDayC2_6.Multiline = True
        Me.txtDayC2_6.Name = "txtDayC2_6"
        Me.txtDayC2_6.NoChangeBackColor = True
        Me.txtDayC2_6.ReadOnly = True
        Me.txtDayC2_6.ScrollBarControl = False
        Me.txtDayC2_6.ScrollBarMode = GrapeCity.Win.Input.Interop.ScrollBarMode.NoneMode
        Me.txtDayC2_6.ShowContextMenu = False
        Me.txtDayC2_6.Size = New System.Drawing.Size(120, 64)
        Me.txtDayC2_6.TabIndex = 13
        Me.txtDayC2_6.TagSave = False
        Me.txtDayC2_6.TextMargins = New GrapeCity.Win.Input.Interop.Margins(1, 0, 1, 1)
        Me.txtDayC2_6.WordWrapEx = True
        Me.txtDayC2_6.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.Custom
        '
        'pnlDayC4_5
        '
        Me.pnlDayC4_5.BackColor = System.Drawing.Color.Transparent
        Me.pnlDayC4_5.Controls.Add(Me.lblDayC4_5)
        Me.pnlDayC4_5.Controls.Add(Me.txtDayC4_5)
        Me.pnlDayC4_5.Location = New System.Drawing.Point(501, 294)
        Me.pnlDayC4_5.Name = "pnlDayC4_5"
        Me.pnlDayC4_5.Size = New System.Drawing.Size(122, 86)
        Me.pnlDayC4_5.TabIndex = 26
        '
        'lblDayC4_5
        '
        Me.lblDayC4_5.BackColor = System.Drawing.Color.White
        Me.lblDayC4_5.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDayC4_5.Location = New System.Drawing.Point(1, 1)
        Me.lblDayC4_5.Name = "lblDayC4_5"
        Me.lblDayC4_5.Size = New System.Drawing.Size(120, 20)
        Me.lblDayC4_5.TabIndex = 685
        Me.lblDayC4_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDayC4_5
        '
        Me.txtDayC4_5.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtDayC4_5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.txtDayC4_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDayC4_5.DisabledForeColor = System.Nullable(Of System.Drawing.Color).op_Implicit(System.Drawing.Color.Black)
        Me.txtDayC4_5.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.CharEllipsis
        Me.txtDayC4_5.EnableFromExcel = True
        Me.txtDayC4_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDayC4_5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.txtDayC4_5.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Black)
        Me.txtDayC4_5.Location = New System.Drawing.Point(1, 21)
        Me.txtDayC4_5.MaxLength = 2000
        Me.txtDayC4_5.MoveType = ComControl.ComEdit.遷移タイプ.通常
        Me.txtDayC4_5.Multiline = True
        Me.txtDayC4_5.Name = "txtDayC4_5"
        Me.txtDayC4_5.NoChangeBackColor = True
        Me.txtDayC4_5.ReadOnly = True
        Me.txtDayC4_5.ScrollBarControl = False
        Me.txtDayC4_5.ScrollBarMode = GrapeCity.Win.Input.Interop.ScrollBarMode.NoneMode
        Me.txtDayC4_5.ShowContextMenu = False
        Me.txtDayC4_5.Size = New System.Drawing.Size(120, 64)
        Me.txtDayC4_5.TabIndex = 26
        Me.txtDayC4_5.TagSave = False
        Me.txtDayC4_5.TextMargins = New GrapeCity.Win.Input.Interop.Margins(1, 0, 1, 1)
        Me.txtDayC4_5.WordWrapEx = True
        Me.txtDayC4_5.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.Custom
        '
        'pnlDayC5_4
        '
        Me.pnlDayC5_4.BackColor = System.Drawing.Color.Transparent
        Me.pnlDayC5_4.Controls.Add(Me.lblDayC5_4)
        Me.pnlDayC5_4.Controls.Add(Me.txtDayC5_4)
        Me.pnlDayC5_4.Location = New System.Drawing.Point(376, 383)
        Me.pnlDayC5_4.Name = "pnlDayC5_4"
        Me.pnlDayC5_4.Size = New System.Drawing.Size(122, 86)
        Me.pnlDayC5_4.TabIndex = 32
        '
        'lblDayC5_4
        '
        Me.lblDayC5_4.BackColor = System.Drawing.Color.White
        Me.lblDayC5_4.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDayC5_4.Location = New System.Drawing.Point(1, 1)
        Me.lblDayC5_4.Name = "lblDayC5_4"
        Me.lblDayC5_4.Size = New System.Drawing.Size(120, 20)
        Me.lblDayC5_4.TabIndex = 697
        Me.lblDayC5_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDayC5_4
        '
        Me.txtDayC5_4.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtDayC5_4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.txtDayC5_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDayC5_4.DisabledForeColor = System.Nullable(Of System.Drawing.Color).op_Implicit(System.Drawing.Color.Black)
        Me.txtDayC5_4.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.CharEllipsis
        Me.txtDayC5_4.EnableFromExcel = True
        Me.txtDayC5_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDayC5_4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.txtDayC5_4.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Black)
        Me.txtDayC5_4.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtDayC5_4.Location = New System.Drawing.Point(1, 20)
        Me.txtDayC5_4.MaxLength = 2000
        Me.txtDayC5_4.MoveType = ComControl.ComEdit.遷移タイプ.通常
        Me.txtDayC5_4.Multiline = True
        Me.txtDayC5_4.Name = "txtDayC5_4"
        Me.txtDayC5_4.NoChangeBackColor = True
        Me.txtDayC5_4.ReadOnly = True
        Me.txtDayC5_4.ScrollBarControl = False
        Me.txtDayC5_4.ScrollBarMode = GrapeCity.Win.Input.Interop.ScrollBarMode.NoneMode
        Me.txtDayC5_4.ShowContextMenu = False
        Me.txtDayC5_4.Size = New System.Drawing.Size(120, 65)
        Me.txtDayC5_4.TabIndex = 32
        Me.txtDayC5_4.TagSave = False
        Me.txtDayC5_4.TextMargins = New GrapeCity.Win.Input.Interop.Margins(1, 0, 1, 1)
        Me.txtDayC5_4.WordWrapEx = True
        Me.txtDayC5_4.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.Custom
        '
        'pnlDayC3_5
        '
        Me.pnlDayC3_5.BackColor = System.Drawing.Color.Transparent
        Me.pnlDayC3_5.Controls.Add(Me.lblDayC3_5)
        Me.pnlDayC3_5.Controls.Add(Me.txtDayC3_5)
        Me.pnlDayC3_5.Location = New System.Drawing.Point(501, 205)
        Me.pnlDayC3_5.Name = "pnlDayC3_5"
        Me.pnlDayC3_5.Size = New System.Drawing.Size(122, 86)
        Me.pnlDayC3_5.TabIndex = 19
        '
        'lblDayC3_5
        '
        Me.lblDayC3_5.BackColor = System.Drawing.Color.White
        Me.lblDayC3_5.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDayC3_5.Location = New System.Drawing.Point(1, 1)
        Me.lblDayC3_5.Name = "lblDayC3_5"
        Me.lblDayC3_5.Size = New System.Drawing.Size(120, 20)
        Me.lblDayC3_5.TabIndex = 671
        Me.lblDayC3_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDayC3_5
        '
        Me.txtDayC3_5.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtDayC3_5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.txtDayC3_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDayC3_5.DisabledForeColor = System.Nullable(Of System.Drawing.Color).op_Implicit(System.Drawing.Color.Black)
        Me.txtDayC3_5.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.CharEllipsis
        Me.txtDayC3_5.EnableFromExcel = True
        Me.txtDayC3_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDayC3_5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.txtDayC3_5.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Black)
        Me.txtDayC3_5.Location = New System.Drawing.Point(1, 21)
        Me.txtDayC3_5.MaxLength = 2000
        Me.txtDayC3_5.MoveType = ComControl.ComEdit.遷移タイプ.通常
        Me.txtDayC3_5.Multiline = True
        Me.txtDayC3_5.Name = "txtDayC3_5"
        Me.txtDayC3_5.NoChangeBackColor = True
        Me.txtDayC3_5.ReadOnly = True
        Me.txtDayC3_5.ScrollBarControl = False
        Me.txtDayC3_5.ScrollBarMode = GrapeCity.Win.Input.Interop.ScrollBarMode.NoneMode
        Me.txtDayC3_5.ShowContextMenu = False
        Me.txtDayC3_5.Size = New System.Drawing.Size(120, 64)
        Me.txtDayC3_5.TabIndex = 19
        Me.txtDayC3_5.TagSave = False
        Me.txtDayC3_5.TextMargins = New GrapeCity.Win.Input.Interop.Margins(1, 0, 1, 1)
        Me.txtDayC3_5.WordWrapEx = True
        Me.txtDayC3_5.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.Custom
        '
        'pnlDayC1_7
        '
        Me.pnlDayC1_7.BackColor = System.Drawing.Color.Transparent
        Me.pnlDayC1_7.Controls.Add(Me.lblDayC1_7)
        Me.pnlDayC1_7.Controls.Add(Me.txtDayC1_7)
        Me.pnlDayC1_7.Location = New System.Drawing.Point(751, 28)
        Me.pnlDayC1_7.Name = "pnlDayC1_7"
        Me.pnlDayC1_7.Size = New System.Drawing.Size(122, 86)
        Me.pnlDayC1_7.TabIndex = 7
        '
        'lblDayC1_7
        '
        Me.lblDayC1_7.BackColor = System.Drawing.Color.White
        Me.lblDayC1_7.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDayC1_7.Location = New System.Drawing.Point(1, 1)
        Me.lblDayC1_7.Name = "lblDayC1_7"
        Me.lblDayC1_7.Size = New System.Drawing.Size(120, 20)
        Me.lblDayC1_7.TabIndex = 647
        Me.lblDayC1_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDayC1_7
        '
        Me.txtDayC1_7.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtDayC1_7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.txtDayC1_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDayC1_7.DisabledForeColor = System.Nullable(Of System.Drawing.Color).op_Implicit(System.Drawing.Color.Black)
        Me.txtDayC1_7.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.CharEllipsis
        Me.txtDayC1_7.EnableFromExcel = True
        Me.txtDayC1_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDayC1_7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.txtDayC1_7.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Black)
        Me.txtDayC1_7.Location = New System.Drawing.Point(1, 21)
        Me.txtDayC1_7.MaxLength = 2000
        Me.txtDayC1_7.MoveType = ComControl.ComEdit.遷移タイプ.通常
        Me.txtDayC1_7.Multiline = True
        Me.txtDayC1_7.Name = "txtDayC1_7"
        Me.txtDayC1_7.NoChangeBackColor = True
        Me.txtDayC1_7.ReadOnly = True
        Me.txtDayC1_7.ScrollBarControl = False
        Me.txtDayC1_7.ScrollBarMode = GrapeCity.Win.Input.Interop.ScrollBarMode.NoneMode
        Me.txtDayC1_7.ShowContextMenu = False
        Me.txtDayC1_7.Size = New System.Drawing.Size(120, 64)
        Me.txtDayC1_7.TabIndex = 7
        Me.txtDayC1_7.TagSave = False
        Me.txtDayC1_7.TextMargins = New GrapeCity.Win.Input.Interop.Margins(1, 0, 1, 1)
        Me.txtDayC1_7.WordWrapEx = True
        Me.txtDayC1_7.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.Custom
        '
        'pnlDayC2_5
        '
        Me.pnlDayC2_5.BackColor = System.Drawing.Color.Transparent
        Me.pnlDayC2_5.Controls.Add(Me.lblDayC2_5)
        Me.pnlDayC2_5.Controls.Add(Me.txtDayC2_5)
        Me.pnlDayC2_5.Location = New System.Drawing.Point(501, 117)
        Me.pnlDayC2_5.Name = "pnlDayC2_5"
        Me.pnlDayC2_5.Size = New System.Drawing.Size(122, 86)
        Me.pnlDayC2_5.TabIndex = 12
        '
        'lblDayC2_5
        '
        Me.lblDayC2_5.BackColor = System.Drawing.Color.White
        Me.lblDayC2_5.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDayC2_5.Location = New System.Drawing.Point(1, 1)
        Me.lblDayC2_5.Name = "lblDayC2_5"
        Me.lblDayC2_5.Size = New System.Drawing.Size(120, 20)
        Me.lblDayC2_5.TabIndex = 657
        Me.lblDayC2_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDayC2_5
        '
        Me.txtDayC2_5.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtDayC2_5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.txtDayC2_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDayC2_5.DisabledForeColor = System.Nullable(Of System.Drawing.Color).op_Implicit(System.Drawing.Color.Black)
        Me.txtDayC2_5.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.CharEllipsis
        Me.txtDayC2_5.EnableFromExcel = True
        Me.txtDayC2_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDayC2_5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.txtDayC2_5.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Black)
        Me.txtDayC2_5.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtDayC2_5.Location = New System.Drawing.Point(1, 21)
        Me.txtDayC2_5.MaxLength = 2000
        Me.txtDayC2_5.MoveType = ComControl.ComEdit.遷移タイプ.通常
        Me.txtDayC2_5.Multiline = True
        Me.txtDayC2_5.Name = "txtDayC2_5"
        Me.txtDayC2_5.NoChangeBackColor = True
        Me.txtDayC2_5.ReadOnly = True
        Me.txtDayC2_5.ScrollBarControl = False
        Me.txtDayC2_5.ScrollBarMode = GrapeCity.Win.Input.Interop.ScrollBarMode.NoneMode
        Me.txtDayC2_5.ShowContextMenu = False
        Me.txtDayC2_5.Size = New System.Drawing.Size(120, 64)
        Me.txtDayC2_5.TabIndex = 12
        Me.txtDayC2_5.TagSave = False
        Me.txtDayC2_5.TextMargins = New GrapeCity.Win.Input.Interop.Margins(1, 0, 1, 1)
        Me.txtDayC2_5.WordWrapEx = True
        Me.txtDayC2_5.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.Custom
        '
        'pnlDayC4_4
        '
        Me.pnlDayC4_4.BackColor = System.Drawing.Color.Transparent
        Me.pnlDayC4_4.Controls.Add(Me.lblDayC4_4)
        Me.pnlDayC4_4.Controls.Add(Me.txtDayC4_4)
        Me.pnlDayC4_4.Location = New System.Drawing.Point(376, 295)
        Me.pnlDayC4_4.Name = "pnlDayC4_4"
        Me.pnlDayC4_4.Size = New System.Drawing.Size(122, 86)
        Me.pnlDayC4_4.TabIndex = 25
        '
        'lblDayC4_4
        '
        Me.lblDayC4_4.BackColor = System.Drawing.Color.White
        Me.lblDayC4_4.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDayC4_4.Location = New System.Drawing.Point(1, 1)
        Me.lblDayC4_4.Name = "lblDayC4_4"
        Me.lblDayC4_4.Size = New System.Drawing.Size(120, 20)
        Me.lblDayC4_4.TabIndex = 683
        Me.lblDayC4_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDayC4_4
        '
        Me.txtDayC4_4.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtDayC4_4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.txtDayC4_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDayC4_4.DisabledForeColor = System.Nullable(Of System.Drawing.Color).op_Implicit(System.Drawing.Color.Black)
        Me.txtDayC4_4.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.CharEllipsis
        Me.txtDayC4_4.EnableFromExcel = True
        Me.txtDayC4_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDayC4_4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.txtDayC4_4.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Black)
        Me.txtDayC4_4.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtDayC4_4.Location = New System.Drawing.Point(1, 21)
        Me.txtDayC4_4.MaxLength = 2000
        Me.txtDayC4_4.MoveType = ComControl.ComEdit.遷移タイプ.通常
        Me.txtDayC4_4.Multiline = True
        Me.txtDayC4_4.Name = "txtDayC4_4"
        Me.txtDayC4_4.NoChangeBackColor = True
        Me.txtDayC4_4.ReadOnly = True
        Me.txtDayC4_4.ScrollBarControl = False
        Me.txtDayC4_4.ScrollBarMode = GrapeCity.Win.Input.Interop.ScrollBarMode.NoneMode
        Me.txtDayC4_4.ShowContextMenu = False
        Me.txtDayC4_4.Size = New System.Drawing.Size(120, 64)
        Me.txtDayC4_4.TabIndex = 25
        Me.txtDayC4_4.TagSave = False
        Me.txtDayC4_4.TextMargins = New GrapeCity.Win.Input.Interop.Margins(1, 0, 1, 1)
        Me.txtDayC4_4.WordWrapEx = True
        Me.txtDayC4_4.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.Custom
        '
        'pnlDayC5_3
        '
        Me.pnlDayC5_3.BackColor = System.Drawing.Color.Transparent
        Me.pnlDayC5_3.Controls.Add(Me.lblDayC5_3)
        Me.pnlDayC5_3.Controls.Add(Me.txtDayC5_3)
        Me.pnlDayC5_3.Location = New System.Drawing.Point(251, 383)
        Me.pnlDayC5_3.Name = "pnlDayC5_3"
        Me.pnlDayC5_3.Size = New System.Drawing.Size(122, 86)
        Me.pnlDayC5_3.TabIndex = 31
        '
        'lblDayC5_3
        '
        Me.lblDayC5_3.BackColor = System.Drawing.Color.White
        Me.lblDayC5_3.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDayC5_3.Location = New System.Drawing.Point(1, 1)
        Me.lblDayC5_3.Name = "lblDayC5_3"
        Me.lblDayC5_3.Size = New System.Drawing.Size(120, 20)
        Me.lblDayC5_3.TabIndex = 695
        Me.lblDayC5_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDayC5_3
        '
        Me.txtDayC5_3.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtDayC5_3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.txtDayC5_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDayC5_3.DisabledForeColor = System.Nullable(Of System.Drawing.Color).op_Implicit(System.Drawing.Color.Black)
        Me.txtDayC5_3.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.CharEllipsis
        Me.txtDayC5_3.EnableFromExcel = True
        Me.txtDayC5_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDayC5_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.txtDayC5_3.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Black)
        Me.txtDayC5_3.Location = New System.Drawing.Point(1, 20)
        Me.txtDayC5_3.MaxLength = 2000
        Me.txtDayC5_3.MoveType = ComControl.ComEdit.遷移タイプ.通常
        Me.txtDayC5_3.Multiline = True
        Me.txtDayC5_3.Name = "txtDayC5_3"
        Me.txtDayC5_3.NoChangeBackColor = True
        Me.txtDayC5_3.ReadOnly = True
        Me.txtDayC5_3.ScrollBarControl = False
        Me.txtDayC5_3.ScrollBarMode = GrapeCity.Win.Input.Interop.ScrollBarMode.NoneMode
        Me.txtDayC5_3.ShowContextMenu = False
        Me.txtDayC5_3.Size = New System.Drawing.Size(120, 65)
        Me.txtDayC5_3.TabIndex = 31
        Me.txtDayC5_3.TagSave = False
        Me.txtDayC5_3.TextMargins = New GrapeCity.Win.Input.Interop.Margins(1, 0, 1, 1)
        Me.txtDayC5_3.WordWrapEx = True
        Me.txtDayC5_3.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.Custom
        '
        'pnlDayC3_4
        '
        Me.pnlDayC3_4.BackColor = System.Drawing.Color.Transparent
        Me.pnlDayC3_4.Controls.Add(Me.lblDayC3_4)
        Me.pnlDayC3_4.Controls.Add(Me.txtDayC3_4)
        Me.pnlDayC3_4.Location = New System.Drawing.Point(376, 205)
        Me.pnlDayC3_4.Name = "pnlDayC3_4"
        Me.pnlDayC3_4.Size = New System.Drawing.Size(122, 86)
        Me.pnlDayC3_4.TabIndex = 18
        '
        'lblDayC3_4
        '
        Me.lblDayC3_4.BackColor = System.Drawing.Color.White
        Me.lblDayC3_4.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDayC3_4.Location = New System.Drawing.Point(1, 1)
        Me.lblDayC3_4.Name = "lblDayC3_4"
        Me.lblDayC3_4.Size = New System.Drawing.Size(120, 20)
        Me.lblDayC3_4.TabIndex = 669
        Me.lblDayC3_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDayC3_4
        '
        Me.txtDayC3_4.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtDayC3_4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.txtDayC3_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDayC3_4.DisabledForeColor = System.Nullable(Of System.Drawing.Color).op_Implicit(System.Drawing.Color.Black)
        Me.txtDayC3_4.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.CharEllipsis
        Me.txtDayC3_4.EnableFromExcel = True
        Me.txtDayC3_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDayC3_4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.txtDayC3_4.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Black)
        Me.txtDayC3_4.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtDayC3_4.Location = New System.Drawing.Point(1, 21)
        Me.txtDayC3_4.MaxLength = 2000
        Me.txtDayC3_4.MoveType = ComControl.ComEdit.遷移タイプ.通常
        Me.txtDayC3_4.Multiline = True
        Me.txtDayC3_4.Name = "txtDayC3_4"
        Me.txtDayC3_4.NoChangeBackColor = True
        Me.txtDayC3_4.ReadOnly = True
        Me.txtDayC3_4.ScrollBarControl = False
        Me.txtDayC3_4.ScrollBarMode = GrapeCity.Win.Input.Interop.ScrollBarMode.NoneMode
    End Sub

End Class
