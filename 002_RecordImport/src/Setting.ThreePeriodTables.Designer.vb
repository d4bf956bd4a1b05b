Partial Class Setting
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeThreePeriodTables()
        '
        'Fee3_H0_NS3
        '
        Fee3_H0_NS3.Font = New System.Drawing.Font("新細明體", 12.0!)
        Fee3_H0_NS3.Location = New System.Drawing.Point(619, 156)
        Fee3_H0_NS3.Name = "Fee3_H0_NS3"
        Fee3_H0_NS3.ReadOnly = True
        Fee3_H0_NS3.Size = New System.Drawing.Size(78, 20)
        Fee3_H0_NS3.TabIndex = 5
        Fee3_H0_NS3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Fee3_H0_NS4
        '
        Fee3_H0_NS4.Anchor = System.Windows.Forms.AnchorStyles.None
        Fee3_H0_NS4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Fee3_H0_NS4.Font = New System.Drawing.Font("新細明體", 12.0!)
        Fee3_H0_NS4.Location = New System.Drawing.Point(619, 193)
        Fee3_H0_NS4.Name = "Fee3_H0_NS4"
        Fee3_H0_NS4.ReadOnly = True
        Fee3_H0_NS4.Size = New System.Drawing.Size(78, 20)
        Fee3_H0_NS4.TabIndex = 5
        Fee3_H0_NS4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Fee3_H0_NS6
        '
        Fee3_H0_NS6.Anchor = System.Windows.Forms.AnchorStyles.None
        Fee3_H0_NS6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Fee3_H0_NS6.Font = New System.Drawing.Font("新細明體", 12.0!)
        Fee3_H0_NS6.Location = New System.Drawing.Point(619, 318)
        Fee3_H0_NS6.Name = "Fee3_H0_NS6"
        Fee3_H0_NS6.ReadOnly = True
        Fee3_H0_NS6.Size = New System.Drawing.Size(78, 20)
        Fee3_H0_NS6.TabIndex = 5
        Fee3_H0_NS6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Fee3_H0_NS7
        '
        Fee3_H0_NS7.Anchor = System.Windows.Forms.AnchorStyles.None
        Fee3_H0_NS7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Fee3_H0_NS7.Font = New System.Drawing.Font("新細明體", 12.0!)
        Fee3_H0_NS7.Location = New System.Drawing.Point(619, 391)
        Fee3_H0_NS7.Name = "Fee3_H0_NS7"
        Fee3_H0_NS7.ReadOnly = True
        Fee3_H0_NS7.Size = New System.Drawing.Size(78, 20)
        Fee3_H0_NS7.TabIndex = 5
        Fee3_H0_NS7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Fee3_H0_NS8_1
        '
        Fee3_H0_NS8_1.Anchor = System.Windows.Forms.AnchorStyles.None
        Fee3_H0_NS8_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Fee3_H0_NS8_1.Font = New System.Drawing.Font("新細明體", 12.0!)
        Fee3_H0_NS8_1.Location = New System.Drawing.Point(619, 354)
        Fee3_H0_NS8_1.Name = "Fee3_H0_NS8_1"
        Fee3_H0_NS8_1.ReadOnly = True
        Fee3_H0_NS8_1.Size = New System.Drawing.Size(78, 20)
        Fee3_H0_NS8_1.TabIndex = 5
        Fee3_H0_NS8_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Fee3_H0_NS8_2
        '
        Fee3_H0_NS8_2.Anchor = System.Windows.Forms.AnchorStyles.None
        Fee3_H0_NS8_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Fee3_H0_NS8_2.Font = New System.Drawing.Font("新細明體", 12.0!)
        Fee3_H0_NS8_2.Location = New System.Drawing.Point(619, 428)
        Fee3_H0_NS8_2.Name = "Fee3_H0_NS8_2"
        Fee3_H0_NS8_2.ReadOnly = True
        Fee3_H0_NS8_2.Size = New System.Drawing.Size(78, 20)
        Fee3_H0_NS8_2.TabIndex = 5
        Fee3_H0_NS8_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Fee3_H0_NS8_3
        '
        Fee3_H0_NS8_3.Anchor = System.Windows.Forms.AnchorStyles.None
        Fee3_H0_NS8_3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Fee3_H0_NS8_3.Font = New System.Drawing.Font("新細明體", 12.0!)
        Fee3_H0_NS8_3.Location = New System.Drawing.Point(619, 466)
        Fee3_H0_NS8_3.Name = "Fee3_H0_NS8_3"
        Fee3_H0_NS8_3.ReadOnly = True
        Fee3_H0_NS8_3.Size = New System.Drawing.Size(78, 20)
        Fee3_H0_NS8_3.TabIndex = 5
        Fee3_H0_NS8_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Fee3_H0_S3
        '
        Fee3_H0_S3.Anchor = System.Windows.Forms.AnchorStyles.None
        Fee3_H0_S3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Fee3_H0_S3.Font = New System.Drawing.Font("新細明體", 12.0!)
        Fee3_H0_S3.Location = New System.Drawing.Point(535, 156)
        Fee3_H0_S3.Name = "Fee3_H0_S3"
        Fee3_H0_S3.ReadOnly = True
        Fee3_H0_S3.Size = New System.Drawing.Size(72, 20)
        Fee3_H0_S3.TabIndex = 5
        Fee3_H0_S3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Fee3_H0_S4
        '
        Fee3_H0_S4.Anchor = System.Windows.Forms.AnchorStyles.None
        Fee3_H0_S4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Fee3_H0_S4.Font = New System.Drawing.Font("新細明體", 12.0!)
        Fee3_H0_S4.Location = New System.Drawing.Point(535, 193)
        Fee3_H0_S4.Name = "Fee3_H0_S4"
        Fee3_H0_S4.ReadOnly = True
        Fee3_H0_S4.Size = New System.Drawing.Size(72, 20)
        Fee3_H0_S4.TabIndex = 5
        Fee3_H0_S4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Fee3_H0_S8_1
        '
        Fee3_H0_S8_1.Anchor = System.Windows.Forms.AnchorStyles.None
        Fee3_H0_S8_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Fee3_H0_S8_1.Font = New System.Drawing.Font("新細明體", 12.0!)
        Fee3_H0_S8_1.Location = New System.Drawing.Point(535, 354)
        Fee3_H0_S8_1.Name = "Fee3_H0_S8_1"
        Fee3_H0_S8_1.ReadOnly = True
        Fee3_H0_S8_1.Size = New System.Drawing.Size(72, 20)
        Fee3_H0_S8_1.TabIndex = 5
        Fee3_H0_S8_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Fee3_H0_S7
        '
        Fee3_H0_S7.Anchor = System.Windows.Forms.AnchorStyles.None
        Fee3_H0_S7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Fee3_H0_S7.Font = New System.Drawing.Font("新細明體", 12.0!)
        Fee3_H0_S7.Location = New System.Drawing.Point(535, 391)
        Fee3_H0_S7.Name = "Fee3_H0_S7"
        Fee3_H0_S7.ReadOnly = True
        Fee3_H0_S7.Size = New System.Drawing.Size(72, 20)
        Fee3_H0_S7.TabIndex = 5
        Fee3_H0_S7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Fee3_H0_S8_2
        '
        Fee3_H0_S8_2.Anchor = System.Windows.Forms.AnchorStyles.None
        Fee3_H0_S8_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Fee3_H0_S8_2.Font = New System.Drawing.Font("新細明體", 12.0!)
        Fee3_H0_S8_2.Location = New System.Drawing.Point(535, 428)
        Fee3_H0_S8_2.Name = "Fee3_H0_S8_2"
        Fee3_H0_S8_2.ReadOnly = True
        Fee3_H0_S8_2.Size = New System.Drawing.Size(72, 20)
        Fee3_H0_S8_2.TabIndex = 5
        Fee3_H0_S8_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Fee3_H0_S8_3
        '
        Fee3_H0_S8_3.Anchor = System.Windows.Forms.AnchorStyles.None
        Fee3_H0_S8_3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Fee3_H0_S8_3.Font = New System.Drawing.Font("新細明體", 12.0!)
        Fee3_H0_S8_3.Location = New System.Drawing.Point(535, 466)
        Fee3_H0_S8_3.Name = "Fee3_H0_S8_3"
        Fee3_H0_S8_3.ReadOnly = True
        Fee3_H0_S8_3.Size = New System.Drawing.Size(72, 20)
        Fee3_H0_S8_3.TabIndex = 5
        Fee3_H0_S8_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label126
        '
        Label126.Dock = System.Windows.Forms.DockStyle.Fill
        Label126.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label126.Location = New System.Drawing.Point(232, 223)
        Label126.Margin = New System.Windows.Forms.Padding(0)
        Label126.Name = "Label126"
        Label126.Size = New System.Drawing.Size(82, 34)
        Label126.TabIndex = 3
        Label126.Text = "尖峰時間"
        Label126.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label147
        '
        Label147.Dock = System.Windows.Forms.DockStyle.Fill
        Label147.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label147.Location = New System.Drawing.Point(232, 260)
        Label147.Margin = New System.Windows.Forms.Padding(0)
        Label147.Name = "Label147"
        TableLayoutPanel2.SetRowSpan(Label147, 2)
        Label147.Size = New System.Drawing.Size(82, 85)
        Label147.TabIndex = 3
        Label147.Text = "半尖峰時間"
        Label147.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label149
        '
        Label149.Dock = System.Windows.Forms.DockStyle.Fill
        Label149.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label149.Location = New System.Drawing.Point(317, 260)
        Label149.Margin = New System.Windows.Forms.Padding(0)
        Label149.Name = "Label149"
        Label149.Size = New System.Drawing.Size(63, 49)
        Label149.TabIndex = 3
        Label149.Text = "夏月"
        Label149.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label150
        '
        Label150.Dock = System.Windows.Forms.DockStyle.Fill
        Label150.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label150.Location = New System.Drawing.Point(317, 312)
        Label150.Margin = New System.Windows.Forms.Padding(0)
        Label150.Name = "Label150"
        Label150.Size = New System.Drawing.Size(63, 33)
        Label150.TabIndex = 3
        Label150.Text = "非夏月"
        Label150.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label148
        '
        Label148.Dock = System.Windows.Forms.DockStyle.Fill
        Label148.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label148.Location = New System.Drawing.Point(383, 223)
        Label148.Margin = New System.Windows.Forms.Padding(0)
        Label148.Name = "Label148"
        Label148.Size = New System.Drawing.Size(76, 34)
        Label148.TabIndex = 3
        Label148.Text = "10:00~12:00" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "13:00~17:00"
        Label148.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label151
        '
        Label151.Dock = System.Windows.Forms.DockStyle.Fill
        Label151.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label151.Location = New System.Drawing.Point(317, 223)
        Label151.Margin = New System.Windows.Forms.Padding(0)
        Label151.Name = "Label151"
        Label151.Size = New System.Drawing.Size(63, 34)
        Label151.TabIndex = 3
        Label151.Text = "夏月"
        Label151.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label152
        '
        Label152.Dock = System.Windows.Forms.DockStyle.Fill
        Label152.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label152.Location = New System.Drawing.Point(383, 260)
        Label152.Margin = New System.Windows.Forms.Padding(0)
        Label152.Name = "Label152"
        Label152.Size = New System.Drawing.Size(76, 49)
        Label152.TabIndex = 3
        Label152.Text = "07:30~10:00" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "12:00~13:00" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "17:00~22:30"
        Label152.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label154
        '
        Label154.Dock = System.Windows.Forms.DockStyle.Fill
        Label154.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label154.Location = New System.Drawing.Point(462, 260)
        Label154.Margin = New System.Windows.Forms.Padding(0)
        Label154.Name = "Label154"
        Label154.Size = New System.Drawing.Size(67, 49)
        Label154.TabIndex = 3
        Label154.Text = "每度"
        Label154.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label153
        '
        Label153.Dock = System.Windows.Forms.DockStyle.Fill
        Label153.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label153.Location = New System.Drawing.Point(462, 223)
        Label153.Margin = New System.Windows.Forms.Padding(0)
        Label153.Name = "Label153"
        Label153.Size = New System.Drawing.Size(67, 34)
        Label153.TabIndex = 3
        Label153.Text = "每度"
        Label153.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Fee3_H0_S2
        '
        Fee3_H0_S2.Anchor = System.Windows.Forms.AnchorStyles.None
        Fee3_H0_S2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Fee3_H0_S2.Font = New System.Drawing.Font("新細明體", 12.0!)
        Fee3_H0_S2.Location = New System.Drawing.Point(535, 119)
        Fee3_H0_S2.Name = "Fee3_H0_S2"
        Fee3_H0_S2.ReadOnly = True
        Fee3_H0_S2.Size = New System.Drawing.Size(72, 20)
        Fee3_H0_S2.TabIndex = 5
        Fee3_H0_S2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Fee3_H0_S5
        '
        Fee3_H0_S5.Anchor = System.Windows.Forms.AnchorStyles.None
        Fee3_H0_S5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Fee3_H0_S5.Font = New System.Drawing.Font("新細明體", 12.0!)
        Fee3_H0_S5.Location = New System.Drawing.Point(535, 230)
        Fee3_H0_S5.Name = "Fee3_H0_S5"
        Fee3_H0_S5.ReadOnly = True
        Fee3_H0_S5.Size = New System.Drawing.Size(72, 20)
        Fee3_H0_S5.TabIndex = 5
        Fee3_H0_S5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Fee3_H0_S6
        '
        Fee3_H0_S6.Anchor = System.Windows.Forms.AnchorStyles.None
        Fee3_H0_S6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Fee3_H0_S6.Font = New System.Drawing.Font("新細明體", 12.0!)
        Fee3_H0_S6.Location = New System.Drawing.Point(535, 274)
        Fee3_H0_S6.Name = "Fee3_H0_S6"
        Fee3_H0_S6.ReadOnly = True
        Fee3_H0_S6.Size = New System.Drawing.Size(72, 20)
        Fee3_H0_S6.TabIndex = 5
        Fee3_H0_S6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label145
        '
        Label145.Dock = System.Windows.Forms.DockStyle.Fill
        Label145.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label145.Location = New System.Drawing.Point(535, 312)
        Label145.Name = "Label145"
        Label145.Size = New System.Drawing.Size(72, 33)
        Label145.TabIndex = 6
        Label145.Text = "--"
        Label145.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label146
        '
        Label146.Dock = System.Windows.Forms.DockStyle.Fill
        Label146.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label146.Location = New System.Drawing.Point(616, 223)
        Label146.Name = "Label146"
        Label146.Size = New System.Drawing.Size(84, 34)
        Label146.TabIndex = 6
        Label146.Text = "--"
        Label146.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label155
        '
        Label155.Dock = System.Windows.Forms.DockStyle.Fill
        Label155.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label155.Location = New System.Drawing.Point(616, 260)
        Label155.Name = "Label155"
        Label155.Size = New System.Drawing.Size(84, 49)
        Label155.TabIndex = 6
        Label155.Text = "--"
        Label155.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label156
        '
        Label156.Dock = System.Windows.Forms.DockStyle.Fill
        Label156.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label156.Location = New System.Drawing.Point(709, 312)
        Label156.Name = "Label156"
        Label156.Size = New System.Drawing.Size(77, 33)
        Label156.TabIndex = 6
        Label156.Text = "--"
        Label156.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label157
        '
        Label157.Dock = System.Windows.Forms.DockStyle.Fill
        Label157.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label157.Location = New System.Drawing.Point(795, 260)
        Label157.Name = "Label157"
        Label157.Size = New System.Drawing.Size(85, 49)
        Label157.TabIndex = 6
        Label157.Text = "--"
        Label157.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label158
        '
        Label158.Dock = System.Windows.Forms.DockStyle.Fill
        Label158.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label158.Location = New System.Drawing.Point(795, 223)
        Label158.Name = "Label158"
        Label158.Size = New System.Drawing.Size(85, 34)
        Label158.TabIndex = 6
        Label158.Text = "--"
        Label158.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Fee3_H1_S2
        '
        Fee3_H1_S2.Anchor = System.Windows.Forms.AnchorStyles.None
        Fee3_H1_S2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Fee3_H1_S2.Font = New System.Drawing.Font("新細明體", 12.0!)
        Fee3_H1_S2.Location = New System.Drawing.Point(709, 119)
        Fee3_H1_S2.Name = "Fee3_H1_S2"
        Fee3_H1_S2.ReadOnly = True
        Fee3_H1_S2.Size = New System.Drawing.Size(77, 20)
        Fee3_H1_S2.TabIndex = 5
        Fee3_H1_S2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Fee3_H1_S5
        '
        Fee3_H1_S5.Anchor = System.Windows.Forms.AnchorStyles.None
        Fee3_H1_S5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Fee3_H1_S5.Font = New System.Drawing.Font("新細明體", 12.0!)
        Fee3_H1_S5.Location = New System.Drawing.Point(709, 230)
        Fee3_H1_S5.Name = "Fee3_H1_S5"
        Fee3_H1_S5.ReadOnly = True
        Fee3_H1_S5.Size = New System.Drawing.Size(77, 20)
        Fee3_H1_S5.TabIndex = 5
        Fee3_H1_S5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Fee3_H1_S6
        '
        Fee3_H1_S6.Anchor = System.Windows.Forms.AnchorStyles.None
        Fee3_H1_S6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Fee3_H1_S6.Font = New System.Drawing.Font("新細明體", 12.0!)
        Fee3_H1_S6.Location = New System.Drawing.Point(709, 274)
        Fee3_H1_S6.Name = "Fee3_H1_S6"
        Fee3_H1_S6.ReadOnly = True
        Fee3_H1_S6.Size = New System.Drawing.Size(77, 20)
        Fee3_H1_S6.TabIndex = 5
        Fee3_H1_S6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TableLayoutPanel3
        '
        TableLayoutPanel3.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        TableLayoutPanel3.ColumnCount = 11
        TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.99897!))
        TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.99897!))
        TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.939388!))
        TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.702105!))
        TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.419257!))
        TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.90311!))
        TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.039171!))
        TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.4997!))
        TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.49967!))
        TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.499836!))
        TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.49982!))
        TableLayoutPanel3.Controls.Add(Label159, 0, 0)
        TableLayoutPanel3.Controls.Add(Label160, 7, 0)
        TableLayoutPanel3.Controls.Add(Label161, 9, 0)
        TableLayoutPanel3.Controls.Add(Label162, 7, 1)
        TableLayoutPanel3.Controls.Add(Label163, 8, 1)
        TableLayoutPanel3.Controls.Add(Label164, 9, 1)
        TableLayoutPanel3.Controls.Add(Label165, 10, 1)
        TableLayoutPanel3.Controls.Add(Label166, 0, 2)
        TableLayoutPanel3.Controls.Add(Label167, 1, 2)
        TableLayoutPanel3.Controls.Add(Label168, 1, 6)
        TableLayoutPanel3.Controls.Add(Label169, 2, 2)
        TableLayoutPanel3.Controls.Add(Label170, 2, 3)
        TableLayoutPanel3.Controls.Add(Label171, 2, 4)
        TableLayoutPanel3.Controls.Add(Label172, 2, 5)
        TableLayoutPanel3.Controls.Add(Label173, 2, 6)
        TableLayoutPanel3.Controls.Add(Label174, 2, 11)
        TableLayoutPanel3.Controls.Add(Label175, 2, 13)
        TableLayoutPanel3.Controls.Add(Label176, 3, 10)
        TableLayoutPanel3.Controls.Add(Label177, 3, 11)
        TableLayoutPanel3.Controls.Add(Label178, 3, 12)
        TableLayoutPanel3.Controls.Add(Label179, 3, 13)
        TableLayoutPanel3.Controls.Add(Label180, 5, 9)
        TableLayoutPanel3.Controls.Add(Label181, 4, 10)
        TableLayoutPanel3.Controls.Add(Label182, 4, 11)
        TableLayoutPanel3.Controls.Add(Label183, 4, 12)
        TableLayoutPanel3.Controls.Add(Label184, 4, 13)
        TableLayoutPanel3.Controls.Add(Label185, 6, 2)
        TableLayoutPanel3.Controls.Add(Label186, 6, 3)
        TableLayoutPanel3.Controls.Add(Label187, 6, 4)
        TableLayoutPanel3.Controls.Add(Label188, 6, 5)
        TableLayoutPanel3.Controls.Add(Label189, 6, 9)
        TableLayoutPanel3.Controls.Add(Label190, 6, 10)
        TableLayoutPanel3.Controls.Add(Label191, 6, 11)
        TableLayoutPanel3.Controls.Add(Label192, 6, 12)
        TableLayoutPanel3.Controls.Add(Label193, 6, 13)
        TableLayoutPanel3.Controls.Add(Fee4_H0_S1, 7, 2)
        TableLayoutPanel3.Controls.Add(Fee4_H1_S1, 9, 2)
        TableLayoutPanel3.Controls.Add(Fee4_H1_NS1, 10, 2)
        TableLayoutPanel3.Controls.Add(Fee4_H1_NS2, 10, 3)
        TableLayoutPanel3.Controls.Add(Fee4_H1_NS3, 10, 4)
        TableLayoutPanel3.Controls.Add(Fee4_H1_NS4, 10, 5)
        TableLayoutPanel3.Controls.Add(Fee4_H1_NS6, 10, 9)
        TableLayoutPanel3.Controls.Add(Fee4_H1_NS8_1, 10, 10)
        TableLayoutPanel3.Controls.Add(Fee4_H1_NS7, 10, 11)
        TableLayoutPanel3.Controls.Add(Fee4_H1_NS8_2, 10, 12)
        TableLayoutPanel3.Controls.Add(Fee4_H1_NS8_3, 10, 13)
        TableLayoutPanel3.Controls.Add(Fee4_H1_S3, 9, 4)
        TableLayoutPanel3.Controls.Add(Fee4_H1_S4, 9, 5)
        TableLayoutPanel3.Controls.Add(Fee4_H1_S8_1, 9, 10)
        TableLayoutPanel3.Controls.Add(Fee4_H1_S7, 9, 11)
        TableLayoutPanel3.Controls.Add(Fee4_H1_S8_2, 9, 12)
        TableLayoutPanel3.Controls.Add(Fee4_H1_S8_3, 9, 13)
        TableLayoutPanel3.Controls.Add(Fee4_H0_NS1, 8, 2)
        TableLayoutPanel3.Controls.Add(Fee4_H0_NS2, 8, 3)
        TableLayoutPanel3.Controls.Add(Fee4_H0_NS3, 8, 4)
        TableLayoutPanel3.Controls.Add(Fee4_H0_NS4, 8, 5)
        TableLayoutPanel3.Controls.Add(Fee4_H0_NS6, 8, 9)
        TableLayoutPanel3.Controls.Add(Fee4_H0_NS7, 8, 11)
        TableLayoutPanel3.Controls.Add(Fee4_H0_NS8_1, 8, 10)
        TableLayoutPanel3.Controls.Add(Fee4_H0_NS8_2, 8, 12)
        TableLayoutPanel3.Controls.Add(Fee4_H0_NS8_3, 8, 13)
        TableLayoutPanel3.Controls.Add(Fee4_H0_S3, 7, 4)
        TableLayoutPanel3.Controls.Add(Fee4_H0_S4, 7, 5)
        TableLayoutPanel3.Controls.Add(Fee4_H0_S8_1, 7, 10)
        TableLayoutPanel3.Controls.Add(Fee4_H0_S7, 7, 11)
        TableLayoutPanel3.Controls.Add(Fee4_H0_S8_2, 7, 12)
        TableLayoutPanel3.Controls.Add(Fee4_H0_S8_3, 7, 13)
        TableLayoutPanel3.Controls.Add(Label194, 3, 6)
        TableLayoutPanel3.Controls.Add(Label195, 3, 7)
        TableLayoutPanel3.Controls.Add(Label196, 4, 7)
        TableLayoutPanel3.Controls.Add(Label197, 4, 9)
        TableLayoutPanel3.Controls.Add(Label198, 5, 6)
        TableLayoutPanel3.Controls.Add(Label199, 4, 6)
        TableLayoutPanel3.Controls.Add(Label200, 5, 7)
        TableLayoutPanel3.Controls.Add(Label201, 6, 7)
        TableLayoutPanel3.Controls.Add(Label202, 6, 6)
        TableLayoutPanel3.Controls.Add(Fee4_H0_S2, 7, 3)
        TableLayoutPanel3.Controls.Add(Fee4_H0_S5, 7, 6)
        TableLayoutPanel3.Controls.Add(Fee4_H0_S6, 7, 7)
        TableLayoutPanel3.Controls.Add(Label203, 7, 9)
        TableLayoutPanel3.Controls.Add(Label204, 8, 6)
        TableLayoutPanel3.Controls.Add(Label205, 8, 7)
        TableLayoutPanel3.Controls.Add(Label206, 9, 9)
        TableLayoutPanel3.Controls.Add(Label207, 10, 7)
        TableLayoutPanel3.Controls.Add(Label208, 10, 6)
        TableLayoutPanel3.Controls.Add(Fee4_H1_S2, 9, 3)
        TableLayoutPanel3.Controls.Add(Fee4_H1_S5, 9, 6)
        TableLayoutPanel3.Controls.Add(Fee4_H1_S6, 9, 7)
        TableLayoutPanel3.Controls.Add(Label209, 4, 8)
        TableLayoutPanel3.Controls.Add(Label210, 5, 8)
        TableLayoutPanel3.Location = New System.Drawing.Point(29, 95)
        TableLayoutPanel3.Name = "TableLayoutPanel3"
        TableLayoutPanel3.RowCount = 14
        TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.700047!))
        TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 7.504829!))
        TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 7.023725!))
        TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 7.023725!))
        TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 7.023725!))
        TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 7.023725!))
        TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 7.023725!))
        TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 7.590421!))
        TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 7.990056!))
        TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 7.002453!))
        TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 7.020595!))
        TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 7.024324!))
        TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 7.024324!))
        TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 7.024324!))
        TableLayoutPanel3.Size = New System.Drawing.Size(886, 498)
        TableLayoutPanel3.TabIndex = 5
        TableLayoutPanel3.Visible = False
        '
        'Label159
        '
        Label159.BackColor = System.Drawing.Color.PaleTurquoise
        TableLayoutPanel3.SetColumnSpan(Label159, 7)
        Label159.Dock = System.Windows.Forms.DockStyle.Fill
        Label159.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label159.Location = New System.Drawing.Point(3, 3)
        Label159.Margin = New System.Windows.Forms.Padding(0)
        Label159.Name = "Label159"
        TableLayoutPanel3.SetRowSpan(Label159, 2)
        Label159.Size = New System.Drawing.Size(524, 66)
        Label159.TabIndex = 3
        Label159.Text = "分類"
        Label159.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label160
        '
        Label160.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        TableLayoutPanel3.SetColumnSpan(Label160, 2)
        Label160.Dock = System.Windows.Forms.DockStyle.Fill
        Label160.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label160.Location = New System.Drawing.Point(530, 3)
        Label160.Margin = New System.Windows.Forms.Padding(0)
        Label160.Name = "Label160"
        Label160.Size = New System.Drawing.Size(172, 30)
        Label160.TabIndex = 4
        Label160.Text = "高壓供電"
        Label160.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label161
        '
        Label161.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        TableLayoutPanel3.SetColumnSpan(Label161, 2)
        Label161.Dock = System.Windows.Forms.DockStyle.Fill
        Label161.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label161.Location = New System.Drawing.Point(705, 3)
        Label161.Margin = New System.Windows.Forms.Padding(0)
        Label161.Name = "Label161"
        Label161.Size = New System.Drawing.Size(178, 30)
        Label161.TabIndex = 4
        Label161.Text = "特高壓供電"
        Label161.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label162
        '
        Label162.Dock = System.Windows.Forms.DockStyle.Fill
        Label162.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label162.Location = New System.Drawing.Point(530, 36)
        Label162.Margin = New System.Windows.Forms.Padding(0)
        Label162.Name = "Label162"
        Label162.Size = New System.Drawing.Size(80, 33)
        Label162.TabIndex = 4
        Label162.Text = "夏月" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(6/1~9/30)"
        Label162.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label163
        '
        Label163.Dock = System.Windows.Forms.DockStyle.Fill
        Label163.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label163.Location = New System.Drawing.Point(613, 36)
        Label163.Margin = New System.Windows.Forms.Padding(0)
        Label163.Name = "Label163"
        Label163.Size = New System.Drawing.Size(89, 33)
        Label163.TabIndex = 4
        Label163.Text = "非夏月" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(夏月以外時間)"
        Label163.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label164
        '
        Label164.Dock = System.Windows.Forms.DockStyle.Fill
        Label164.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label164.Location = New System.Drawing.Point(705, 36)
        Label164.Margin = New System.Windows.Forms.Padding(0)
        Label164.Name = "Label164"
        Label164.Size = New System.Drawing.Size(80, 33)
        Label164.TabIndex = 4
        Label164.Text = "夏月" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(6/1~9/30)"
        Label164.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label165
        '
        Label165.Dock = System.Windows.Forms.DockStyle.Fill
        Label165.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label165.Location = New System.Drawing.Point(788, 36)
        Label165.Margin = New System.Windows.Forms.Padding(0)
        Label165.Name = "Label165"
        Label165.Size = New System.Drawing.Size(95, 33)
        Label165.TabIndex = 4
        Label165.Text = "非夏月" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(夏月以外時間)"
        Label165.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label166
        '
        Label166.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Label166.Dock = System.Windows.Forms.DockStyle.Fill
        Label166.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label166.Location = New System.Drawing.Point(3, 72)
        Label166.Margin = New System.Windows.Forms.Padding(0)
        Label166.Name = "Label166"
        TableLayoutPanel3.SetRowSpan(Label166, 12)
        Label166.Size = New System.Drawing.Size(84, 423)
        Label166.TabIndex = 3
        Label166.Text = "三段式" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "時間電價"
        Label166.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label167
        '
        Label167.Dock = System.Windows.Forms.DockStyle.Fill
        Label167.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label167.Location = New System.Drawing.Point(90, 72)
        Label167.Margin = New System.Windows.Forms.Padding(0)
        Label167.Name = "Label167"
        TableLayoutPanel3.SetRowSpan(Label167, 4)
        Label167.Size = New System.Drawing.Size(84, 133)
        Label167.TabIndex = 3
        Label167.Text = "基本電價"
        Label167.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label168
        '
        Label168.Dock = System.Windows.Forms.DockStyle.Fill
        Label168.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label168.Location = New System.Drawing.Point(90, 208)
        Label168.Margin = New System.Windows.Forms.Padding(0)
        Label168.Name = "Label168"
        TableLayoutPanel3.SetRowSpan(Label168, 8)
        Label168.Size = New System.Drawing.Size(84, 287)
        Label168.TabIndex = 3
        Label168.Text = "流動電費"
        Label168.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label169
        '
        TableLayoutPanel3.SetColumnSpan(Label169, 4)
        Label169.Dock = System.Windows.Forms.DockStyle.Fill
        Label169.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label169.Location = New System.Drawing.Point(177, 72)
        Label169.Margin = New System.Windows.Forms.Padding(0)
        Label169.Name = "Label169"
        Label169.Size = New System.Drawing.Size(279, 31)
        Label169.TabIndex = 3
        Label169.Text = "經常契約"
        Label169.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label170
        '
        TableLayoutPanel3.SetColumnSpan(Label170, 4)
        Label170.Dock = System.Windows.Forms.DockStyle.Fill
        Label170.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label170.Location = New System.Drawing.Point(177, 106)
        Label170.Margin = New System.Windows.Forms.Padding(0)
        Label170.Name = "Label170"
        Label170.Size = New System.Drawing.Size(279, 31)
        Label170.TabIndex = 3
        Label170.Text = "半尖峰契約"
        Label170.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label171
        '
        TableLayoutPanel3.SetColumnSpan(Label171, 4)
        Label171.Dock = System.Windows.Forms.DockStyle.Fill
        Label171.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label171.Location = New System.Drawing.Point(177, 140)
        Label171.Margin = New System.Windows.Forms.Padding(0)
        Label171.Name = "Label171"
        Label171.Size = New System.Drawing.Size(279, 31)
        Label171.TabIndex = 3
        Label171.Text = "週六半尖峰契約"
        Label171.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label172
        '
        TableLayoutPanel3.SetColumnSpan(Label172, 4)
        Label172.Dock = System.Windows.Forms.DockStyle.Fill
        Label172.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label172.Location = New System.Drawing.Point(177, 174)
        Label172.Margin = New System.Windows.Forms.Padding(0)
        Label172.Name = "Label172"
        Label172.Size = New System.Drawing.Size(279, 31)
        Label172.TabIndex = 3
        Label172.Text = "離峰契約"
        Label172.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label173
        '
        Label173.Dock = System.Windows.Forms.DockStyle.Fill
        Label173.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label173.Location = New System.Drawing.Point(177, 208)
        Label173.Margin = New System.Windows.Forms.Padding(0)
        Label173.Name = "Label173"
        TableLayoutPanel3.SetRowSpan(Label173, 5)
        Label173.Size = New System.Drawing.Size(50, 175)
        Label173.TabIndex = 3
        Label173.Text = "週一" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "至" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "週五"
        Label173.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label174
        '
        Label174.Dock = System.Windows.Forms.DockStyle.Fill
        Label174.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label174.Location = New System.Drawing.Point(177, 386)
        Label174.Margin = New System.Windows.Forms.Padding(0)
        Label174.Name = "Label174"
        TableLayoutPanel3.SetRowSpan(Label174, 2)
        Label174.Size = New System.Drawing.Size(50, 65)
        Label174.TabIndex = 3
        Label174.Text = "週六"
        Label174.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label175
        '
        Label175.Dock = System.Windows.Forms.DockStyle.Fill
        Label175.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label175.Location = New System.Drawing.Point(177, 454)
        Label175.Margin = New System.Windows.Forms.Padding(0)
        Label175.Name = "Label175"
        Label175.Size = New System.Drawing.Size(50, 41)
        Label175.TabIndex = 3
        Label175.Text = "週日" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "及" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "離峰日"
        Label175.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label176
        '
        Label176.Dock = System.Windows.Forms.DockStyle.Fill
        Label176.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label176.Location = New System.Drawing.Point(230, 352)
        Label176.Margin = New System.Windows.Forms.Padding(0)
        Label176.Name = "Label176"
        Label176.Size = New System.Drawing.Size(82, 31)
        Label176.TabIndex = 3
        Label176.Text = "離峰時間"
        Label176.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label177
        '
        Label177.Dock = System.Windows.Forms.DockStyle.Fill
        Label177.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label177.Location = New System.Drawing.Point(230, 386)
        Label177.Margin = New System.Windows.Forms.Padding(0)
        Label177.Name = "Label177"
        Label177.Size = New System.Drawing.Size(82, 31)
        Label177.TabIndex = 3
        Label177.Text = "半尖峰時間"
        Label177.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label178
        '
        Label178.Dock = System.Windows.Forms.DockStyle.Fill
        Label178.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label178.Location = New System.Drawing.Point(230, 420)
        Label178.Margin = New System.Windows.Forms.Padding(0)
        Label178.Name = "Label178"
        Label178.Size = New System.Drawing.Size(82, 31)
        Label178.TabIndex = 3
        Label178.Text = "離峰時間"
        Label178.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label179
        '
        Label179.Dock = System.Windows.Forms.DockStyle.Fill
        Label179.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label179.Location = New System.Drawing.Point(230, 454)
        Label179.Margin = New System.Windows.Forms.Padding(0)
        Label179.Name = "Label179"
        Label179.Size = New System.Drawing.Size(82, 41)
        Label179.TabIndex = 3
        Label179.Text = "離峰時間"
        Label179.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label180
        '
        Label180.Dock = System.Windows.Forms.DockStyle.Fill
        Label180.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label180.Location = New System.Drawing.Point(381, 318)
        Label180.Margin = New System.Windows.Forms.Padding(0)
        Label180.Name = "Label180"
        Label180.Size = New System.Drawing.Size(75, 31)
        Label180.TabIndex = 3
        Label180.Text = "07:30~22:30"
        Label180.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label181
        '
        TableLayoutPanel3.SetColumnSpan(Label181, 2)
        Label181.Dock = System.Windows.Forms.DockStyle.Fill
        Label181.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label181.Location = New System.Drawing.Point(315, 352)
        Label181.Margin = New System.Windows.Forms.Padding(0)
        Label181.Name = "Label181"
        Label181.Size = New System.Drawing.Size(141, 31)
        Label181.TabIndex = 3
        Label181.Text = "00:00~07:30" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "22:30~24:00"
        Label181.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label182
        '
        TableLayoutPanel3.SetColumnSpan(Label182, 2)
        Label182.Dock = System.Windows.Forms.DockStyle.Fill
        Label182.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label182.Location = New System.Drawing.Point(315, 386)
        Label182.Margin = New System.Windows.Forms.Padding(0)
        Label182.Name = "Label182"
        Label182.Size = New System.Drawing.Size(141, 31)
        Label182.TabIndex = 3
        Label182.Text = "07:30~22:30"
        Label182.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label183
        '
        TableLayoutPanel3.SetColumnSpan(Label183, 2)
        Label183.Dock = System.Windows.Forms.DockStyle.Fill
        Label183.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label183.Location = New System.Drawing.Point(315, 420)
        Label183.Margin = New System.Windows.Forms.Padding(0)
        Label183.Name = "Label183"
        Label183.Size = New System.Drawing.Size(141, 31)
        Label183.TabIndex = 3
        Label183.Text = "00:00~07:30" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "22:30~24:00"
        Label183.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label184
        '
        TableLayoutPanel3.SetColumnSpan(Label184, 2)
        Label184.Dock = System.Windows.Forms.DockStyle.Fill
        Label184.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label184.Location = New System.Drawing.Point(315, 454)
        Label184.Margin = New System.Windows.Forms.Padding(0)
        Label184.Name = "Label184"
        Label184.Size = New System.Drawing.Size(141, 41)
        Label184.TabIndex = 3
        Label184.Text = "全日"
        Label184.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label185
        '
        Label185.Dock = System.Windows.Forms.DockStyle.Fill
        Label185.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label185.Location = New System.Drawing.Point(459, 72)
        Label185.Margin = New System.Windows.Forms.Padding(0)
        Label185.Name = "Label185"
        Label185.Size = New System.Drawing.Size(68, 31)
        Label185.TabIndex = 3
        Label185.Text = "每瓩每月"
        Label185.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label186
        '
        Label186.Dock = System.Windows.Forms.DockStyle.Fill
        Label186.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label186.Location = New System.Drawing.Point(459, 106)
        Label186.Margin = New System.Windows.Forms.Padding(0)
        Label186.Name = "Label186"
        Label186.Size = New System.Drawing.Size(68, 31)
        Label186.TabIndex = 3
        Label186.Text = "每瓩每月"
        Label186.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label187
        '
        Label187.Dock = System.Windows.Forms.DockStyle.Fill
        Label187.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label187.Location = New System.Drawing.Point(459, 140)
        Label187.Margin = New System.Windows.Forms.Padding(0)
        Label187.Name = "Label187"
        Label187.Size = New System.Drawing.Size(68, 31)
        Label187.TabIndex = 3
        Label187.Text = "每瓩每月"
        Label187.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label188
        '
        Label188.Dock = System.Windows.Forms.DockStyle.Fill
        Label188.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label188.Location = New System.Drawing.Point(459, 174)
        Label188.Margin = New System.Windows.Forms.Padding(0)
        Label188.Name = "Label188"
        Label188.Size = New System.Drawing.Size(68, 31)
        Label188.TabIndex = 3
        Label188.Text = "每瓩每月"
        Label188.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label189
        '
        Label189.Dock = System.Windows.Forms.DockStyle.Fill
        Label189.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label189.Location = New System.Drawing.Point(459, 318)
        Label189.Margin = New System.Windows.Forms.Padding(0)
        Label189.Name = "Label189"
        Label189.Size = New System.Drawing.Size(68, 31)
        Label189.TabIndex = 3
        Label189.Text = "每度"
        Label189.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label190
        '
        Label190.Dock = System.Windows.Forms.DockStyle.Fill
        Label190.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label190.Location = New System.Drawing.Point(459, 352)
        Label190.Margin = New System.Windows.Forms.Padding(0)
        Label190.Name = "Label190"
        Label190.Size = New System.Drawing.Size(68, 31)
        Label190.TabIndex = 3
        Label190.Text = "每度"
        Label190.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label191
        '
        Label191.Dock = System.Windows.Forms.DockStyle.Fill
        Label191.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label191.Location = New System.Drawing.Point(459, 386)
        Label191.Margin = New System.Windows.Forms.Padding(0)
        Label191.Name = "Label191"
        Label191.Size = New System.Drawing.Size(68, 31)
        Label191.TabIndex = 3
        Label191.Text = "每度"
        Label191.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    End Sub

End Class
