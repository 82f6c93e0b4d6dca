Partial Class ScheduleForm
    Inherits ComControl.ComHimaFormC

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.btnToday = New ComControl.ComHimaButton()
        Me.btnNext = New ComControl.ComHimaButton()
        Me.btnBack = New ComControl.ComHimaButton()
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
        Me.pnlList = New System.Windows.Forms.Panel()
        Me.chkDay31 = New ComControl.ComCheckBox()
        Me.chkDay30 = New ComControl.ComCheckBox()
        Me.chkDay29 = New ComControl.ComCheckBox()
        Me.chkDay27 = New ComControl.ComCheckBox()
        Me.chkDay28 = New ComControl.ComCheckBox()
        Me.chkDay26 = New ComControl.ComCheckBox()
        Me.chkDay25 = New ComControl.ComCheckBox()
        Me.chkDay24 = New ComControl.ComCheckBox()
        Me.chkDay23 = New ComControl.ComCheckBox()
        Me.chkDay22 = New ComControl.ComCheckBox()
        Me.chkDay21 = New ComControl.ComCheckBox()
        Me.chkDay20 = New ComControl.ComCheckBox()
        Me.chkDay19 = New ComControl.ComCheckBox()
        Me.chkDay18 = New ComControl.ComCheckBox()
        Me.chkDay17 = New ComControl.ComCheckBox()
        Me.chkDay16 = New ComControl.ComCheckBox()
        Me.chkDay15 = New ComControl.ComCheckBox()
        Me.chkDay14 = New ComControl.ComCheckBox()
        Me.chkDay13 = New ComControl.ComCheckBox()
        Me.chkDay11 = New ComControl.ComCheckBox()
        Me.chkDay12 = New ComControl.ComCheckBox()
        Me.chkDay10 = New ComControl.ComCheckBox()
        Me.chkDay9 = New ComControl.ComCheckBox()
        Me.chkDay8 = New ComControl.ComCheckBox()
        Me.chkDay7 = New ComControl.ComCheckBox()
        Me.chkDay6 = New ComControl.ComCheckBox()
        Me.chkDay5 = New ComControl.ComCheckBox()
        Me.chkDay4 = New ComControl.ComCheckBox()
        Me.chkDay3 = New ComControl.ComCheckBox()
        Me.chkDay2 = New ComControl.ComCheckBox()
        Me.chkDay1 = New ComControl.ComCheckBox()
        Me.txtDay31 = New ComControl.ComEdit()
        Me.txtDay30 = New ComControl.ComEdit()
        Me.txtDay29 = New ComControl.ComEdit()
        Me.txtDay28 = New ComControl.ComEdit()
        Me.txtDay27 = New ComControl.ComEdit()
        Me.txtDay26 = New ComControl.ComEdit()
        Me.txtDay25 = New ComControl.ComEdit()
        Me.txtDay24 = New ComControl.ComEdit()
        Me.txtDay23 = New ComControl.ComEdit()
        Me.txtDay22 = New ComControl.ComEdit()
        Me.txtDay21 = New ComControl.ComEdit()
        Me.txtDay20 = New ComControl.ComEdit()
        Me.txtDay19 = New ComControl.ComEdit()
        Me.txtDay18 = New ComControl.ComEdit()
        Me.txtDay17 = New ComControl.ComEdit()
        Me.txtDay16 = New ComControl.ComEdit()
        Me.txtDay15 = New ComControl.ComEdit()
        Me.txtDay14 = New ComControl.ComEdit()
        Me.txtDay13 = New ComControl.ComEdit()
        Me.txtDay12 = New ComControl.ComEdit()
        Me.txtDay11 = New ComControl.ComEdit()
        Me.txtDay10 = New ComControl.ComEdit()
        Me.txtDay9 = New ComControl.ComEdit()
        Me.txtDay8 = New ComControl.ComEdit()
        Me.txtDay7 = New ComControl.ComEdit()
        Me.txtDay6 = New ComControl.ComEdit()
        Me.txtDay5 = New ComControl.ComEdit()
        Me.txtDay4 = New ComControl.ComEdit()
        Me.txtDay3 = New ComControl.ComEdit()
        Me.txtDay2 = New ComControl.ComEdit()
        Me.txtDay1 = New ComControl.ComEdit()
        Me.lblWd31 = New System.Windows.Forms.Label()
        Me.lblDay31 = New System.Windows.Forms.Label()
        Me.lblWd30 = New System.Windows.Forms.Label()
        Me.lblDay30 = New System.Windows.Forms.Label()
        Me.lblWd29 = New System.Windows.Forms.Label()
        Me.lblDay29 = New System.Windows.Forms.Label()
        Me.lblWd28 = New System.Windows.Forms.Label()
        Me.lblDay28 = New System.Windows.Forms.Label()
        Me.lblWd27 = New System.Windows.Forms.Label()
        Me.lblDay27 = New System.Windows.Forms.Label()
        Me.lblWd26 = New System.Windows.Forms.Label()
        Me.lblDay26 = New System.Windows.Forms.Label()
        Me.lblWd25 = New System.Windows.Forms.Label()
        Me.lblDay25 = New System.Windows.Forms.Label()
        Me.lblWd24 = New System.Windows.Forms.Label()
        Me.lblDay24 = New System.Windows.Forms.Label()
        Me.lblWd23 = New System.Windows.Forms.Label()
        Me.lblDay23 = New System.Windows.Forms.Label()
        Me.lblWd22 = New System.Windows.Forms.Label()
        Me.lblDay22 = New System.Windows.Forms.Label()
        Me.lblWd21 = New System.Windows.Forms.Label()
        Me.lblDay21 = New System.Windows.Forms.Label()
        Me.lblWd20 = New System.Windows.Forms.Label()
        Me.lblDay20 = New System.Windows.Forms.Label()
        Me.lblWd19 = New System.Windows.Forms.Label()
        Me.lblDay19 = New System.Windows.Forms.Label()
        Me.lblWd18 = New System.Windows.Forms.Label()
        Me.lblDay18 = New System.Windows.Forms.Label()
        Me.lblWd17 = New System.Windows.Forms.Label()
        Me.lblDay17 = New System.Windows.Forms.Label()
        Me.lblWd16 = New System.Windows.Forms.Label()
        Me.lblDay16 = New System.Windows.Forms.Label()
        Me.lblWd15 = New System.Windows.Forms.Label()
        Me.lblDay15 = New System.Windows.Forms.Label()
        Me.lblWd14 = New System.Windows.Forms.Label()
        Me.lblDay14 = New System.Windows.Forms.Label()
        Me.lblWd13 = New System.Windows.Forms.Label()
        Me.lblDay13 = New System.Windows.Forms.Label()
        Me.lblWd12 = New System.Windows.Forms.Label()
        Me.lblDay12 = New System.Windows.Forms.Label()
        Me.lblWd11 = New System.Windows.Forms.Label()
        Me.lblDay11 = New System.Windows.Forms.Label()
        Me.lblWd10 = New System.Windows.Forms.Label()
        Me.lblDay10 = New System.Windows.Forms.Label()
        Me.lblWd9 = New System.Windows.Forms.Label()
        Me.lblDay9 = New System.Windows.Forms.Label()
        Me.lblWd8 = New System.Windows.Forms.Label()
        Me.lblDay8 = New System.Windows.Forms.Label()
        Me.lblWd7 = New System.Windows.Forms.Label()
        Me.lblDay7 = New System.Windows.Forms.Label()
        Me.lblWd6 = New System.Windows.Forms.Label()
        Me.lblDay6 = New System.Windows.Forms.Label()
        Me.lblWd5 = New System.Windows.Forms.Label()
        Me.lblDay5 = New System.Windows.Forms.Label()
        Me.lblWd4 = New System.Windows.Forms.Label()
        Me.lblDay4 = New System.Windows.Forms.Label()
        Me.lblWd3 = New System.Windows.Forms.Label()
        Me.lblDay3 = New System.Windows.Forms.Label()
        Me.lblWd2 = New System.Windows.Forms.Label()
        Me.lblDay2 = New System.Windows.Forms.Label()
        Me.lblWd1 = New System.Windows.Forms.Label()
        Me.lblDay1 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.subPnlDispChg = New ComControl.ComHimaSubPanel()
        Me.rdoList = New ComControl.ComRadioButton()
        Me.rdoCal = New ComControl.ComRadioButton()
        Me.btnEventPlanWR = New ComControl.ComHimaButton()
        Me.cmbMonth = New ComControl.ComHimaMonthCombo()
        Me.cmsMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmCut = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmCopy = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmPaste = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmClear = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmExcelPast = New System.Windows.Forms.ToolStripMenuItem()
        Me.subPnlOpen = New ComControl.ComHimaSubPanel()
        Me.rdoClose = New ComControl.ComRadioButton()
        Me.rdoOpen = New ComControl.ComRadioButton()
        Me.pnlRight.SuspendLayout()
        Me.pnlFill.SuspendLayout()
        Me.pnlBase.SuspendLayout()
        CType(Me.picSubject6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSubject7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSubject8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSubject4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSubject9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSubject1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSubject2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSubject3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSubject5, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.pnlList.SuspendLayout()
        CType(Me.txtDay31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.subPnlDispChg.SuspendLayout()
        Me.cmsMenu.SuspendLayout()
        Me.subPnlOpen.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlRight
        '
        Me.pnlRight.ArrangeValue = 10
        Me.pnlRight.Controls.Add(Me.subPnlOpen)
        Me.pnlRight.Controls.Add(Me.btnEventPlanWR)
        Me.pnlRight.Controls.Add(Me.subPnlDispChg)
        '
        'cmbClass
        '
        Me.cmbClass.Visible = False
        '
        'pnlFill
        '
        Me.pnlFill.BackColor = System.Drawing.Color.WhiteSmoke
        Me.pnlFill.Controls.Add(Me.pnlCalendar)
        Me.pnlFill.Controls.Add(Me.pnlList)
        '
        'cmbSubject
        '
        Me.cmbSubject.Location = New System.Drawing.Point(168, 7)
        '
        'cmbGaki
        '
        Me.cmbGaki.Visible = False
        '
        'pnlBase
        '
        Me.pnlBase.Controls.Add(Me.cmbMonth)
        Me.pnlBase.Controls.Add(Me.btnBack)
        Me.pnlBase.Controls.Add(Me.btnNext)
        Me.pnlBase.Controls.Add(Me.btnToday)
        Me.pnlBase.Controls.SetChildIndex(Me.picSubject4, 0)
        Me.pnlBase.Controls.SetChildIndex(Me.picSubject5, 0)
        Me.pnlBase.Controls.SetChildIndex(Me.picSubject9, 0)
        Me.pnlBase.Controls.SetChildIndex(Me.picSubject6, 0)
        Me.pnlBase.Controls.SetChildIndex(Me.picSubject8, 0)
        Me.pnlBase.Controls.SetChildIndex(Me.picSubject7, 0)
        Me.pnlBase.Controls.SetChildIndex(Me.pnlFill, 0)
        Me.pnlBase.Controls.SetChildIndex(Me.picSubject3, 0)
        Me.pnlBase.Controls.SetChildIndex(Me.picSubject2, 0)
        Me.pnlBase.Controls.SetChildIndex(Me.picSubject1, 0)
        Me.pnlBase.Controls.SetChildIndex(Me.btnExcel, 0)
        Me.pnlBase.Controls.SetChildIndex(Me.btnPrint, 0)
        Me.pnlBase.Controls.SetChildIndex(Me.cmbGaki, 0)
        Me.pnlBase.Controls.SetChildIndex(Me.cmbSubject, 0)
        Me.pnlBase.Controls.SetChildIndex(Me.cmbNendo, 0)
        Me.pnlBase.Controls.SetChildIndex(Me.cmbNen, 0)
        Me.pnlBase.Controls.SetChildIndex(Me.cmbKumi, 0)
        Me.pnlBase.Controls.SetChildIndex(Me.btnToday, 0)
        Me.pnlBase.Controls.SetChildIndex(Me.btnNext, 0)
        Me.pnlBase.Controls.SetChildIndex(Me.btnBack, 0)
        Me.pnlBase.Controls.SetChildIndex(Me.cmbMonth, 0)
        '
        'pnlUndoRedo
        '
        Me.pnlUndoRedo.Location = New System.Drawing.Point(932, 65)
        '
        'btnToday
        '
        Me.btnToday.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnToday.AutoValidate = System.Windows.Forms.AutoValidate.EnablePreventFocusChange
        Me.btnToday.BackColor = System.Drawing.Color.Transparent
        Me.btnToday.ImageName = "B_今日"
        Me.btnToday.Location = New System.Drawing.Point(12, 7)
        Me.btnToday.Name = "btnToday"
        Me.btnToday.Size = New System.Drawing.Size(71, 33)
        Me.btnToday.TabIndex = 47
        '
        'btnNext
        '
        Me.btnNext.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNext.AutoValidate = System.Windows.Forms.AutoValidate.EnablePreventFocusChange
        Me.btnNext.BackColor = System.Drawing.Color.Transparent
        Me.btnNext.ImageName = "右"
        Me.btnNext.Location = New System.Drawing.Point(503, 7)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(33, 33)
        Me.btnNext.TabIndex = 48
        '
        'btnBack
        '
        Me.btnBack.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBack.AutoValidate = System.Windows.Forms.AutoValidate.EnablePreventFocusChange
        Me.btnBack.BackColor = System.Drawing.Color.Transparent
        Me.btnBack.ImageName = "左"
        Me.btnBack.Location = New System.Drawing.Point(340, 7)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(33, 33)
        Me.btnBack.TabIndex = 49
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
        Me.pnlCalendar.Location = New System.Drawing.Point(0, -1)
        Me.pnlCalendar.Name = "pnlCalendar"
        Me.pnlCalendar.Size = New System.Drawing.Size(874, 558)
        Me.pnlCalendar.TabIndex = 0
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
        Me.txtDayC6_7.Ellipsis = CType(1, GrapeCity.Win.Input.Interop.EllipsisMode)
        Me.txtDayC6_7.EnableFromExcel = True
        Me.txtDayC6_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDayC6_7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.txtDayC6_7.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Black)
        Me.txtDayC6_7.Location = New System.Drawing.Point(1, 20)
        Me.txtDayC6_7.MaxLength = 2000
        Me.txtDayC6_7.MoveType = ComControl.ComEdit.遷移タイプ.改行
        Me.txtDayC6_7.Multiline = True
        Me.txtDayC6_7.Name = "txtDayC6_7"
        Me.txtDayC6_7.NoChangeBackColor = True
        Me.txtDayC6_7.ReadOnly = True
        Me.txtDayC6_7.ScrollBarControl = False
        Me.txtDayC6_7.ScrollBarMode = CType(1, GrapeCity.Win.Input.Interop.ScrollBarMode)
        Me.txtDayC6_7.ShowContextMenu = False
        Me.txtDayC6_7.Size = New System.Drawing.Size(120, 65)
        Me.txtDayC6_7.TabIndex = 42
        Me.txtDayC6_7.TagSave = False
        Me.txtDayC6_7.TextMargins = New GrapeCity.Win.Input.Interop.Margins(1, 0, 1, 1)
        Me.txtDayC6_7.WordWrapEx = True
        Me.txtDayC6_7.WrapMode = CType(0, GrapeCity.Win.Input.Interop.WrapMode)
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
        Me.txtDayC6_6.Ellipsis = CType(1, GrapeCity.Win.Input.Interop.EllipsisMode)
        Me.txtDayC6_6.EnableFromExcel = True
        Me.txtDayC6_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDayC6_6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.txtDayC6_6.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Black)
        Me.txtDayC6_6.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtDayC6_6.Location = New System.Drawing.Point(1, 20)
        Me.txtDayC6_6.MaxLength = 2000
        Me.txtDayC6_6.MoveType = ComControl.ComEdit.遷移タイプ.改行
        Me.txtDayC6_6.Multiline = True
        Me.txtDayC6_6.Name = "txtDayC6_6"
        Me.txtDayC6_6.NoChangeBackColor = True
        Me.txtDayC6_6.ReadOnly = True
        Me.txtDayC6_6.ScrollBarControl = False
        Me.txtDayC6_6.ScrollBarMode = CType(1, GrapeCity.Win.Input.Interop.ScrollBarMode)
        Me.txtDayC6_6.ShowContextMenu = False
        Me.txtDayC6_6.Size = New System.Drawing.Size(120, 65)
        Me.txtDayC6_6.TabIndex = 41
        Me.txtDayC6_6.TagSave = False
        Me.txtDayC6_6.TextMargins = New GrapeCity.Win.Input.Interop.Margins(1, 0, 1, 1)
        Me.txtDayC6_6.WordWrapEx = True
        Me.txtDayC6_6.WrapMode = CType(0, GrapeCity.Win.Input.Interop.WrapMode)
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
        Me.txtDayC4_2.Ellipsis = CType(1, GrapeCity.Win.Input.Interop.EllipsisMode)
        Me.txtDayC4_2.EnableFromExcel = True
        Me.txtDayC4_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDayC4_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.txtDayC4_2.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Black)
        Me.txtDayC4_2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtDayC4_2.Location = New System.Drawing.Point(1, 21)
        Me.txtDayC4_2.MaxLength = 2000
        Me.txtDayC4_2.MoveType = ComControl.ComEdit.遷移タイプ.改行
        Me.txtDayC4_2.Multiline = True
        Me.txtDayC4_2.Name = "txtDayC4_2"
        Me.txtDayC4_2.NoChangeBackColor = True
        Me.txtDayC4_2.ReadOnly = True
        Me.txtDayC4_2.ScrollBarControl = False
        Me.txtDayC4_2.ScrollBarMode = CType(1, GrapeCity.Win.Input.Interop.ScrollBarMode)
        Me.txtDayC4_2.ShowContextMenu = False
        Me.txtDayC4_2.Size = New System.Drawing.Size(120, 64)
        Me.txtDayC4_2.TabIndex = 23
        Me.txtDayC4_2.TagSave = False
        Me.txtDayC4_2.TextMargins = New GrapeCity.Win.Input.Interop.Margins(1, 0, 1, 1)
        Me.txtDayC4_2.WordWrapEx = True
        Me.txtDayC4_2.WrapMode = CType(0, GrapeCity.Win.Input.Interop.WrapMode)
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
        Me.txtDayC5_7.Ellipsis = CType(1, GrapeCity.Win.Input.Interop.EllipsisMode)
        Me.txtDayC5_7.EnableFromExcel = True
        Me.txtDayC5_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDayC5_7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.txtDayC5_7.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Black)
        Me.txtDayC5_7.Location = New System.Drawing.Point(1, 20)
        Me.txtDayC5_7.MaxLength = 2000
        Me.txtDayC5_7.MoveType = ComControl.ComEdit.遷移タイプ.改行
        Me.txtDayC5_7.Multiline = True
        Me.txtDayC5_7.Name = "txtDayC5_7"
        Me.txtDayC5_7.NoChangeBackColor = True
        Me.txtDayC5_7.ReadOnly = True
        Me.txtDayC5_7.ScrollBarControl = False
        Me.txtDayC5_7.ScrollBarMode = CType(1, GrapeCity.Win.Input.Interop.ScrollBarMode)
        Me.txtDayC5_7.ShowContextMenu = False
        Me.txtDayC5_7.Size = New System.Drawing.Size(120, 65)
        Me.txtDayC5_7.TabIndex = 35
        Me.txtDayC5_7.TagSave = False
        Me.txtDayC5_7.TextMargins = New GrapeCity.Win.Input.Interop.Margins(1, 0, 1, 1)
        Me.txtDayC5_7.WordWrapEx = True
        Me.txtDayC5_7.WrapMode = CType(0, GrapeCity.Win.Input.Interop.WrapMode)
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
        Me.txtDayC6_5.Ellipsis = CType(1, GrapeCity.Win.Input.Interop.EllipsisMode)
        Me.txtDayC6_5.EnableFromExcel = True
        Me.txtDayC6_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDayC6_5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.txtDayC6_5.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Black)
        Me.txtDayC6_5.Location = New System.Drawing.Point(1, 20)
        Me.txtDayC6_5.MaxLength = 2000
        Me.txtDayC6_5.MoveType = ComControl.ComEdit.遷移タイプ.改行
        Me.txtDayC6_5.Multiline = True
        Me.txtDayC6_5.Name = "txtDayC6_5"
        Me.txtDayC6_5.NoChangeBackColor = True
        Me.txtDayC6_5.ReadOnly = True
        Me.txtDayC6_5.ScrollBarControl = False
        Me.txtDayC6_5.ScrollBarMode = CType(1, GrapeCity.Win.Input.Interop.ScrollBarMode)
        Me.txtDayC6_5.ShowContextMenu = False
        Me.txtDayC6_5.Size = New System.Drawing.Size(120, 65)
        Me.txtDayC6_5.TabIndex = 40
        Me.txtDayC6_5.TagSave = False
        Me.txtDayC6_5.TextMargins = New GrapeCity.Win.Input.Interop.Margins(1, 0, 1, 1)
        Me.txtDayC6_5.WordWrapEx = True
        Me.txtDayC6_5.WrapMode = CType(0, GrapeCity.Win.Input.Interop.WrapMode)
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
        Me.txtDayC4_7.Ellipsis = CType(1, GrapeCity.Win.Input.Interop.EllipsisMode)
        Me.txtDayC4_7.EnableFromExcel = True
        Me.txtDayC4_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDayC4_7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.txtDayC4_7.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Black)
        Me.txtDayC4_7.Location = New System.Drawing.Point(1, 21)
        Me.txtDayC4_7.MaxLength = 2000
        Me.txtDayC4_7.MoveType = ComControl.ComEdit.遷移タイプ.改行
        Me.txtDayC4_7.Multiline = True
        Me.txtDayC4_7.Name = "txtDayC4_7"
        Me.txtDayC4_7.NoChangeBackColor = True
        Me.txtDayC4_7.ReadOnly = True
        Me.txtDayC4_7.ScrollBarControl = False
        Me.txtDayC4_7.ScrollBarMode = CType(1, GrapeCity.Win.Input.Interop.ScrollBarMode)
        Me.txtDayC4_7.ShowContextMenu = False
        Me.txtDayC4_7.Size = New System.Drawing.Size(120, 64)
        Me.txtDayC4_7.TabIndex = 28
        Me.txtDayC4_7.TagSave = False
        Me.txtDayC4_7.TextMargins = New GrapeCity.Win.Input.Interop.Margins(1, 0, 1, 1)
        Me.txtDayC4_7.WordWrapEx = True
        Me.txtDayC4_7.WrapMode = CType(0, GrapeCity.Win.Input.Interop.WrapMode)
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
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
    End Sub
End Class
