Partial Class usrCalendar
    Inherits System.Windows.Forms.UserControl

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.pnlCalendar = New System.Windows.Forms.Panel()
        Me.pnlDayC6_7 = New System.Windows.Forms.Panel()
        Me.lblDayC6_7 = New System.Windows.Forms.Label()
        Me.txtDayC6_7 = New ComControl.ComEdit()
        Me.pnlDayC6_6 = New System.Windows.Forms.Panel()
        Me.lblDayC6_6 = New System.Windows.Forms.Label()
        Me.txtDayC6_6 = New ComControl.ComEdit()
        Me.pnlDayC4_2 = New System.Windows.Forms.Panel()
        Me.lblDayC4_2 = New System.Windows.Forms.Label()
        Me.txtDayC4_2 = New ComControl.ComEdit()
        Me.pnlDayC5_7 = New System.Windows.Forms.Panel()
        Me.lblDayC5_7 = New System.Windows.Forms.Label()
        Me.txtDayC5_7 = New ComControl.ComEdit()
        Me.pnlDayC6_5 = New System.Windows.Forms.Panel()
        Me.lblDayC6_5 = New System.Windows.Forms.Label()
        Me.txtDayC6_5 = New ComControl.ComEdit()
        Me.pnlDayC4_7 = New System.Windows.Forms.Panel()
        Me.lblDayC4_7 = New System.Windows.Forms.Label()
        Me.txtDayC4_7 = New ComControl.ComEdit()
        Me.pnlDayC5_6 = New System.Windows.Forms.Panel()
        Me.lblDayC5_6 = New System.Windows.Forms.Label()
        Me.txtDayC5_6 = New ComControl.ComEdit()
        Me.pnlDayC3_7 = New System.Windows.Forms.Panel()
        Me.lblDayC3_7 = New System.Windows.Forms.Label()
        Me.txtDayC3_7 = New ComControl.ComEdit()
        Me.pnlDayC6_4 = New System.Windows.Forms.Panel()
        Me.lblDayC6_4 = New System.Windows.Forms.Label()
        Me.txtDayC6_4 = New ComControl.ComEdit()
        Me.pnlDayC2_7 = New System.Windows.Forms.Panel()
        Me.lblDayC2_7 = New System.Windows.Forms.Label()
        Me.txtDayC2_7 = New ComControl.ComEdit()
        Me.pnlDayC4_6 = New System.Windows.Forms.Panel()
        Me.lblDayC4_6 = New System.Windows.Forms.Label()
        Me.txtDayC4_6 = New ComControl.ComEdit()
        Me.pnlDayC5_5 = New System.Windows.Forms.Panel()
        Me.lblDayC5_5 = New System.Windows.Forms.Label()
        Me.txtDayC5_5 = New ComControl.ComEdit()
        Me.pnlDayC3_6 = New System.Windows.Forms.Panel()
        Me.lblDayC3_6 = New System.Windows.Forms.Label()
        Me.txtDayC3_6 = New ComControl.ComEdit()
        Me.pnlDayC6_3 = New System.Windows.Forms.Panel()
        Me.lblDayC6_3 = New System.Windows.Forms.Label()
        Me.txtDayC6_3 = New ComControl.ComEdit()
        Me.pnlDayC2_6 = New System.Windows.Forms.Panel()
        Me.lblDayC2_6 = New System.Windows.Forms.Label()
        Me.txtDayC2_6 = New ComControl.ComEdit()
        Me.pnlDayC4_5 = New System.Windows.Forms.Panel()
        Me.lblDayC4_5 = New System.Windows.Forms.Label()
        Me.txtDayC4_5 = New ComControl.ComEdit()
        Me.pnlDayC5_4 = New System.Windows.Forms.Panel()
        Me.lblDayC5_4 = New System.Windows.Forms.Label()
        Me.txtDayC5_4 = New ComControl.ComEdit()
        Me.pnlDayC3_5 = New System.Windows.Forms.Panel()
        Me.lblDayC3_5 = New System.Windows.Forms.Label()
        Me.txtDayC3_5 = New ComControl.ComEdit()
        Me.pnlDayC1_7 = New System.Windows.Forms.Panel()
        Me.lblDayC1_7 = New System.Windows.Forms.Label()
        Me.txtDayC1_7 = New ComControl.ComEdit()
        Me.pnlDayC2_5 = New System.Windows.Forms.Panel()
        Me.lblDayC2_5 = New System.Windows.Forms.Label()
        Me.txtDayC2_5 = New ComControl.ComEdit()
        Me.pnlDayC4_4 = New System.Windows.Forms.Panel()
        Me.lblDayC4_4 = New System.Windows.Forms.Label()
        Me.txtDayC4_4 = New ComControl.ComEdit()
        Me.pnlDayC5_3 = New System.Windows.Forms.Panel()
        Me.lblDayC5_3 = New System.Windows.Forms.Label()
        Me.txtDayC5_3 = New ComControl.ComEdit()
        Me.pnlDayC3_4 = New System.Windows.Forms.Panel()
        Me.lblDayC3_4 = New System.Windows.Forms.Label()
        Me.txtDayC3_4 = New ComControl.ComEdit()
        Me.pnlDayC6_2 = New System.Windows.Forms.Panel()
        Me.lblDayC6_2 = New System.Windows.Forms.Label()
        Me.txtDayC6_2 = New ComControl.ComEdit()
        Me.pnlDayC2_4 = New System.Windows.Forms.Panel()
        Me.lblDayC2_4 = New System.Windows.Forms.Label()
        Me.txtDayC2_4 = New ComControl.ComEdit()
        Me.pnlDayC4_3 = New System.Windows.Forms.Panel()
        Me.lblDayC4_3 = New System.Windows.Forms.Label()
        Me.txtDayC4_3 = New ComControl.ComEdit()
        Me.pnlDayC6_1 = New System.Windows.Forms.Panel()
        Me.lblDayC6_1 = New System.Windows.Forms.Label()
        Me.txtDayC6_1 = New ComControl.ComEdit()
        Me.pnlDayC3_3 = New System.Windows.Forms.Panel()
        Me.lblDayC3_3 = New System.Windows.Forms.Label()
        Me.txtDayC3_3 = New ComControl.ComEdit()
        Me.pnlDayC5_2 = New System.Windows.Forms.Panel()
        Me.lblDayC5_2 = New System.Windows.Forms.Label()
        Me.txtDayC5_2 = New ComControl.ComEdit()
        Me.pnlDayC2_3 = New System.Windows.Forms.Panel()
        Me.lblDayC2_3 = New System.Windows.Forms.Label()
        Me.txtDayC2_3 = New ComControl.ComEdit()
        Me.pnlDayC1_6 = New System.Windows.Forms.Panel()
        Me.lblDayC1_6 = New System.Windows.Forms.Label()
        Me.txtDayC1_6 = New ComControl.ComEdit()
        Me.pnlDayC3_2 = New System.Windows.Forms.Panel()
        Me.lblDayC3_2 = New System.Windows.Forms.Label()
        Me.txtDayC3_2 = New ComControl.ComEdit()
        Me.pnlDayC1_5 = New System.Windows.Forms.Panel()
        Me.lblDayC1_5 = New System.Windows.Forms.Label()
        Me.txtDayC1_5 = New ComControl.ComEdit()
        Me.pnlDayC2_2 = New System.Windows.Forms.Panel()
        Me.lblDayC2_2 = New System.Windows.Forms.Label()
        Me.txtDayC2_2 = New ComControl.ComEdit()
        Me.pnlDayC4_1 = New System.Windows.Forms.Panel()
        Me.lblDayC4_1 = New System.Windows.Forms.Label()
        Me.txtDayC4_1 = New ComControl.ComEdit()
        Me.pnlDayC1_2 = New System.Windows.Forms.Panel()
        Me.lblDayC1_2 = New System.Windows.Forms.Label()
        Me.txtDayC1_2 = New ComControl.ComEdit()
        Me.pnlDayC3_1 = New System.Windows.Forms.Panel()
        Me.lblDayC3_1 = New System.Windows.Forms.Label()
        Me.txtDayC3_1 = New ComControl.ComEdit()
        Me.pnlDayC1_4 = New System.Windows.Forms.Panel()
        Me.lblDayC1_4 = New System.Windows.Forms.Label()
        Me.txtDayC1_4 = New ComControl.ComEdit()
        Me.pnlDayC2_1 = New System.Windows.Forms.Panel()
        Me.lblDayC2_1 = New System.Windows.Forms.Label()
        Me.txtDayC2_1 = New ComControl.ComEdit()
        Me.pnlDayC1_3 = New System.Windows.Forms.Panel()
        Me.lblDayC1_3 = New System.Windows.Forms.Label()
        Me.txtDayC1_3 = New ComControl.ComEdit()
        Me.pnlDayC1_1 = New System.Windows.Forms.Panel()
        Me.lblDayC1_1 = New System.Windows.Forms.Label()
        Me.txtDayC1_1 = New ComControl.ComEdit()
        Me.lblNiti = New System.Windows.Forms.Label()
        Me.lblDo = New System.Windows.Forms.Label()
        Me.lblKin = New System.Windows.Forms.Label()
        Me.lblMoku = New System.Windows.Forms.Label()
        Me.lblSui = New System.Windows.Forms.Label()
        Me.lblKa = New System.Windows.Forms.Label()
        Me.lblGetu = New System.Windows.Forms.Label()
        Me.pnlDayC5_1 = New System.Windows.Forms.Panel()
        Me.lblDayC5_1 = New System.Windows.Forms.Label()
        Me.txtDayC5_1 = New ComControl.ComEdit()
        Me.pnlCalendar.SuspendLayout()
        Me.pnlDayC6_7.SuspendLayout()
        CType(Me.txtDayC6_7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDayC6_6.SuspendLayout()
        CType(Me.txtDayC6_6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDayC4_2.SuspendLayout()
        CType(Me.txtDayC4_2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDayC5_7.SuspendLayout()
        CType(Me.txtDayC5_7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDayC6_5.SuspendLayout()
        CType(Me.txtDayC6_5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDayC4_7.SuspendLayout()
        CType(Me.txtDayC4_7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDayC5_6.SuspendLayout()
        CType(Me.txtDayC5_6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDayC3_7.SuspendLayout()
        CType(Me.txtDayC3_7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDayC6_4.SuspendLayout()
        CType(Me.txtDayC6_4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDayC2_7.SuspendLayout()
        CType(Me.txtDayC2_7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDayC4_6.SuspendLayout()
        CType(Me.txtDayC4_6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDayC5_5.SuspendLayout()
        CType(Me.txtDayC5_5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDayC3_6.SuspendLayout()
        CType(Me.txtDayC3_6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDayC6_3.SuspendLayout()
        CType(Me.txtDayC6_3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDayC2_6.SuspendLayout()
        CType(Me.txtDayC2_6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDayC4_5.SuspendLayout()
        CType(Me.txtDayC4_5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDayC5_4.SuspendLayout()
        CType(Me.txtDayC5_4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDayC3_5.SuspendLayout()
        CType(Me.txtDayC3_5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDayC1_7.SuspendLayout()
        CType(Me.txtDayC1_7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDayC2_5.SuspendLayout()
        CType(Me.txtDayC2_5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDayC4_4.SuspendLayout()
        CType(Me.txtDayC4_4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDayC5_3.SuspendLayout()
        CType(Me.txtDayC5_3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDayC3_4.SuspendLayout()
        CType(Me.txtDayC3_4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDayC6_2.SuspendLayout()
        CType(Me.txtDayC6_2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDayC2_4.SuspendLayout()
        CType(Me.txtDayC2_4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDayC4_3.SuspendLayout()
        CType(Me.txtDayC4_3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDayC6_1.SuspendLayout()
        CType(Me.txtDayC6_1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDayC3_3.SuspendLayout()
        CType(Me.txtDayC3_3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDayC5_2.SuspendLayout()
        CType(Me.txtDayC5_2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDayC2_3.SuspendLayout()
        CType(Me.txtDayC2_3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDayC1_6.SuspendLayout()
        CType(Me.txtDayC1_6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDayC3_2.SuspendLayout()
        CType(Me.txtDayC3_2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDayC1_5.SuspendLayout()
        CType(Me.txtDayC1_5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDayC2_2.SuspendLayout()
        CType(Me.txtDayC2_2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDayC4_1.SuspendLayout()
        CType(Me.txtDayC4_1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDayC1_2.SuspendLayout()
        CType(Me.txtDayC1_2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDayC3_1.SuspendLayout()
        CType(Me.txtDayC3_1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDayC1_4.SuspendLayout()
        CType(Me.txtDayC1_4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDayC2_1.SuspendLayout()
        CType(Me.txtDayC2_1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDayC1_3.SuspendLayout()
        CType(Me.txtDayC1_3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDayC1_1.SuspendLayout()
        CType(Me.txtDayC1_1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDayC5_1.SuspendLayout()
        CType(Me.txtDayC5_1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlCalendar
        '
        Me.pnlCalendar.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.pnlCalendar.Controls.Add(Me.pnlDayC6_7)
        Me.pnlCalendar.Controls.Add(Me.pnlDayC6_6)
        Me.pnlCalendar.Controls.Add(Me.pnlDayC4_2)
        Me.pnlCalendar.Controls.Add(Me.pnlDayC5_7)
        Me.pnlCalendar.Controls.Add(Me.pnlDayC6_5)
        Me.pnlCalendar.Controls.Add(Me.pnlDayC4_7)
        Me.pnlCalendar.Controls.Add(Me.pnlDayC5_6)
        Me.pnlCalendar.Controls.Add(Me.pnlDayC3_7)
        Me.pnlCalendar.Controls.Add(Me.pnlDayC6_4)
        Me.pnlCalendar.Controls.Add(Me.pnlDayC2_7)
        Me.pnlCalendar.Controls.Add(Me.pnlDayC4_6)
        Me.pnlCalendar.Controls.Add(Me.pnlDayC5_5)
        Me.pnlCalendar.Controls.Add(Me.pnlDayC3_6)
        Me.pnlCalendar.Controls.Add(Me.pnlDayC6_3)
        Me.pnlCalendar.Controls.Add(Me.pnlDayC2_6)
        Me.pnlCalendar.Controls.Add(Me.pnlDayC4_5)
        Me.pnlCalendar.Controls.Add(Me.pnlDayC5_4)
        Me.pnlCalendar.Controls.Add(Me.pnlDayC3_5)
        Me.pnlCalendar.Controls.Add(Me.pnlDayC1_7)
        Me.pnlCalendar.Controls.Add(Me.pnlDayC2_5)
        Me.pnlCalendar.Controls.Add(Me.pnlDayC4_4)
        Me.pnlCalendar.Controls.Add(Me.pnlDayC5_3)
        Me.pnlCalendar.Controls.Add(Me.pnlDayC3_4)
        Me.pnlCalendar.Controls.Add(Me.pnlDayC6_2)
        Me.pnlCalendar.Controls.Add(Me.pnlDayC2_4)
        Me.pnlCalendar.Controls.Add(Me.pnlDayC4_3)
        Me.pnlCalendar.Controls.Add(Me.pnlDayC6_1)
        Me.pnlCalendar.Controls.Add(Me.pnlDayC3_3)
        Me.pnlCalendar.Controls.Add(Me.pnlDayC5_2)
        Me.pnlCalendar.Controls.Add(Me.pnlDayC2_3)
        Me.pnlCalendar.Controls.Add(Me.pnlDayC1_6)
        Me.pnlCalendar.Controls.Add(Me.pnlDayC3_2)
        Me.pnlCalendar.Controls.Add(Me.pnlDayC1_5)
        Me.pnlCalendar.Controls.Add(Me.pnlDayC2_2)
        Me.pnlCalendar.Controls.Add(Me.pnlDayC4_1)
        Me.pnlCalendar.Controls.Add(Me.pnlDayC1_2)
        Me.pnlCalendar.Controls.Add(Me.pnlDayC3_1)
        Me.pnlCalendar.Controls.Add(Me.pnlDayC1_4)
        Me.pnlCalendar.Controls.Add(Me.pnlDayC2_1)
        Me.pnlCalendar.Controls.Add(Me.pnlDayC1_3)
        Me.pnlCalendar.Controls.Add(Me.pnlDayC1_1)
        Me.pnlCalendar.Controls.Add(Me.lblNiti)
        Me.pnlCalendar.Controls.Add(Me.lblDo)
        Me.pnlCalendar.Controls.Add(Me.lblKin)
        Me.pnlCalendar.Controls.Add(Me.lblMoku)
        Me.pnlCalendar.Controls.Add(Me.lblSui)
        Me.pnlCalendar.Controls.Add(Me.lblKa)
        Me.pnlCalendar.Controls.Add(Me.lblGetu)
        Me.pnlCalendar.Controls.Add(Me.pnlDayC5_1)
        Me.pnlCalendar.Location = New System.Drawing.Point(0, 0)
        Me.pnlCalendar.Name = "pnlCalendar"
        Me.pnlCalendar.Size = New System.Drawing.Size(874, 558)
        Me.pnlCalendar.TabIndex = 1
        '
        'pnlDayC6_7
        '
        Me.pnlDayC6_7.BackColor = System.Drawing.Color.Transparent
        Me.pnlDayC6_7.Controls.Add(Me.lblDayC6_7)
        Me.pnlDayC6_7.Controls.Add(Me.txtDayC6_7)
        Me.pnlDayC6_7.Location = New System.Drawing.Point(751, 471)
        Me.pnlDayC6_7.Name = "pnlDayC6_7"
        Me.pnlDayC6_7.Size = New System.Drawing.Size(122, 86)
        Me.pnlDayC6_7.TabIndex = 42
        '
        'lblDayC6_7
        '
        Me.lblDayC6_7.BackColor = System.Drawing.Color.White
        Me.lblDayC6_7.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDayC6_7.Location = New System.Drawing.Point(1, 1)
        Me.lblDayC6_7.Name = "lblDayC6_7"
        Me.lblDayC6_7.Size = New System.Drawing.Size(120, 20)
        Me.lblDayC6_7.TabIndex = 717
        Me.lblDayC6_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDayC6_7
        '
        Me.txtDayC6_7.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtDayC6_7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.txtDayC6_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDayC6_7.DisabledForeColor = System.Drawing.Color.Black
        Me.txtDayC6_7.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.EllipsisEnd
        Me.txtDayC6_7.EnableFromExcel = True
        Me.txtDayC6_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDayC6_7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.txtDayC6_7.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Black)
        Me.txtDayC6_7.Location = New System.Drawing.Point(1, 20)
        Me.txtDayC6_7.MaxLength = 2000
        Me.txtDayC6_7.MoveType = ComControl.ComEdit.遷移タイプ.Tab
        Me.txtDayC6_7.Multiline = True
        Me.txtDayC6_7.Name = "txtDayC6_7"
        Me.txtDayC6_7.NoChangeBackColor = True
        Me.txtDayC6_7.ReadOnly = True
        Me.txtDayC6_7.ScrollBarControl = False
        Me.txtDayC6_7.ScrollBarMode = GrapeCity.Win.Input.Interop.ScrollBarMode.Fixed
        Me.txtDayC6_7.ShowContextMenu = False
        Me.txtDayC6_7.Size = New System.Drawing.Size(120, 65)
        Me.txtDayC6_7.TabIndex = 42
        Me.txtDayC6_7.TagSave = False
        Me.txtDayC6_7.TextMargins = New GrapeCity.Win.Input.Interop.Margins(1, 0, 1, 1)
        Me.txtDayC6_7.WordWrapEx = True
        Me.txtDayC6_7.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.WordWrap
        '
        'pnlDayC6_6
        '
        Me.pnlDayC6_6.BackColor = System.Drawing.Color.Transparent
        Me.pnlDayC6_6.Controls.Add(Me.lblDayC6_6)
        Me.pnlDayC6_6.Controls.Add(Me.txtDayC6_6)
        Me.pnlDayC6_6.Location = New System.Drawing.Point(626, 472)
        Me.pnlDayC6_6.Name = "pnlDayC6_6"
        Me.pnlDayC6_6.Size = New System.Drawing.Size(122, 86)
        Me.pnlDayC6_6.TabIndex = 41
        '
        'lblDayC6_6
        '
        Me.lblDayC6_6.BackColor = System.Drawing.Color.White
        Me.lblDayC6_6.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDayC6_6.Location = New System.Drawing.Point(1, 1)
        Me.lblDayC6_6.Name = "lblDayC6_6"
        Me.lblDayC6_6.Size = New System.Drawing.Size(120, 20)
        Me.lblDayC6_6.TabIndex = 715
        Me.lblDayC6_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDayC6_6
        '
        Me.txtDayC6_6.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtDayC6_6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.txtDayC6_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDayC6_6.DisabledForeColor = System.Drawing.Color.Black
        Me.txtDayC6_6.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.EllipsisEnd
        Me.txtDayC6_6.EnableFromExcel = True
        Me.txtDayC6_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDayC6_6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.txtDayC6_6.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Black)
        Me.txtDayC6_6.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtDayC6_6.Location = New System.Drawing.Point(1, 20)
        Me.txtDayC6_6.MaxLength = 2000
        Me.txtDayC6_6.MoveType = ComControl.ComEdit.遷移タイプ.Tab
        Me.txtDayC6_6.Multiline = True
        Me.txtDayC6_6.Name = "txtDayC6_6"
        Me.txtDayC6_6.NoChangeBackColor = True
        Me.txtDayC6_6.ReadOnly = True
        Me.txtDayC6_6.ScrollBarControl = False
        Me.txtDayC6_6.ScrollBarMode = GrapeCity.Win.Input.Interop.ScrollBarMode.Fixed
        Me.txtDayC6_6.ShowContextMenu = False
        Me.txtDayC6_6.Size = New System.Drawing.Size(120, 65)
        Me.txtDayC6_6.TabIndex = 41
        Me.txtDayC6_6.TagSave = False
        Me.txtDayC6_6.TextMargins = New GrapeCity.Win.Input.Interop.Margins(1, 0, 1, 1)
        Me.txtDayC6_6.WordWrapEx = True
        Me.txtDayC6_6.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.WordWrap
        '
        'pnlDayC4_2
        '
        Me.pnlDayC4_2.BackColor = System.Drawing.Color.Transparent
        Me.pnlDayC4_2.Controls.Add(Me.lblDayC4_2)
        Me.pnlDayC4_2.Controls.Add(Me.txtDayC4_2)
        Me.pnlDayC4_2.Location = New System.Drawing.Point(126, 295)
        Me.pnlDayC4_2.Name = "pnlDayC4_2"
        Me.pnlDayC4_2.Size = New System.Drawing.Size(122, 86)
        Me.pnlDayC4_2.TabIndex = 23
        '
        'lblDayC4_2
        '
        Me.lblDayC4_2.BackColor = System.Drawing.Color.White
        Me.lblDayC4_2.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDayC4_2.Location = New System.Drawing.Point(1, 1)
        Me.lblDayC4_2.Name = "lblDayC4_2"
        Me.lblDayC4_2.Size = New System.Drawing.Size(120, 20)
        Me.lblDayC4_2.TabIndex = 679
        Me.lblDayC4_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDayC4_2
        '
        Me.txtDayC4_2.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtDayC4_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.txtDayC4_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDayC4_2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtDayC4_2.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.EllipsisEnd
        Me.txtDayC4_2.EnableFromExcel = True
        Me.txtDayC4_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDayC4_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.txtDayC4_2.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Black)
        Me.txtDayC4_2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtDayC4_2.Location = New System.Drawing.Point(1, 21)
        Me.txtDayC4_2.MaxLength = 2000
        Me.txtDayC4_2.MoveType = ComControl.ComEdit.遷移タイプ.Tab
        Me.txtDayC4_2.Multiline = True
        Me.txtDayC4_2.Name = "txtDayC4_2"
        Me.txtDayC4_2.NoChangeBackColor = True
        Me.txtDayC4_2.ReadOnly = True
        Me.txtDayC4_2.ScrollBarControl = False
        Me.txtDayC4_2.ScrollBarMode = GrapeCity.Win.Input.Interop.ScrollBarMode.Fixed
        Me.txtDayC4_2.ShowContextMenu = False
        Me.txtDayC4_2.Size = New System.Drawing.Size(120, 64)
        Me.txtDayC4_2.TabIndex = 23
        Me.txtDayC4_2.TagSave = False
        Me.txtDayC4_2.TextMargins = New GrapeCity.Win.Input.Interop.Margins(1, 0, 1, 1)
        Me.txtDayC4_2.WordWrapEx = True
        Me.txtDayC4_2.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.WordWrap
        '
        'pnlDayC5_7
        '
        Me.pnlDayC5_7.BackColor = System.Drawing.Color.Transparent
        Me.pnlDayC5_7.Controls.Add(Me.lblDayC5_7)
        Me.pnlDayC5_7.Controls.Add(Me.txtDayC5_7)
        Me.pnlDayC5_7.Location = New System.Drawing.Point(751, 383)
        Me.pnlDayC5_7.Name = "pnlDayC5_7"
        Me.pnlDayC5_7.Size = New System.Drawing.Size(122, 86)
        Me.pnlDayC5_7.TabIndex = 35
        '
        'lblDayC5_7
        '
        Me.lblDayC5_7.BackColor = System.Drawing.Color.White
        Me.lblDayC5_7.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDayC5_7.Location = New System.Drawing.Point(1, 1)
        Me.lblDayC5_7.Name = "lblDayC5_7"
        Me.lblDayC5_7.Size = New System.Drawing.Size(120, 20)
        Me.lblDayC5_7.TabIndex = 703
        Me.lblDayC5_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDayC5_7
        '
        Me.txtDayC5_7.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtDayC5_7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.txtDayC5_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDayC5_7.DisabledForeColor = System.Drawing.Color.Black
        Me.txtDayC5_7.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.EllipsisEnd
        Me.txtDayC5_7.EnableFromExcel = True
        Me.txtDayC5_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDayC5_7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.txtDayC5_7.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Black)
        Me.txtDayC5_7.Location = New System.Drawing.Point(1, 20)
        Me.txtDayC5_7.MaxLength = 2000
        Me.txtDayC5_7.MoveType = ComControl.ComEdit.遷移タイプ.Tab
        Me.txtDayC5_7.Multiline = True
        Me.txtDayC5_7.Name = "txtDayC5_7"
        Me.txtDayC5_7.NoChangeBackColor = True
        Me.txtDayC5_7.ReadOnly = True
        Me.txtDayC5_7.ScrollBarControl = False
        Me.txtDayC5_7.ScrollBarMode = GrapeCity.Win.Input.Interop.ScrollBarMode.Fixed
        Me.txtDayC5_7.ShowContextMenu = False
        Me.txtDayC5_7.Size = New System.Drawing.Size(120, 65)
        Me.txtDayC5_7.TabIndex = 35
        Me.txtDayC5_7.TagSave = False
        Me.txtDayC5_7.TextMargins = New GrapeCity.Win.Input.Interop.Margins(1, 0, 1, 1)
        Me.txtDayC5_7.WordWrapEx = True
        Me.txtDayC5_7.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.WordWrap
        '
        'pnlDayC6_5
        '
        Me.pnlDayC6_5.BackColor = System.Drawing.Color.Transparent
        Me.pnlDayC6_5.Controls.Add(Me.lblDayC6_5)
        Me.pnlDayC6_5.Controls.Add(Me.txtDayC6_5)
        Me.pnlDayC6_5.Location = New System.Drawing.Point(501, 472)
        Me.pnlDayC6_5.Name = "pnlDayC6_5"
        Me.pnlDayC6_5.Size = New System.Drawing.Size(122, 86)
        Me.pnlDayC6_5.TabIndex = 40
        '
        'lblDayC6_5
        '
        Me.lblDayC6_5.BackColor = System.Drawing.Color.White
        Me.lblDayC6_5.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDayC6_5.Location = New System.Drawing.Point(1, 1)
        Me.lblDayC6_5.Name = "lblDayC6_5"
        Me.lblDayC6_5.Size = New System.Drawing.Size(120, 20)
        Me.lblDayC6_5.TabIndex = 713
        Me.lblDayC6_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDayC6_5
        '
        Me.txtDayC6_5.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtDayC6_5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.txtDayC6_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDayC6_5.DisabledForeColor = System.Drawing.Color.Black
        Me.txtDayC6_5.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.EllipsisEnd
        Me.txtDayC6_5.EnableFromExcel = True
        Me.txtDayC6_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDayC6_5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.txtDayC6_5.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Black)
        Me.txtDayC6_5.Location = New System.Drawing.Point(1, 20)
        Me.txtDayC6_5.MaxLength = 2000
        Me.txtDayC6_5.MoveType = ComControl.ComEdit.遷移タイプ.Tab
        Me.txtDayC6_5.Multiline = True
        Me.txtDayC6_5.Name = "txtDayC6_5"
        Me.txtDayC6_5.NoChangeBackColor = True
        Me.txtDayC6_5.ReadOnly = True
        Me.txtDayC6_5.ScrollBarControl = False
        Me.txtDayC6_5.ScrollBarMode = GrapeCity.Win.Input.Interop.ScrollBarMode.Fixed
        Me.txtDayC6_5.ShowContextMenu = False
        Me.txtDayC6_5.Size = New System.Drawing.Size(120, 65)
        Me.txtDayC6_5.TabIndex = 40
        Me.txtDayC6_5.TagSave = False
        Me.txtDayC6_5.TextMargins = New GrapeCity.Win.Input.Interop.Margins(1, 0, 1, 1)
        Me.txtDayC6_5.WordWrapEx = True
        Me.txtDayC6_5.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.WordWrap
        '
        'pnlDayC4_7
        '
        Me.pnlDayC4_7.BackColor = System.Drawing.Color.Transparent
        Me.pnlDayC4_7.Controls.Add(Me.lblDayC4_7)
        Me.pnlDayC4_7.Controls.Add(Me.txtDayC4_7)
        Me.pnlDayC4_7.Location = New System.Drawing.Point(751, 294)
        Me.pnlDayC4_7.Name = "pnlDayC4_7"
        Me.pnlDayC4_7.Size = New System.Drawing.Size(122, 86)
        Me.pnlDayC4_7.TabIndex = 28
        '
        'lblDayC4_7
        '
        Me.lblDayC4_7.BackColor = System.Drawing.Color.White
        Me.lblDayC4_7.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDayC4_7.Location = New System.Drawing.Point(1, 1)
        Me.lblDayC4_7.Name = "lblDayC4_7"
        Me.lblDayC4_7.Size = New System.Drawing.Size(120, 20)
        Me.lblDayC4_7.TabIndex = 689
        Me.lblDayC4_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDayC4_7
        '
        Me.txtDayC4_7.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtDayC4_7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.txtDayC4_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDayC4_7.DisabledForeColor = System.Drawing.Color.Black
        Me.txtDayC4_7.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.EllipsisEnd
        Me.txtDayC4_7.EnableFromExcel = True
        Me.txtDayC4_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDayC4_7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.txtDayC4_7.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Black)
        Me.txtDayC4_7.Location = New System.Drawing.Point(1, 21)
        Me.txtDayC4_7.MaxLength = 2000
        Me.txtDayC4_7.MoveType = ComControl.ComEdit.遷移タイプ.Tab
        Me.txtDayC4_7.Multiline = True
        Me.txtDayC4_7.Name = "txtDayC4_7"
        Me.txtDayC4_7.NoChangeBackColor = True
        Me.txtDayC4_7.ReadOnly = True
        Me.txtDayC4_7.ScrollBarControl = False
        Me.txtDayC4_7.ScrollBarMode = GrapeCity.Win.Input.Interop.ScrollBarMode.Fixed
        Me.txtDayC4_7.ShowContextMenu = False
        Me.txtDayC4_7.Size = New System.Drawing.Size(120, 64)
        Me.txtDayC4_7.TabIndex = 28
        Me.txtDayC4_7.TagSave = False
        Me.txtDayC4_7.TextMargins = New GrapeCity.Win.Input.Interop.Margins(1, 0, 1, 1)
        Me.txtDayC4_7.WordWrapEx = True
        Me.txtDayC4_7.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.WordWrap
        '
        'pnlDayC5_6
        '
        Me.pnlDayC5_6.BackColor = System.Drawing.Color.Transparent
        Me.pnlDayC5_6.Controls.Add(Me.lblDayC5_6)
        Me.pnlDayC5_6.Controls.Add(Me.txtDayC5_6)
        Me.pnlDayC5_6.Location = New System.Drawing.Point(626, 383)
        Me.pnlDayC5_6.Name = "pnlDayC5_6"
        Me.pnlDayC5_6.Size = New System.Drawing.Size(122, 86)
        Me.pnlDayC5_6.TabIndex = 34
        '
        'lblDayC5_6
        '
        Me.lblDayC5_6.BackColor = System.Drawing.Color.White
        Me.lblDayC5_6.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDayC5_6.Location = New System.Drawing.Point(1, 1)
        Me.lblDayC5_6.Name = "lblDayC5_6"
        Me.lblDayC5_6.Size = New System.Drawing.Size(120, 20)
        Me.lblDayC5_6.TabIndex = 701
        Me.lblDayC5_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDayC5_6
        '
        Me.txtDayC5_6.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtDayC5_6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.txtDayC5_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDayC5_6.DisabledForeColor = System.Drawing.Color.Black
        Me.txtDayC5_6.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.EllipsisEnd
        Me.txtDayC5_6.EnableFromExcel = True
        Me.txtDayC5_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDayC5_6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.txtDayC5_6.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Black)
        Me.txtDayC5_6.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtDayC5_6.Location = New System.Drawing.Point(1, 20)
        Me.txtDayC5_6.MaxLength = 2000
        Me.txtDayC5_6.MoveType = ComControl.ComEdit.遷移タイプ.Tab
        Me.txtDayC5_6.Multiline = True
        Me.txtDayC5_6.Name = "txtDayC5_6"
        Me.txtDayC5_6.NoChangeBackColor = True
        Me.txtDayC5_6.ReadOnly = True
        Me.txtDayC5_6.ScrollBarControl = False
        Me.txtDayC5_6.ScrollBarMode = GrapeCity.Win.Input.Interop.ScrollBarMode.Fixed
        Me.txtDayC5_6.ShowContextMenu = False
        Me.txtDayC5_6.Size = New System.Drawing.Size(120, 65)
        Me.txtDayC5_6.TabIndex = 34
        Me.txtDayC5_6.TagSave = False
        Me.txtDayC5_6.TextMargins = New GrapeCity.Win.Input.Interop.Margins(1, 0, 1, 1)
        Me.txtDayC5_6.WordWrapEx = True
        Me.txtDayC5_6.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.WordWrap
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
        Me.txtDayC3_7.DisabledForeColor = System.Drawing.Color.Black
        Me.txtDayC3_7.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.EllipsisEnd
        Me.txtDayC3_7.EnableFromExcel = True
        Me.txtDayC3_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDayC3_7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.txtDayC3_7.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Black)
        Me.txtDayC3_7.Location = New System.Drawing.Point(1, 21)
        Me.txtDayC3_7.MaxLength = 2000
        Me.txtDayC3_7.MoveType = ComControl.ComEdit.遷移タイプ.Tab
        Me.txtDayC3_7.Multiline = True
        Me.txtDayC3_7.Name = "txtDayC3_7"
        Me.txtDayC3_7.NoChangeBackColor = True
        Me.txtDayC3_7.ReadOnly = True
        Me.txtDayC3_7.ScrollBarControl = False
        Me.txtDayC3_7.ScrollBarMode = GrapeCity.Win.Input.Interop.ScrollBarMode.Fixed
        Me.txtDayC3_7.ShowContextMenu = False
        Me.txtDayC3_7.Size = New System.Drawing.Size(120, 64)
        Me.txtDayC3_7.TabIndex = 21
        Me.txtDayC3_7.TagSave = False
        Me.txtDayC3_7.TextMargins = New GrapeCity.Win.Input.Interop.Margins(1, 0, 1, 1)
        Me.txtDayC3_7.WordWrapEx = True
        Me.txtDayC3_7.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.WordWrap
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
        Me.txtDayC6_4.DisabledForeColor = System.Drawing.Color.Black
        Me.txtDayC6_4.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.EllipsisEnd
        Me.txtDayC6_4.EnableFromExcel = True
        Me.txtDayC6_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDayC6_4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.txtDayC6_4.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Black)
        Me.txtDayC6_4.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtDayC6_4.Location = New System.Drawing.Point(1, 20)
        Me.txtDayC6_4.MaxLength = 2000
        Me.txtDayC6_4.MoveType = ComControl.ComEdit.遷移タイプ.Tab
        Me.txtDayC6_4.Multiline = True
        Me.txtDayC6_4.Name = "txtDayC6_4"
        Me.txtDayC6_4.NoChangeBackColor = True
        Me.txtDayC6_4.ReadOnly = True
        Me.txtDayC6_4.ScrollBarControl = False
        Me.txtDayC6_4.ScrollBarMode = GrapeCity.Win.Input.Interop.ScrollBarMode.Fixed
        Me.txtDayC6_4.ShowContextMenu = False
        Me.txtDayC6_4.Size = New System.Drawing.Size(120, 65)
        Me.txtDayC6_4.TabIndex = 39
        Me.txtDayC6_4.TagSave = False
        Me.txtDayC6_4.TextMargins = New GrapeCity.Win.Input.Interop.Margins(1, 0, 1, 1)
        Me.txtDayC6_4.WordWrapEx = True
        Me.txtDayC6_4.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.WordWrap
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
        Me.txtDayC2_7.DisabledForeColor = System.Drawing.Color.Black
        Me.txtDayC2_7.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.EllipsisEnd
        Me.txtDayC2_7.EnableFromExcel = True
        Me.txtDayC2_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDayC2_7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.txtDayC2_7.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Black)
        Me.txtDayC2_7.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtDayC2_7.Location = New System.Drawing.Point(1, 21)
        Me.txtDayC2_7.MaxLength = 2000
        Me.txtDayC2_7.MoveType = ComControl.ComEdit.遷移タイプ.Tab
        Me.txtDayC2_7.Multiline = True
        Me.txtDayC2_7.Name = "txtDayC2_7"
        Me.txtDayC2_7.NoChangeBackColor = True
        Me.txtDayC2_7.ReadOnly = True
        Me.txtDayC2_7.ScrollBarControl = False
        Me.txtDayC2_7.ScrollBarMode = GrapeCity.Win.Input.Interop.ScrollBarMode.Fixed
        Me.txtDayC2_7.ShowContextMenu = False
        Me.txtDayC2_7.Size = New System.Drawing.Size(120, 64)
        Me.txtDayC2_7.TabIndex = 14
        Me.txtDayC2_7.TagSave = False
        Me.txtDayC2_7.TextMargins = New GrapeCity.Win.Input.Interop.Margins(1, 0, 1, 1)
        Me.txtDayC2_7.WordWrapEx = True
        Me.txtDayC2_7.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.WordWrap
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
        Me.txtDayC4_6.DisabledForeColor = System.Drawing.Color.Black
        Me.txtDayC4_6.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.EllipsisEnd
        Me.txtDayC4_6.EnableFromExcel = True
        Me.txtDayC4_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDayC4_6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.txtDayC4_6.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Black)
        Me.txtDayC4_6.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtDayC4_6.Location = New System.Drawing.Point(1, 21)
        Me.txtDayC4_6.MaxLength = 2000
        Me.txtDayC4_6.MoveType = ComControl.ComEdit.遷移タイプ.Tab
        Me.txtDayC4_6.Multiline = True
        Me.txtDayC4_6.Name = "txtDayC4_6"
        Me.txtDayC4_6.NoChangeBackColor = True
        Me.txtDayC4_6.ReadOnly = True
        Me.txtDayC4_6.ScrollBarControl = False
        Me.txtDayC4_6.ScrollBarMode = GrapeCity.Win.Input.Interop.ScrollBarMode.Fixed
        Me.txtDayC4_6.ShowContextMenu = False
        Me.txtDayC4_6.Size = New System.Drawing.Size(120, 64)
        Me.txtDayC4_6.TabIndex = 27
        Me.txtDayC4_6.TagSave = False
        Me.txtDayC4_6.TextMargins = New GrapeCity.Win.Input.Interop.Margins(1, 0, 1, 1)
        Me.txtDayC4_6.WordWrapEx = True
        Me.txtDayC4_6.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.WordWrap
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
        Me.txtDayC5_5.DisabledForeColor = System.Drawing.Color.Black
        Me.txtDayC5_5.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.EllipsisEnd
        Me.txtDayC5_5.EnableFromExcel = True
        Me.txtDayC5_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDayC5_5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.txtDayC5_5.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Black)
        Me.txtDayC5_5.Location = New System.Drawing.Point(1, 20)
        Me.txtDayC5_5.MaxLength = 2000
        Me.txtDayC5_5.MoveType = ComControl.ComEdit.遷移タイプ.Tab
        Me.txtDayC5_5.Multiline = True
        Me.txtDayC5_5.Name = "txtDayC5_5"
        Me.txtDayC5_5.NoChangeBackColor = True
        Me.txtDayC5_5.ReadOnly = True
        Me.txtDayC5_5.ScrollBarControl = False
        Me.txtDayC5_5.ScrollBarMode = GrapeCity.Win.Input.Interop.ScrollBarMode.Fixed
        Me.txtDayC5_5.ShowContextMenu = False
        Me.txtDayC5_5.Size = New System.Drawing.Size(120, 65)
        Me.txtDayC5_5.TabIndex = 33
        Me.txtDayC5_5.TagSave = False
        Me.txtDayC5_5.TextMargins = New GrapeCity.Win.Input.Interop.Margins(1, 0, 1, 1)
        Me.txtDayC5_5.WordWrapEx = True
        Me.txtDayC5_5.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.WordWrap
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
        Me.txtDayC3_6.DisabledForeColor = System.Drawing.Color.Black
        Me.txtDayC3_6.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.EllipsisEnd
        Me.txtDayC3_6.EnableFromExcel = True
        Me.txtDayC3_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDayC3_6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.txtDayC3_6.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Black)
        Me.txtDayC3_6.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtDayC3_6.Location = New System.Drawing.Point(1, 21)
        Me.txtDayC3_6.MaxLength = 2000
        Me.txtDayC3_6.MoveType = ComControl.ComEdit.遷移タイプ.Tab
        Me.txtDayC3_6.Multiline = True
        Me.txtDayC3_6.Name = "txtDayC3_6"
        Me.txtDayC3_6.NoChangeBackColor = True
        Me.txtDayC3_6.ReadOnly = True
        Me.txtDayC3_6.ScrollBarControl = False
        Me.txtDayC3_6.ScrollBarMode = GrapeCity.Win.Input.Interop.ScrollBarMode.Fixed
        Me.txtDayC3_6.ShowContextMenu = False
        Me.txtDayC3_6.Size = New System.Drawing.Size(120, 64)
        Me.txtDayC3_6.TabIndex = 20
        Me.txtDayC3_6.TagSave = False
        Me.txtDayC3_6.TextMargins = New GrapeCity.Win.Input.Interop.Margins(1, 0, 1, 1)
        Me.txtDayC3_6.WordWrapEx = True
        Me.txtDayC3_6.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.WordWrap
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
        Me.txtDayC6_3.DisabledForeColor = System.Drawing.Color.Black
        Me.txtDayC6_3.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.EllipsisEnd
        Me.txtDayC6_3.EnableFromExcel = True
        Me.txtDayC6_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDayC6_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.txtDayC6_3.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Black)
        Me.txtDayC6_3.Location = New System.Drawing.Point(1, 20)
        Me.txtDayC6_3.MaxLength = 2000
        Me.txtDayC6_3.MoveType = ComControl.ComEdit.遷移タイプ.Tab
        Me.txtDayC6_3.Multiline = True
        Me.txtDayC6_3.Name = "txtDayC6_3"
        Me.txtDayC6_3.NoChangeBackColor = True
        Me.txtDayC6_3.ReadOnly = True
        Me.txtDayC6_3.ScrollBarControl = False
        Me.txtDayC6_3.ScrollBarMode = GrapeCity.Win.Input.Interop.ScrollBarMode.Fixed
        Me.txtDayC6_3.ShowContextMenu = False
        Me.txtDayC6_3.Size = New System.Drawing.Size(120, 65)
        Me.txtDayC6_3.TabIndex = 38
        Me.txtDayC6_3.TagSave = False
        Me.txtDayC6_3.TextMargins = New GrapeCity.Win.Input.Interop.Margins(1, 0, 1, 1)
        Me.txtDayC6_3.WordWrapEx = True
        Me.txtDayC6_3.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.WordWrap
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
        Me.txtDayC2_6.DisabledForeColor = System.Drawing.Color.Black
        Me.txtDayC2_6.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.EllipsisEnd
        Me.txtDayC2_6.EnableFromExcel = True
        Me.txtDayC2_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDayC2_6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.txtDayC2_6.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Black)
        Me.txtDayC2_6.Location = New System.Drawing.Point(1, 21)
        Me.txtDayC2_6.MaxLength = 2000
        Me.txtDayC2_6.MoveType = ComControl.ComEdit.遷移タイプ.Tab
        Me.txtDayC2_6.Multiline = True
        Me.txtDayC2_6.Name = "txtDayC2_6"
        Me.txtDayC2_6.NoChangeBackColor = True
        Me.txtDayC2_6.ReadOnly = True
        Me.txtDayC2_6.ScrollBarControl = False
        Me.txtDayC2_6.ScrollBarMode = GrapeCity.Win.Input.Interop.ScrollBarMode.Fixed
        Me.txtDayC2_6.ShowContextMenu = False
        Me.txtDayC2_6.Size = New System.Drawing.Size(120, 64)
        Me.txtDayC2_6.TabIndex = 13
        Me.txtDayC2_6.TagSave = False
        Me.txtDayC2_6.TextMargins = New GrapeCity.Win.Input.Interop.Margins(1, 0, 1, 1)
        Me.txtDayC2_6.WordWrapEx = True
        Me.txtDayC2_6.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.WordWrap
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
        Me.txtDayC4_5.DisabledForeColor = System.Drawing.Color.Black
        Me.txtDayC4_5.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.EllipsisEnd
        Me.txtDayC4_5.EnableFromExcel = True
        Me.txtDayC4_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDayC4_5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.txtDayC4_5.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Black)
        Me.txtDayC4_5.Location = New System.Drawing.Point(1, 21)
        Me.txtDayC4_5.MaxLength = 2000
        Me.txtDayC4_5.MoveType = ComControl.ComEdit.遷移タイプ.Tab
        Me.txtDayC4_5.Multiline = True
        Me.txtDayC4_5.Name = "txtDayC4_5"
        Me.txtDayC4_5.NoChangeBackColor = True
        Me.txtDayC4_5.ReadOnly = True
        Me.txtDayC4_5.ScrollBarControl = False
        Me.txtDayC4_5.ScrollBarMode = GrapeCity.Win.Input.Interop.ScrollBarMode.Fixed
        Me.txtDayC4_5.ShowContextMenu = False
        Me.txtDayC4_5.Size = New System.Drawing.Size(120, 64)
        Me.txtDayC4_5.TabIndex = 26
        Me.txtDayC4_5.TagSave = False
        Me.txtDayC4_5.TextMargins = New GrapeCity.Win.Input.Interop.Margins(1, 0, 1, 1)
        Me.txtDayC4_5.WordWrapEx = True
        Me.txtDayC4_5.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.WordWrap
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
        Me.txtDayC5_4.DisabledForeColor = System.Drawing.Color.Black
        Me.txtDayC5_4.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.EllipsisEnd
        Me.txtDayC5_4.EnableFromExcel = True
        Me.txtDayC5_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDayC5_4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.txtDayC5_4.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Black)
        Me.txtDayC5_4.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtDayC5_4.Location = New System.Drawing.Point(1, 20)
        Me.txtDayC5_4.MaxLength = 2000
        Me.txtDayC5_4.MoveType = ComControl.ComEdit.遷移タイプ.Tab
        Me.txtDayC5_4.Multiline = True
        Me.txtDayC5_4.Name = "txtDayC5_4"
        Me.txtDayC5_4.NoChangeBackColor = True
        Me.txtDayC5_4.ReadOnly = True
        Me.txtDayC5_4.ScrollBarControl = False
        Me.txtDayC5_4.ScrollBarMode = GrapeCity.Win.Input.Interop.ScrollBarMode.Fixed
        Me.txtDayC5_4.ShowContextMenu = False
        Me.txtDayC5_4.Size = New System.Drawing.Size(120, 65)
        Me.txtDayC5_4.TabIndex = 32
        Me.txtDayC5_4.TagSave = False
        Me.txtDayC5_4.TextMargins = New GrapeCity.Win.Input.Interop.Margins(1, 0, 1, 1)
        Me.txtDayC5_4.WordWrapEx = True
        Me.txtDayC5_4.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.WordWrap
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
        Me.txtDayC3_5.DisabledForeColor = System.Drawing.Color.Black
        Me.txtDayC3_5.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.EllipsisEnd
        Me.txtDayC3_5.EnableFromExcel = True
        Me.txtDayC3_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDayC3_5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.txtDayC3_5.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Black)
        Me.txtDayC3_5.Location = New System.Drawing.Point(1, 21)
        Me.txtDayC3_5.MaxLength = 2000
        Me.txtDayC3_5.MoveType = ComControl.ComEdit.遷移タイプ.Tab
        Me.txtDayC3_5.Multiline = True
        Me.txtDayC3_5.Name = "txtDayC3_5"
        Me.txtDayC3_5.NoChangeBackColor = True
        Me.txtDayC3_5.ReadOnly = True
        Me.txtDayC3_5.ScrollBarControl = False
        Me.txtDayC3_5.ScrollBarMode = GrapeCity.Win.Input.Interop.ScrollBarMode.Fixed
        Me.txtDayC3_5.ShowContextMenu = False
        Me.txtDayC3_5.Size = New System.Drawing.Size(120, 64)
        Me.txtDayC3_5.TabIndex = 19
        Me.txtDayC3_5.TagSave = False
        Me.txtDayC3_5.TextMargins = New GrapeCity.Win.Input.Interop.Margins(1, 0, 1, 1)
        Me.txtDayC3_5.WordWrapEx = True
        Me.txtDayC3_5.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.WordWrap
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
        Me.txtDayC1_7.DisabledForeColor = System.Drawing.Color.Black
        Me.txtDayC1_7.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.EllipsisEnd
        Me.txtDayC1_7.EnableFromExcel = True
        Me.txtDayC1_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDayC1_7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.txtDayC1_7.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Black)
        Me.txtDayC1_7.Location = New System.Drawing.Point(1, 21)
        Me.txtDayC1_7.MaxLength = 2000
        Me.txtDayC1_7.MoveType = ComControl.ComEdit.遷移タイプ.Tab
        Me.txtDayC1_7.Multiline = True
        Me.txtDayC1_7.Name = "txtDayC1_7"
        Me.txtDayC1_7.NoChangeBackColor = True
        Me.txtDayC1_7.ReadOnly = True
        Me.txtDayC1_7.ScrollBarControl = False
        Me.txtDayC1_7.ScrollBarMode = GrapeCity.Win.Input.Interop.ScrollBarMode.Fixed
        Me.txtDayC1_7.ShowContextMenu = False
        Me.txtDayC1_7.Size = New System.Drawing.Size(120, 64)
        Me.txtDayC1_7.TabIndex = 7
        Me.txtDayC1_7.TagSave = False
        Me.txtDayC1_7.TextMargins = New GrapeCity.Win.Input.Interop.Margins(1, 0, 1, 1)
        Me.txtDayC1_7.WordWrapEx = True
        Me.txtDayC1_7.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.WordWrap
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
        Me.txtDayC2_5.DisabledForeColor = System.Drawing.Color.Black
        Me.txtDayC2_5.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.EllipsisEnd
        Me.txtDayC2_5.EnableFromExcel = True
        Me.txtDayC2_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDayC2_5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.txtDayC2_5.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Black)
        Me.txtDayC2_5.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtDayC2_5.Location = New System.Drawing.Point(1, 21)
        Me.txtDayC2_5.MaxLength = 2000
        Me.txtDayC2_5.MoveType = ComControl.ComEdit.遷移タイプ.Tab
        Me.txtDayC2_5.Multiline = True
        Me.txtDayC2_5.Name = "txtDayC2_5"
        Me.txtDayC2_5.NoChangeBackColor = True
        Me.txtDayC2_5.ReadOnly = True
        Me.txtDayC2_5.ScrollBarControl = False
        Me.txtDayC2_5.ScrollBarMode = GrapeCity.Win.Input.Interop.ScrollBarMode.Fixed
        Me.txtDayC2_5.ShowContextMenu = False
        Me.txtDayC2_5.Size = New System.Drawing.Size(120, 64)
        Me.txtDayC2_5.TabIndex = 12
        Me.txtDayC2_5.TagSave = False
        Me.txtDayC2_5.TextMargins = New GrapeCity.Win.Input.Interop.Margins(1, 0, 1, 1)
        Me.txtDayC2_5.WordWrapEx = True
        Me.txtDayC2_5.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.WordWrap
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
        Me.txtDayC4_4.DisabledForeColor = System.Drawing.Color.Black
        Me.txtDayC4_4.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.EllipsisEnd
        Me.txtDayC4_4.EnableFromExcel = True
        Me.txtDayC4_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDayC4_4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.txtDayC4_4.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Black)
        Me.txtDayC4_4.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtDayC4_4.Location = New System.Drawing.Point(1, 21)
        Me.txtDayC4_4.MaxLength = 2000
        Me.txtDayC4_4.MoveType = ComControl.ComEdit.遷移タイプ.Tab
        Me.txtDayC4_4.Multiline = True
        Me.txtDayC4_4.Name = "txtDayC4_4"
        Me.txtDayC4_4.NoChangeBackColor = True
        Me.txtDayC4_4.ReadOnly = True
        Me.txtDayC4_4.ScrollBarControl = False
        Me.txtDayC4_4.ScrollBarMode = GrapeCity.Win.Input.Interop.ScrollBarMode.Fixed
        Me.txtDayC4_4.ShowContextMenu = False
        Me.txtDayC4_4.Size = New System.Drawing.Size(120, 64)
        Me.txtDayC4_4.TabIndex = 25
        Me.txtDayC4_4.TagSave = False
        Me.txtDayC4_4.TextMargins = New GrapeCity.Win.Input.Interop.Margins(1, 0, 1, 1)
        Me.txtDayC4_4.WordWrapEx = True
        Me.txtDayC4_4.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.WordWrap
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
        Me.txtDayC5_3.DisabledForeColor = System.Drawing.Color.Black
        Me.txtDayC5_3.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.EllipsisEnd
        Me.txtDayC5_3.EnableFromExcel = True
        Me.txtDayC5_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDayC5_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.txtDayC5_3.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Black)
        Me.txtDayC5_3.Location = New System.Drawing.Point(1, 20)
        Me.txtDayC5_3.MaxLength = 2000
        Me.txtDayC5_3.MoveType = ComControl.ComEdit.遷移タイプ.Tab
        Me.txtDayC5_3.Multiline = True
        Me.txtDayC5_3.Name = "txtDayC5_3"
        Me.txtDayC5_3.NoChangeBackColor = True
        Me.txtDayC5_3.ReadOnly = True
        Me.txtDayC5_3.ScrollBarControl = False
        Me.txtDayC5_3.ScrollBarMode = GrapeCity.Win.Input.Interop.ScrollBarMode.Fixed
        Me.txtDayC5_3.ShowContextMenu = False
        Me.txtDayC5_3.Size = New System.Drawing.Size(120, 65)
        Me.txtDayC5_3.TabIndex = 31
        Me.txtDayC5_3.TagSave = False
        Me.txtDayC5_3.TextMargins = New GrapeCity.Win.Input.Interop.Margins(1, 0, 1, 1)
        Me.txtDayC5_3.WordWrapEx = True
        Me.txtDayC5_3.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.WordWrap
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
        Me.txtDayC3_4.DisabledForeColor = System.Drawing.Color.Black
        Me.txtDayC3_4.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.EllipsisEnd
        Me.txtDayC3_4.EnableFromExcel = True
        Me.txtDayC3_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDayC3_4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.txtDayC3_4.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Black)
        Me.txtDayC3_4.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtDayC3_4.Location = New System.Drawing.Point(1, 21)
        Me.txtDayC3_4.MaxLength = 2000
        Me.txtDayC3_4.MoveType = ComControl.ComEdit.遷移タイプ.Tab
        Me.txtDayC3_4.Multiline = True
        Me.txtDayC3_4.Name = "txtDayC3_4"
        Me.txtDayC3_4.NoChangeBackColor = True
        Me.txtDayC3_4.ReadOnly = True
        Me.txtDayC3_4.ScrollBarControl = False
        Me.txtDayC3_4.ScrollBarMode = GrapeCity.Win.Input.Interop.ScrollBarMode.Fixed
        Me.txtDayC3_4.ShowContextMenu = False
        Me.txtDayC3_4.Size = New System.Drawing.Size(120, 64)
        Me.txtDayC3_4.TabIndex = 18
        Me.txtDayC3_4.TagSave = False
        Me.txtDayC3_4.TextMargins = New GrapeCity.Win.Input.Interop.Margins(1, 0, 1, 1)
        Me.txtDayC3_4.WordWrapEx = True
        Me.txtDayC3_4.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.WordWrap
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
        Me.txtDayC6_2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtDayC6_2.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.EllipsisEnd
        Me.txtDayC6_2.EnableFromExcel = True
        Me.txtDayC6_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDayC6_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.txtDayC6_2.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Black)
        Me.txtDayC6_2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtDayC6_2.Location = New System.Drawing.Point(1, 20)
        Me.txtDayC6_2.MaxLength = 2000
        Me.txtDayC6_2.MoveType = ComControl.ComEdit.遷移タイプ.Tab
        Me.txtDayC6_2.Multiline = True
        Me.txtDayC6_2.Name = "txtDayC6_2"
        Me.txtDayC6_2.NoChangeBackColor = True
        Me.txtDayC6_2.ReadOnly = True
        Me.txtDayC6_2.ScrollBarControl = False
        Me.txtDayC6_2.ScrollBarMode = GrapeCity.Win.Input.Interop.ScrollBarMode.Fixed
        Me.txtDayC6_2.ShowContextMenu = False
        Me.txtDayC6_2.Size = New System.Drawing.Size(120, 65)
        Me.txtDayC6_2.TabIndex = 37
        Me.txtDayC6_2.TagSave = False
        Me.txtDayC6_2.TextMargins = New GrapeCity.Win.Input.Interop.Margins(1, 0, 1, 1)
        Me.txtDayC6_2.WordWrapEx = True
        Me.txtDayC6_2.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.WordWrap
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
        Me.txtDayC2_4.DisabledForeColor = System.Drawing.Color.Black
        Me.txtDayC2_4.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.EllipsisEnd
        Me.txtDayC2_4.EnableFromExcel = True
        Me.txtDayC2_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDayC2_4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.txtDayC2_4.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Black)
        Me.txtDayC2_4.Location = New System.Drawing.Point(1, 21)
        Me.txtDayC2_4.MaxLength = 2000
        Me.txtDayC2_4.MoveType = ComControl.ComEdit.遷移タイプ.Tab
        Me.txtDayC2_4.Multiline = True
        Me.txtDayC2_4.Name = "txtDayC2_4"
        Me.txtDayC2_4.NoChangeBackColor = True
        Me.txtDayC2_4.ReadOnly = True
        Me.txtDayC2_4.ScrollBarControl = False
        Me.txtDayC2_4.ScrollBarMode = GrapeCity.Win.Input.Interop.ScrollBarMode.Fixed
        Me.txtDayC2_4.ShowContextMenu = False
        Me.txtDayC2_4.Size = New System.Drawing.Size(120, 64)
        Me.txtDayC2_4.TabIndex = 11
        Me.txtDayC2_4.TagSave = False
        Me.txtDayC2_4.TextMargins = New GrapeCity.Win.Input.Interop.Margins(1, 0, 1, 1)
        Me.txtDayC2_4.WordWrapEx = True
        Me.txtDayC2_4.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.WordWrap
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
        Me.txtDayC4_3.DisabledForeColor = System.Drawing.Color.Black
        Me.txtDayC4_3.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.EllipsisEnd
        Me.txtDayC4_3.EnableFromExcel = True
        Me.txtDayC4_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDayC4_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.txtDayC4_3.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Black)
        Me.txtDayC4_3.Location = New System.Drawing.Point(1, 21)
        Me.txtDayC4_3.MaxLength = 2000
        Me.txtDayC4_3.MoveType = ComControl.ComEdit.遷移タイプ.Tab
        Me.txtDayC4_3.Multiline = True
        Me.txtDayC4_3.Name = "txtDayC4_3"
        Me.txtDayC4_3.NoChangeBackColor = True
        Me.txtDayC4_3.ReadOnly = True
        Me.txtDayC4_3.ScrollBarControl = False
        Me.txtDayC4_3.ScrollBarMode = GrapeCity.Win.Input.Interop.ScrollBarMode.Fixed
        Me.txtDayC4_3.ShowContextMenu = False
        Me.txtDayC4_3.Size = New System.Drawing.Size(120, 64)
        Me.txtDayC4_3.TabIndex = 24
        Me.txtDayC4_3.TagSave = False
        Me.txtDayC4_3.TextMargins = New GrapeCity.Win.Input.Interop.Margins(1, 0, 1, 1)
        Me.txtDayC4_3.WordWrapEx = True
        Me.txtDayC4_3.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.WordWrap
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
        Me.txtDayC6_1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtDayC6_1.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.EllipsisEnd
        Me.txtDayC6_1.EnableFromExcel = True
        Me.txtDayC6_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDayC6_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.txtDayC6_1.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Black)
        Me.txtDayC6_1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtDayC6_1.Location = New System.Drawing.Point(1, 20)
        Me.txtDayC6_1.MaxLength = 2000
        Me.txtDayC6_1.MoveType = ComControl.ComEdit.遷移タイプ.Tab
        Me.txtDayC6_1.Multiline = True
        Me.txtDayC6_1.Name = "txtDayC6_1"
        Me.txtDayC6_1.NoChangeBackColor = True
        Me.txtDayC6_1.ReadOnly = True
        Me.txtDayC6_1.ScrollBarControl = False
        Me.txtDayC6_1.ScrollBarMode = GrapeCity.Win.Input.Interop.ScrollBarMode.Fixed
        Me.txtDayC6_1.ShowContextMenu = False
        Me.txtDayC6_1.Size = New System.Drawing.Size(120, 65)
        Me.txtDayC6_1.TabIndex = 36
        Me.txtDayC6_1.TagSave = False
        Me.txtDayC6_1.TextMargins = New GrapeCity.Win.Input.Interop.Margins(1, 0, 1, 1)
        Me.txtDayC6_1.WordWrapEx = True
        Me.txtDayC6_1.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.WordWrap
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
        Me.txtDayC3_3.DisabledForeColor = System.Drawing.Color.Black
        Me.txtDayC3_3.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.EllipsisEnd
        Me.txtDayC3_3.EnableFromExcel = True
        Me.txtDayC3_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDayC3_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.txtDayC3_3.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Black)
        Me.txtDayC3_3.Location = New System.Drawing.Point(1, 21)
        Me.txtDayC3_3.MaxLength = 2000
        Me.txtDayC3_3.MoveType = ComControl.ComEdit.遷移タイプ.Tab
        Me.txtDayC3_3.Multiline = True
        Me.txtDayC3_3.Name = "txtDayC3_3"
        Me.txtDayC3_3.NoChangeBackColor = True
        Me.txtDayC3_3.ReadOnly = True
        Me.txtDayC3_3.ScrollBarControl = False
        Me.txtDayC3_3.ScrollBarMode = GrapeCity.Win.Input.Interop.ScrollBarMode.Fixed
        Me.txtDayC3_3.ShowContextMenu = False
        Me.txtDayC3_3.Size = New System.Drawing.Size(120, 64)
        Me.txtDayC3_3.TabIndex = 17
        Me.txtDayC3_3.TagSave = False
        Me.txtDayC3_3.TextMargins = New GrapeCity.Win.Input.Interop.Margins(1, 0, 1, 1)
        Me.txtDayC3_3.WordWrapEx = True
        Me.txtDayC3_3.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.WordWrap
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
        Me.txtDayC5_2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtDayC5_2.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.EllipsisEnd
        Me.txtDayC5_2.EnableFromExcel = True
        Me.txtDayC5_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDayC5_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.txtDayC5_2.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Black)
        Me.txtDayC5_2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtDayC5_2.Location = New System.Drawing.Point(1, 20)
        Me.txtDayC5_2.MaxLength = 2000
        Me.txtDayC5_2.MoveType = ComControl.ComEdit.遷移タイプ.Tab
        Me.txtDayC5_2.Multiline = True
        Me.txtDayC5_2.Name = "txtDayC5_2"
        Me.txtDayC5_2.NoChangeBackColor = True
        Me.txtDayC5_2.ReadOnly = True
        Me.txtDayC5_2.ScrollBarControl = False
        Me.txtDayC5_2.ScrollBarMode = GrapeCity.Win.Input.Interop.ScrollBarMode.Fixed
        Me.txtDayC5_2.ShowContextMenu = False
        Me.txtDayC5_2.Size = New System.Drawing.Size(120, 65)
        Me.txtDayC5_2.TabIndex = 30
        Me.txtDayC5_2.TagSave = False
        Me.txtDayC5_2.TextMargins = New GrapeCity.Win.Input.Interop.Margins(1, 0, 1, 1)
        Me.txtDayC5_2.WordWrapEx = True
        Me.txtDayC5_2.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.WordWrap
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
        Me.txtDayC2_3.DisabledForeColor = System.Drawing.Color.Black
        Me.txtDayC2_3.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.EllipsisEnd
        Me.txtDayC2_3.EnableFromExcel = True
        Me.txtDayC2_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDayC2_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.txtDayC2_3.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Black)
        Me.txtDayC2_3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtDayC2_3.Location = New System.Drawing.Point(1, 21)
        Me.txtDayC2_3.MaxLength = 2000
        Me.txtDayC2_3.MoveType = ComControl.ComEdit.遷移タイプ.Tab
        Me.txtDayC2_3.Multiline = True
        Me.txtDayC2_3.Name = "txtDayC2_3"
        Me.txtDayC2_3.NoChangeBackColor = True
        Me.txtDayC2_3.ReadOnly = True
        Me.txtDayC2_3.ScrollBarControl = False
        Me.txtDayC2_3.ScrollBarMode = GrapeCity.Win.Input.Interop.ScrollBarMode.Fixed
        Me.txtDayC2_3.ShowContextMenu = False
        Me.txtDayC2_3.Size = New System.Drawing.Size(120, 64)
        Me.txtDayC2_3.TabIndex = 10
        Me.txtDayC2_3.TagSave = False
        Me.txtDayC2_3.TextMargins = New GrapeCity.Win.Input.Interop.Margins(1, 0, 1, 1)
        Me.txtDayC2_3.WordWrapEx = True
        Me.txtDayC2_3.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.WordWrap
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
        Me.txtDayC1_6.DisabledForeColor = System.Drawing.Color.Black
        Me.txtDayC1_6.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.EllipsisEnd
        Me.txtDayC1_6.EnableFromExcel = True
        Me.txtDayC1_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDayC1_6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.txtDayC1_6.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Black)
        Me.txtDayC1_6.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtDayC1_6.Location = New System.Drawing.Point(1, 21)
        Me.txtDayC1_6.MaxLength = 2000
        Me.txtDayC1_6.MoveType = ComControl.ComEdit.遷移タイプ.Tab
        Me.txtDayC1_6.Multiline = True
        Me.txtDayC1_6.Name = "txtDayC1_6"
        Me.txtDayC1_6.NoChangeBackColor = True
        Me.txtDayC1_6.ReadOnly = True
        Me.txtDayC1_6.ScrollBarControl = False
        Me.txtDayC1_6.ScrollBarMode = GrapeCity.Win.Input.Interop.ScrollBarMode.Fixed
        Me.txtDayC1_6.ShowContextMenu = False
        Me.txtDayC1_6.Size = New System.Drawing.Size(120, 64)
        Me.txtDayC1_6.TabIndex = 6
        Me.txtDayC1_6.TagSave = False
        Me.txtDayC1_6.TextMargins = New GrapeCity.Win.Input.Interop.Margins(1, 0, 1, 1)
        Me.txtDayC1_6.WordWrapEx = True
        Me.txtDayC1_6.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.WordWrap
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
        Me.txtDayC3_2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtDayC3_2.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.EllipsisEnd
        Me.txtDayC3_2.EnableFromExcel = True
        Me.txtDayC3_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDayC3_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.txtDayC3_2.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Black)
        Me.txtDayC3_2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtDayC3_2.Location = New System.Drawing.Point(1, 21)
        Me.txtDayC3_2.MaxLength = 2000
        Me.txtDayC3_2.MoveType = ComControl.ComEdit.遷移タイプ.Tab
        Me.txtDayC3_2.Multiline = True
        Me.txtDayC3_2.Name = "txtDayC3_2"
        Me.txtDayC3_2.NoChangeBackColor = True
        Me.txtDayC3_2.ReadOnly = True
        Me.txtDayC3_2.ScrollBarControl = False
        Me.txtDayC3_2.ScrollBarMode = GrapeCity.Win.Input.Interop.ScrollBarMode.Fixed
        Me.txtDayC3_2.ShowContextMenu = False
        Me.txtDayC3_2.Size = New System.Drawing.Size(120, 64)
        Me.txtDayC3_2.TabIndex = 16
        Me.txtDayC3_2.TagSave = False
        Me.txtDayC3_2.TextMargins = New GrapeCity.Win.Input.Interop.Margins(1, 0, 1, 1)
        Me.txtDayC3_2.WordWrapEx = True
        Me.txtDayC3_2.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.WordWrap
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
        Me.txtDayC1_5.DisabledForeColor = System.Drawing.Color.Black
        Me.txtDayC1_5.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.EllipsisEnd
        Me.txtDayC1_5.EnableFromExcel = True
        Me.txtDayC1_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDayC1_5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.txtDayC1_5.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Black)
        Me.txtDayC1_5.Location = New System.Drawing.Point(1, 21)
        Me.txtDayC1_5.MaxLength = 2000
        Me.txtDayC1_5.MoveType = ComControl.ComEdit.遷移タイプ.Tab
        Me.txtDayC1_5.Multiline = True
        Me.txtDayC1_5.Name = "txtDayC1_5"
        Me.txtDayC1_5.NoChangeBackColor = True
        Me.txtDayC1_5.ReadOnly = True
        Me.txtDayC1_5.ScrollBarControl = False
        Me.txtDayC1_5.ScrollBarMode = GrapeCity.Win.Input.Interop.ScrollBarMode.Fixed
        Me.txtDayC1_5.ShowContextMenu = False
        Me.txtDayC1_5.Size = New System.Drawing.Size(120, 64)
        Me.txtDayC1_5.TabIndex = 5
        Me.txtDayC1_5.TagSave = False
        Me.txtDayC1_5.TextMargins = New GrapeCity.Win.Input.Interop.Margins(1, 0, 1, 1)
        Me.txtDayC1_5.WordWrapEx = True
        Me.txtDayC1_5.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.WordWrap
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
        Me.txtDayC2_2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtDayC2_2.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.EllipsisEnd
        Me.txtDayC2_2.EnableFromExcel = True
        Me.txtDayC2_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDayC2_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.txtDayC2_2.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Black)
        Me.txtDayC2_2.Location = New System.Drawing.Point(1, 21)
        Me.txtDayC2_2.MaxLength = 2000
        Me.txtDayC2_2.MoveType = ComControl.ComEdit.遷移タイプ.Tab
        Me.txtDayC2_2.Multiline = True
        Me.txtDayC2_2.Name = "txtDayC2_2"
        Me.txtDayC2_2.NoChangeBackColor = True
        Me.txtDayC2_2.ReadOnly = True
        Me.txtDayC2_2.ScrollBarControl = False
        Me.txtDayC2_2.ScrollBarMode = GrapeCity.Win.Input.Interop.ScrollBarMode.Fixed
        Me.txtDayC2_2.ShowContextMenu = False
        Me.txtDayC2_2.Size = New System.Drawing.Size(120, 64)
        Me.txtDayC2_2.TabIndex = 9
        Me.txtDayC2_2.TagSave = False
        Me.txtDayC2_2.TextMargins = New GrapeCity.Win.Input.Interop.Margins(1, 0, 1, 1)
        Me.txtDayC2_2.WordWrapEx = True
        Me.txtDayC2_2.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.WordWrap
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
        Me.txtDayC4_1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtDayC4_1.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.EllipsisEnd
        Me.txtDayC4_1.EnableFromExcel = True
        Me.txtDayC4_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDayC4_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.txtDayC4_1.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Black)
        Me.txtDayC4_1.Location = New System.Drawing.Point(1, 21)
        Me.txtDayC4_1.MaxLength = 2000
        Me.txtDayC4_1.MoveType = ComControl.ComEdit.遷移タイプ.Tab
        Me.txtDayC4_1.Multiline = True
        Me.txtDayC4_1.Name = "txtDayC4_1"
        Me.txtDayC4_1.NoChangeBackColor = True
        Me.txtDayC4_1.ReadOnly = True
        Me.txtDayC4_1.ScrollBarControl = False
        Me.txtDayC4_1.ScrollBarMode = GrapeCity.Win.Input.Interop.ScrollBarMode.Fixed
        Me.txtDayC4_1.ShowContextMenu = False
        Me.txtDayC4_1.Size = New System.Drawing.Size(120, 64)
        Me.txtDayC4_1.TabIndex = 22
        Me.txtDayC4_1.TagSave = False
        Me.txtDayC4_1.TextMargins = New GrapeCity.Win.Input.Interop.Margins(1, 0, 1, 1)
        Me.txtDayC4_1.WordWrapEx = True
        Me.txtDayC4_1.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.WordWrap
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
        Me.txtDayC1_2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtDayC1_2.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.EllipsisEnd
        Me.txtDayC1_2.EnableFromExcel = True
        Me.txtDayC1_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDayC1_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.txtDayC1_2.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Black)
        Me.txtDayC1_2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtDayC1_2.Location = New System.Drawing.Point(1, 13)
        Me.txtDayC1_2.MaxLength = 2000
        Me.txtDayC1_2.MoveType = ComControl.ComEdit.遷移タイプ.Tab
        Me.txtDayC1_2.Multiline = True
        Me.txtDayC1_2.Name = "txtDayC1_2"
        Me.txtDayC1_2.NoChangeBackColor = True
        Me.txtDayC1_2.ReadOnly = True
        Me.txtDayC1_2.ScrollBarControl = False
        Me.txtDayC1_2.ScrollBarMode = GrapeCity.Win.Input.Interop.ScrollBarMode.Fixed
        Me.txtDayC1_2.ShowContextMenu = False
        Me.txtDayC1_2.Size = New System.Drawing.Size(120, 64)
        Me.txtDayC1_2.TabIndex = 2
        Me.txtDayC1_2.TagSave = False
        Me.txtDayC1_2.TextMargins = New GrapeCity.Win.Input.Interop.Margins(1, 0, 1, 1)
        Me.txtDayC1_2.WordWrapEx = True
        Me.txtDayC1_2.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.WordWrap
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
        Me.txtDayC3_1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtDayC3_1.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.EllipsisEnd
        Me.txtDayC3_1.EnableFromExcel = True
        Me.txtDayC3_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDayC3_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.txtDayC3_1.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Black)
        Me.txtDayC3_1.Location = New System.Drawing.Point(1, 21)
        Me.txtDayC3_1.MaxLength = 2000
        Me.txtDayC3_1.MoveType = ComControl.ComEdit.遷移タイプ.Tab
        Me.txtDayC3_1.Multiline = True
        Me.txtDayC3_1.Name = "txtDayC3_1"
        Me.txtDayC3_1.NoChangeBackColor = True
        Me.txtDayC3_1.ReadOnly = True
        Me.txtDayC3_1.ScrollBarControl = False
        Me.txtDayC3_1.ScrollBarMode = GrapeCity.Win.Input.Interop.ScrollBarMode.Fixed
        Me.txtDayC3_1.ShowContextMenu = False
        Me.txtDayC3_1.Size = New System.Drawing.Size(120, 64)
        Me.txtDayC3_1.TabIndex = 15
        Me.txtDayC3_1.TagSave = False
        Me.txtDayC3_1.TextMargins = New GrapeCity.Win.Input.Interop.Margins(1, 0, 1, 1)
        Me.txtDayC3_1.WordWrapEx = True
        Me.txtDayC3_1.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.WordWrap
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
        Me.txtDayC1_4.DisabledForeColor = System.Drawing.Color.Black
        Me.txtDayC1_4.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.EllipsisEnd
        Me.txtDayC1_4.EnableFromExcel = True
        Me.txtDayC1_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDayC1_4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.txtDayC1_4.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Black)
        Me.txtDayC1_4.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtDayC1_4.Location = New System.Drawing.Point(1, 21)
        Me.txtDayC1_4.MaxLength = 2000
        Me.txtDayC1_4.MoveType = ComControl.ComEdit.遷移タイプ.Tab
        Me.txtDayC1_4.Multiline = True
        Me.txtDayC1_4.Name = "txtDayC1_4"
        Me.txtDayC1_4.NoChangeBackColor = True
        Me.txtDayC1_4.ReadOnly = True
        Me.txtDayC1_4.ScrollBarControl = False
        Me.txtDayC1_4.ScrollBarMode = GrapeCity.Win.Input.Interop.ScrollBarMode.Fixed
        Me.txtDayC1_4.ShowContextMenu = False
        Me.txtDayC1_4.Size = New System.Drawing.Size(120, 64)
        Me.txtDayC1_4.TabIndex = 4
        Me.txtDayC1_4.TagSave = False
        Me.txtDayC1_4.TextMargins = New GrapeCity.Win.Input.Interop.Margins(1, 0, 1, 1)
        Me.txtDayC1_4.WordWrapEx = True
        Me.txtDayC1_4.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.WordWrap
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
        Me.txtDayC2_1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtDayC2_1.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.EllipsisEnd
        Me.txtDayC2_1.EnableFromExcel = True
        Me.txtDayC2_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDayC2_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.txtDayC2_1.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Black)
        Me.txtDayC2_1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtDayC2_1.Location = New System.Drawing.Point(1, 13)
        Me.txtDayC2_1.MaxLength = 2000
        Me.txtDayC2_1.MoveType = ComControl.ComEdit.遷移タイプ.Tab
        Me.txtDayC2_1.Multiline = True
        Me.txtDayC2_1.Name = "txtDayC2_1"
        Me.txtDayC2_1.NoChangeBackColor = True
        Me.txtDayC2_1.ReadOnly = True
        Me.txtDayC2_1.ScrollBarControl = False
        Me.txtDayC2_1.ScrollBarMode = GrapeCity.Win.Input.Interop.ScrollBarMode.Fixed
        Me.txtDayC2_1.ShowContextMenu = False
        Me.txtDayC2_1.Size = New System.Drawing.Size(120, 64)
        Me.txtDayC2_1.TabIndex = 8
        Me.txtDayC2_1.TagSave = False
        Me.txtDayC2_1.TextMargins = New GrapeCity.Win.Input.Interop.Margins(1, 0, 1, 1)
        Me.txtDayC2_1.WordWrapEx = True
        Me.txtDayC2_1.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.WordWrap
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
        Me.txtDayC1_3.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.EllipsisEnd
        Me.txtDayC1_3.EnableFromExcel = True
        Me.txtDayC1_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDayC1_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.txtDayC1_3.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Black)
        Me.txtDayC1_3.Location = New System.Drawing.Point(1, 21)
        Me.txtDayC1_3.MaxLength = 2000
        Me.txtDayC1_3.MoveType = ComControl.ComEdit.遷移タイプ.Tab
        Me.txtDayC1_3.Multiline = True
        Me.txtDayC1_3.Name = "txtDayC1_3"
        Me.txtDayC1_3.NoChangeBackColor = True
        Me.txtDayC1_3.ReadOnly = True
        Me.txtDayC1_3.ScrollBarControl = False
        Me.txtDayC1_3.ScrollBarMode = GrapeCity.Win.Input.Interop.ScrollBarMode.Fixed
        Me.txtDayC1_3.ShowContextMenu = False
        Me.txtDayC1_3.Size = New System.Drawing.Size(120, 64)
        Me.txtDayC1_3.TabIndex = 3
        Me.txtDayC1_3.TagSave = False
        Me.txtDayC1_3.TextMargins = New GrapeCity.Win.Input.Interop.Margins(1, 0, 1, 1)
        Me.txtDayC1_3.WordWrapEx = True
        Me.txtDayC1_3.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.WordWrap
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
        Me.txtDayC1_1.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.EllipsisEnd
        Me.txtDayC1_1.EnableFromExcel = True
        Me.txtDayC1_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDayC1_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.txtDayC1_1.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Black)
        Me.txtDayC1_1.Location = New System.Drawing.Point(1, 11)
        Me.txtDayC1_1.MaxLength = 2000
        Me.txtDayC1_1.MoveType = ComControl.ComEdit.遷移タイプ.Tab
        Me.txtDayC1_1.Multiline = True
        Me.txtDayC1_1.Name = "txtDayC1_1"
        Me.txtDayC1_1.NoChangeBackColor = True
        Me.txtDayC1_1.ReadOnly = True
        Me.txtDayC1_1.ScrollBarControl = False
        Me.txtDayC1_1.ScrollBarMode = GrapeCity.Win.Input.Interop.ScrollBarMode.Fixed
        Me.txtDayC1_1.ShowContextMenu = False
        Me.txtDayC1_1.Size = New System.Drawing.Size(120, 64)
        Me.txtDayC1_1.TabIndex = 1
        Me.txtDayC1_1.TagSave = False
        Me.txtDayC1_1.TextMargins = New GrapeCity.Win.Input.Interop.Margins(1, 0, 1, 1)
        Me.txtDayC1_1.WordWrapEx = True
        Me.txtDayC1_1.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.WordWrap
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
        Me.txtDayC5_1.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.EllipsisEnd
        Me.txtDayC5_1.EnableFromExcel = True
        Me.txtDayC5_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDayC5_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.txtDayC5_1.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Black)
        Me.txtDayC5_1.Location = New System.Drawing.Point(1, 20)
        Me.txtDayC5_1.MaxLength = 2000
        Me.txtDayC5_1.MoveType = ComControl.ComEdit.遷移タイプ.Tab
        Me.txtDayC5_1.Multiline = True
        Me.txtDayC5_1.Name = "txtDayC5_1"
        Me.txtDayC5_1.NoChangeBackColor = True
        Me.txtDayC5_1.ReadOnly = True
        Me.txtDayC5_1.ScrollBarControl = False
        Me.txtDayC5_1.ScrollBarMode = GrapeCity.Win.Input.Interop.ScrollBarMode.Fixed
        Me.txtDayC5_1.ShowContextMenu = False
        Me.txtDayC5_1.Size = New System.Drawing.Size(120, 65)
        Me.txtDayC5_1.TabIndex = 29
        Me.txtDayC5_1.TagSave = False
        Me.txtDayC5_1.TextMargins = New GrapeCity.Win.Input.Interop.Margins(1, 0, 1, 1)
        Me.txtDayC5_1.WordWrapEx = True
        Me.txtDayC5_1.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.WordWrap
        '
        'usrCalendar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.pnlCalendar)
        Me.Name = "usrCalendar"
        Me.Size = New System.Drawing.Size(897, 558)
        Me.pnlCalendar.ResumeLayout(False)
        Me.pnlDayC6_7.ResumeLayout(False)
        CType(Me.txtDayC6_7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDayC6_6.ResumeLayout(False)
        CType(Me.txtDayC6_6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDayC4_2.ResumeLayout(False)
        CType(Me.txtDayC4_2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDayC5_7.ResumeLayout(False)
        CType(Me.txtDayC5_7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDayC6_5.ResumeLayout(False)
        CType(Me.txtDayC6_5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDayC4_7.ResumeLayout(False)
        CType(Me.txtDayC4_7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDayC5_6.ResumeLayout(False)
        CType(Me.txtDayC5_6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDayC3_7.ResumeLayout(False)
        CType(Me.txtDayC3_7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDayC6_4.ResumeLayout(False)
        CType(Me.txtDayC6_4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDayC2_7.ResumeLayout(False)
        CType(Me.txtDayC2_7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDayC4_6.ResumeLayout(False)
        CType(Me.txtDayC4_6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDayC5_5.ResumeLayout(False)
        CType(Me.txtDayC5_5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDayC3_6.ResumeLayout(False)
        CType(Me.txtDayC3_6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDayC6_3.ResumeLayout(False)
        CType(Me.txtDayC6_3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDayC2_6.ResumeLayout(False)
        CType(Me.txtDayC2_6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDayC4_5.ResumeLayout(False)
        CType(Me.txtDayC4_5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDayC5_4.ResumeLayout(False)
        CType(Me.txtDayC5_4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDayC3_5.ResumeLayout(False)
        CType(Me.txtDayC3_5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDayC1_7.ResumeLayout(False)
        CType(Me.txtDayC1_7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDayC2_5.ResumeLayout(False)
        CType(Me.txtDayC2_5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDayC4_4.ResumeLayout(False)
        CType(Me.txtDayC4_4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDayC5_3.ResumeLayout(False)
        CType(Me.txtDayC5_3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDayC3_4.ResumeLayout(False)
        CType(Me.txtDayC3_4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDayC6_2.ResumeLayout(False)
        CType(Me.txtDayC6_2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDayC2_4.ResumeLayout(False)
        CType(Me.txtDayC2_4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDayC4_3.ResumeLayout(False)
        CType(Me.txtDayC4_3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDayC6_1.ResumeLayout(False)
        CType(Me.txtDayC6_1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDayC3_3.ResumeLayout(False)
        CType(Me.txtDayC3_3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDayC5_2.ResumeLayout(False)
        CType(Me.txtDayC5_2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDayC2_3.ResumeLayout(False)
        CType(Me.txtDayC2_3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDayC1_6.ResumeLayout(False)
        CType(Me.txtDayC1_6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDayC3_2.ResumeLayout(False)
        CType(Me.txtDayC3_2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDayC1_5.ResumeLayout(False)
        CType(Me.txtDayC1_5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDayC2_2.ResumeLayout(False)
        CType(Me.txtDayC2_2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDayC4_1.ResumeLayout(False)
        CType(Me.txtDayC4_1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDayC1_2.ResumeLayout(False)
        CType(Me.txtDayC1_2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDayC3_1.ResumeLayout(False)
        CType(Me.txtDayC3_1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDayC1_4.ResumeLayout(False)
        CType(Me.txtDayC1_4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDayC2_1.ResumeLayout(False)
        CType(Me.txtDayC2_1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDayC1_3.ResumeLayout(False)
        CType(Me.txtDayC1_3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDayC1_1.ResumeLayout(False)
        CType(Me.txtDayC1_1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDayC5_1.ResumeLayout(False)
        CType(Me.txtDayC5_1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents pnlCalendar As System.Windows.Forms.Panel
    Friend WithEvents pnlDayC6_7 As System.Windows.Forms.Panel
    Friend WithEvents lblDayC6_7 As System.Windows.Forms.Label
    Friend WithEvents txtDayC6_7 As ComControl.ComEdit
    Friend WithEvents pnlDayC6_6 As System.Windows.Forms.Panel
    Friend WithEvents lblDayC6_6 As System.Windows.Forms.Label
    Friend WithEvents txtDayC6_6 As ComControl.ComEdit
    Friend WithEvents pnlDayC4_2 As System.Windows.Forms.Panel
    Friend WithEvents lblDayC4_2 As System.Windows.Forms.Label
    Friend WithEvents txtDayC4_2 As ComControl.ComEdit
    Friend WithEvents pnlDayC5_7 As System.Windows.Forms.Panel
    Friend WithEvents lblDayC5_7 As System.Windows.Forms.Label
    Friend WithEvents txtDayC5_7 As ComControl.ComEdit
    Friend WithEvents pnlDayC6_5 As System.Windows.Forms.Panel
    Friend WithEvents lblDayC6_5 As System.Windows.Forms.Label
    Friend WithEvents txtDayC6_5 As ComControl.ComEdit
    Friend WithEvents pnlDayC4_7 As System.Windows.Forms.Panel
    Friend WithEvents lblDayC4_7 As System.Windows.Forms.Label
    Friend WithEvents txtDayC4_7 As ComControl.ComEdit
    Friend WithEvents pnlDayC5_6 As System.Windows.Forms.Panel
    Friend WithEvents lblDayC5_6 As System.Windows.Forms.Label
    Friend WithEvents txtDayC5_6 As ComControl.ComEdit
    Friend WithEvents pnlDayC3_7 As System.Windows.Forms.Panel
    Friend WithEvents lblDayC3_7 As System.Windows.Forms.Label
    Friend WithEvents txtDayC3_7 As ComControl.ComEdit
    Friend WithEvents pnlDayC6_4 As System.Windows.Forms.Panel
    Friend WithEvents lblDayC6_4 As System.Windows.Forms.Label
    Friend WithEvents txtDayC6_4 As ComControl.ComEdit
    Friend WithEvents pnlDayC2_7 As System.Windows.Forms.Panel
    Friend WithEvents lblDayC2_7 As System.Windows.Forms.Label
    Friend WithEvents txtDayC2_7 As ComControl.ComEdit
    Friend WithEvents pnlDayC4_6 As System.Windows.Forms.Panel
    Friend WithEvents lblDayC4_6 As System.Windows.Forms.Label
    Friend WithEvents txtDayC4_6 As ComControl.ComEdit
    Friend WithEvents pnlDayC5_5 As System.Windows.Forms.Panel
    Friend WithEvents lblDayC5_5 As System.Windows.Forms.Label
    Friend WithEvents txtDayC5_5 As ComControl.ComEdit
    Friend WithEvents pnlDayC3_6 As System.Windows.Forms.Panel
    Friend WithEvents lblDayC3_6 As System.Windows.Forms.Label
    Friend WithEvents txtDayC3_6 As ComControl.ComEdit
    Friend WithEvents pnlDayC6_3 As System.Windows.Forms.Panel
    Friend WithEvents lblDayC6_3 As System.Windows.Forms.Label
    Friend WithEvents txtDayC6_3 As ComControl.ComEdit
    Friend WithEvents pnlDayC2_6 As System.Windows.Forms.Panel
    Friend WithEvents lblDayC2_6 As System.Windows.Forms.Label
    Friend WithEvents txtDayC2_6 As ComControl.ComEdit
    Friend WithEvents pnlDayC4_5 As System.Windows.Forms.Panel
    Friend WithEvents lblDayC4_5 As System.Windows.Forms.Label
    Friend WithEvents txtDayC4_5 As ComControl.ComEdit
    Friend WithEvents pnlDayC5_4 As System.Windows.Forms.Panel
    Friend WithEvents lblDayC5_4 As System.Windows.Forms.Label
    Friend WithEvents txtDayC5_4 As ComControl.ComEdit
    Friend WithEvents pnlDayC3_5 As System.Windows.Forms.Panel
    Friend WithEvents lblDayC3_5 As System.Windows.Forms.Label
    Friend WithEvents txtDayC3_5 As ComControl.ComEdit
    Friend WithEvents pnlDayC1_7 As System.Windows.Forms.Panel
    Friend WithEvents lblDayC1_7 As System.Windows.Forms.Label
    Friend WithEvents txtDayC1_7 As ComControl.ComEdit
    Friend WithEvents pnlDayC2_5 As System.Windows.Forms.Panel
    Friend WithEvents lblDayC2_5 As System.Windows.Forms.Label
    Friend WithEvents txtDayC2_5 As ComControl.ComEdit
    Friend WithEvents pnlDayC4_4 As System.Windows.Forms.Panel
    Friend WithEvents lblDayC4_4 As System.Windows.Forms.Label
    Friend WithEvents txtDayC4_4 As ComControl.ComEdit
    Friend WithEvents pnlDayC5_3 As System.Windows.Forms.Panel
    Friend WithEvents lblDayC5_3 As System.Windows.Forms.Label
    Friend WithEvents txtDayC5_3 As ComControl.ComEdit
    Friend WithEvents pnlDayC3_4 As System.Windows.Forms.Panel
    Friend WithEvents lblDayC3_4 As System.Windows.Forms.Label
    Friend WithEvents txtDayC3_4 As ComControl.ComEdit
    Friend WithEvents pnlDayC6_2 As System.Windows.Forms.Panel
    Friend WithEvents lblDayC6_2 As System.Windows.Forms.Label
    Friend WithEvents txtDayC6_2 As ComControl.ComEdit
    Friend WithEvents pnlDayC2_4 As System.Windows.Forms.Panel
    Friend WithEvents lblDayC2_4 As System.Windows.Forms.Label
    Friend WithEvents txtDayC2_4 As ComControl.ComEdit
    Friend WithEvents pnlDayC4_3 As System.Windows.Forms.Panel
    Friend WithEvents lblDayC4_3 As System.Windows.Forms.Label
    Friend WithEvents txtDayC4_3 As ComControl.ComEdit
End Class
