Partial Class ScheduleForm
    Inherits ComControl.ComHimaFormC

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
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

    End Sub
End Class
