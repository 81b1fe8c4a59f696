Partial Class D3350
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim SuperTooltipInfo26 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo()
        Dim SuperTooltipInfo27 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo()
        Dim SuperTooltipInfo28 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo()
        Dim SuperTooltipInfo29 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo()
        Dim SuperTooltipInfo30 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo()
        Dim SuperTooltipInfo31 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo()
        Dim SuperTooltipInfo32 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo()
        Dim SuperTooltipInfo33 As DevComponents.DotNetBar.SuperTooltipInfo = New DevComponents.DotNetBar.SuperTooltipInfo()
        Me.Label113.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label113.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label113.Location = New System.Drawing.Point(105, 493)
        Me.Label113.Name = "Label113"
        Me.Label113.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label113.Size = New System.Drawing.Size(47, 18)
        Me.Label113.TabIndex = 521
        Me.Label113.Text = "Write"
        Me.Label113.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label114
        '
        Me.Label114.BackColor = System.Drawing.Color.Transparent
        Me.Label114.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label114.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label114.Location = New System.Drawing.Point(103, 542)
        Me.Label114.Name = "Label114"
        Me.Label114.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label114.Size = New System.Drawing.Size(50, 17)
        Me.Label114.TabIndex = 520
        Me.Label114.Text = "Read"
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label115
        '
        Me.Label115.BackColor = System.Drawing.Color.Transparent
        Me.Label115.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.Location = New System.Drawing.Point(4, 442)
        Me.Label115.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(74, 21)
        Me.Label115.TabIndex = 516
        Me.Label115.Text = "CAP UV"
        Me.Label115.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label116
        '
        Me.Label116.BackColor = System.Drawing.Color.Transparent
        Me.Label116.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label116.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label116.Location = New System.Drawing.Point(18, 493)
        Me.Label116.Name = "Label116"
        Me.Label116.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label116.Size = New System.Drawing.Size(47, 18)
        Me.Label116.TabIndex = 515
        Me.Label116.Text = "Write"
        Me.Label116.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label117
        '
        Me.Label117.BackColor = System.Drawing.Color.Transparent
        Me.Label117.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label117.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label117.Location = New System.Drawing.Point(16, 542)
        Me.Label117.Name = "Label117"
        Me.Label117.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label117.Size = New System.Drawing.Size(50, 17)
        Me.Label117.TabIndex = 514
        Me.Label117.Text = "Read"
        Me.Label117.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label96
        '
        Me.Label96.BackColor = System.Drawing.Color.Transparent
        Me.Label96.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.Location = New System.Drawing.Point(285, 233)
        Me.Label96.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(65, 18)
        Me.Label96.TabIndex = 509
        Me.Label96.Text = "ESR HI"
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label98
        '
        Me.Label98.BackColor = System.Drawing.Color.Transparent
        Me.Label98.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label98.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label98.Location = New System.Drawing.Point(294, 281)
        Me.Label98.Name = "Label98"
        Me.Label98.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label98.Size = New System.Drawing.Size(47, 18)
        Me.Label98.TabIndex = 508
        Me.Label98.Text = "Write"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label93
        '
        Me.Label93.BackColor = System.Drawing.Color.Transparent
        Me.Label93.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.Location = New System.Drawing.Point(181, 234)
        Me.Label93.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(75, 18)
        Me.Label93.TabIndex = 490
        Me.Label93.Text = "CAP LO"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label94
        '
        Me.Label94.BackColor = System.Drawing.Color.Transparent
        Me.Label94.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label94.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label94.Location = New System.Drawing.Point(195, 282)
        Me.Label94.Name = "Label94"
        Me.Label94.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label94.Size = New System.Drawing.Size(47, 18)
        Me.Label94.TabIndex = 489
        Me.Label94.Text = "Write"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label63
        '
        Me.Label63.BackColor = System.Drawing.Color.Transparent
        Me.Label63.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(387, 213)
        Me.Label63.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(65, 38)
        Me.Label63.TabIndex = 458
        Me.Label63.Text = "ICHRG UC"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label82
        '
        Me.Label82.BackColor = System.Drawing.Color.Transparent
        Me.Label82.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label82.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label82.Location = New System.Drawing.Point(452, 387)
        Me.Label82.Name = "Label82"
        Me.Label82.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label82.Size = New System.Drawing.Size(35, 18)
        Me.Label82.TabIndex = 461
        Me.Label82.Text = "mV"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label64
        '
        Me.Label64.BackColor = System.Drawing.Color.Transparent
        Me.Label64.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label64.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label64.Location = New System.Drawing.Point(396, 281)
        Me.Label64.Name = "Label64"
        Me.Label64.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label64.Size = New System.Drawing.Size(47, 18)
        Me.Label64.TabIndex = 457
        Me.Label64.Text = "Write"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label79
        '
        Me.Label79.BackColor = System.Drawing.Color.Transparent
        Me.Label79.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label79.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label79.Location = New System.Drawing.Point(452, 259)
        Me.Label79.Name = "Label79"
        Me.Label79.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label79.Size = New System.Drawing.Size(18, 18)
        Me.Label79.TabIndex = 462
        Me.Label79.Text = "A"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label83
        '
        Me.Label83.BackColor = System.Drawing.Color.Transparent
        Me.Label83.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label83.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label83.Location = New System.Drawing.Point(162, 256)
        Me.Label83.Name = "Label83"
        Me.Label83.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label83.Size = New System.Drawing.Size(14, 18)
        Me.Label83.TabIndex = 452
        Me.Label83.Text = "V"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label66
        '
        Me.Label66.BackColor = System.Drawing.Color.Transparent
        Me.Label66.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(96, 213)
        Me.Label66.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(65, 38)
        Me.Label66.TabIndex = 450
        Me.Label66.Text = "VCAP OV"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label61
        '
        Me.Label61.BackColor = System.Drawing.Color.Transparent
        Me.Label61.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label61.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label61.Location = New System.Drawing.Point(75, 256)
        Me.Label61.Name = "Label61"
        Me.Label61.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label61.Size = New System.Drawing.Size(14, 18)
        Me.Label61.TabIndex = 451
        Me.Label61.Text = "V"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label78
        '
        Me.Label78.BackColor = System.Drawing.Color.Transparent
        Me.Label78.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label78.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label78.Location = New System.Drawing.Point(18, 281)
        Me.Label78.Name = "Label78"
        Me.Label78.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label78.Size = New System.Drawing.Size(47, 18)
        Me.Label78.TabIndex = 443
        Me.Label78.Text = "Write"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label77
        '
        Me.Label77.BackColor = System.Drawing.Color.Transparent
        Me.Label77.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(8, 213)
        Me.Label77.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(66, 38)
        Me.Label77.TabIndex = 444
        Me.Label77.Text = "VCAP UV"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label68
        '
        Me.Label68.BackColor = System.Drawing.Color.Transparent
        Me.Label68.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label68.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label68.Location = New System.Drawing.Point(105, 281)
        Me.Label68.Name = "Label68"
        Me.Label68.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label68.Size = New System.Drawing.Size(47, 18)
        Me.Label68.TabIndex = 449
        Me.Label68.Text = "Write"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.Color.Transparent
        Me.Label49.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(474, 0)
        Me.Label49.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(65, 50)
        Me.Label49.TabIndex = 436
        Me.Label49.Text = "VOUT OV"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.Transparent
        Me.Label50.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label50.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label50.Location = New System.Drawing.Point(482, 77)
        Me.Label50.Name = "Label50"
        Me.Label50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label50.Size = New System.Drawing.Size(47, 18)
        Me.Label50.TabIndex = 435
        Me.Label50.Text = "Write"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.Color.Transparent
        Me.Label51.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label51.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label51.Location = New System.Drawing.Point(480, 120)
        Me.Label51.Name = "Label51"
        Me.Label51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label51.Size = New System.Drawing.Size(50, 17)
        Me.Label51.TabIndex = 434
        Me.Label51.Text = "Read"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(387, 0)
        Me.Label43.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(65, 48)
        Me.Label43.TabIndex = 430
        Me.Label43.Text = "VOUT UV"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label44.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label44.Location = New System.Drawing.Point(396, 77)
        Me.Label44.Name = "Label44"
        Me.Label44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label44.Size = New System.Drawing.Size(47, 18)
        Me.Label44.TabIndex = 429
        Me.Label44.Text = "Write"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label45.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label45.Location = New System.Drawing.Point(394, 120)
        Me.Label45.Name = "Label45"
        Me.Label45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label45.Size = New System.Drawing.Size(50, 17)
        Me.Label45.TabIndex = 428
        Me.Label45.Text = "Read"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label39.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label39.Location = New System.Drawing.Point(251, 54)
        Me.Label39.Name = "Label39"
        Me.Label39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label39.Size = New System.Drawing.Size(19, 18)
        Me.Label39.TabIndex = 424
        Me.Label39.Text = "A"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.Color.Transparent
        Me.Label53.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(185, 30)
        Me.Label53.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(65, 16)
        Me.Label53.TabIndex = 420
        Me.Label53.Text = "IIN OC"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label54
        '
        Me.Label54.BackColor = System.Drawing.Color.Transparent
        Me.Label54.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label54.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label54.Location = New System.Drawing.Point(194, 77)
        Me.Label54.Name = "Label54"
        Me.Label54.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label54.Size = New System.Drawing.Size(47, 18)
        Me.Label54.TabIndex = 419
        Me.Label54.Text = "Write"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.Color.Transparent
        Me.Label55.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label55.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label55.Location = New System.Drawing.Point(192, 120)
        Me.Label55.Name = "Label55"
        Me.Label55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label55.Size = New System.Drawing.Size(50, 17)
        Me.Label55.TabIndex = 418
        Me.Label55.Text = "Read"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label67
        '
        Me.Label67.BackColor = System.Drawing.Color.Transparent
        Me.Label67.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label67.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label67.Location = New System.Drawing.Point(246, 181)
        Me.Label67.Name = "Label67"
        Me.Label67.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label67.Size = New System.Drawing.Size(38, 18)
        Me.Label67.TabIndex = 423
        Me.Label67.Text = "mV"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label40.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label40.Location = New System.Drawing.Point(162, 52)
        Me.Label40.Name = "Label40"
        Me.Label40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label40.Size = New System.Drawing.Size(14, 18)
        Me.Label40.TabIndex = 414
        Me.Label40.Text = "V"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label41.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label41.Location = New System.Drawing.Point(74, 52)
        Me.Label41.Name = "Label41"
        Me.Label41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label41.Size = New System.Drawing.Size(14, 18)
        Me.Label41.TabIndex = 413
        Me.Label41.Text = "V"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(96, 30)
        Me.Label47.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(65, 16)
        Me.Label47.TabIndex = 412
        Me.Label47.Text = "VIN OV"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.Color.Transparent
        Me.Label48.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label48.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label48.Location = New System.Drawing.Point(105, 77)
        Me.Label48.Name = "Label48"
        Me.Label48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label48.Size = New System.Drawing.Size(47, 18)
        Me.Label48.TabIndex = 411
        Me.Label48.Text = "Write"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.Color.Transparent
        Me.Label52.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label52.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label52.Location = New System.Drawing.Point(103, 120)
        Me.Label52.Name = "Label52"
        Me.Label52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label52.Size = New System.Drawing.Size(50, 17)
        Me.Label52.TabIndex = 410
        Me.Label52.Text = "Read"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label56
        '
        Me.Label56.BackColor = System.Drawing.Color.Transparent
        Me.Label56.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(9, 30)
        Me.Label56.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(65, 16)
        Me.Label56.TabIndex = 406
        Me.Label56.Text = "VIN UV"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.Color.Transparent
        Me.Label58.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label58.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label58.Location = New System.Drawing.Point(18, 77)
        Me.Label58.Name = "Label58"
        Me.Label58.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label58.Size = New System.Drawing.Size(47, 18)
        Me.Label58.TabIndex = 405
        Me.Label58.Text = "Write"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label59
        '
        Me.Label59.BackColor = System.Drawing.Color.Transparent
        Me.Label59.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label59.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label59.Location = New System.Drawing.Point(16, 120)
        Me.Label59.Name = "Label59"
        Me.Label59.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label59.Size = New System.Drawing.Size(50, 17)
        Me.Label59.TabIndex = 404
        Me.Label59.Text = "Read"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label99
        '
        Me.Label99.BackColor = System.Drawing.Color.Transparent
        Me.Label99.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label99.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label99.Location = New System.Drawing.Point(292, 326)
        Me.Label99.Name = "Label99"
        Me.Label99.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label99.Size = New System.Drawing.Size(50, 17)
        Me.Label99.TabIndex = 507
        Me.Label99.Text = "Read"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label95
        '
        Me.Label95.BackColor = System.Drawing.Color.Transparent
        Me.Label95.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label95.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label95.Location = New System.Drawing.Point(193, 327)
        Me.Label95.Name = "Label95"
        Me.Label95.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label95.Size = New System.Drawing.Size(50, 17)
        Me.Label95.TabIndex = 488
        Me.Label95.Text = "Read"
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label65
        '
        Me.Label65.BackColor = System.Drawing.Color.Transparent
        Me.Label65.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label65.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label65.Location = New System.Drawing.Point(394, 326)
        Me.Label65.Name = "Label65"
        Me.Label65.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label65.Size = New System.Drawing.Size(50, 17)
        Me.Label65.TabIndex = 456
        Me.Label65.Text = "Read"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label80
        '
        Me.Label80.BackColor = System.Drawing.Color.Transparent
        Me.Label80.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label80.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label80.Location = New System.Drawing.Point(16, 326)
        Me.Label80.Name = "Label80"
        Me.Label80.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label80.Size = New System.Drawing.Size(50, 17)
        Me.Label80.TabIndex = 442
        Me.Label80.Text = "Read"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label69
        '
        Me.Label69.BackColor = System.Drawing.Color.Transparent
        Me.Label69.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label69.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label69.Location = New System.Drawing.Point(103, 326)
        Me.Label69.Name = "Label69"
        Me.Label69.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label69.Size = New System.Drawing.Size(50, 17)
        Me.Label69.TabIndex = 448
        Me.Label69.Text = "Read"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label92
        '
        Me.Label92.BackColor = System.Drawing.Color.Transparent
        Me.Label92.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label92.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label92.Location = New System.Drawing.Point(74, 471)
        Me.Label92.Name = "Label92"
        Me.Label92.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label92.Size = New System.Drawing.Size(14, 18)
        Me.Label92.TabIndex = 523
        Me.Label92.Text = "V"
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label123
        '
        Me.Label123.BackColor = System.Drawing.Color.Transparent
        Me.Label123.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label123.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label123.Location = New System.Drawing.Point(349, 260)
        Me.Label123.Name = "Label123"
        Me.Label123.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label123.Size = New System.Drawing.Size(36, 18)
        Me.Label123.TabIndex = 510
        Me.Label123.Text = "mΩ"
        Me.Label123.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label62
        '
        Me.Label62.BackColor = System.Drawing.Color.Transparent
        Me.Label62.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label62.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label62.Location = New System.Drawing.Point(389, 367)
        Me.Label62.Name = "Label62"
        Me.Label62.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label62.Size = New System.Drawing.Size(61, 17)
        Me.Label62.TabIndex = 460
        Me.Label62.Text = "ICHRG UC"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label57
        '
        Me.Label57.BackColor = System.Drawing.Color.Transparent
        Me.Label57.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label57.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label57.Location = New System.Drawing.Point(186, 161)
        Me.Label57.Name = "Label57"
        Me.Label57.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label57.Size = New System.Drawing.Size(62, 17)
        Me.Label57.TabIndex = 422
        Me.Label57.Text = "IIN OC"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(537, 464)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(29, 25)
        Me.Label13.TabIndex = 553
        Me.Label13.Text = "°C"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label42.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label42.Location = New System.Drawing.Point(453, 51)
        Me.Label42.Name = "Label42"
        Me.Label42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label42.Size = New System.Drawing.Size(14, 18)
        Me.Label42.TabIndex = 437
        Me.Label42.Text = "V"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.Transparent
        Me.Label46.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label46.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label46.Location = New System.Drawing.Point(537, 50)
        Me.Label46.Name = "Label46"
        Me.Label46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label46.Size = New System.Drawing.Size(14, 18)
        Me.Label46.TabIndex = 438
        Me.Label46.Text = "V"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label124
        '
        Me.Label124.BackColor = System.Drawing.Color.Transparent
        Me.Label124.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label124.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label124.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label124.Location = New System.Drawing.Point(248, 259)
        Me.Label124.Name = "Label124"
        Me.Label124.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label124.Size = New System.Drawing.Size(33, 18)
        Me.Label124.TabIndex = 491
        Me.Label124.Text = "F"
        Me.Label124.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'superTabItem26
        '
        Me.superTabItem26.AttachedControl = Me.superTabControlPanel26
        Me.superTabItem26.CloseButtonVisible = False
        Me.superTabItem26.GlobalItem = False
        Me.superTabItem26.Name = "superTabItem26"
        Me.superTabItem26.PredefinedColor = DevComponents.DotNetBar.eTabItemColor.Blue
        Me.superTabItem26.Text = "Set Alarms"
        '
        'superTabControlPanel15
        '
        Me.superTabControlPanel15.Controls.Add(Me.GroupBox9)
        Me.superTabControlPanel15.Controls.Add(Me.GroupBox8)
        Me.superTabControlPanel15.Controls.Add(Me.CheckMESRLowQ)
        Me.superTabControlPanel15.Controls.Add(Me.LabelESRLowQor)
        Me.superTabControlPanel15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.superTabControlPanel15.Location = New System.Drawing.Point(0, 0)
        Me.superTabControlPanel15.Name = "superTabControlPanel15"
        Me.superTabControlPanel15.Size = New System.Drawing.Size(583, 667)
        Me.superTabControlPanel15.TabIndex = 0
        Me.superTabControlPanel15.TabItem = Me.superTabItem15
        '
        'GroupBox9
        '
        Me.GroupBox9.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox9.Controls.Add(Me.LabelActive)
        Me.GroupBox9.Controls.Add(Me.Label86)
        Me.GroupBox9.Controls.Add(Me.CheckMActive)
        Me.GroupBox9.Controls.Add(Me.CheckMPowerReturned)
        Me.GroupBox9.Controls.Add(Me.LabelScheduled)
        Me.GroupBox9.Controls.Add(Me.Label87)
        Me.GroupBox9.Controls.Add(Me.CheckMScheduled)
        Me.GroupBox9.Controls.Add(Me.LabelPowerReturned)
        Me.GroupBox9.Controls.Add(Me.MonStatRead)
        Me.GroupBox9.Controls.Add(Me.CheckMPowerFailed)
        Me.GroupBox9.Controls.Add(Me.Label74)
        Me.GroupBox9.Controls.Add(Me.LabelPowerFailed)
        Me.GroupBox9.Controls.Add(Me.MMonRead)
        Me.GroupBox9.Controls.Add(Me.MMonWrite)
        Me.GroupBox9.Controls.Add(Me.Label75)
        Me.GroupBox9.Controls.Add(Me.CheckMESRFailed)
        Me.GroupBox9.Controls.Add(Me.Label76)
        Me.GroupBox9.Controls.Add(Me.LabelESRFailed)
        Me.GroupBox9.Controls.Add(Me.LabelPending)
        Me.GroupBox9.Controls.Add(Me.CheckMCAPFailed)
        Me.GroupBox9.Controls.Add(Me.CheckMPending)
        Me.GroupBox9.Controls.Add(Me.LabelCAPFailed)
        Me.GroupBox9.Controls.Add(Me.LabelCAPDone)
        Me.GroupBox9.Controls.Add(Me.CheckMESRDone)
        Me.GroupBox9.Controls.Add(Me.CheckMCAPDone)
        Me.GroupBox9.Controls.Add(Me.LabelESRDone)
        Me.GroupBox9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GroupBox9.Location = New System.Drawing.Point(53, 21)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(168, 436)
        Me.GroupBox9.TabIndex = 207
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Monitor Status"
        '
        'LabelActive
        '
        Me.LabelActive.BackColor = System.Drawing.Color.Transparent
        Me.LabelActive.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelActive.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelActive.Location = New System.Drawing.Point(55, 259)
        Me.LabelActive.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelActive.Name = "LabelActive"
        Me.LabelActive.Size = New System.Drawing.Size(110, 27)
        SuperTooltipInfo26.BodyText = "This bit is set when a capacitance/ESR measurement is in progress. "
        SuperTooltipInfo26.HeaderText = "CAP/ESR Measurement Active bit Indicator"
        Me.SuperTooltip1.SetSuperTooltip(Me.LabelActive, SuperTooltipInfo26)
        Me.LabelActive.TabIndex = 233
        Me.LabelActive.Text = "Active Meas (0)"
        Me.LabelActive.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label86
        '
        Me.Label86.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.Location = New System.Drawing.Point(5, 20)
        Me.Label86.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(50, 21)
        Me.Label86.TabIndex = 208
        Me.Label86.Text = "Mask"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'CheckMActive
        '
        Me.CheckMActive.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckMActive.BackColor = System.Drawing.Color.LightCoral
        Me.CheckMActive.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckMActive.Location = New System.Drawing.Point(3, 259)
        Me.CheckMActive.Name = "CheckMActive"
        Me.CheckMActive.Size = New System.Drawing.Size(51, 27)
        SuperTooltipInfo27.BodyText = "When ""1"" allows the SMBALERT to set on a rising edge of the mon_capesr_active bi" & _
    "t. "
        SuperTooltipInfo27.HeaderText = "CAP/ESR Measurement Active Mask Button"
        Me.SuperTooltip1.SetSuperTooltip(Me.CheckMActive, SuperTooltipInfo27)
        Me.CheckMActive.TabIndex = 232
        Me.CheckMActive.Text = "0"
        Me.CheckMActive.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckMActive.UseVisualStyleBackColor = False
        '
        'CheckMPowerReturned
        '
        Me.CheckMPowerReturned.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckMPowerReturned.BackColor = System.Drawing.Color.LightCoral
        Me.CheckMPowerReturned.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckMPowerReturned.Location = New System.Drawing.Point(3, 43)
        Me.CheckMPowerReturned.Name = "CheckMPowerReturned"
        Me.CheckMPowerReturned.Size = New System.Drawing.Size(51, 27)
        SuperTooltipInfo28.BodyText = "When ""1"" allows the SMBALERT to set on a rising edge of the mon_power_returned b" & _
    "it. "
        SuperTooltipInfo28.HeaderText = "Power Returned Mask Button"
        Me.SuperTooltip1.SetSuperTooltip(Me.CheckMPowerReturned, SuperTooltipInfo28)
        Me.CheckMPowerReturned.TabIndex = 206
        Me.CheckMPowerReturned.Text = "0"
        Me.CheckMPowerReturned.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckMPowerReturned.UseVisualStyleBackColor = False
        '
        'LabelScheduled
        '
        Me.LabelScheduled.BackColor = System.Drawing.Color.Transparent
        Me.LabelScheduled.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelScheduled.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelScheduled.Location = New System.Drawing.Point(55, 232)
        Me.LabelScheduled.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelScheduled.Name = "LabelScheduled"
        Me.LabelScheduled.Size = New System.Drawing.Size(110, 27)
        SuperTooltipInfo29.BodyText = "This bit is set when waiting for the programmed time to begin a capacitance/ESR m" & _
    "easurement. "
        SuperTooltipInfo29.HeaderText = "Schedualed CAP/ESR Measurement bit Indicator"
        Me.SuperTooltip1.SetSuperTooltip(Me.LabelScheduled, SuperTooltipInfo29)
        Me.LabelScheduled.TabIndex = 231
        Me.LabelScheduled.Text = "Scheduled M. (0)"
        Me.LabelScheduled.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label87
        '
        Me.Label87.BackColor = System.Drawing.Color.Transparent
        Me.Label87.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.Location = New System.Drawing.Point(64, 20)
        Me.Label87.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(90, 18)
        Me.Label87.TabIndex = 207
        Me.Label87.Text = "STATUS (Bit)"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'CheckMScheduled
        '
        Me.CheckMScheduled.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckMScheduled.BackColor = System.Drawing.Color.LightCoral
        Me.CheckMScheduled.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckMScheduled.Location = New System.Drawing.Point(3, 232)
        Me.CheckMScheduled.Name = "CheckMScheduled"
        Me.CheckMScheduled.Size = New System.Drawing.Size(51, 27)
        SuperTooltipInfo30.BodyText = "When ""1"" allows the SMBALERT to set on a rising edge of the mon_capesr_scheduled" & _
    " bit. "
        SuperTooltipInfo30.HeaderText = "Schedualed CAP/ESR Measurement Mask Button"
        Me.SuperTooltip1.SetSuperTooltip(Me.CheckMScheduled, SuperTooltipInfo30)
        Me.CheckMScheduled.TabIndex = 230
        Me.CheckMScheduled.Text = "0"
        Me.CheckMScheduled.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckMScheduled.UseVisualStyleBackColor = False
        '
        'LabelPowerReturned
        '
        Me.LabelPowerReturned.BackColor = System.Drawing.Color.Transparent
        Me.LabelPowerReturned.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelPowerReturned.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPowerReturned.Location = New System.Drawing.Point(55, 43)
        Me.LabelPowerReturned.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelPowerReturned.Name = "LabelPowerReturned"
        Me.LabelPowerReturned.Size = New System.Drawing.Size(110, 27)
        SuperTooltipInfo31.BodyText = "This bit is set when the input voltage is above the PFI threshold and the charger" & _
    " is able to charge. "
        SuperTooltipInfo31.HeaderText = "Power Returned bit Indicator"
        Me.SuperTooltip1.SetSuperTooltip(Me.LabelPowerReturned, SuperTooltipInfo31)
        Me.LabelPowerReturned.TabIndex = 209
        Me.LabelPowerReturned.Text = "PWR RTNed (0)"
        Me.LabelPowerReturned.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckMPowerFailed
        '
        Me.CheckMPowerFailed.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckMPowerFailed.BackColor = System.Drawing.Color.LightCoral
        Me.CheckMPowerFailed.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckMPowerFailed.Location = New System.Drawing.Point(3, 70)
        Me.CheckMPowerFailed.Name = "CheckMPowerFailed"
        Me.CheckMPowerFailed.Size = New System.Drawing.Size(51, 27)
        SuperTooltipInfo32.BodyText = "When ""1"" allows the SMBALERT to set on a rising edge of the mon_power_failed bit." & _
    " "
        SuperTooltipInfo32.HeaderText = "Power Failed Mask Button"
        Me.SuperTooltip1.SetSuperTooltip(Me.CheckMPowerFailed, SuperTooltipInfo32)
        Me.CheckMPowerFailed.TabIndex = 210
        Me.CheckMPowerFailed.Text = "0"
        Me.CheckMPowerFailed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckMPowerFailed.UseVisualStyleBackColor = False
        '
        'Label74
        '
        Me.Label74.BackColor = System.Drawing.Color.Transparent
        Me.Label74.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label74.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label74.Location = New System.Drawing.Point(83, 378)
        Me.Label74.Name = "Label74"
        Me.Label74.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label74.Size = New System.Drawing.Size(44, 17)
        Me.Label74.TabIndex = 229
        Me.Label74.Text = "Read"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LabelPowerFailed
        '
        Me.LabelPowerFailed.BackColor = System.Drawing.Color.Transparent
        Me.LabelPowerFailed.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelPowerFailed.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPowerFailed.Location = New System.Drawing.Point(55, 70)
        Me.LabelPowerFailed.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelPowerFailed.Name = "LabelPowerFailed"
        Me.LabelPowerFailed.Size = New System.Drawing.Size(110, 27)
        SuperTooltipInfo33.BodyText = "This bit is set when the input voltage falls below the PFI threshold and the char" & _
    "ger is unable to charge. "
        SuperTooltipInfo33.HeaderText = "Power Failed bit Indicator"
        Me.SuperTooltip1.SetSuperTooltip(Me.LabelPowerFailed, SuperTooltipInfo33)
        Me.LabelPowerFailed.TabIndex = 211
        Me.LabelPowerFailed.Text = "Power Failed (0)"
        Me.LabelPowerFailed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label75
        '
        Me.Label75.BackColor = System.Drawing.Color.Transparent
        Me.Label75.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label75.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label75.Location = New System.Drawing.Point(11, 324)
        Me.Label75.Name = "Label75"
        Me.Label75.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label75.Size = New System.Drawing.Size(38, 18)
        Me.Label75.TabIndex = 227
        Me.Label75.Text = "Write"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'CheckMESRFailed
        '
        Me.CheckMESRFailed.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckMESRFailed.BackColor = System.Drawing.Color.LightCoral
        Me.CheckMESRFailed.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
