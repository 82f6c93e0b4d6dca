<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_Settei
    Inherits ComControl.ComHimaSubForm

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_Settei))
        Me.cmsMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmCat = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmCopy = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmPaste = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmClear = New System.Windows.Forms.ToolStripMenuItem()
        Me.rdbWriteTable = New ComControl.ComRadioButton()
        Me.rdbReadTable = New ComControl.ComRadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.chkmon4 = New ComControl.ComCheckBox()
        Me.chkmon5 = New ComControl.ComCheckBox()
        Me.chkmon6 = New ComControl.ComCheckBox()
        Me.chkmon7 = New ComControl.ComCheckBox()
        Me.chkmon8 = New ComControl.ComCheckBox()
        Me.chkmon9 = New ComControl.ComCheckBox()
        Me.chkmon3 = New ComControl.ComCheckBox()
        Me.chkmon2 = New ComControl.ComCheckBox()
        Me.chkmon1 = New ComControl.ComCheckBox()
        Me.chkmon12 = New ComControl.ComCheckBox()
        Me.chkmon11 = New ComControl.ComCheckBox()
        Me.chkmon10 = New ComControl.ComCheckBox()
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.cmbTeacherId = New ComControl.ComClassicComboBox()
        Me.btnCancel = New ComControl.ComHimaButton()
        Me.btnOk = New ComControl.ComHimaButton()
        Me.cmsMenu.SuspendLayout()
        Me.pnlMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmsMenu
        '
        Me.cmsMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmCat, Me.tsmCopy, Me.tsmPaste, Me.tsmClear})
        Me.cmsMenu.Name = "cmsSyuuan"
        Me.cmsMenu.Size = New System.Drawing.Size(125, 92)
        '
        'tsmCat
        '
        Me.tsmCat.Name = "tsmCat"
        Me.tsmCat.Size = New System.Drawing.Size(124, 22)
        Me.tsmCat.Text = "切り取り"
        '
        'tsmCopy
        '
        Me.tsmCopy.Name = "tsmCopy"
        Me.tsmCopy.Size = New System.Drawing.Size(124, 22)
        Me.tsmCopy.Text = "コピー"
        '
        'tsmPaste
        '
        Me.tsmPaste.Name = "tsmPaste"
        Me.tsmPaste.Size = New System.Drawing.Size(124, 22)
        Me.tsmPaste.Text = "貼り付け"
        '
        'tsmClear
        '
        Me.tsmClear.Name = "tsmClear"
        Me.tsmClear.Size = New System.Drawing.Size(124, 22)
        Me.tsmClear.Text = "クリア"
        '
        'rdbWriteTable
        '
        Me.rdbWriteTable.AutoSize = True
        Me.rdbWriteTable.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdbWriteTable.Location = New System.Drawing.Point(6, 8)
        Me.rdbWriteTable.Name = "rdbWriteTable"
        Me.rdbWriteTable.Size = New System.Drawing.Size(227, 23)
        Me.rdbWriteTable.TabIndex = 382
        Me.rdbWriteTable.TabStop = True
        Me.rdbWriteTable.Text = "行事予定表の書き出し"
        Me.rdbWriteTable.UseVisualStyleBackColor = True
        '
        'rdbReadTable
        '
        Me.rdbReadTable.AutoSize = True
        Me.rdbReadTable.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdbReadTable.Location = New System.Drawing.Point(6, 49)
        Me.rdbReadTable.Name = "rdbReadTable"
        Me.rdbReadTable.Size = New System.Drawing.Size(227, 23)
        Me.rdbReadTable.TabIndex = 383
        Me.rdbReadTable.TabStop = True
        Me.rdbReadTable.Text = "行事予定表の読み込み"
        Me.rdbReadTable.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(28, 96)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(35, 13)
        Me.Label1.TabIndex = 384
        Me.Label1.Text = "月："
        '
        'chkmon4
        '
        Me.chkmon4.AutoSize = True
        Me.chkmon4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chkmon4.Location = New System.Drawing.Point(62, 95)
        Me.chkmon4.Name = "chkmon4"
        Me.chkmon4.Size = New System.Drawing.Size(54, 17)
        Me.chkmon4.TabIndex = 385
        Me.chkmon4.Text = "４月"
        Me.chkmon4.UseVisualStyleBackColor = True
        '
        'chkmon5
        '
        Me.chkmon5.AutoSize = True
        Me.chkmon5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chkmon5.Location = New System.Drawing.Point(139, 95)
        Me.chkmon5.Name = "chkmon5"
        Me.chkmon5.Size = New System.Drawing.Size(54, 17)
        Me.chkmon5.TabIndex = 386
        Me.chkmon5.Text = "５月"
        Me.chkmon5.UseVisualStyleBackColor = True
        '
        'chkmon6
        '
        Me.chkmon6.AutoSize = True
        Me.chkmon6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chkmon6.Location = New System.Drawing.Point(216, 95)
        Me.chkmon6.Name = "chkmon6"
        Me.chkmon6.Size = New System.Drawing.Size(54, 17)
        Me.chkmon6.TabIndex = 387
        Me.chkmon6.Text = "６月"
        Me.chkmon6.UseVisualStyleBackColor = True
        '
        'chkmon7
        '
        Me.chkmon7.AutoSize = True
        Me.chkmon7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chkmon7.Location = New System.Drawing.Point(293, 95)
        Me.chkmon7.Name = "chkmon7"
        Me.chkmon7.Size = New System.Drawing.Size(54, 17)
        Me.chkmon7.TabIndex = 388
        Me.chkmon7.Text = "７月"
        Me.chkmon7.UseVisualStyleBackColor = True
        '
        'chkmon8
        '
        Me.chkmon8.AutoSize = True
        Me.chkmon8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chkmon8.Location = New System.Drawing.Point(370, 95)
        Me.chkmon8.Name = "chkmon8"
        Me.chkmon8.Size = New System.Drawing.Size(54, 17)
        Me.chkmon8.TabIndex = 389
        Me.chkmon8.Text = "８月"
        Me.chkmon8.UseVisualStyleBackColor = True
        '
        'chkmon9
        '
        Me.chkmon9.AutoSize = True
        Me.chkmon9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chkmon9.Location = New System.Drawing.Point(447, 95)
        Me.chkmon9.Name = "chkmon9"
        Me.chkmon9.Size = New System.Drawing.Size(54, 17)
        Me.chkmon9.TabIndex = 390
        Me.chkmon9.Text = "９月"
        Me.chkmon9.UseVisualStyleBackColor = True
        '
        'chkmon3
        '
        Me.chkmon3.AutoSize = True
        Me.chkmon3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chkmon3.Location = New System.Drawing.Point(447, 136)
        Me.chkmon3.Name = "chkmon3"
        Me.chkmon3.Size = New System.Drawing.Size(54, 17)
        Me.chkmon3.TabIndex = 396
        Me.chkmon3.Text = "３月"
        Me.chkmon3.UseVisualStyleBackColor = True
        '
        'chkmon2
        '
        Me.chkmon2.AutoSize = True
        Me.chkmon2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chkmon2.Location = New System.Drawing.Point(370, 136)
        Me.chkmon2.Name = "chkmon2"
        Me.chkmon2.Size = New System.Drawing.Size(54, 17)
        Me.chkmon2.TabIndex = 395
        Me.chkmon2.Text = "２月"
        Me.chkmon2.UseVisualStyleBackColor = True
        '
        'chkmon1
        '
        Me.chkmon1.AutoSize = True
        Me.chkmon1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chkmon1.Location = New System.Drawing.Point(293, 136)
        Me.chkmon1.Name = "chkmon1"
        Me.chkmon1.Size = New System.Drawing.Size(54, 17)
        Me.chkmon1.TabIndex = 394
        Me.chkmon1.Text = "１月"
        Me.chkmon1.UseVisualStyleBackColor = True
        '
        'chkmon12
        '
        Me.chkmon12.AutoSize = True
        Me.chkmon12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chkmon12.Location = New System.Drawing.Point(216, 136)
        Me.chkmon12.Name = "chkmon12"
        Me.chkmon12.Size = New System.Drawing.Size(68, 17)
        Me.chkmon12.TabIndex = 393
        Me.chkmon12.Text = "１２月"
        Me.chkmon12.UseVisualStyleBackColor = True
        '
        'chkmon11
        '
        Me.chkmon11.AutoSize = True
        Me.chkmon11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chkmon11.Location = New System.Drawing.Point(139, 136)
        Me.chkmon11.Name = "chkmon11"
        Me.chkmon11.Size = New System.Drawing.Size(68, 17)
        Me.chkmon11.TabIndex = 392
        Me.chkmon11.Text = "１１月"
        Me.chkmon11.UseVisualStyleBackColor = True
        '
        'chkmon10
        '
        Me.chkmon10.AutoSize = True
        Me.chkmon10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chkmon10.Location = New System.Drawing.Point(62, 136)
        Me.chkmon10.Name = "chkmon10"
        Me.chkmon10.Size = New System.Drawing.Size(68, 17)
        Me.chkmon10.TabIndex = 391
        Me.chkmon10.Text = "１０月"
        Me.chkmon10.UseVisualStyleBackColor = True
        '
        'pnlMain
        '
        Me.pnlMain.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.pnlMain.Controls.Add(Me.cmbTeacherId)
        Me.pnlMain.Controls.Add(Me.rdbWriteTable)
        Me.pnlMain.Controls.Add(Me.rdbReadTable)
        Me.pnlMain.Controls.Add(Me.chkmon3)
        Me.pnlMain.Controls.Add(Me.chkmon4)
        Me.pnlMain.Controls.Add(Me.chkmon2)
        Me.pnlMain.Controls.Add(Me.chkmon5)
        Me.pnlMain.Controls.Add(Me.chkmon1)
        Me.pnlMain.Controls.Add(Me.chkmon6)
        Me.pnlMain.Controls.Add(Me.chkmon12)
        Me.pnlMain.Controls.Add(Me.chkmon7)
        Me.pnlMain.Controls.Add(Me.chkmon11)
        Me.pnlMain.Controls.Add(Me.chkmon8)
        Me.pnlMain.Controls.Add(Me.chkmon10)
        Me.pnlMain.Controls.Add(Me.chkmon9)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Location = New System.Drawing.Point(4, 38)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(534, 170)
        Me.pnlMain.TabIndex = 397
        '
        'cmbTeacherId
        '
        Me.cmbTeacherId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTeacherId.DropDownWidth = 120
        Me.cmbTeacherId.FirstBrank = False
        Me.cmbTeacherId.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbTeacherId.IntegralHeight = False
        Me.cmbTeacherId.ItemHeight = 15
        Me.cmbTeacherId.Location = New System.Drawing.Point(245, 49)
        Me.cmbTeacherId.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.cmbTeacherId.MoveType = ComControl.ComClassicComboBox.遷移タイプ.虹彩ひまわり
        Me.cmbTeacherId.Name = "cmbTeacherId"
        Me.cmbTeacherId.Size = New System.Drawing.Size(263, 23)
        Me.cmbTeacherId.TabIndex = 384
        Me.cmbTeacherId.Value = ""
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.AutoValidate = System.Windows.Forms.AutoValidate.EnablePreventFocusChange
        Me.btnCancel.BackColor = System.Drawing.Color.Transparent
        Me.btnCancel.ImageName = "ポップアップキャンセル"
        Me.btnCancel.Location = New System.Drawing.Point(293, 220)
        Me.btnCancel.Margin = New System.Windows.Forms.Padding(20, 25, 20, 25)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(113, 33)
        Me.btnCancel.TabIndex = 399
        '
        'btnOk
        '
        Me.btnOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOk.AutoValidate = System.Windows.Forms.AutoValidate.EnablePreventFocusChange
        Me.btnOk.BackColor = System.Drawing.Color.Transparent
        Me.btnOk.ImageName = "ポップアップOK"
        Me.btnOk.Location = New System.Drawing.Point(149, 220)
        Me.btnOk.Margin = New System.Windows.Forms.Padding(11, 12, 11, 12)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(113, 33)
        Me.btnOk.TabIndex = 398
        '
        'F_Settei
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(542, 266)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.pnlMain)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IconImage = "書出読込"
        Me.Name = "F_Settei"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.Text = "行事予定表の書出・読込"
        Me.TitleBackColor = ComControl.ComHimaSubForm.タイトルカラー.緑
        Me.TitleString = "行事予定表の書出・読込"
        Me.cmsMenu.ResumeLayout(False)
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmsMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmCat As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmCopy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmPaste As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmClear As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents rdbWriteTable As ComControl.ComRadioButton
    Friend WithEvents rdbReadTable As ComControl.ComRadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents chkmon4 As ComControl.ComCheckBox
    Friend WithEvents chkmon5 As ComControl.ComCheckBox
    Friend WithEvents chkmon6 As ComControl.ComCheckBox
    Friend WithEvents chkmon7 As ComControl.ComCheckBox
    Friend WithEvents chkmon8 As ComControl.ComCheckBox
    Friend WithEvents chkmon9 As ComControl.ComCheckBox
    Friend WithEvents chkmon3 As ComControl.ComCheckBox
    Friend WithEvents chkmon2 As ComControl.ComCheckBox
    Friend WithEvents chkmon1 As ComControl.ComCheckBox
    Friend WithEvents chkmon12 As ComControl.ComCheckBox
    Friend WithEvents chkmon11 As ComControl.ComCheckBox
    Friend WithEvents chkmon10 As ComControl.ComCheckBox
    Friend WithEvents pnlMain As System.Windows.Forms.Panel
    Friend WithEvents btnCancel As ComControl.ComHimaButton
    Friend WithEvents btnOk As ComControl.ComHimaButton
    Friend WithEvents cmbTeacherId As ComControl.ComClassicComboBox
End Class
