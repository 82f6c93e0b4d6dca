using System;
using System.Data;
using System.Linq;
using System.Windows.Forms;

namespace PRJ_JisuIchiran
{
    /// <summary>
    /// The range dialog of the class-hours list: the row selected in the list (学級数分印刷), or a
    /// first and last row of the list's rows dt1 (範囲指定印刷). OK gives the kind and the row
    /// positions; Cancel gives DialogResult.Cancel.
    /// </summary>
    public partial class F_WHERE : ComControl.ComHimaSubForm
    {
        /// <summary>The list's rows (a copy of its table).</summary>
        public DataTable dt1;
        /// <summary>True for printing, false for Excel output.</summary>
        public bool PrintMode;
        /// <summary>The first row position in the list.</summary>
        public int FromID;
        /// <summary>The last row position in the list.</summary>
        public int ToID;
        public ComShare.CS.clsCst.rptKbn SelectRptKbn;

        public F_WHERE()
        {
            InitializeComponent();
        }

        protected override void OnLoad(EventArgs e)
        {
            TitleString = PrintMode ? "印刷する範囲" : "Excelに出力する範囲";
            cmbFrom.DisplayMember = "HyoujiNM3";
            cmbTo.DisplayMember = "HyoujiNM3";
            cmbFrom.DataSource = new DataView(dt1);
            cmbTo.DataSource = new DataView(dt1);
            cmbTo.SelectedIndex = dt1.Rows.Count - 1;
            rdoGakkyu.Checked = true;
            rdoHani_CheckedChanged(rdoHani, EventArgs.Empty);
            base.OnLoad(e);
        }

        private void rdoHani_CheckedChanged(object sender, EventArgs e)
        {
            cmbFrom.Enabled = rdoHani.Checked;
            cmbTo.Enabled = rdoHani.Checked;
        }

        private void btnOK_Click(object sender, EventArgs e)
        {
            if (rdoGakkyu.Checked)
            {
                SelectRptKbn = ComShare.CS.clsCst.rptKbn.学級数分印刷;
                FromID = Application.OpenForms.OfType<F_JisuHyo>().First().lstNenClass.SelectedIndex;
                ToID = FromID;
            }
            else
            {
                SelectRptKbn = ComShare.CS.clsCst.rptKbn.範囲指定印刷;
                FromID = Math.Min(cmbFrom.SelectedIndex, cmbTo.SelectedIndex);
                ToID = Math.Max(cmbFrom.SelectedIndex, cmbTo.SelectedIndex);
            }
            DialogResult = DialogResult.OK;
        }
    }
}
