<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_CalendarYotei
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
        Me.lbl = New System.Windows.Forms.Label()
        Me.lblDay = New System.Windows.Forms.Label()
        Me.txtYotei = New ComControl.ComEdit()
        Me.chkHol = New ComControl.ComCheckBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.btnOk = New ComControl.ComHimaButton()
        Me.btnCancel = New ComControl.ComHimaButton()
        CType(Me.txtYotei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'lbl
        '
        Me.lbl.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl.Location = New System.Drawing.Point(8, 7)
        Me.lbl.Name = "lbl"
        Me.lbl.Size = New System.Drawing.Size(83, 16)
        Me.lbl.TabIndex = 11
        Me.lbl.Text = "学校行事"
        '
        'lblDay
        '
        Me.lblDay.AutoSize = True
        Me.lblDay.BackColor = System.Drawing.Color.Transparent
        Me.lblDay.Font = New System.Drawing.Font("メイリオ", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay.Location = New System.Drawing.Point(12, 7)
        Me.lblDay.Name = "lblDay"
        Me.lblDay.Size = New System.Drawing.Size(50, 28)
        Me.lblDay.TabIndex = 13
        Me.lblDay.Text = "日付"
        '
        'txtYotei
        '
        Me.txtYotei.ActiveBackColor = System.Drawing.Color.White
        Me.txtYotei.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.txtYotei.DisabledForeColor = New System.Nullable(Of System.Drawing.Color)(System.Drawing.Color.Black)
        Me.txtYotei.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYotei.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.Single, System.Drawing.Color.Black)
        Me.txtYotei.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtYotei.LengthAsByte = True
        Me.txtYotei.Location = New System.Drawing.Point(2, 2)
        Me.txtYotei.MaxLength = 50
        Me.txtYotei.Multiline = True
        Me.txtYotei.Name = "txtYotei"
        Me.txtYotei.NoChangeBackColor = False
        Me.txtYotei.ScrollBarControl = False
        Me.txtYotei.ScrollBarMode = GrapeCity.Win.Input.Interop.ScrollBarMode.Automatic
        Me.txtYotei.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtYotei.Size = New System.Drawing.Size(338, 108)
        Me.txtYotei.TabIndex = 1
        Me.txtYotei.TagSave = False
        Me.txtYotei.TextMargins = New GrapeCity.Win.Input.Interop.Margins(1, 0, 1, 1)
        '
        'chkHol
        '
        Me.chkHol.AutoSize = True
        Me.chkHol.BackColor = System.Drawing.Color.Transparent
        Me.chkHol.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chkHol.Location = New System.Drawing.Point(289, 4)
        Me.chkHol.Name = "chkHol"
        Me.chkHol.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkHol.Size = New System.Drawing.Size(54, 24)
        Me.chkHol.TabIndex = 2
        Me.chkHol.Text = "休日"
        Me.chkHol.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Orange
        Me.Panel1.Controls.Add(Me.txtYotei)
        Me.Panel1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Panel1.Location = New System.Drawing.Point(8, 25)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(343, 113)
        Me.Panel1.TabIndex = 383
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel2.Controls.Add(Me.lbl)
        Me.Panel2.Controls.Add(Me.Panel1)
        Me.Panel2.Controls.Add(Me.chkHol)
        Me.Panel2.Location = New System.Drawing.Point(4, 38)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(360, 146)
        Me.Panel2.TabIndex = 385
        '
        'btnOk
        '
        Me.btnOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOk.AutoValidate = System.Windows.Forms.AutoValidate.EnablePreventFocusChange
        Me.btnOk.BackColor = System.Drawing.Color.Transparent
        Me.btnOk.ImageName = "ポップアップOK"
        Me.btnOk.Location = New System.Drawing.Point(65, 193)
        Me.btnOk.Margin = New System.Windows.Forms.Padding(6)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(113, 33)
        Me.btnOk.TabIndex = 386
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.AutoValidate = System.Windows.Forms.AutoValidate.EnablePreventFocusChange
        Me.btnCancel.BackColor = System.Drawing.Color.Transparent
        Me.btnCancel.ImageName = "ポップアップキャンセル"
        Me.btnCancel.Location = New System.Drawing.Point(195, 193)
        Me.btnCancel.Margin = New System.Windows.Forms.Padding(11, 12, 11, 12)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(113, 33)
        Me.btnCancel.TabIndex = 387
        '
        'F_CalendarYotei
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(368, 239)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.lblDay)
        Me.Controls.Add(Me.Panel2)
        Me.MinimizeBox = False
        Me.Name = "F_CalendarYotei"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.Text = ""
        Me.TitleString = ""
        CType(Me.txtYotei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl As System.Windows.Forms.Label
    Friend WithEvents lblDay As System.Windows.Forms.Label
    Friend WithEvents txtYotei As ComControl.ComEdit
    Friend WithEvents chkHol As ComControl.ComCheckBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btnOk As ComControl.ComHimaButton
    Friend WithEvents btnCancel As ComControl.ComHimaButton
End Class
