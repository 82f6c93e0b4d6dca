Partial Class ScheduleForm
    Inherits ComControl.ComHimaFormC

    '''<summary>
    '''デザイナー サポートに必要なメソッドです。このメソッドの内容を
    '''コード エディターで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart7()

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

End Class
