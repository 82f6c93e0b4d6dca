<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_Where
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
        Me.lblMonth = New System.Windows.Forms.Label()
        Me.rdbMonth = New ComControl.ComRadioButton()
        Me.rdbB4 = New ComControl.ComRadioButton()
        Me.pnlFnc = New ComControl.ComHimaSubPanel()
        Me.pnlYear = New System.Windows.Forms.Panel()
        Me.rdbShimo = New ComControl.ComRadioButton()
        Me.rdbKami = New ComControl.ComRadioButton()
        Me.rdbA4 = New ComControl.ComRadioButton()
        Me.btnCancel = New ComControl.ComHimaButton()
        Me.btnOk = New ComControl.ComHimaButton()
        Me.XlsCreator1 = New ComControl.ComExcel(Me.components)
        Me.pnlFnc.SuspendLayout()
        Me.pnlYear.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblMonth
        '
        Me.lblMonth.AutoSize = True
        Me.lblMonth.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMonth.Location = New System.Drawing.Point(111, 42)
        Me.lblMonth.Name = "lblMonth"
        Me.lblMonth.Size = New System.Drawing.Size(49, 13)
        Me.lblMonth.TabIndex = 384
        Me.lblMonth.Text = "(一覧)"
        '
        'rdbMonth
        '
        Me.rdbMonth.AutoSize = True
        Me.rdbMonth.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdbMonth.Location = New System.Drawing.Point(24, 37)
        Me.rdbMonth.Name = "rdbMonth"
        Me.rdbMonth.Size = New System.Drawing.Size(73, 19)
        Me.rdbMonth.TabIndex = 382
        Me.rdbMonth.TabStop = True
        Me.rdbMonth.Text = "月　間"
        Me.rdbMonth.UseVisualStyleBackColor = True
        '
        'rdbB4
        '
        Me.rdbB4.AutoSize = True
        Me.rdbB4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdbB4.Location = New System.Drawing.Point(24, 64)
        Me.rdbB4.Name = "rdbB4"
        Me.rdbB4.Size = New System.Drawing.Size(137, 19)
        Me.rdbB4.TabIndex = 383
        Me.rdbB4.TabStop = True
        Me.rdbB4.Text = "年　間　【B4】"
        Me.rdbB4.UseVisualStyleBackColor = True
        '
        'pnlFnc
        '
        Me.pnlFnc.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.pnlFnc.Controls.Add(Me.pnlYear)
        Me.pnlFnc.Controls.Add(Me.rdbA4)
        Me.pnlFnc.Controls.Add(Me.rdbMonth)
        Me.pnlFnc.Controls.Add(Me.rdbB4)
        Me.pnlFnc.Controls.Add(Me.lblMonth)
        Me.pnlFnc.Font = New System.Drawing.Font("メイリオ", 11.0!, System.Drawing.FontStyle.Bold)
        Me.pnlFnc.Location = New System.Drawing.Point(4, 38)
        Me.pnlFnc.Name = "pnlFnc"
        Me.pnlFnc.Padding = New System.Windows.Forms.Padding(10)
        Me.pnlFnc.Size = New System.Drawing.Size(350, 137)
        Me.pnlFnc.TabIndex = 399
        Me.pnlFnc.Title = "形式の選択"
        '
        'pnlYear
        '
        Me.pnlYear.Controls.Add(Me.rdbShimo)
        Me.pnlYear.Controls.Add(Me.rdbKami)
        Me.pnlYear.Location = New System.Drawing.Point(189, 92)
        Me.pnlYear.Name = "pnlYear"
        Me.pnlYear.Size = New System.Drawing.Size(157, 35)
        Me.pnlYear.TabIndex = 385
        '
        'rdbShimo
        '
        Me.rdbShimo.Appearance = System.Windows.Forms.Appearance.Button
        Me.rdbShimo.BackColor = System.Drawing.SystemColors.Control
        Me.rdbShimo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdbShimo.Location = New System.Drawing.Point(79, 1)
        Me.rdbShimo.Name = "rdbShimo"
        Me.rdbShimo.Size = New System.Drawing.Size(71, 28)
        Me.rdbShimo.TabIndex = 387
        Me.rdbShimo.TabStop = True
        Me.rdbShimo.Text = "10～3月"
        Me.rdbShimo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rdbShimo.UseVisualStyleBackColor = False
        '
        'rdbKami
        '
        Me.rdbKami.Appearance = System.Windows.Forms.Appearance.Button
        Me.rdbKami.BackColor = System.Drawing.SystemColors.Control
        Me.rdbKami.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdbKami.Location = New System.Drawing.Point(5, 1)
        Me.rdbKami.Name = "rdbKami"
        Me.rdbKami.Size = New System.Drawing.Size(71, 28)
        Me.rdbKami.TabIndex = 386
        Me.rdbKami.TabStop = True
        Me.rdbKami.Text = "4～9月"
        Me.rdbKami.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rdbKami.UseMnemonic = False
        Me.rdbKami.UseVisualStyleBackColor = False
        '
        'rdbA4
        '
        Me.rdbA4.AutoSize = True
        Me.rdbA4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdbA4.Location = New System.Drawing.Point(24, 91)
        Me.rdbA4.Name = "rdbA4"
        Me.rdbA4.Size = New System.Drawing.Size(137, 19)
        Me.rdbA4.TabIndex = 384
        Me.rdbA4.TabStop = True
        Me.rdbA4.Text = "年　間　【A4】"
        Me.rdbA4.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.AutoValidate = System.Windows.Forms.AutoValidate.EnablePreventFocusChange
        Me.btnCancel.BackColor = System.Drawing.Color.Transparent
        Me.btnCancel.ImageName = "ポップアップキャンセル"
        Me.btnCancel.Location = New System.Drawing.Point(188, 186)
        Me.btnCancel.Margin = New System.Windows.Forms.Padding(37, 52, 37, 52)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(113, 33)
        Me.btnCancel.TabIndex = 401
        '
        'btnOk
        '
        Me.btnOk.AutoValidate = System.Windows.Forms.AutoValidate.EnablePreventFocusChange
        Me.btnOk.BackColor = System.Drawing.Color.Transparent
        Me.btnOk.ImageName = "ポップアップOK"
        Me.btnOk.Location = New System.Drawing.Point(60, 186)
        Me.btnOk.Margin = New System.Windows.Forms.Padding(20, 25, 20, 25)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(113, 33)
        Me.btnOk.TabIndex = 400
        '
        'XlsCreator1
        '
        Me.XlsCreator1.ChangeNameAddressMode = False
        Me.XlsCreator1.ChangeRefSheetAddressMode = False
        Me.XlsCreator1.DoubleMode = False
        Me.XlsCreator1.TemporaryPath = ""
        '
        'F_Where
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(358, 232)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.pnlFnc)
        Me.Name = "F_Where"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.Text = "出力の設定"
        Me.TitleString = "出力の設定"
        Me.pnlFnc.ResumeLayout(False)
        Me.pnlFnc.PerformLayout()
        Me.pnlYear.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblMonth As System.Windows.Forms.Label
    Friend WithEvents rdbMonth As ComControl.ComRadioButton
    Friend WithEvents rdbB4 As ComControl.ComRadioButton
    Friend WithEvents pnlFnc As ComControl.ComHimaSubPanel
    Friend WithEvents pnlYear As System.Windows.Forms.Panel
    Friend WithEvents rdbA4 As ComControl.ComRadioButton
    Friend WithEvents rdbShimo As ComControl.ComRadioButton
    Friend WithEvents rdbKami As ComControl.ComRadioButton
    Friend WithEvents btnCancel As ComControl.ComHimaButton
    Friend WithEvents btnOk As ComControl.ComHimaButton
    Friend WithEvents XlsCreator1 As ComControl.ComExcel
End Class
