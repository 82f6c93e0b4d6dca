Partial Class ScheduleForm
    Inherits ComControl.ComHimaFormC

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        '
        'txtDay26
        '
        Me.txtDay26.Name = "txtDay26"
        Me.txtDay26.NoChangeBackColor = False
        Me.txtDay26.ScrollBarControl = True
        Me.txtDay26.ShowContextMenu = False
        Me.txtDay26.Size = New System.Drawing.Size(320, 30)
        Me.txtDay26.TabIndex = 26
        Me.txtDay26.TagSave = False
        Me.txtDay26.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.LEFT
        Me.txtDay26.TextMargins = New GrapeCity.Win.Input.Interop.Margins(0, 0, 0, 0)
        Me.txtDay26.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.CENTER
        Me.txtDay26.WordWrap = False
        Me.txtDay26.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.Ellipsis
        '
        'txtDay25
        '
        Me.txtDay25.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtDay25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDay25.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.None
        Me.txtDay25.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDay25.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Empty)
        Me.txtDay25.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtDay25.LengthAsByte = True
        Me.txtDay25.Location = New System.Drawing.Point(549, 299)
        Me.txtDay25.MaxLength = 50
        Me.txtDay25.MoveType = ComControl.ComEdit.遷移タイプ.次項目設定なし
        Me.txtDay25.MoveTypeDown = ComControl.ComEdit.遷移タイプ.次項目設定なし
        Me.txtDay25.MoveTypeUp = ComControl.ComEdit.遷移タイプ.テンキー全角
        Me.txtDay25.Name = "txtDay25"
        Me.txtDay25.NoChangeBackColor = False
        Me.txtDay25.ScrollBarControl = True
        Me.txtDay25.ShowContextMenu = False
        Me.txtDay25.Size = New System.Drawing.Size(320, 30)
        Me.txtDay25.TabIndex = 25
        Me.txtDay25.TagSave = False
        Me.txtDay25.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.LEFT
        Me.txtDay25.TextMargins = New GrapeCity.Win.Input.Interop.Margins(0, 0, 0, 0)
        Me.txtDay25.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.CENTER
        Me.txtDay25.WordWrap = False
        Me.txtDay25.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.Ellipsis
        '
        'txtDay24
        '
        Me.txtDay24.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtDay24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDay24.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.None
        Me.txtDay24.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDay24.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Empty)
        Me.txtDay24.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtDay24.LengthAsByte = True
        Me.txtDay24.Location = New System.Drawing.Point(549, 267)
        Me.txtDay24.MaxLength = 50
        Me.txtDay24.MoveType = ComControl.ComEdit.遷移タイプ.次項目設定なし
        Me.txtDay24.MoveTypeDown = ComControl.ComEdit.遷移タイプ.次項目設定なし
        Me.txtDay24.MoveTypeUp = ComControl.ComEdit.遷移タイプ.テンキー全角
        Me.txtDay24.Name = "txtDay24"
        Me.txtDay24.NoChangeBackColor = False
        Me.txtDay24.ScrollBarControl = True
        Me.txtDay24.ShowContextMenu = False
        Me.txtDay24.Size = New System.Drawing.Size(320, 30)
        Me.txtDay24.TabIndex = 24
        Me.txtDay24.TagSave = False
        Me.txtDay24.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.LEFT
        Me.txtDay24.TextMargins = New GrapeCity.Win.Input.Interop.Margins(0, 0, 0, 0)
        Me.txtDay24.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.CENTER
        Me.txtDay24.WordWrap = False
        Me.txtDay24.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.Ellipsis
        '
        'txtDay23
        '
        Me.txtDay23.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtDay23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDay23.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.None
        Me.txtDay23.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDay23.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Empty)
        Me.txtDay23.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtDay23.LengthAsByte = True
        Me.txtDay23.Location = New System.Drawing.Point(549, 235)
        Me.txtDay23.MaxLength = 50
        Me.txtDay23.MoveType = ComControl.ComEdit.遷移タイプ.次項目設定なし
        Me.txtDay23.MoveTypeDown = ComControl.ComEdit.遷移タイプ.次項目設定なし
        Me.txtDay23.MoveTypeUp = ComControl.ComEdit.遷移タイプ.テンキー全角
        Me.txtDay23.Name = "txtDay23"
        Me.txtDay23.NoChangeBackColor = False
        Me.txtDay23.ScrollBarControl = True
        Me.txtDay23.ShowContextMenu = False
        Me.txtDay23.Size = New System.Drawing.Size(320, 30)
        Me.txtDay23.TabIndex = 23
        Me.txtDay23.TagSave = False
        Me.txtDay23.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.LEFT
        Me.txtDay23.TextMargins = New GrapeCity.Win.Input.Interop.Margins(0, 0, 0, 0)
        Me.txtDay23.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.CENTER
        Me.txtDay23.WordWrap = False
        Me.txtDay23.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.Ellipsis
        '
        'txtDay22
        '
        Me.txtDay22.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtDay22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDay22.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.None
        Me.txtDay22.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDay22.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Empty)
        Me.txtDay22.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtDay22.LengthAsByte = True
        Me.txtDay22.Location = New System.Drawing.Point(549, 203)
        Me.txtDay22.MaxLength = 50
        Me.txtDay22.MoveType = ComControl.ComEdit.遷移タイプ.次項目設定なし
        Me.txtDay22.MoveTypeDown = ComControl.ComEdit.遷移タイプ.次項目設定なし
        Me.txtDay22.MoveTypeUp = ComControl.ComEdit.遷移タイプ.テンキー全角
        Me.txtDay22.Name = "txtDay22"
        Me.txtDay22.NoChangeBackColor = False
        Me.txtDay22.ScrollBarControl = True
        Me.txtDay22.ShowContextMenu = False
        Me.txtDay22.Size = New System.Drawing.Size(320, 30)
        Me.txtDay22.TabIndex = 22
        Me.txtDay22.TagSave = False
        Me.txtDay22.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.LEFT
        Me.txtDay22.TextMargins = New GrapeCity.Win.Input.Interop.Margins(0, 0, 0, 0)
        Me.txtDay22.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.CENTER
        Me.txtDay22.WordWrap = False
        Me.txtDay22.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.Ellipsis
        '
        'txtDay21
        '
        Me.txtDay21.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtDay21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDay21.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.None
        Me.txtDay21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDay21.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Empty)
        Me.txtDay21.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtDay21.LengthAsByte = True
        Me.txtDay21.Location = New System.Drawing.Point(549, 171)
        Me.txtDay21.MaxLength = 50
        Me.txtDay21.MoveType = ComControl.ComEdit.遷移タイプ.次項目設定なし
        Me.txtDay21.MoveTypeDown = ComControl.ComEdit.遷移タイプ.次項目設定なし
        Me.txtDay21.MoveTypeUp = ComControl.ComEdit.遷移タイプ.テンキー全角
        Me.txtDay21.Name = "txtDay21"
        Me.txtDay21.NoChangeBackColor = False
        Me.txtDay21.ScrollBarControl = True
        Me.txtDay21.ShowContextMenu = False
        Me.txtDay21.Size = New System.Drawing.Size(320, 30)
        Me.txtDay21.TabIndex = 21
        Me.txtDay21.TagSave = False
        Me.txtDay21.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.LEFT
        Me.txtDay21.TextMargins = New GrapeCity.Win.Input.Interop.Margins(0, 0, 0, 0)
        Me.txtDay21.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.CENTER
        Me.txtDay21.WordWrap = False
        Me.txtDay21.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.Ellipsis
        '
        'txtDay20
        '
        Me.txtDay20.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtDay20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDay20.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.None
        Me.txtDay20.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDay20.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Empty)
        Me.txtDay20.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtDay20.LengthAsByte = True
        Me.txtDay20.Location = New System.Drawing.Point(549, 139)
        Me.txtDay20.MaxLength = 50
        Me.txtDay20.MoveType = ComControl.ComEdit.遷移タイプ.次項目設定なし
        Me.txtDay20.MoveTypeDown = ComControl.ComEdit.遷移タイプ.次項目設定なし
        Me.txtDay20.MoveTypeUp = ComControl.ComEdit.遷移タイプ.テンキー全角
        Me.txtDay20.Name = "txtDay20"
        Me.txtDay20.NoChangeBackColor = False
        Me.txtDay20.ScrollBarControl = True
        Me.txtDay20.ShowContextMenu = False
        Me.txtDay20.Size = New System.Drawing.Size(320, 30)
        Me.txtDay20.TabIndex = 20
        Me.txtDay20.TagSave = False
        Me.txtDay20.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.LEFT
        Me.txtDay20.TextMargins = New GrapeCity.Win.Input.Interop.Margins(0, 0, 0, 0)
        Me.txtDay20.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.CENTER
        Me.txtDay20.WordWrap = False
        Me.txtDay20.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.Ellipsis
        '
        'txtDay19
        '
        Me.txtDay19.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtDay19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDay19.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.None
        Me.txtDay19.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDay19.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Empty)
        Me.txtDay19.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtDay19.LengthAsByte = True
        Me.txtDay19.Location = New System.Drawing.Point(549, 107)
        Me.txtDay19.MaxLength = 50
        Me.txtDay19.MoveType = ComControl.ComEdit.遷移タイプ.次項目設定なし
        Me.txtDay19.MoveTypeDown = ComControl.ComEdit.遷移タイプ.次項目設定なし
        Me.txtDay19.MoveTypeUp = ComControl.ComEdit.遷移タイプ.テンキー全角
        Me.txtDay19.Name = "txtDay19"
        Me.txtDay19.NoChangeBackColor = False
        Me.txtDay19.ScrollBarControl = True
        Me.txtDay19.ShowContextMenu = False
        Me.txtDay19.Size = New System.Drawing.Size(320, 30)
        Me.txtDay19.TabIndex = 19
        Me.txtDay19.TagSave = False
        Me.txtDay19.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.LEFT
        Me.txtDay19.TextMargins = New GrapeCity.Win.Input.Interop.Margins(0, 0, 0, 0)
        Me.txtDay19.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.CENTER
        Me.txtDay19.WordWrap = False
        Me.txtDay19.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.Ellipsis
        '
        'txtDay18
        '
        Me.txtDay18.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtDay18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDay18.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.None
        Me.txtDay18.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDay18.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Empty)
        Me.txtDay18.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtDay18.LengthAsByte = True
        Me.txtDay18.Location = New System.Drawing.Point(549, 75)
        Me.txtDay18.MaxLength = 50
        Me.txtDay18.MoveType = ComControl.ComEdit.遷移タイプ.次項目設定なし
        Me.txtDay18.MoveTypeDown = ComControl.ComEdit.遷移タイプ.次項目設定なし
        Me.txtDay18.MoveTypeUp = ComControl.ComEdit.遷移タイプ.テンキー全角
        Me.txtDay18.Name = "txtDay18"
        Me.txtDay18.NoChangeBackColor = False
        Me.txtDay18.ScrollBarControl = True
        Me.txtDay18.ShowContextMenu = False
        Me.txtDay18.Size = New System.Drawing.Size(320, 30)
        Me.txtDay18.TabIndex = 18
        Me.txtDay18.TagSave = False
        Me.txtDay18.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.LEFT
        Me.txtDay18.TextMargins = New GrapeCity.Win.Input.Interop.Margins(0, 0, 0, 0)
        Me.txtDay18.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.CENTER
        Me.txtDay18.WordWrap = False
        Me.txtDay18.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.Ellipsis
        '
        'txtDay17
        '
        Me.txtDay17.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtDay17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDay17.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.None
        Me.txtDay17.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDay17.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Empty)
        Me.txtDay17.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtDay17.LengthAsByte = True
        Me.txtDay17.Location = New System.Drawing.Point(549, 43)
        Me.txtDay17.MaxLength = 50
        Me.txtDay17.MoveType = ComControl.ComEdit.遷移タイプ.次項目設定なし
        Me.txtDay17.MoveTypeDown = ComControl.ComEdit.遷移タイプ.次項目設定なし
        Me.txtDay17.MoveTypeUp = ComControl.ComEdit.遷移タイプ.テンキー全角
        Me.txtDay17.Name = "txtDay17"
        Me.txtDay17.NoChangeBackColor = False
        Me.txtDay17.ScrollBarControl = True
        Me.txtDay17.ShowContextMenu = False
        Me.txtDay17.Size = New System.Drawing.Size(320, 30)
        Me.txtDay17.TabIndex = 17
        Me.txtDay17.TagSave = False
        Me.txtDay17.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.LEFT
        Me.txtDay17.TextMargins = New GrapeCity.Win.Input.Interop.Margins(0, 0, 0, 0)
        Me.txtDay17.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.CENTER
        Me.txtDay17.WordWrap = False
        Me.txtDay17.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.Ellipsis
        '
        'txtDay16
        '
        Me.txtDay16.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtDay16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDay16.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.None
        Me.txtDay16.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDay16.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Empty)
        Me.txtDay16.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtDay16.LengthAsByte = True
        Me.txtDay16.Location = New System.Drawing.Point(113, 523)
        Me.txtDay16.MaxLength = 50
        Me.txtDay16.MoveType = ComControl.ComEdit.遷移タイプ.次項目設定なし
        Me.txtDay16.MoveTypeDown = ComControl.ComEdit.遷移タイプ.次項目設定なし
        Me.txtDay16.MoveTypeUp = ComControl.ComEdit.遷移タイプ.テンキー全角
        Me.txtDay16.Name = "txtDay16"
        Me.txtDay16.NoChangeBackColor = False
        Me.txtDay16.ScrollBarControl = True
        Me.txtDay16.ShowContextMenu = False
        Me.txtDay16.Size = New System.Drawing.Size(320, 30)
        Me.txtDay16.TabIndex = 16
        Me.txtDay16.TagSave = False
        Me.txtDay16.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.LEFT
        Me.txtDay16.TextMargins = New GrapeCity.Win.Input.Interop.Margins(0, 0, 0, 0)
        Me.txtDay16.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.CENTER
        Me.txtDay16.WordWrap = False
        Me.txtDay16.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.Ellipsis
        '
        'txtDay15
        '
        Me.txtDay15.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtDay15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDay15.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.None
        Me.txtDay15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDay15.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Empty)
        Me.txtDay15.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtDay15.LengthAsByte = True
        Me.txtDay15.Location = New System.Drawing.Point(113, 491)
        Me.txtDay15.MaxLength = 50
        Me.txtDay15.MoveType = ComControl.ComEdit.遷移タイプ.次項目設定なし
        Me.txtDay15.MoveTypeDown = ComControl.ComEdit.遷移タイプ.次項目設定なし
        Me.txtDay15.MoveTypeUp = ComControl.ComEdit.遷移タイプ.テンキー全角
        Me.txtDay15.Name = "txtDay15"
        Me.txtDay15.NoChangeBackColor = False
        Me.txtDay15.ScrollBarControl = True
        Me.txtDay15.ShowContextMenu = False
        Me.txtDay15.Size = New System.Drawing.Size(320, 30)
        Me.txtDay15.TabIndex = 15
        Me.txtDay15.TagSave = False
        Me.txtDay15.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.LEFT
        Me.txtDay15.TextMargins = New GrapeCity.Win.Input.Interop.Margins(0, 0, 0, 0)
        Me.txtDay15.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.CENTER
        Me.txtDay15.WordWrap = False
        Me.txtDay15.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.Ellipsis
        '
        'txtDay14
        '
        Me.txtDay14.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtDay14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDay14.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.None
        Me.txtDay14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDay14.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Empty)
        Me.txtDay14.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtDay14.LengthAsByte = True
        Me.txtDay14.Location = New System.Drawing.Point(113, 459)
        Me.txtDay14.MaxLength = 50
        Me.txtDay14.MoveType = ComControl.ComEdit.遷移タイプ.次項目設定なし
        Me.txtDay14.MoveTypeDown = ComControl.ComEdit.遷移タイプ.次項目設定なし
        Me.txtDay14.MoveTypeUp = ComControl.ComEdit.遷移タイプ.テンキー全角
        Me.txtDay14.Name = "txtDay14"
        Me.txtDay14.NoChangeBackColor = False
        Me.txtDay14.ScrollBarControl = True
        Me.txtDay14.ShowContextMenu = False
        Me.txtDay14.Size = New System.Drawing.Size(320, 30)
        Me.txtDay14.TabIndex = 14
        Me.txtDay14.TagSave = False
        Me.txtDay14.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.LEFT
        Me.txtDay14.TextMargins = New GrapeCity.Win.Input.Interop.Margins(0, 0, 0, 0)
        Me.txtDay14.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.CENTER
        Me.txtDay14.WordWrap = False
        Me.txtDay14.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.Ellipsis
        '
        'txtDay13
        '
        Me.txtDay13.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtDay13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDay13.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.None
        Me.txtDay13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDay13.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Empty)
        Me.txtDay13.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtDay13.LengthAsByte = True
        Me.txtDay13.Location = New System.Drawing.Point(113, 427)
        Me.txtDay13.MaxLength = 50
        Me.txtDay13.MoveType = ComControl.ComEdit.遷移タイプ.次項目設定なし
        Me.txtDay13.MoveTypeDown = ComControl.ComEdit.遷移タイプ.次項目設定なし
        Me.txtDay13.MoveTypeUp = ComControl.ComEdit.遷移タイプ.テンキー全角
        Me.txtDay13.Name = "txtDay13"
        Me.txtDay13.NoChangeBackColor = False
        Me.txtDay13.ScrollBarControl = True
        Me.txtDay13.ShowContextMenu = False
        Me.txtDay13.Size = New System.Drawing.Size(320, 30)
        Me.txtDay13.TabIndex = 13
        Me.txtDay13.TagSave = False
        Me.txtDay13.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.LEFT
        Me.txtDay13.TextMargins = New GrapeCity.Win.Input.Interop.Margins(0, 0, 0, 0)
        Me.txtDay13.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.CENTER
        Me.txtDay13.WordWrap = False
        Me.txtDay13.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.Ellipsis
        '
        'txtDay12
        '
        Me.txtDay12.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtDay12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDay12.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.None
        Me.txtDay12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDay12.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Empty)
        Me.txtDay12.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtDay12.LengthAsByte = True
        Me.txtDay12.Location = New System.Drawing.Point(113, 395)
        Me.txtDay12.MaxLength = 50
        Me.txtDay12.MoveType = ComControl.ComEdit.遷移タイプ.次項目設定なし
        Me.txtDay12.MoveTypeDown = ComControl.ComEdit.遷移タイプ.次項目設定なし
        Me.txtDay12.MoveTypeUp = ComControl.ComEdit.遷移タイプ.テンキー全角
        Me.txtDay12.Name = "txtDay12"
        Me.txtDay12.NoChangeBackColor = False
        Me.txtDay12.ScrollBarControl = True
        Me.txtDay12.ShowContextMenu = False
        Me.txtDay12.Size = New System.Drawing.Size(320, 30)
        Me.txtDay12.TabIndex = 12
        Me.txtDay12.TagSave = False
        Me.txtDay12.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.LEFT
        Me.txtDay12.TextMargins = New GrapeCity.Win.Input.Interop.Margins(0, 0, 0, 0)
        Me.txtDay12.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.CENTER
        Me.txtDay12.WordWrap = False
        Me.txtDay12.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.Ellipsis
        '
        'txtDay11
        '
        Me.txtDay11.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtDay11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDay11.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.None
        Me.txtDay11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDay11.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Empty)
        Me.txtDay11.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtDay11.LengthAsByte = True
        Me.txtDay11.Location = New System.Drawing.Point(113, 363)
        Me.txtDay11.MaxLength = 50
        Me.txtDay11.MoveType = ComControl.ComEdit.遷移タイプ.次項目設定なし
        Me.txtDay11.MoveTypeDown = ComControl.ComEdit.遷移タイプ.次項目設定なし
        Me.txtDay11.MoveTypeUp = ComControl.ComEdit.遷移タイプ.テンキー全角
        Me.txtDay11.Name = "txtDay11"
        Me.txtDay11.NoChangeBackColor = False
        Me.txtDay11.ScrollBarControl = True
        Me.txtDay11.ShowContextMenu = False
        Me.txtDay11.Size = New System.Drawing.Size(320, 30)
        Me.txtDay11.TabIndex = 11
        Me.txtDay11.TagSave = False
        Me.txtDay11.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.LEFT
        Me.txtDay11.TextMargins = New GrapeCity.Win.Input.Interop.Margins(0, 0, 0, 0)
        Me.txtDay11.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.CENTER
        Me.txtDay11.WordWrap = False
        Me.txtDay11.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.Ellipsis
        '
        'txtDay10
        '
        Me.txtDay10.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtDay10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDay10.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.None
        Me.txtDay10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDay10.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Empty)
        Me.txtDay10.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtDay10.LengthAsByte = True
        Me.txtDay10.Location = New System.Drawing.Point(113, 331)
        Me.txtDay10.MaxLength = 50
        Me.txtDay10.MoveType = ComControl.ComEdit.遷移タイプ.次項目設定なし
        Me.txtDay10.MoveTypeDown = ComControl.ComEdit.遷移タイプ.次項目設定なし
        Me.txtDay10.MoveTypeUp = ComControl.ComEdit.遷移タイプ.テンキー全角
        Me.txtDay10.Name = "txtDay10"
        Me.txtDay10.NoChangeBackColor = False
        Me.txtDay10.ScrollBarControl = True
        Me.txtDay10.ShowContextMenu = False
        Me.txtDay10.Size = New System.Drawing.Size(320, 30)
        Me.txtDay10.TabIndex = 10
        Me.txtDay10.TagSave = False
        Me.txtDay10.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.LEFT
        Me.txtDay10.TextMargins = New GrapeCity.Win.Input.Interop.Margins(0, 0, 0, 0)
        Me.txtDay10.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.CENTER
        Me.txtDay10.WordWrap = False
        Me.txtDay10.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.Ellipsis
        '
        'txtDay9
        '
        Me.txtDay9.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtDay9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDay9.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.None
        Me.txtDay9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDay9.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Empty)
        Me.txtDay9.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtDay9.LengthAsByte = True
        Me.txtDay9.Location = New System.Drawing.Point(113, 299)
        Me.txtDay9.MaxLength = 50
        Me.txtDay9.MoveType = ComControl.ComEdit.遷移タイプ.次項目設定なし
        Me.txtDay9.MoveTypeDown = ComControl.ComEdit.遷移タイプ.次項目設定なし
        Me.txtDay9.MoveTypeUp = ComControl.ComEdit.遷移タイプ.テンキー全角
        Me.txtDay9.Name = "txtDay9"
        Me.txtDay9.NoChangeBackColor = False
        Me.txtDay9.ScrollBarControl = True
        Me.txtDay9.ShowContextMenu = False
        Me.txtDay9.Size = New System.Drawing.Size(320, 30)
        Me.txtDay9.TabIndex = 9
        Me.txtDay9.TagSave = False
        Me.txtDay9.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.LEFT
        Me.txtDay9.TextMargins = New GrapeCity.Win.Input.Interop.Margins(0, 0, 0, 0)
        Me.txtDay9.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.CENTER
        Me.txtDay9.WordWrap = False
        Me.txtDay9.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.Ellipsis
        '
        'txtDay8
        '
        Me.txtDay8.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtDay8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDay8.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.None
        Me.txtDay8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDay8.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Empty)
        Me.txtDay8.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtDay8.LengthAsByte = True
        Me.txtDay8.Location = New System.Drawing.Point(113, 267)
        Me.txtDay8.MaxLength = 50
        Me.txtDay8.MoveType = ComControl.ComEdit.遷移タイプ.次項目設定なし
        Me.txtDay8.MoveTypeDown = ComControl.ComEdit.遷移タイプ.次項目設定なし
        Me.txtDay8.MoveTypeUp = ComControl.ComEdit.遷移タイプ.テンキー全角
        Me.txtDay8.Name = "txtDay8"
        Me.txtDay8.NoChangeBackColor = False
        Me.txtDay8.ScrollBarControl = True
        Me.txtDay8.ShowContextMenu = False
        Me.txtDay8.Size = New System.Drawing.Size(320, 30)
        Me.txtDay8.TabIndex = 8
        Me.txtDay8.TagSave = False
        Me.txtDay8.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.LEFT
        Me.txtDay8.TextMargins = New GrapeCity.Win.Input.Interop.Margins(0, 0, 0, 0)
        Me.txtDay8.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.CENTER
        Me.txtDay8.WordWrap = False
        Me.txtDay8.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.Ellipsis
        '
        'txtDay7
        '
        Me.txtDay7.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtDay7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDay7.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.None
        Me.txtDay7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDay7.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Empty)
        Me.txtDay7.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtDay7.LengthAsByte = True
        Me.txtDay7.Location = New System.Drawing.Point(113, 235)
        Me.txtDay7.MaxLength = 50
        Me.txtDay7.MoveType = ComControl.ComEdit.遷移タイプ.次項目設定なし
        Me.txtDay7.MoveTypeDown = ComControl.ComEdit.遷移タイプ.次項目設定なし
        Me.txtDay7.MoveTypeUp = ComControl.ComEdit.遷移タイプ.テンキー全角
        Me.txtDay7.Name = "txtDay7"
        Me.txtDay7.NoChangeBackColor = False
        Me.txtDay7.ScrollBarControl = True
        Me.txtDay7.ShowContextMenu = False
        Me.txtDay7.Size = New System.Drawing.Size(320, 30)
        Me.txtDay7.TabIndex = 7
        Me.txtDay7.TagSave = False
        Me.txtDay7.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.LEFT
        Me.txtDay7.TextMargins = New GrapeCity.Win.Input.Interop.Margins(0, 0, 0, 0)
        Me.txtDay7.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.CENTER
        Me.txtDay7.WordWrap = False
        Me.txtDay7.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.Ellipsis
        '
        'txtDay6
        '
        Me.txtDay6.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtDay6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDay6.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.None
        Me.txtDay6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDay6.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Empty)
        Me.txtDay6.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtDay6.LengthAsByte = True
        Me.txtDay6.Location = New System.Drawing.Point(113, 203)
        Me.txtDay6.MaxLength = 50
        Me.txtDay6.MoveType = ComControl.ComEdit.遷移タイプ.次項目設定なし
        Me.txtDay6.MoveTypeDown = ComControl.ComEdit.遷移タイプ.次項目設定なし
        Me.txtDay6.MoveTypeUp = ComControl.ComEdit.遷移タイプ.テンキー全角
        Me.txtDay6.Name = "txtDay6"
        Me.txtDay6.NoChangeBackColor = False
        Me.txtDay6.ScrollBarControl = True
        Me.txtDay6.ShowContextMenu = False
        Me.txtDay6.Size = New System.Drawing.Size(320, 30)
        Me.txtDay6.TabIndex = 6
        Me.txtDay6.TagSave = False
        Me.txtDay6.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.LEFT
        Me.txtDay6.TextMargins = New GrapeCity.Win.Input.Interop.Margins(0, 0, 0, 0)
        Me.txtDay6.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.CENTER
        Me.txtDay6.WordWrap = False
        Me.txtDay6.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.Ellipsis
        '
        'txtDay5
        '
        Me.txtDay5.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtDay5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDay5.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.None
        Me.txtDay5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDay5.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Empty)
        Me.txtDay5.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtDay5.LengthAsByte = True
        Me.txtDay5.Location = New System.Drawing.Point(113, 171)
        Me.txtDay5.MaxLength = 50
        Me.txtDay5.MoveType = ComControl.ComEdit.遷移タイプ.次項目設定なし
        Me.txtDay5.MoveTypeDown = ComControl.ComEdit.遷移タイプ.次項目設定なし
        Me.txtDay5.MoveTypeUp = ComControl.ComEdit.遷移タイプ.テンキー全角
        Me.txtDay5.Name = "txtDay5"
        Me.txtDay5.NoChangeBackColor = False
        Me.txtDay5.ScrollBarControl = True
        Me.txtDay5.ShowContextMenu = False
        Me.txtDay5.Size = New System.Drawing.Size(320, 30)
        Me.txtDay5.TabIndex = 5
        Me.txtDay5.TagSave = False
        Me.txtDay5.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.LEFT
        Me.txtDay5.TextMargins = New GrapeCity.Win.Input.Interop.Margins(0, 0, 0, 0)
        Me.txtDay5.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.CENTER
        Me.txtDay5.WordWrap = False
        Me.txtDay5.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.Ellipsis
        '
        'txtDay4
        '
        Me.txtDay4.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtDay4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDay4.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.None
        Me.txtDay4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDay4.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Empty)
        Me.txtDay4.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtDay4.LengthAsByte = True
        Me.txtDay4.Location = New System.Drawing.Point(113, 139)
        Me.txtDay4.MaxLength = 50
        Me.txtDay4.MoveType = ComControl.ComEdit.遷移タイプ.次項目設定なし
        Me.txtDay4.MoveTypeDown = ComControl.ComEdit.遷移タイプ.次項目設定なし
        Me.txtDay4.MoveTypeUp = ComControl.ComEdit.遷移タイプ.テンキー全角
        Me.txtDay4.Name = "txtDay4"
        Me.txtDay4.NoChangeBackColor = False
        Me.txtDay4.ScrollBarControl = True
        Me.txtDay4.ShowContextMenu = False
        Me.txtDay4.Size = New System.Drawing.Size(320, 30)
        Me.txtDay4.TabIndex = 4
        Me.txtDay4.TagSave = False
        Me.txtDay4.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.LEFT
        Me.txtDay4.TextMargins = New GrapeCity.Win.Input.Interop.Margins(0, 0, 0, 0)
        Me.txtDay4.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.CENTER
        Me.txtDay4.WordWrap = False
        Me.txtDay4.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.Ellipsis
        '
        'txtDay3
        '
        Me.txtDay3.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtDay3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDay3.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.None
        Me.txtDay3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDay3.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Empty)
        Me.txtDay3.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtDay3.LengthAsByte = True
        Me.txtDay3.Location = New System.Drawing.Point(113, 107)
        Me.txtDay3.MaxLength = 50
        Me.txtDay3.MoveType = ComControl.ComEdit.遷移タイプ.次項目設定なし
        Me.txtDay3.MoveTypeDown = ComControl.ComEdit.遷移タイプ.次項目設定なし
        Me.txtDay3.MoveTypeUp = ComControl.ComEdit.遷移タイプ.テンキー全角
        Me.txtDay3.Name = "txtDay3"
        Me.txtDay3.NoChangeBackColor = False
        Me.txtDay3.ScrollBarControl = True
        Me.txtDay3.ShowContextMenu = False
        Me.txtDay3.Size = New System.Drawing.Size(320, 30)
        Me.txtDay3.TabIndex = 3
        Me.txtDay3.TagSave = False
        Me.txtDay3.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.LEFT
        Me.txtDay3.TextMargins = New GrapeCity.Win.Input.Interop.Margins(0, 0, 0, 0)
        Me.txtDay3.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.CENTER
        Me.txtDay3.WordWrap = False
        Me.txtDay3.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.Ellipsis
        '
        'txtDay2
        '
        Me.txtDay2.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtDay2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDay2.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.None
        Me.txtDay2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDay2.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Empty)
        Me.txtDay2.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtDay2.LengthAsByte = True
        Me.txtDay2.Location = New System.Drawing.Point(113, 75)
        Me.txtDay2.MaxLength = 50
        Me.txtDay2.MoveType = ComControl.ComEdit.遷移タイプ.次項目設定なし
        Me.txtDay2.MoveTypeDown = ComControl.ComEdit.遷移タイプ.次項目設定なし
        Me.txtDay2.MoveTypeUp = ComControl.ComEdit.遷移タイプ.テンキー全角
        Me.txtDay2.Name = "txtDay2"
        Me.txtDay2.NoChangeBackColor = False
        Me.txtDay2.ScrollBarControl = True
        Me.txtDay2.ShowContextMenu = False
        Me.txtDay2.Size = New System.Drawing.Size(320, 30)
        Me.txtDay2.TabIndex = 2
        Me.txtDay2.TagSave = False
        Me.txtDay2.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.LEFT
        Me.txtDay2.TextMargins = New GrapeCity.Win.Input.Interop.Margins(0, 0, 0, 0)
        Me.txtDay2.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.CENTER
        Me.txtDay2.WordWrap = False
        Me.txtDay2.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.Ellipsis
        '
        'txtDay1
        '
        Me.txtDay1.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtDay1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDay1.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.None
        Me.txtDay1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDay1.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Empty)
        Me.txtDay1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtDay1.LengthAsByte = True
        Me.txtDay1.Location = New System.Drawing.Point(113, 43)
        Me.txtDay1.MaxLength = 50
        Me.txtDay1.MoveType = ComControl.ComEdit.遷移タイプ.次項目設定なし
        Me.txtDay1.MoveTypeDown = ComControl.ComEdit.遷移タイプ.次項目設定なし
        Me.txtDay1.MoveTypeUp = ComControl.ComEdit.遷移タイプ.テンキー全角
        Me.txtDay1.Name = "txtDay1"
        Me.txtDay1.NoChangeBackColor = False
        Me.txtDay1.ScrollBarControl = True
        Me.txtDay1.ShowContextMenu = False
        Me.txtDay1.Size = New System.Drawing.Size(320, 30)
        Me.txtDay1.TabIndex = 1
        Me.txtDay1.TagSave = False
        Me.txtDay1.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.LEFT
        Me.txtDay1.TextMargins = New GrapeCity.Win.Input.Interop.Margins(0, 0, 0, 0)
        Me.txtDay1.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.CENTER
        Me.txtDay1.WordWrap = False
        Me.txtDay1.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.Ellipsis
        '
        'lblWd31
        '
        Me.lblWd31.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblWd31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblWd31.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblWd31.Location = New System.Drawing.Point(485, 494)
        Me.lblWd31.Name = "lblWd31"
        Me.lblWd31.Size = New System.Drawing.Size(40, 25)
        Me.lblWd31.TabIndex = 132
        Me.lblWd31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDay31
        '
        Me.lblDay31.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblDay31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDay31.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay31.Location = New System.Drawing.Point(443, 494)
        Me.lblDay31.Name = "lblDay31"
        Me.lblDay31.Size = New System.Drawing.Size(40, 25)
        Me.lblDay31.TabIndex = 131
        Me.lblDay31.Text = "31"
        Me.lblDay31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblWd30
        '
        Me.lblWd30.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblWd30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblWd30.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblWd30.Location = New System.Drawing.Point(485, 462)
        Me.lblWd30.Name = "lblWd30"
        Me.lblWd30.Size = New System.Drawing.Size(40, 25)
        Me.lblWd30.TabIndex = 129
        Me.lblWd30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDay30
        '
        Me.lblDay30.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblDay30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDay30.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay30.Location = New System.Drawing.Point(443, 462)
        Me.lblDay30.Name = "lblDay30"
        Me.lblDay30.Size = New System.Drawing.Size(40, 25)
        Me.lblDay30.TabIndex = 128
        Me.lblDay30.Text = "30"
        Me.lblDay30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblWd29
        '
        Me.lblWd29.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblWd29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblWd29.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblWd29.Location = New System.Drawing.Point(485, 430)
        Me.lblWd29.Name = "lblWd29"
        Me.lblWd29.Size = New System.Drawing.Size(40, 25)
        Me.lblWd29.TabIndex = 126
        Me.lblWd29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDay29
        '
        Me.lblDay29.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblDay29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDay29.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay29.Location = New System.Drawing.Point(443, 430)
        Me.lblDay29.Name = "lblDay29"
    End Sub
End Class
