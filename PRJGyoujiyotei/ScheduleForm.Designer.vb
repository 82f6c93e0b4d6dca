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
        '
        'lblDay29
        '
        Me.lblDay29.Size = New System.Drawing.Size(40, 25)
        Me.lblDay29.TabIndex = 125
        Me.lblDay29.Text = "29"
        Me.lblDay29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblWd28
        '
        Me.lblWd28.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblWd28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblWd28.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblWd28.Location = New System.Drawing.Point(485, 398)
        Me.lblWd28.Name = "lblWd28"
        Me.lblWd28.Size = New System.Drawing.Size(40, 25)
        Me.lblWd28.TabIndex = 123
        Me.lblWd28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDay28
        '
        Me.lblDay28.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblDay28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDay28.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay28.Location = New System.Drawing.Point(443, 398)
        Me.lblDay28.Name = "lblDay28"
        Me.lblDay28.Size = New System.Drawing.Size(40, 25)
        Me.lblDay28.TabIndex = 122
        Me.lblDay28.Text = "28"
        Me.lblDay28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblWd27
        '
        Me.lblWd27.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblWd27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblWd27.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblWd27.Location = New System.Drawing.Point(485, 366)
        Me.lblWd27.Name = "lblWd27"
        Me.lblWd27.Size = New System.Drawing.Size(40, 25)
        Me.lblWd27.TabIndex = 120
        Me.lblWd27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDay27
        '
        Me.lblDay27.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblDay27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDay27.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay27.Location = New System.Drawing.Point(443, 366)
        Me.lblDay27.Name = "lblDay27"
        Me.lblDay27.Size = New System.Drawing.Size(40, 25)
        Me.lblDay27.TabIndex = 119
        Me.lblDay27.Text = "27"
        Me.lblDay27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblWd26
        '
        Me.lblWd26.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblWd26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblWd26.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblWd26.Location = New System.Drawing.Point(485, 334)
        Me.lblWd26.Name = "lblWd26"
        Me.lblWd26.Size = New System.Drawing.Size(40, 25)
        Me.lblWd26.TabIndex = 117
        Me.lblWd26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDay26
        '
        Me.lblDay26.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblDay26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDay26.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay26.Location = New System.Drawing.Point(443, 334)
        Me.lblDay26.Name = "lblDay26"
        Me.lblDay26.Size = New System.Drawing.Size(40, 25)
        Me.lblDay26.TabIndex = 116
        Me.lblDay26.Text = "26"
        Me.lblDay26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblWd25
        '
        Me.lblWd25.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblWd25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblWd25.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblWd25.Location = New System.Drawing.Point(485, 302)
        Me.lblWd25.Name = "lblWd25"
        Me.lblWd25.Size = New System.Drawing.Size(40, 25)
        Me.lblWd25.TabIndex = 114
        Me.lblWd25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDay25
        '
        Me.lblDay25.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblDay25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDay25.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay25.Location = New System.Drawing.Point(443, 302)
        Me.lblDay25.Name = "lblDay25"
        Me.lblDay25.Size = New System.Drawing.Size(40, 25)
        Me.lblDay25.TabIndex = 113
        Me.lblDay25.Text = "25"
        Me.lblDay25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblWd24
        '
        Me.lblWd24.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblWd24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblWd24.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblWd24.Location = New System.Drawing.Point(485, 270)
        Me.lblWd24.Name = "lblWd24"
        Me.lblWd24.Size = New System.Drawing.Size(40, 25)
        Me.lblWd24.TabIndex = 111
        Me.lblWd24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDay24
        '
        Me.lblDay24.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblDay24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDay24.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay24.Location = New System.Drawing.Point(443, 270)
        Me.lblDay24.Name = "lblDay24"
        Me.lblDay24.Size = New System.Drawing.Size(40, 25)
        Me.lblDay24.TabIndex = 110
        Me.lblDay24.Text = "24"
        Me.lblDay24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblWd23
        '
        Me.lblWd23.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblWd23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblWd23.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblWd23.Location = New System.Drawing.Point(485, 238)
        Me.lblWd23.Name = "lblWd23"
        Me.lblWd23.Size = New System.Drawing.Size(40, 25)
        Me.lblWd23.TabIndex = 108
        Me.lblWd23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDay23
        '
        Me.lblDay23.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblDay23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDay23.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay23.Location = New System.Drawing.Point(443, 238)
        Me.lblDay23.Name = "lblDay23"
        Me.lblDay23.Size = New System.Drawing.Size(40, 25)
        Me.lblDay23.TabIndex = 107
        Me.lblDay23.Text = "23"
        Me.lblDay23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblWd22
        '
        Me.lblWd22.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblWd22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblWd22.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblWd22.Location = New System.Drawing.Point(485, 206)
        Me.lblWd22.Name = "lblWd22"
        Me.lblWd22.Size = New System.Drawing.Size(40, 25)
        Me.lblWd22.TabIndex = 105
        Me.lblWd22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDay22
        '
        Me.lblDay22.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblDay22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDay22.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay22.Location = New System.Drawing.Point(443, 206)
        Me.lblDay22.Name = "lblDay22"
        Me.lblDay22.Size = New System.Drawing.Size(40, 25)
        Me.lblDay22.TabIndex = 104
        Me.lblDay22.Text = "22"
        Me.lblDay22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblWd21
        '
        Me.lblWd21.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblWd21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblWd21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblWd21.Location = New System.Drawing.Point(485, 174)
        Me.lblWd21.Name = "lblWd21"
        Me.lblWd21.Size = New System.Drawing.Size(40, 25)
        Me.lblWd21.TabIndex = 102
        Me.lblWd21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDay21
        '
        Me.lblDay21.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblDay21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDay21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay21.Location = New System.Drawing.Point(443, 174)
        Me.lblDay21.Name = "lblDay21"
        Me.lblDay21.Size = New System.Drawing.Size(40, 25)
        Me.lblDay21.TabIndex = 101
        Me.lblDay21.Text = "21"
        Me.lblDay21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblWd20
        '
        Me.lblWd20.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblWd20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblWd20.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblWd20.Location = New System.Drawing.Point(485, 142)
        Me.lblWd20.Name = "lblWd20"
        Me.lblWd20.Size = New System.Drawing.Size(40, 25)
        Me.lblWd20.TabIndex = 99
        Me.lblWd20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDay20
        '
        Me.lblDay20.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblDay20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDay20.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay20.Location = New System.Drawing.Point(443, 142)
        Me.lblDay20.Name = "lblDay20"
        Me.lblDay20.Size = New System.Drawing.Size(40, 25)
        Me.lblDay20.TabIndex = 98
        Me.lblDay20.Text = "20"
        Me.lblDay20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblWd19
        '
        Me.lblWd19.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblWd19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblWd19.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblWd19.Location = New System.Drawing.Point(485, 110)
        Me.lblWd19.Name = "lblWd19"
        Me.lblWd19.Size = New System.Drawing.Size(40, 25)
        Me.lblWd19.TabIndex = 96
        Me.lblWd19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDay19
        '
        Me.lblDay19.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblDay19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDay19.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay19.Location = New System.Drawing.Point(443, 110)
        Me.lblDay19.Name = "lblDay19"
        Me.lblDay19.Size = New System.Drawing.Size(40, 25)
        Me.lblDay19.TabIndex = 95
        Me.lblDay19.Text = "19"
        Me.lblDay19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblWd18
        '
        Me.lblWd18.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblWd18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblWd18.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblWd18.Location = New System.Drawing.Point(485, 78)
        Me.lblWd18.Name = "lblWd18"
        Me.lblWd18.Size = New System.Drawing.Size(40, 25)
        Me.lblWd18.TabIndex = 93
        Me.lblWd18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDay18
        '
        Me.lblDay18.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblDay18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDay18.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay18.Location = New System.Drawing.Point(443, 78)
        Me.lblDay18.Name = "lblDay18"
        Me.lblDay18.Size = New System.Drawing.Size(40, 25)
        Me.lblDay18.TabIndex = 92
        Me.lblDay18.Text = "18"
        Me.lblDay18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblWd17
        '
        Me.lblWd17.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblWd17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblWd17.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblWd17.Location = New System.Drawing.Point(485, 46)
        Me.lblWd17.Name = "lblWd17"
        Me.lblWd17.Size = New System.Drawing.Size(40, 25)
        Me.lblWd17.TabIndex = 90
        Me.lblWd17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDay17
        '
        Me.lblDay17.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblDay17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDay17.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay17.Location = New System.Drawing.Point(443, 46)
        Me.lblDay17.Name = "lblDay17"
        Me.lblDay17.Size = New System.Drawing.Size(40, 25)
        Me.lblDay17.TabIndex = 89
        Me.lblDay17.Text = "17"
        Me.lblDay17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblWd16
        '
        Me.lblWd16.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblWd16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblWd16.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblWd16.Location = New System.Drawing.Point(49, 526)
        Me.lblWd16.Name = "lblWd16"
        Me.lblWd16.Size = New System.Drawing.Size(40, 25)
        Me.lblWd16.TabIndex = 71
        Me.lblWd16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDay16
        '
        Me.lblDay16.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblDay16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDay16.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay16.Location = New System.Drawing.Point(7, 526)
        Me.lblDay16.Name = "lblDay16"
        Me.lblDay16.Size = New System.Drawing.Size(40, 25)
        Me.lblDay16.TabIndex = 70
        Me.lblDay16.Text = "16"
        Me.lblDay16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblWd15
        '
        Me.lblWd15.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblWd15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblWd15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblWd15.Location = New System.Drawing.Point(49, 494)
        Me.lblWd15.Name = "lblWd15"
        Me.lblWd15.Size = New System.Drawing.Size(40, 25)
        Me.lblWd15.TabIndex = 68
        Me.lblWd15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDay15
        '
        Me.lblDay15.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblDay15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDay15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay15.Location = New System.Drawing.Point(7, 494)
        Me.lblDay15.Name = "lblDay15"
        Me.lblDay15.Size = New System.Drawing.Size(40, 25)
        Me.lblDay15.TabIndex = 67
        Me.lblDay15.Text = "15"
        Me.lblDay15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblWd14
        '
        Me.lblWd14.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblWd14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblWd14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblWd14.Location = New System.Drawing.Point(49, 462)
        Me.lblWd14.Name = "lblWd14"
        Me.lblWd14.Size = New System.Drawing.Size(40, 25)
        Me.lblWd14.TabIndex = 65
        Me.lblWd14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDay14
        '
        Me.lblDay14.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblDay14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDay14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay14.Location = New System.Drawing.Point(7, 462)
        Me.lblDay14.Name = "lblDay14"
        Me.lblDay14.Size = New System.Drawing.Size(40, 25)
        Me.lblDay14.TabIndex = 64
        Me.lblDay14.Text = "14"
        Me.lblDay14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblWd13
        '
        Me.lblWd13.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblWd13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblWd13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblWd13.Location = New System.Drawing.Point(49, 430)
        Me.lblWd13.Name = "lblWd13"
        Me.lblWd13.Size = New System.Drawing.Size(40, 25)
        Me.lblWd13.TabIndex = 62
        Me.lblWd13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDay13
        '
        Me.lblDay13.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblDay13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDay13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay13.Location = New System.Drawing.Point(7, 430)
        Me.lblDay13.Name = "lblDay13"
        Me.lblDay13.Size = New System.Drawing.Size(40, 25)
        Me.lblDay13.TabIndex = 61
        Me.lblDay13.Text = "13"
        Me.lblDay13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblWd12
        '
        Me.lblWd12.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblWd12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblWd12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblWd12.Location = New System.Drawing.Point(49, 398)
        Me.lblWd12.Name = "lblWd12"
        Me.lblWd12.Size = New System.Drawing.Size(40, 25)
        Me.lblWd12.TabIndex = 59
        Me.lblWd12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDay12
        '
        Me.lblDay12.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblDay12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDay12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay12.Location = New System.Drawing.Point(7, 398)
        Me.lblDay12.Name = "lblDay12"
        Me.lblDay12.Size = New System.Drawing.Size(40, 25)
        Me.lblDay12.TabIndex = 58
        Me.lblDay12.Text = "12"
        Me.lblDay12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblWd11
        '
        Me.lblWd11.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblWd11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblWd11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblWd11.Location = New System.Drawing.Point(49, 366)
        Me.lblWd11.Name = "lblWd11"
        Me.lblWd11.Size = New System.Drawing.Size(40, 25)
        Me.lblWd11.TabIndex = 56
        Me.lblWd11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDay11
        '
        Me.lblDay11.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblDay11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDay11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay11.Location = New System.Drawing.Point(7, 366)
        Me.lblDay11.Name = "lblDay11"
        Me.lblDay11.Size = New System.Drawing.Size(40, 25)
        Me.lblDay11.TabIndex = 55
        Me.lblDay11.Text = "11"
        Me.lblDay11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblWd10
        '
        Me.lblWd10.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblWd10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblWd10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblWd10.Location = New System.Drawing.Point(49, 334)
        Me.lblWd10.Name = "lblWd10"
        Me.lblWd10.Size = New System.Drawing.Size(40, 25)
        Me.lblWd10.TabIndex = 53
        Me.lblWd10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDay10
        '
        Me.lblDay10.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblDay10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDay10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay10.Location = New System.Drawing.Point(7, 334)
        Me.lblDay10.Name = "lblDay10"
        Me.lblDay10.Size = New System.Drawing.Size(40, 25)
        Me.lblDay10.TabIndex = 52
        Me.lblDay10.Text = "10"
        Me.lblDay10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblWd9
        '
        Me.lblWd9.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblWd9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblWd9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblWd9.Location = New System.Drawing.Point(49, 302)
        Me.lblWd9.Name = "lblWd9"
        Me.lblWd9.Size = New System.Drawing.Size(40, 25)
        Me.lblWd9.TabIndex = 50
        Me.lblWd9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDay9
        '
        Me.lblDay9.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblDay9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDay9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay9.Location = New System.Drawing.Point(7, 302)
        Me.lblDay9.Name = "lblDay9"
        Me.lblDay9.Size = New System.Drawing.Size(40, 25)
        Me.lblDay9.TabIndex = 49
        Me.lblDay9.Text = "9"
        Me.lblDay9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblWd8
        '
        Me.lblWd8.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblWd8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblWd8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblWd8.Location = New System.Drawing.Point(49, 270)
        Me.lblWd8.Name = "lblWd8"
        Me.lblWd8.Size = New System.Drawing.Size(40, 25)
        Me.lblWd8.TabIndex = 47
        Me.lblWd8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDay8
        '
        Me.lblDay8.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblDay8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDay8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay8.Location = New System.Drawing.Point(7, 270)
        Me.lblDay8.Name = "lblDay8"
        Me.lblDay8.Size = New System.Drawing.Size(40, 25)
        Me.lblDay8.TabIndex = 46
        Me.lblDay8.Text = "8"
        Me.lblDay8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblWd7
        '
        Me.lblWd7.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblWd7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblWd7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblWd7.Location = New System.Drawing.Point(49, 238)
        Me.lblWd7.Name = "lblWd7"
        Me.lblWd7.Size = New System.Drawing.Size(40, 25)
        Me.lblWd7.TabIndex = 44
        Me.lblWd7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDay7
        '
        Me.lblDay7.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblDay7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDay7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay7.Location = New System.Drawing.Point(7, 238)
        Me.lblDay7.Name = "lblDay7"
        Me.lblDay7.Size = New System.Drawing.Size(40, 25)
        Me.lblDay7.TabIndex = 43
        Me.lblDay7.Text = "7"
        Me.lblDay7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblWd6
        '
        Me.lblWd6.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblWd6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblWd6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblWd6.Location = New System.Drawing.Point(49, 206)
        Me.lblWd6.Name = "lblWd6"
        Me.lblWd6.Size = New System.Drawing.Size(40, 25)
        Me.lblWd6.TabIndex = 41
        Me.lblWd6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDay6
        '
        Me.lblDay6.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblDay6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDay6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay6.Location = New System.Drawing.Point(7, 206)
        Me.lblDay6.Name = "lblDay6"
        Me.lblDay6.Size = New System.Drawing.Size(40, 25)
        Me.lblDay6.TabIndex = 40
        Me.lblDay6.Text = "6"
        Me.lblDay6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblWd5
        '
        Me.lblWd5.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblWd5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblWd5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblWd5.Location = New System.Drawing.Point(49, 174)
        Me.lblWd5.Name = "lblWd5"
        Me.lblWd5.Size = New System.Drawing.Size(40, 25)
        Me.lblWd5.TabIndex = 38
        Me.lblWd5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDay5
        '
        Me.lblDay5.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblDay5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDay5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay5.Location = New System.Drawing.Point(7, 174)
        Me.lblDay5.Name = "lblDay5"
        Me.lblDay5.Size = New System.Drawing.Size(40, 25)
        Me.lblDay5.TabIndex = 37
        Me.lblDay5.Text = "5"
        Me.lblDay5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblWd4
        '
        Me.lblWd4.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblWd4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblWd4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblWd4.Location = New System.Drawing.Point(49, 142)
        Me.lblWd4.Name = "lblWd4"
        Me.lblWd4.Size = New System.Drawing.Size(40, 25)
        Me.lblWd4.TabIndex = 35
        Me.lblWd4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDay4
        '
        Me.lblDay4.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblDay4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDay4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay4.Location = New System.Drawing.Point(7, 142)
        Me.lblDay4.Name = "lblDay4"
        Me.lblDay4.Size = New System.Drawing.Size(40, 25)
        Me.lblDay4.TabIndex = 34
        Me.lblDay4.Text = "4"
        Me.lblDay4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblWd3
        '
        Me.lblWd3.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblWd3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblWd3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblWd3.Location = New System.Drawing.Point(49, 110)
        Me.lblWd3.Name = "lblWd3"
        Me.lblWd3.Size = New System.Drawing.Size(40, 25)
        Me.lblWd3.TabIndex = 32
        Me.lblWd3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDay3
        '
        Me.lblDay3.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblDay3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDay3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay3.Location = New System.Drawing.Point(7, 110)
        Me.lblDay3.Name = "lblDay3"
        Me.lblDay3.Size = New System.Drawing.Size(40, 25)
        Me.lblDay3.TabIndex = 31
        Me.lblDay3.Text = "3"
        Me.lblDay3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblWd2
        '
        Me.lblWd2.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblWd2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblWd2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblWd2.Location = New System.Drawing.Point(49, 78)
        Me.lblWd2.Name = "lblWd2"
        Me.lblWd2.Size = New System.Drawing.Size(40, 25)
        Me.lblWd2.TabIndex = 29
        Me.lblWd2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDay2
        '
        Me.lblDay2.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblDay2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDay2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay2.Location = New System.Drawing.Point(7, 78)
        Me.lblDay2.Name = "lblDay2"
        Me.lblDay2.Size = New System.Drawing.Size(40, 25)
        Me.lblDay2.TabIndex = 28
        Me.lblDay2.Text = "2"
        Me.lblDay2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblWd1
        '
        Me.lblWd1.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblWd1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblWd1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblWd1.Location = New System.Drawing.Point(49, 46)
        Me.lblWd1.Name = "lblWd1"
        Me.lblWd1.Size = New System.Drawing.Size(40, 25)
        Me.lblWd1.TabIndex = 26
        Me.lblWd1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDay1
        '
        Me.lblDay1.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.lblDay1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDay1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay1.Location = New System.Drawing.Point(7, 46)
        Me.lblDay1.Name = "lblDay1"
        Me.lblDay1.Size = New System.Drawing.Size(40, 25)
        Me.lblDay1.TabIndex = 25
        Me.lblDay1.Text = "1"
        Me.lblDay1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.Label44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label44.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label44.Location = New System.Drawing.Point(549, 15)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(320, 25)
        Me.Label44.TabIndex = 12
        Me.Label44.Text = "行事"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.Label45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label45.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label45.Location = New System.Drawing.Point(527, 15)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(20, 25)
        Me.Label45.TabIndex = 11
        Me.Label45.Text = "休"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.Label46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label46.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label46.Location = New System.Drawing.Point(485, 15)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(40, 25)
        Me.Label46.TabIndex = 10
        Me.Label46.Text = "曜日"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.Label47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label47.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label47.Location = New System.Drawing.Point(443, 15)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(40, 25)
        Me.Label47.TabIndex = 9
        Me.Label47.Text = "日"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.Label48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label48.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label48.Location = New System.Drawing.Point(113, 15)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(320, 25)
        Me.Label48.TabIndex = 4
        Me.Label48.Text = "行事"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.Label49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label49.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label49.Location = New System.Drawing.Point(91, 15)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(20, 25)
        Me.Label49.TabIndex = 3
        Me.Label49.Text = "休"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.Label50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label50.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label50.Location = New System.Drawing.Point(49, 15)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(40, 25)
        Me.Label50.TabIndex = 2
        Me.Label50.Text = "曜日"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.Label51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label51.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label51.Location = New System.Drawing.Point(7, 15)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(40, 25)
        Me.Label51.TabIndex = 1
        Me.Label51.Text = "日"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'subPnlDispChg
        '
        Me.subPnlDispChg.ArrangeValue = 2
        Me.subPnlDispChg.BackColor = System.Drawing.Color.White
        Me.subPnlDispChg.Controls.Add(Me.rdoList)
        Me.subPnlDispChg.Controls.Add(Me.rdoCal)
        Me.subPnlDispChg.Font = New System.Drawing.Font("メイリオ", 11.0!, System.Drawing.FontStyle.Bold)
        Me.subPnlDispChg.Location = New System.Drawing.Point(0, 0)
        Me.subPnlDispChg.Name = "subPnlDispChg"
        Me.subPnlDispChg.Padding = New System.Windows.Forms.Padding(10)
        Me.subPnlDispChg.Size = New System.Drawing.Size(212, 80)
        Me.subPnlDispChg.TabIndex = 0
        Me.subPnlDispChg.Title = "表示の切替"
        '
        'rdoList
        '
        Me.rdoList.AutoSize = True
        Me.rdoList.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdoList.Location = New System.Drawing.Point(20, 54)
        Me.rdoList.Name = "rdoList"
        Me.rdoList.Size = New System.Drawing.Size(71, 16)
        Me.rdoList.TabIndex = 3
        Me.rdoList.TabStop = True
        Me.rdoList.Text = "一覧表示"
        Me.rdoList.UseVisualStyleBackColor = True
        '
        'rdoCal
        '
        Me.rdoCal.AutoSize = True
        Me.rdoCal.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdoCal.Location = New System.Drawing.Point(20, 36)
        Me.rdoCal.Name = "rdoCal"
        Me.rdoCal.Size = New System.Drawing.Size(107, 16)
        Me.rdoCal.TabIndex = 2
        Me.rdoCal.TabStop = True
        Me.rdoCal.Text = "カレンダー表示"
        Me.rdoCal.UseVisualStyleBackColor = True
        '
        'btnEventPlanWR
        '
        Me.btnEventPlanWR.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEventPlanWR.AutoValidate = System.Windows.Forms.AutoValidate.EnablePreventFocusChange
        Me.btnEventPlanWR.BackColor = System.Drawing.Color.Transparent
        Me.btnEventPlanWR.ImageName = "B_行事予定表の書出読込"
        Me.btnEventPlanWR.Location = New System.Drawing.Point(14, 173)
        Me.btnEventPlanWR.Name = "btnEventPlanWR"
        Me.btnEventPlanWR.Size = New System.Drawing.Size(185, 33)
        Me.btnEventPlanWR.TabIndex = 51
        '
        'cmbMonth
        '
        Me.cmbMonth.BackColor = System.Drawing.Color.Transparent
        Me.cmbMonth.BorderColor = System.Drawing.Color.FromArgb(CType(CType(110, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.cmbMonth.BorderWidth = 2
        Me.cmbMonth.DisplayItems = 12
        Me.cmbMonth.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold)
        Me.cmbMonth.ForeColor = System.Drawing.Color.FromArgb(CType(CType(110, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.cmbMonth.Location = New System.Drawing.Point(388, 7)
        Me.cmbMonth.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.cmbMonth.Name = "cmbMonth"
        Me.cmbMonth.Radius = 10
        Me.cmbMonth.SelectedIndex = -1
        Me.cmbMonth.SelectedItem = Nothing
        Me.cmbMonth.SelectedValue = -1
        Me.cmbMonth.Size = New System.Drawing.Size(100, 33)
        Me.cmbMonth.TabIndex = 50
        '
        'cmsMenu
        '
        Me.cmsMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmCut, Me.tsmCopy, Me.tsmPaste, Me.tsmClear, Me.tsmExcelPast})
        Me.cmsMenu.Name = "cmsSyuuan"
        Me.cmsMenu.Size = New System.Drawing.Size(162, 114)
        '
        'tsmCut
        '
        Me.tsmCut.Name = "tsmCut"
        Me.tsmCut.Size = New System.Drawing.Size(161, 22)
        Me.tsmCut.Text = "切り取り"
        '
        'tsmCopy
        '
        Me.tsmCopy.Name = "tsmCopy"
        Me.tsmCopy.Size = New System.Drawing.Size(161, 22)
        Me.tsmCopy.Text = "コピー"
        '
        'tsmPaste
        '
        Me.tsmPaste.Name = "tsmPaste"
        Me.tsmPaste.Size = New System.Drawing.Size(161, 22)
        Me.tsmPaste.Text = "貼り付け"
        '
        'tsmClear
        '
        Me.tsmClear.Name = "tsmClear"
        Me.tsmClear.Size = New System.Drawing.Size(161, 22)
        Me.tsmClear.Text = "クリア"
        '
        'tsmExcelPast
        '
        Me.tsmExcelPast.Name = "tsmExcelPast"

        'tsmExcelPast
        '
        Me.tsmExcelPast.Size = New System.Drawing.Size(161, 22)
        Me.tsmExcelPast.Text = "Excelから貼り付け"
        '
        'subPnlOpen
        '
        Me.subPnlOpen.ArrangeValue = 2
        Me.subPnlOpen.BackColor = System.Drawing.Color.White
        Me.subPnlOpen.Controls.Add(Me.rdoClose)
        Me.subPnlOpen.Controls.Add(Me.rdoOpen)
        Me.subPnlOpen.Font = New System.Drawing.Font("メイリオ", 11.0!, System.Drawing.FontStyle.Bold)
        Me.subPnlOpen.Location = New System.Drawing.Point(0, 86)
        Me.subPnlOpen.Name = "subPnlOpen"
        Me.subPnlOpen.Padding = New System.Windows.Forms.Padding(10)
        Me.subPnlOpen.Size = New System.Drawing.Size(212, 80)
        Me.subPnlOpen.TabIndex = 50
        Me.subPnlOpen.Title = "公開設定"
        '
        'rdoClose
        '
        Me.rdoClose.AutoSize = True
        Me.rdoClose.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdoClose.Location = New System.Drawing.Point(20, 54)
        Me.rdoClose.Name = "rdoClose"
        Me.rdoClose.Size = New System.Drawing.Size(83, 16)
        Me.rdoClose.TabIndex = 3
        Me.rdoClose.TabStop = True
        Me.rdoClose.Text = "公開しない"
        Me.rdoClose.UseVisualStyleBackColor = True
        '
        'rdoOpen
        '
        Me.rdoOpen.AutoSize = True
        Me.rdoOpen.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdoOpen.Location = New System.Drawing.Point(20, 36)
        Me.rdoOpen.Name = "rdoOpen"
        Me.rdoOpen.Size = New System.Drawing.Size(71, 16)
        Me.rdoOpen.TabIndex = 2
        Me.rdoOpen.TabStop = True
        Me.rdoOpen.Text = "公開する"
        Me.rdoOpen.UseVisualStyleBackColor = True
        '
        'ScheduleForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1140, 689)
        Me.IconImage = ComControl.ComHimaForm.タイトルアイコン.校時表画像
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1156, 728)
        Me.MenuNo = ComShare.CS.clsCst.メニューNO.行事予定
        Me.Name = "F_Gyoujiyotei"
        Me.SubMenuNo = ComShare.CS.clsCst.メニューNO.行事予定
        Me.Title = "行事予定表"
        Me.UNDOREDO使用 = True
        Me.UseMaximumButton = False
        Me.体育表示 = False
        Me.全校年度コンボ使用 = False
        Me.図工表示 = False
        Me.国語表示 = False
        Me.家庭表示 = False
        Me.教科コンボ使用 = False
        Me.教科フレーム = ComControl.ComHimaFormB.教科フレーム種類.表示消し
        Me.理科表示 = False
        Me.生活表示 = False
        Me.社会表示 = False
        Me.算数表示 = False
        Me.音楽表示 = False
        Me.Controls.SetChildIndex(Me.pnlUndoRedo, 0)
        Me.Controls.SetChildIndex(Me.btnTenkey, 0)
        Me.Controls.SetChildIndex(Me.btnClose, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.cmbClass, 0)
        Me.Controls.SetChildIndex(Me.pnlBase, 0)
        Me.Controls.SetChildIndex(Me.pnlRight, 0)
        Me.pnlRight.ResumeLayout(False)
        Me.pnlFill.ResumeLayout(False)
        Me.pnlBase.ResumeLayout(False)
        CType(Me.picSubject6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSubject7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSubject8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSubject4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSubject9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSubject1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSubject2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSubject3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSubject5, System.ComponentModel.ISupportInitialize).EndInit()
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
        Me.pnlList.ResumeLayout(False)
        Me.pnlList.PerformLayout()
        CType(Me.txtDay31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.subPnlDispChg.ResumeLayout(False)
        Me.subPnlDispChg.PerformLayout()
        Me.cmsMenu.ResumeLayout(False)
        Me.subPnlOpen.ResumeLayout(False)
        Me.subPnlOpen.PerformLayout()
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents btnBack As ComControl.ComHimaButton
    Friend WithEvents btnNext As ComControl.ComHimaButton
    Friend WithEvents btnToday As ComControl.ComHimaButton
    Friend WithEvents pnlCalendar As System.Windows.Forms.Panel
    Friend WithEvents lblNiti As System.Windows.Forms.Label
    Friend WithEvents lblDo As System.Windows.Forms.Label
    Friend WithEvents lblKin As System.Windows.Forms.Label
    Friend WithEvents lblMoku As System.Windows.Forms.Label
    Friend WithEvents lblSui As System.Windows.Forms.Label
    Friend WithEvents lblKa As System.Windows.Forms.Label
    Friend WithEvents lblDayC1_1 As System.Windows.Forms.Label
    Friend WithEvents txtDayC1_1 As ComControl.ComEdit
    Friend WithEvents lblGetu As System.Windows.Forms.Label
    Friend WithEvents txtDayC1_2 As ComControl.ComEdit
    Friend WithEvents lblDayC1_2 As System.Windows.Forms.Label
    Friend WithEvents txtDayC1_3 As ComControl.ComEdit
    Friend WithEvents lblDayC1_3 As System.Windows.Forms.Label
    Friend WithEvents txtDayC1_4 As ComControl.ComEdit
    Friend WithEvents lblDayC1_4 As System.Windows.Forms.Label
    Friend WithEvents txtDayC1_5 As ComControl.ComEdit
    Friend WithEvents lblDayC1_5 As System.Windows.Forms.Label
    Friend WithEvents txtDayC1_6 As ComControl.ComEdit
    Friend WithEvents lblDayC1_6 As System.Windows.Forms.Label
    Friend WithEvents txtDayC1_7 As ComControl.ComEdit
    Friend WithEvents lblDayC1_7 As System.Windows.Forms.Label
    Friend WithEvents txtDayC2_1 As ComControl.ComEdit
    Friend WithEvents lblDayC2_1 As System.Windows.Forms.Label
    Friend WithEvents txtDayC2_2 As ComControl.ComEdit
    Friend WithEvents lblDayC2_2 As System.Windows.Forms.Label
    Friend WithEvents txtDayC2_3 As ComControl.ComEdit
    Friend WithEvents lblDayC2_3 As System.Windows.Forms.Label
    Friend WithEvents txtDayC2_4 As ComControl.ComEdit
    Friend WithEvents lblDayC2_4 As System.Windows.Forms.Label
    Friend WithEvents txtDayC2_5 As ComControl.ComEdit
    Friend WithEvents lblDayC2_5 As System.Windows.Forms.Label
    Friend WithEvents txtDayC2_6 As ComControl.ComEdit
    Friend WithEvents lblDayC2_6 As System.Windows.Forms.Label
    Friend WithEvents txtDayC2_7 As ComControl.ComEdit
    Friend WithEvents lblDayC2_7 As System.Windows.Forms.Label
    Friend WithEvents txtDayC3_1 As ComControl.ComEdit
    Friend WithEvents lblDayC3_1 As System.Windows.Forms.Label
    Friend WithEvents txtDayC3_2 As ComControl.ComEdit
    Friend WithEvents lblDayC3_2 As System.Windows.Forms.Label
    Friend WithEvents txtDayC3_3 As ComControl.ComEdit
    Friend WithEvents lblDayC3_3 As System.Windows.Forms.Label
    Friend WithEvents txtDayC3_4 As ComControl.ComEdit
    Friend WithEvents lblDayC3_4 As System.Windows.Forms.Label
    Friend WithEvents txtDayC3_5 As ComControl.ComEdit
    Friend WithEvents lblDayC3_5 As System.Windows.Forms.Label
    Friend WithEvents txtDayC3_6 As ComControl.ComEdit
    Friend WithEvents lblDayC3_6 As System.Windows.Forms.Label
    Friend WithEvents txtDayC3_7 As ComControl.ComEdit
    Friend WithEvents lblDayC3_7 As System.Windows.Forms.Label
    Friend WithEvents txtDayC4_1 As ComControl.ComEdit
    Friend WithEvents lblDayC4_1 As System.Windows.Forms.Label
    Friend WithEvents txtDayC4_2 As ComControl.ComEdit
    Friend WithEvents lblDayC4_2 As System.Windows.Forms.Label
    Friend WithEvents txtDayC4_3 As ComControl.ComEdit
    Friend WithEvents lblDayC4_3 As System.Windows.Forms.Label
    Friend WithEvents txtDayC4_4 As ComControl.ComEdit
    Friend WithEvents lblDayC4_4 As System.Windows.Forms.Label
    Friend WithEvents txtDayC4_5 As ComControl.ComEdit
    Friend WithEvents lblDayC4_5 As System.Windows.Forms.Label
    Friend WithEvents txtDayC4_6 As ComControl.ComEdit
    Friend WithEvents lblDayC4_6 As System.Windows.Forms.Label
    Friend WithEvents txtDayC4_7 As ComControl.ComEdit
    Friend WithEvents lblDayC4_7 As System.Windows.Forms.Label
    Friend WithEvents txtDayC5_1 As ComControl.ComEdit
    Friend WithEvents lblDayC5_1 As System.Windows.Forms.Label
    Friend WithEvents txtDayC5_2 As ComControl.ComEdit
    Friend WithEvents lblDayC5_2 As System.Windows.Forms.Label
    Friend WithEvents txtDayC5_3 As ComControl.ComEdit
    Friend WithEvents lblDayC5_3 As System.Windows.Forms.Label
    Friend WithEvents txtDayC5_4 As ComControl.ComEdit
    Friend WithEvents lblDayC5_4 As System.Windows.Forms.Label
    Friend WithEvents txtDayC5_5 As ComControl.ComEdit
    Friend WithEvents lblDayC5_5 As System.Windows.Forms.Label
    Friend WithEvents txtDayC5_6 As ComControl.ComEdit
    Friend WithEvents lblDayC5_6 As System.Windows.Forms.Label
    Friend WithEvents txtDayC5_7 As ComControl.ComEdit
    Friend WithEvents lblDayC5_7 As System.Windows.Forms.Label
    Friend WithEvents txtDayC6_1 As ComControl.ComEdit
    Friend WithEvents lblDayC6_1 As System.Windows.Forms.Label
    Friend WithEvents txtDayC6_2 As ComControl.ComEdit
    Friend WithEvents lblDayC6_2 As System.Windows.Forms.Label
    Friend WithEvents txtDayC6_3 As ComControl.ComEdit
    Friend WithEvents lblDayC6_3 As System.Windows.Forms.Label
    Friend WithEvents txtDayC6_4 As ComControl.ComEdit
    Friend WithEvents lblDayC6_4 As System.Windows.Forms.Label
    Friend WithEvents txtDayC6_5 As ComControl.ComEdit
    Friend WithEvents lblDayC6_5 As System.Windows.Forms.Label
    Friend WithEvents txtDayC6_6 As ComControl.ComEdit
    Friend WithEvents lblDayC6_6 As System.Windows.Forms.Label
    Friend WithEvents txtDayC6_7 As ComControl.ComEdit
    Friend WithEvents lblDayC6_7 As System.Windows.Forms.Label
    Friend WithEvents pnlList As System.Windows.Forms.Panel
    Friend WithEvents chkDay31 As ComControl.ComCheckBox
    Friend WithEvents chkDay30 As ComControl.ComCheckBox
    Friend WithEvents chkDay29 As ComControl.ComCheckBox
    Friend WithEvents chkDay27 As ComControl.ComCheckBox
    Friend WithEvents chkDay28 As ComControl.ComCheckBox
    Friend WithEvents chkDay26 As ComControl.ComCheckBox
    Friend WithEvents chkDay25 As ComControl.ComCheckBox
    Friend WithEvents chkDay24 As ComControl.ComCheckBox
    Friend WithEvents chkDay23 As ComControl.ComCheckBox
    Friend WithEvents chkDay22 As ComControl.ComCheckBox
    Friend WithEvents chkDay21 As ComControl.ComCheckBox
    Friend WithEvents chkDay20 As ComControl.ComCheckBox
    Friend WithEvents chkDay19 As ComControl.ComCheckBox
    Friend WithEvents chkDay18 As ComControl.ComCheckBox
    Friend WithEvents chkDay17 As ComControl.ComCheckBox
    Friend WithEvents chkDay16 As ComControl.ComCheckBox
    Friend WithEvents chkDay15 As ComControl.ComCheckBox
    Friend WithEvents chkDay14 As ComControl.ComCheckBox
    Friend WithEvents chkDay13 As ComControl.ComCheckBox
    Friend WithEvents chkDay11 As ComControl.ComCheckBox
    Friend WithEvents chkDay12 As ComControl.ComCheckBox
    Friend WithEvents chkDay10 As ComControl.ComCheckBox
    Friend WithEvents chkDay9 As ComControl.ComCheckBox
    Friend WithEvents chkDay8 As ComControl.ComCheckBox
    Friend WithEvents chkDay7 As ComControl.ComCheckBox
    Friend WithEvents chkDay6 As ComControl.ComCheckBox
    Friend WithEvents chkDay5 As ComControl.ComCheckBox
    Friend WithEvents chkDay4 As ComControl.ComCheckBox
    Friend WithEvents chkDay3 As ComControl.ComCheckBox
    Friend WithEvents chkDay2 As ComControl.ComCheckBox
    Friend WithEvents chkDay1 As ComControl.ComCheckBox
    Friend WithEvents txtDay31 As ComControl.ComEdit
    Friend WithEvents txtDay30 As ComControl.ComEdit
    Friend WithEvents txtDay29 As ComControl.ComEdit
    Friend WithEvents txtDay28 As ComControl.ComEdit
    Friend WithEvents txtDay27 As ComControl.ComEdit
    Friend WithEvents txtDay26 As ComControl.ComEdit
    Friend WithEvents txtDay25 As ComControl.ComEdit
    Friend WithEvents txtDay24 As ComControl.ComEdit
    Friend WithEvents txtDay23 As ComControl.ComEdit
    Friend WithEvents txtDay22 As ComControl.ComEdit
    Friend WithEvents txtDay21 As ComControl.ComEdit
    Friend WithEvents txtDay20 As ComControl.ComEdit
    Friend WithEvents txtDay19 As ComControl.ComEdit
    Friend WithEvents txtDay18 As ComControl.ComEdit
    Friend WithEvents txtDay17 As ComControl.ComEdit
    Friend WithEvents txtDay16 As ComControl.ComEdit
    Friend WithEvents txtDay15 As ComControl.ComEdit
    Friend WithEvents txtDay14 As ComControl.ComEdit
    Friend WithEvents txtDay13 As ComControl.ComEdit
    Friend WithEvents txtDay12 As ComControl.ComEdit
    Friend WithEvents txtDay11 As ComControl.ComEdit
    Friend WithEvents txtDay10 As ComControl.ComEdit
    Friend WithEvents txtDay9 As ComControl.ComEdit
    Friend WithEvents txtDay8 As ComControl.ComEdit
    Friend WithEvents txtDay7 As ComControl.ComEdit
    Friend WithEvents txtDay6 As ComControl.ComEdit
    Friend WithEvents txtDay5 As ComControl.ComEdit
    Friend WithEvents txtDay4 As ComControl.ComEdit
    Friend WithEvents txtDay3 As ComControl.ComEdit
    Friend WithEvents txtDay2 As ComControl.ComEdit
    Friend WithEvents txtDay1 As ComControl.ComEdit
    Friend WithEvents lblWd31 As System.Windows.Forms.Label
    Friend WithEvents lblDay31 As System.Windows.Forms.Label
    Friend WithEvents lblWd30 As System.Windows.Forms.Label
    Friend WithEvents lblDay30 As System.Windows.Forms.Label
    Friend WithEvents lblWd29 As System.Windows.Forms.Label
    Friend WithEvents lblDay29 As System.Windows.Forms.Label
    Friend WithEvents lblWd28 As System.Windows.Forms.Label
    Friend WithEvents lblDay28 As System.Windows.Forms.Label
    Friend WithEvents lblWd27 As System.Windows.Forms.Label
    Friend WithEvents lblDay27 As System.Windows.Forms.Label
    Friend WithEvents lblWd26 As System.Windows.Forms.Label
    Friend WithEvents lblDay26 As System.Windows.Forms.Label
    Friend WithEvents lblWd25 As System.Windows.Forms.Label
    Friend WithEvents lblDay25 As System.Windows.Forms.Label
    Friend WithEvents lblWd24 As System.Windows.Forms.Label
    Friend WithEvents lblDay24 As System.Windows.Forms.Label
    Friend WithEvents lblWd23 As System.Windows.Forms.Label
    Friend WithEvents lblDay23 As System.Windows.Forms.Label
    Friend WithEvents lblWd22 As System.Windows.Forms.Label
    Friend WithEvents lblDay22 As System.Windows.Forms.Label
    Friend WithEvents lblWd21 As System.Windows.Forms.Label
    Friend WithEvents lblDay21 As System.Windows.Forms.Label
    Friend WithEvents lblWd20 As System.Windows.Forms.Label
    Friend WithEvents lblDay20 As System.Windows.Forms.Label
    Friend WithEvents lblWd19 As System.Windows.Forms.Label
    Friend WithEvents lblDay19 As System.Windows.Forms.Label
    Friend WithEvents lblWd18 As System.Windows.Forms.Label
    Friend WithEvents lblDay18 As System.Windows.Forms.Label
    Friend WithEvents lblWd17 As System.Windows.Forms.Label
    Friend WithEvents lblDay17 As System.Windows.Forms.Label
    Friend WithEvents lblWd16 As System.Windows.Forms.Label
    Friend WithEvents lblDay16 As System.Windows.Forms.Label
    Friend WithEvents lblWd15 As System.Windows.Forms.Label
    Friend WithEvents lblDay15 As System.Windows.Forms.Label
    Friend WithEvents lblWd14 As System.Windows.Forms.Label
    Friend WithEvents lblDay14 As System.Windows.Forms.Label
    Friend WithEvents lblWd13 As System.Windows.Forms.Label
    Friend WithEvents lblDay13 As System.Windows.Forms.Label
    Friend WithEvents lblWd12 As System.Windows.Forms.Label
    Friend WithEvents lblDay12 As System.Windows.Forms.Label
    Friend WithEvents lblWd11 As System.Windows.Forms.Label
    Friend WithEvents lblDay11 As System.Windows.Forms.Label
    Friend WithEvents lblWd10 As System.Windows.Forms.Label
    Friend WithEvents lblDay10 As System.Windows.Forms.Label
    Friend WithEvents lblWd9 As System.Windows.Forms.Label
    Friend WithEvents lblDay9 As System.Windows.Forms.Label
    Friend WithEvents lblWd8 As System.Windows.Forms.Label
    Friend WithEvents lblDay8 As System.Windows.Forms.Label
    Friend WithEvents lblWd7 As System.Windows.Forms.Label
    Friend WithEvents lblDay7 As System.Windows.Forms.Label
    Friend WithEvents lblWd6 As System.Windows.Forms.Label
    Friend WithEvents lblDay6 As System.Windows.Forms.Label
    Friend WithEvents lblWd5 As System.Windows.Forms.Label
    Friend WithEvents lblDay5 As System.Windows.Forms.Label
    Friend WithEvents lblWd4 As System.Windows.Forms.Label
    Friend WithEvents lblDay4 As System.Windows.Forms.Label
    Friend WithEvents lblWd3 As System.Windows.Forms.Label
    Friend WithEvents lblDay3 As System.Windows.Forms.Label
    Friend WithEvents lblWd2 As System.Windows.Forms.Label
    Friend WithEvents lblDay2 As System.Windows.Forms.Label
    Friend WithEvents lblWd1 As System.Windows.Forms.Label
    Friend WithEvents lblDay1 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents subPnlDispChg As ComControl.ComHimaSubPanel
    Friend WithEvents rdoList As ComControl.ComRadioButton
    Friend WithEvents rdoCal As ComControl.ComRadioButton
    Friend WithEvents btnEventPlanWR As ComControl.ComHimaButton
    Friend WithEvents pnlDayC1_2 As System.Windows.Forms.Panel
    Friend WithEvents pnlDayC1_1 As System.Windows.Forms.Panel
    Friend WithEvents pnlDayC3_1 As System.Windows.Forms.Panel
    Friend WithEvents pnlDayC2_1 As System.Windows.Forms.Panel
    Friend WithEvents pnlDayC1_7 As System.Windows.Forms.Panel
    Friend WithEvents pnlDayC1_6 As System.Windows.Forms.Panel
    Friend WithEvents pnlDayC1_5 As System.Windows.Forms.Panel
    Friend WithEvents pnlDayC1_4 As System.Windows.Forms.Panel
    Friend WithEvents pnlDayC1_3 As System.Windows.Forms.Panel
    Friend WithEvents pnlDayC6_1 As System.Windows.Forms.Panel
    Friend WithEvents pnlDayC4_1 As System.Windows.Forms.Panel
    Friend WithEvents pnlDayC6_5 As System.Windows.Forms.Panel
    Friend WithEvents pnlDayC6_4 As System.Windows.Forms.Panel
    Friend WithEvents pnlDayC5_5 As System.Windows.Forms.Panel
    Friend WithEvents pnlDayC6_3 As System.Windows.Forms.Panel
    Friend WithEvents pnlDayC4_5 As System.Windows.Forms.Panel
    Friend WithEvents pnlDayC5_4 As System.Windows.Forms.Panel
    Friend WithEvents pnlDayC3_5 As System.Windows.Forms.Panel
    Friend WithEvents pnlDayC2_5 As System.Windows.Forms.Panel
    Friend WithEvents pnlDayC4_4 As System.Windows.Forms.Panel
    Friend WithEvents pnlDayC5_3 As System.Windows.Forms.Panel
    Friend WithEvents pnlDayC3_4 As System.Windows.Forms.Panel
    Friend WithEvents pnlDayC6_2 As System.Windows.Forms.Panel
    Friend WithEvents pnlDayC2_4 As System.Windows.Forms.Panel
    Friend WithEvents pnlDayC4_3 As System.Windows.Forms.Panel
    Friend WithEvents pnlDayC3_3 As System.Windows.Forms.Panel
End Class
