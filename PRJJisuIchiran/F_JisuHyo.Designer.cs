namespace PRJ_JisuIchiran
{
    partial class F_JisuHyo
    {
        private System.ComponentModel.IContainer components = null;

        protected override void Dispose(bool disposing)
        {
            if (disposing && components != null)
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        private void InitializeComponent()
        {
            this.components = new System.ComponentModel.Container();
            this.lblNenClass = new System.Windows.Forms.Label();
            this.lstNenClass = new System.Windows.Forms.ListBox();
            this.lblMonth = new System.Windows.Forms.Label();
            this.cmbFromMonth = new System.Windows.Forms.ComboBox();
            this.lblKara = new System.Windows.Forms.Label();
            this.cmbToMonth = new System.Windows.Forms.ComboBox();
            this.XlsCreator1 = new ComControl.ComExcel(this.components);
            this.SuspendLayout();
            //
            // lblNenClass
            //
            this.lblNenClass.AutoSize = true;
            this.lblNenClass.Location = new System.Drawing.Point(20, 12);
            this.lblNenClass.Name = "lblNenClass";
            this.lblNenClass.Text = "計画・学級・児童";
            //
            // lstNenClass
            //
            this.lstNenClass.Font = new System.Drawing.Font(System.Drawing.SystemFonts.DefaultFont.FontFamily, 12F);
            this.lstNenClass.IntegralHeight = false;
            this.lstNenClass.Location = new System.Drawing.Point(20, 36);
            this.lstNenClass.Name = "lstNenClass";
            this.lstNenClass.Size = new System.Drawing.Size(420, 480);
            this.lstNenClass.TabIndex = 0;
            //
            // lblMonth
            //
            this.lblMonth.AutoSize = true;
            this.lblMonth.Location = new System.Drawing.Point(470, 12);
            this.lblMonth.Name = "lblMonth";
            this.lblMonth.Text = "集計する月";
            //
            // cmbFromMonth
            //
            this.cmbFromMonth.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            this.cmbFromMonth.Location = new System.Drawing.Point(470, 36);
            this.cmbFromMonth.Name = "cmbFromMonth";
            this.cmbFromMonth.Size = new System.Drawing.Size(80, 24);
            this.cmbFromMonth.TabIndex = 1;
            //
            // lblKara
            //
            this.lblKara.AutoSize = true;
            this.lblKara.Location = new System.Drawing.Point(558, 40);
            this.lblKara.Name = "lblKara";
            this.lblKara.Text = "～";
            //
            // cmbToMonth
            //
            this.cmbToMonth.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            this.cmbToMonth.Location = new System.Drawing.Point(585, 36);
            this.cmbToMonth.Name = "cmbToMonth";
            this.cmbToMonth.Size = new System.Drawing.Size(80, 24);
            this.cmbToMonth.TabIndex = 2;
            //
            // F_JisuHyo
            //
            this.pnlFill.Controls.Add(this.lblNenClass);
            this.pnlFill.Controls.Add(this.lstNenClass);
            this.pnlFill.Controls.Add(this.lblMonth);
            this.pnlFill.Controls.Add(this.cmbFromMonth);
            this.pnlFill.Controls.Add(this.lblKara);
            this.pnlFill.Controls.Add(this.cmbToMonth);
            this.Name = "F_JisuHyo";
            this.Text = "時数一覧";
            this.Title = "時数一覧";
            this.ResumeLayout(false);
        }

        private System.Windows.Forms.Label lblNenClass;
        internal System.Windows.Forms.ListBox lstNenClass;
        private System.Windows.Forms.Label lblMonth;
        internal System.Windows.Forms.ComboBox cmbFromMonth;
        private System.Windows.Forms.Label lblKara;
        internal System.Windows.Forms.ComboBox cmbToMonth;
        private ComControl.ComExcel XlsCreator1;
    }
}
