<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_Viewer
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.rvwSindan = New GrapeCity.ActiveReports.Viewer.Win.Viewer()
        Me.btnClose = New ComControl.ComButton()
        Me.SuspendLayout()
        '
        'rvwSindan
        '
        Me.rvwSindan.AllowSplitter = False
        Me.rvwSindan.BackColor = System.Drawing.SystemColors.Control
        Me.rvwSindan.CurrentPage = 0
        Me.rvwSindan.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rvwSindan.GalleyMode = False
        Me.rvwSindan.Location = New System.Drawing.Point(0, 0)
        Me.rvwSindan.Name = "rvwSindan"
        Me.rvwSindan.PreviewPages = 0
        Me.rvwSindan.Sidebar.ParametersPanel.ContextMenu = Nothing
        Me.rvwSindan.Sidebar.ParametersPanel.Width = 200
        Me.rvwSindan.Sidebar.SearchPanel.ContextMenu = Nothing
        Me.rvwSindan.Sidebar.SearchPanel.Width = 200
        Me.rvwSindan.Sidebar.ThumbnailsPanel.ContextMenu = Nothing
        Me.rvwSindan.Sidebar.ThumbnailsPanel.Width = 200
        Me.rvwSindan.Sidebar.TocPanel.ContextMenu = Nothing
        Me.rvwSindan.Sidebar.TocPanel.Width = 200
        Me.rvwSindan.Sidebar.Width = 200
        Me.rvwSindan.Size = New System.Drawing.Size(1012, 696)
        Me.rvwSindan.TabIndex = 0
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.SystemColors.Control
        Me.btnClose.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnClose.Location = New System.Drawing.Point(305, 2)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(103, 22)
        Me.btnClose.TabIndex = 3
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'F_Viewer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1012, 696)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.rvwSindan)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "F_Viewer"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "行事予定表"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents rvwSindan As GrapeCity.ActiveReports.Viewer.Win.Viewer
    Friend WithEvents btnClose As ComControl.ComButton
End Class
