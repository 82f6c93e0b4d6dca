namespace PRJ_JisuIchiran
{
    partial class F_WHERE
    {
        private void InitializeComponent()
        {
            this.rdoGakkyu = new System.Windows.Forms.RadioButton();
            this.rdoHani = new System.Windows.Forms.RadioButton();
            this.lblFrom = new System.Windows.Forms.Label();
            this.cmbFrom = new System.Windows.Forms.ComboBox();
            this.lblTo = new System.Windows.Forms.Label();
            this.cmbTo = new System.Windows.Forms.ComboBox();
            this.btnOK = new System.Windows.Forms.Button();
            this.btnCancel = new System.Windows.Forms.Button();
            this.SuspendLayout();
            //
            // rdoGakkyu
            //
            this.rdoGakkyu.AutoSize = true;
            this.rdoGakkyu.Location = new System.Drawing.Point(20, 50);
            this.rdoGakkyu.Name = "rdoGakkyu";
            this.rdoGakkyu.TabIndex = 0;
            this.rdoGakkyu.Text = "一覧で選択している行";
            //
            // rdoHani
            //
            this.rdoHani.AutoSize = true;
            this.rdoHani.Location = new System.Drawing.Point(20, 80);
            this.rdoHani.Name = "rdoHani";
            this.rdoHani.TabIndex = 1;
            this.rdoHani.Text = "範囲を指定";
            this.rdoHani.CheckedChanged += new System.EventHandler(this.rdoHani_CheckedChanged);
            //
            // lblFrom
            //
            this.lblFrom.AutoSize = true;
            this.lblFrom.Location = new System.Drawing.Point(44, 114);
            this.lblFrom.Name = "lblFrom";
            this.lblFrom.Text = "最初";
            //
            // cmbFrom
            //
            this.cmbFrom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            this.cmbFrom.Location = new System.Drawing.Point(90, 110);
            this.cmbFrom.Name = "cmbFrom";
            this.cmbFrom.Size = new System.Drawing.Size(300, 24);
            this.cmbFrom.TabIndex = 2;
            //
            // lblTo
            //
            this.lblTo.AutoSize = true;
            this.lblTo.Location = new System.Drawing.Point(44, 144);
            this.lblTo.Name = "lblTo";
            this.lblTo.Text = "最後";
            //
            // cmbTo
            //
            this.cmbTo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            this.cmbTo.Location = new System.Drawing.Point(90, 140);
            this.cmbTo.Name = "cmbTo";
            this.cmbTo.Size = new System.Drawing.Size(300, 24);
            this.cmbTo.TabIndex = 3;
            //
            // btnOK
            //
            this.btnOK.Location = new System.Drawing.Point(190, 186);
            this.btnOK.Name = "btnOK";
            this.btnOK.Size = new System.Drawing.Size(95, 30);
            this.btnOK.TabIndex = 4;
            this.btnOK.Text = "OK";
            this.btnOK.Click += new System.EventHandler(this.btnOK_Click);
            //
            // btnCancel
            //
            this.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel;
            this.btnCancel.Location = new System.Drawing.Point(295, 186);
            this.btnCancel.Name = "btnCancel";
            this.btnCancel.Size = new System.Drawing.Size(95, 30);
            this.btnCancel.TabIndex = 5;
            this.btnCancel.Text = "キャンセル";
            //
            // F_WHERE
            //
            this.AcceptButton = this.btnOK;
            this.CancelButton = this.btnCancel;
            this.ClientSize = new System.Drawing.Size(410, 230);
            this.Controls.Add(this.rdoGakkyu);
            this.Controls.Add(this.rdoHani);
            this.Controls.Add(this.lblFrom);
            this.Controls.Add(this.cmbFrom);
            this.Controls.Add(this.lblTo);
            this.Controls.Add(this.cmbTo);
            this.Controls.Add(this.btnOK);
            this.Controls.Add(this.btnCancel);
            this.Name = "F_WHERE";
            this.Text = "出力範囲";
            this.ResumeLayout(false);
        }

        internal System.Windows.Forms.RadioButton rdoGakkyu;
        internal System.Windows.Forms.RadioButton rdoHani;
        private System.Windows.Forms.Label lblFrom;
        internal System.Windows.Forms.ComboBox cmbFrom;
        private System.Windows.Forms.Label lblTo;
        internal System.Windows.Forms.ComboBox cmbTo;
        internal System.Windows.Forms.Button btnOK;
        internal System.Windows.Forms.Button btnCancel;
    }
}
