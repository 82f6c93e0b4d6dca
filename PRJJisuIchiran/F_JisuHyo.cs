using System;
using System.Data;
using System.Windows.Forms;

namespace PRJ_JisuIchiran
{
    /// <summary>
    /// The class-hours list: the signed-in teacher's plan, classes and pupils with their own plan
    /// in lstNenClass, a range of months, and the Excel output of the standard hours, the hours
    /// held, the hours remaining and the progress of each subject.
    /// </summary>
    public partial class F_JisuHyo : ComControl.ComHimaFormC
    {
        /// <summary>The Excel template, in ComShare.GL.Path.P_TEMPLATE.</summary>
        private const string EXL_TMP_FILE = "JisuIchiran.xlsx";
        /// <summary>The proposed file name: {0} is the row, or the first and last rows.</summary>
        private const string EXL_SAVE_FILE = "時数一覧表（{0}）.xlsx";

        // The cells of the template's sheet: the head, then one line per slot from EXL_FIRST_ROW
        // with the subject group in column A, the subject in B and the figures in C to N.
        private const string EXL_TITLE = "A1";
        private const string EXL_CLASS = "A2";
        private const string EXL_DATE = "L2";
        private const string EXL_TEACHER = "A3";
        private const string EXL_MONTH = "C5";
        private const string EXL_GAKI = "G5";
        private const int EXL_FIRST_ROW = 7;
        private static readonly string[] EXL_FIGURES = { "MHyouzyun", "MZissi", "MNokori", "MSintyoku", "GHyouzyun", "GZissi", "GNokori", "GSintyoku", "NHyouzyun", "NZissi", "NNokori", "NSintyoku" };

        /// <summary>The signed-in teacher's period settings: the hours a lesson counts.</summary>
        private ComTeacher.TC_PERIOD D_TC_PERIOD;

        public F_JisuHyo()
        {
            InitializeComponent();
        }

        protected override void ModuleInitialize()
        {
            btnPrint.Visible = false;
            pnlRight.Visible = false;
            SetMonthCombo(cmbFromMonth, 4);
            SetMonthCombo(cmbToMonth, DateTime.Today.Month);

            var info = ComDB.DBGlobal.G_TC.D_TC_INFO;
            string tanninsya = ComShare.CS.InputCharTypeExtend.ToID(ComShare.CS.clsCst.先生区分.担任者);
            string jido = ComShare.CS.InputCharTypeExtend.ToID(ComShare.CS.clsCst.先生区分.児童生徒);
            var dt = new DataTable();
            foreach (string name in new[] { "Nen", "Kumi", "ClassId", "JidoId", "JidoNm", "TeacherId", "TeacherNm", "TeacherKbn", "Gakisei", "HyoujiNM3" })
            {
                dt.Columns.Add(name, typeof(string));
            }
            dt.Rows.Add(0, "", "", "", "", info.TeacherId, info.TeacherNm, tanninsya, info.Gakisei, info.TeacherNm + "先生の計画");
            ComDB.DBGlobal.G_DB.Connect();
            try
            {
                D_TC_PERIOD = new ComTeacher.LIST_TC_PERIOD(ComDB.DBGlobal.G_DB, info.TeacherId).FindData();
                foreach (ComTeacher.TC_CLASS cls in ComDB.DBGlobal.G_TC.L_TC_CLASS.LIST)
                {
                    string kumi = cls.Nen + "年 " + cls.Kumi + "組";
                    dt.Rows.Add(cls.Nen, cls.Kumi, cls.ClassId, "", "", info.TeacherId, info.TeacherNm, jido, info.Gakisei, kumi);
                    foreach (DataRow pupil in ComDB.DBGlobal.G_DB.FillParam("SELECT JidoId, JidoNm FROM M_JIDO WHERE ClassId = @p0 AND KojinFlg = 1 ORDER BY JidoId", cls.ClassId).Rows)
                    {
                        dt.Rows.Add(cls.Nen, cls.Kumi, cls.ClassId, pupil["JidoId"], pupil["JidoNm"], info.TeacherId, info.TeacherNm, jido, info.Gakisei, kumi + " " + pupil["JidoNm"]);
                    }
                }
            }
            finally
            {
                ComDB.DBGlobal.G_DB.DisConnect(true);
            }
            lstNenClass.DisplayMember = "HyoujiNM3";
            lstNenClass.DataSource = dt;
        }

        /// <summary>The months of the school year, April to March; the value is the month as text.</summary>
        private static void SetMonthCombo(ComboBox cmb, int month)
        {
            var dt = new DataTable();
            dt.Columns.Add("Value", typeof(string));
            dt.Columns.Add("Text", typeof(string));
            foreach (int m in new[] { 4, 5, 6, 7, 8, 9, 10, 11, 12, 1, 2, 3 })
            {
                dt.Rows.Add(m.ToString(), m + "月");
            }
            cmb.ValueMember = "Value";
            cmb.DisplayMember = "Text";
            cmb.DataSource = dt;
            cmb.SelectedValue = month.ToString();
        }

        protected override void OnExcelButton()
        {
            ProcExcel();
        }

        /// <summary>Writes one sheet per row of GetPrintData into the copied template at path.</summary>
        private void MakeExcelFile(string path, int rptKbn, int fromID, int toID, int gakisei)
        {
            DataTable dt = GetPrintData(rptKbn, fromID, toID);
            int gaki = ComShare.GL.clsGlobal.G_Gaki;
            string gakiNm = gakisei == 2 ? (gaki == 1 ? "前期" : "後期") : gaki + "学期";
            XlsCreator1.OpenBook(path, "");
            for (int i = 1; i < dt.Rows.Count; i++)
            {
                XlsCreator1.CopySheet(0);
            }
            for (int i = 0; i < dt.Rows.Count; i++)
            {
                DataRow dr = dt.Rows[i];
                XlsCreator1.SheetNo = i;
                XlsCreator1.SheetName = dr["SheetNm"].ToString();
                XlsCreator1.Cell(EXL_TITLE).Value = ComShare.GL.clsGlobal.G_Wareki + "　時数一覧表";
                XlsCreator1.Cell(EXL_CLASS).Value = dr["ClassNm"].ToString();
                XlsCreator1.Cell(EXL_DATE).Value = dr["OutputDate"].ToString();
                XlsCreator1.Cell(EXL_TEACHER).Value = "担当：" + dr["Teacher"];
                XlsCreator1.Cell(EXL_MONTH).Value = cmbFromMonth.Text + "～" + cmbToMonth.Text;
                XlsCreator1.Cell(EXL_GAKI).Value = gakiNm;
                int count = int.Parse(dr["KamokuCount"].ToString());
                for (int slot = 1; slot <= count; slot++)
                {
                    string row = (EXL_FIRST_ROW + slot - 1).ToString();
                    if (dr["Kamoku" + slot].ToString() == "")
                    {
                        // A subject alone, or the grand total, fills both name columns.
                        XlsCreator1.Cell("A" + row).Value = dr["Subject" + slot].ToString();
                        XlsCreator1.CellMerge("A" + row + ":B" + row);
                    }
                    else
                    {
                        // The group's subject name spans its sub-subjects and its total.
                        if (dr["SubFlag" + slot].ToString() == "1")
                        {
                            XlsCreator1.Cell("A" + row).Value = dr["Kamoku" + slot].ToString();
                            XlsCreator1.CellMerge("A" + row + ":A" + (EXL_FIRST_ROW + slot + int.Parse(dr["SubCount" + slot].ToString()) - 2));
                        }
                        XlsCreator1.Cell("B" + row).Value = dr["Subject" + slot].ToString();
                    }
                    for (int c = 0; c < EXL_FIGURES.Length; c++)
                    {
                        XlsCreator1.Cell((char)('C' + c) + row).Value = dr[EXL_FIGURES[c] + slot].ToString();
                    }
                }
            }
            XlsCreator1.CloseBook(true);
        }

        /// <summary>Writes an hours figure into its column as text ("12", "4.5", "-2").</summary>
        private void SetJisuu(DataRow row, string column, decimal hours)
        {
            row[column] = hours.ToString("0.#");
        }

        /// <summary>The percentage of an achievement value (held / standard): rounded to a whole
        /// number, or cut to one when round is false.</summary>
        private decimal SintyokuWaru(decimal value, bool round)
        {
            decimal percent = value * 100;
            return round ? Math.Round(percent, 0, MidpointRounding.AwayFromZero) : Math.Truncate(percent);
        }
    }
}
