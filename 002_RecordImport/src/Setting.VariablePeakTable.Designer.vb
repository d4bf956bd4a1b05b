Partial Class Setting
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeVariablePeakTable()
        '
        'Label192
        '
        Me.Label192.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label192.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label192.Location = New System.Drawing.Point(459, 420)
        Me.Label192.Margin = New System.Windows.Forms.Padding(0)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(68, 31)
        Me.Label192.TabIndex = 3
        Me.Label192.Text = "每度"
        Me.Label192.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label193
        '
        Me.Label193.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label193.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label193.Location = New System.Drawing.Point(459, 454)
        Me.Label193.Margin = New System.Windows.Forms.Padding(0)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(68, 41)
        Me.Label193.TabIndex = 3
        Me.Label193.Text = "每度"
        Me.Label193.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Fee4_H0_S1
        '
        Me.Fee4_H0_S1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Fee4_H0_S1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Fee4_H0_S1.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Fee4_H0_S1.Location = New System.Drawing.Point(533, 77)
        Me.Fee4_H0_S1.Name = "Fee4_H0_S1"
        Me.Fee4_H0_S1.ReadOnly = True
        Me.Fee4_H0_S1.Size = New System.Drawing.Size(74, 20)
        Me.Fee4_H0_S1.TabIndex = 5
        Me.Fee4_H0_S1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Fee4_H1_S1
        '
        Me.Fee4_H1_S1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Fee4_H1_S1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Fee4_H1_S1.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Fee4_H1_S1.Location = New System.Drawing.Point(708, 77)
        Me.Fee4_H1_S1.Name = "Fee4_H1_S1"
        Me.Fee4_H1_S1.ReadOnly = True
        Me.Fee4_H1_S1.Size = New System.Drawing.Size(74, 20)
        Me.Fee4_H1_S1.TabIndex = 5
        Me.Fee4_H1_S1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Fee4_H1_NS1
        '
        Me.Fee4_H1_NS1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Fee4_H1_NS1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Fee4_H1_NS1.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Fee4_H1_NS1.Location = New System.Drawing.Point(796, 77)
        Me.Fee4_H1_NS1.Name = "Fee4_H1_NS1"
        Me.Fee4_H1_NS1.ReadOnly = True
        Me.Fee4_H1_NS1.Size = New System.Drawing.Size(79, 20)
        Me.Fee4_H1_NS1.TabIndex = 5
        Me.Fee4_H1_NS1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Fee4_H1_NS2
        '
        Me.Fee4_H1_NS2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Fee4_H1_NS2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Fee4_H1_NS2.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Fee4_H1_NS2.Location = New System.Drawing.Point(796, 111)
        Me.Fee4_H1_NS2.Name = "Fee4_H1_NS2"
        Me.Fee4_H1_NS2.ReadOnly = True
        Me.Fee4_H1_NS2.Size = New System.Drawing.Size(79, 20)
        Me.Fee4_H1_NS2.TabIndex = 5
        Me.Fee4_H1_NS2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Fee4_H1_NS3
        '
        Me.Fee4_H1_NS3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Fee4_H1_NS3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Fee4_H1_NS3.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Fee4_H1_NS3.Location = New System.Drawing.Point(796, 145)
        Me.Fee4_H1_NS3.Name = "Fee4_H1_NS3"
        Me.Fee4_H1_NS3.ReadOnly = True
        Me.Fee4_H1_NS3.Size = New System.Drawing.Size(79, 20)
        Me.Fee4_H1_NS3.TabIndex = 5
        Me.Fee4_H1_NS3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Fee4_H1_NS4
        '
        Me.Fee4_H1_NS4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Fee4_H1_NS4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Fee4_H1_NS4.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Fee4_H1_NS4.Location = New System.Drawing.Point(796, 179)
        Me.Fee4_H1_NS4.Name = "Fee4_H1_NS4"
        Me.Fee4_H1_NS4.ReadOnly = True
        Me.Fee4_H1_NS4.Size = New System.Drawing.Size(79, 20)
        Me.Fee4_H1_NS4.TabIndex = 5
        Me.Fee4_H1_NS4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Fee4_H1_NS6
        '
        Me.Fee4_H1_NS6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Fee4_H1_NS6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Fee4_H1_NS6.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Fee4_H1_NS6.Location = New System.Drawing.Point(796, 323)
        Me.Fee4_H1_NS6.Name = "Fee4_H1_NS6"
        Me.Fee4_H1_NS6.ReadOnly = True
        Me.Fee4_H1_NS6.Size = New System.Drawing.Size(79, 20)
        Me.Fee4_H1_NS6.TabIndex = 5
        Me.Fee4_H1_NS6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Fee4_H1_NS8_1
        '
        Me.Fee4_H1_NS8_1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Fee4_H1_NS8_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Fee4_H1_NS8_1.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Fee4_H1_NS8_1.Location = New System.Drawing.Point(796, 357)
        Me.Fee4_H1_NS8_1.Name = "Fee4_H1_NS8_1"
        Me.Fee4_H1_NS8_1.ReadOnly = True
        Me.Fee4_H1_NS8_1.Size = New System.Drawing.Size(79, 20)
        Me.Fee4_H1_NS8_1.TabIndex = 5
        Me.Fee4_H1_NS8_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Fee4_H1_NS7
        '
        Me.Fee4_H1_NS7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Fee4_H1_NS7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Fee4_H1_NS7.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Fee4_H1_NS7.Location = New System.Drawing.Point(796, 391)
        Me.Fee4_H1_NS7.Name = "Fee4_H1_NS7"
        Me.Fee4_H1_NS7.ReadOnly = True
        Me.Fee4_H1_NS7.Size = New System.Drawing.Size(79, 20)
        Me.Fee4_H1_NS7.TabIndex = 5
        Me.Fee4_H1_NS7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Fee4_H1_NS8_2
        '
        Me.Fee4_H1_NS8_2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Fee4_H1_NS8_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Fee4_H1_NS8_2.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Fee4_H1_NS8_2.Location = New System.Drawing.Point(796, 425)
        Me.Fee4_H1_NS8_2.Name = "Fee4_H1_NS8_2"
        Me.Fee4_H1_NS8_2.ReadOnly = True
        Me.Fee4_H1_NS8_2.Size = New System.Drawing.Size(79, 20)
        Me.Fee4_H1_NS8_2.TabIndex = 5
        Me.Fee4_H1_NS8_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Fee4_H1_NS8_3
        '
        Me.Fee4_H1_NS8_3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Fee4_H1_NS8_3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Fee4_H1_NS8_3.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Fee4_H1_NS8_3.Location = New System.Drawing.Point(796, 464)
        Me.Fee4_H1_NS8_3.Name = "Fee4_H1_NS8_3"
        Me.Fee4_H1_NS8_3.ReadOnly = True
        Me.Fee4_H1_NS8_3.Size = New System.Drawing.Size(79, 20)
        Me.Fee4_H1_NS8_3.TabIndex = 5
        Me.Fee4_H1_NS8_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Fee4_H1_S3
        '
        Me.Fee4_H1_S3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Fee4_H1_S3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Fee4_H1_S3.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Fee4_H1_S3.Location = New System.Drawing.Point(708, 145)
        Me.Fee4_H1_S3.Name = "Fee4_H1_S3"
        Me.Fee4_H1_S3.ReadOnly = True
        Me.Fee4_H1_S3.Size = New System.Drawing.Size(74, 20)
        Me.Fee4_H1_S3.TabIndex = 5
        Me.Fee4_H1_S3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Fee4_H1_S4
        '
        Me.Fee4_H1_S4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Fee4_H1_S4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Fee4_H1_S4.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Fee4_H1_S4.Location = New System.Drawing.Point(708, 179)
        Me.Fee4_H1_S4.Name = "Fee4_H1_S4"
        Me.Fee4_H1_S4.ReadOnly = True
        Me.Fee4_H1_S4.Size = New System.Drawing.Size(74, 20)
        Me.Fee4_H1_S4.TabIndex = 5
        Me.Fee4_H1_S4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Fee4_H1_S8_1
        '
        Me.Fee4_H1_S8_1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Fee4_H1_S8_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Fee4_H1_S8_1.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Fee4_H1_S8_1.Location = New System.Drawing.Point(708, 357)
        Me.Fee4_H1_S8_1.Name = "Fee4_H1_S8_1"
        Me.Fee4_H1_S8_1.ReadOnly = True
        Me.Fee4_H1_S8_1.Size = New System.Drawing.Size(74, 20)
        Me.Fee4_H1_S8_1.TabIndex = 5
        Me.Fee4_H1_S8_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Fee4_H1_S7
        '
        Me.Fee4_H1_S7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Fee4_H1_S7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Fee4_H1_S7.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Fee4_H1_S7.Location = New System.Drawing.Point(708, 391)
        Me.Fee4_H1_S7.Name = "Fee4_H1_S7"
        Me.Fee4_H1_S7.ReadOnly = True
        Me.Fee4_H1_S7.Size = New System.Drawing.Size(74, 20)
        Me.Fee4_H1_S7.TabIndex = 5
        Me.Fee4_H1_S7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Fee4_H1_S8_2
        '
        Me.Fee4_H1_S8_2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Fee4_H1_S8_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Fee4_H1_S8_2.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Fee4_H1_S8_2.Location = New System.Drawing.Point(708, 425)
        Me.Fee4_H1_S8_2.Name = "Fee4_H1_S8_2"
        Me.Fee4_H1_S8_2.ReadOnly = True
        Me.Fee4_H1_S8_2.Size = New System.Drawing.Size(74, 20)
        Me.Fee4_H1_S8_2.TabIndex = 5
        Me.Fee4_H1_S8_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Fee4_H1_S8_3
        '
        Me.Fee4_H1_S8_3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Fee4_H1_S8_3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Fee4_H1_S8_3.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Fee4_H1_S8_3.Location = New System.Drawing.Point(708, 464)
        Me.Fee4_H1_S8_3.Name = "Fee4_H1_S8_3"
        Me.Fee4_H1_S8_3.ReadOnly = True
        Me.Fee4_H1_S8_3.Size = New System.Drawing.Size(74, 20)
        Me.Fee4_H1_S8_3.TabIndex = 5
        Me.Fee4_H1_S8_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Fee4_H0_NS1
        '
        Me.Fee4_H0_NS1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Fee4_H0_NS1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Fee4_H0_NS1.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Fee4_H0_NS1.Location = New System.Drawing.Point(618, 77)
        Me.Fee4_H0_NS1.Name = "Fee4_H0_NS1"
        Me.Fee4_H0_NS1.ReadOnly = True
        Me.Fee4_H0_NS1.Size = New System.Drawing.Size(78, 20)
        Me.Fee4_H0_NS1.TabIndex = 5
        Me.Fee4_H0_NS1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Fee4_H0_NS2
        '
        Me.Fee4_H0_NS2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Fee4_H0_NS2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Fee4_H0_NS2.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Fee4_H0_NS2.Location = New System.Drawing.Point(618, 111)
        Me.Fee4_H0_NS2.Name = "Fee4_H0_NS2"
        Me.Fee4_H0_NS2.ReadOnly = True
        Me.Fee4_H0_NS2.Size = New System.Drawing.Size(78, 20)
        Me.Fee4_H0_NS2.TabIndex = 5
        Me.Fee4_H0_NS2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Fee4_H0_NS3
        '
        Me.Fee4_H0_NS3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Fee4_H0_NS3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Fee4_H0_NS3.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Fee4_H0_NS3.Location = New System.Drawing.Point(618, 145)
        Me.Fee4_H0_NS3.Name = "Fee4_H0_NS3"
        Me.Fee4_H0_NS3.ReadOnly = True
        Me.Fee4_H0_NS3.Size = New System.Drawing.Size(78, 20)
        Me.Fee4_H0_NS3.TabIndex = 5
        Me.Fee4_H0_NS3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Fee4_H0_NS4
        '
        Me.Fee4_H0_NS4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Fee4_H0_NS4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Fee4_H0_NS4.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Fee4_H0_NS4.Location = New System.Drawing.Point(618, 179)
        Me.Fee4_H0_NS4.Name = "Fee4_H0_NS4"
        Me.Fee4_H0_NS4.ReadOnly = True
        Me.Fee4_H0_NS4.Size = New System.Drawing.Size(78, 20)
        Me.Fee4_H0_NS4.TabIndex = 5
        Me.Fee4_H0_NS4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Fee4_H0_NS6
        '
        Me.Fee4_H0_NS6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Fee4_H0_NS6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Fee4_H0_NS6.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Fee4_H0_NS6.Location = New System.Drawing.Point(618, 323)
        Me.Fee4_H0_NS6.Name = "Fee4_H0_NS6"
        Me.Fee4_H0_NS6.ReadOnly = True
        Me.Fee4_H0_NS6.Size = New System.Drawing.Size(78, 20)
        Me.Fee4_H0_NS6.TabIndex = 5
        Me.Fee4_H0_NS6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Fee4_H0_NS7
        '
        Me.Fee4_H0_NS7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Fee4_H0_NS7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Fee4_H0_NS7.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Fee4_H0_NS7.Location = New System.Drawing.Point(618, 391)
        Me.Fee4_H0_NS7.Name = "Fee4_H0_NS7"
        Me.Fee4_H0_NS7.ReadOnly = True
        Me.Fee4_H0_NS7.Size = New System.Drawing.Size(78, 20)
        Me.Fee4_H0_NS7.TabIndex = 5
        Me.Fee4_H0_NS7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Fee4_H0_NS8_1
        '
        Me.Fee4_H0_NS8_1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Fee4_H0_NS8_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Fee4_H0_NS8_1.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Fee4_H0_NS8_1.Location = New System.Drawing.Point(618, 357)
        Me.Fee4_H0_NS8_1.Name = "Fee4_H0_NS8_1"
        Me.Fee4_H0_NS8_1.ReadOnly = True
        Me.Fee4_H0_NS8_1.Size = New System.Drawing.Size(78, 20)
        Me.Fee4_H0_NS8_1.TabIndex = 5
        Me.Fee4_H0_NS8_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Fee4_H0_NS8_2
        '
        Me.Fee4_H0_NS8_2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Fee4_H0_NS8_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Fee4_H0_NS8_2.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Fee4_H0_NS8_2.Location = New System.Drawing.Point(618, 425)
        Me.Fee4_H0_NS8_2.Name = "Fee4_H0_NS8_2"
        Me.Fee4_H0_NS8_2.ReadOnly = True
        Me.Fee4_H0_NS8_2.Size = New System.Drawing.Size(78, 20)
        Me.Fee4_H0_NS8_2.TabIndex = 5
        Me.Fee4_H0_NS8_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Fee4_H0_NS8_3
        '
        Me.Fee4_H0_NS8_3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Fee4_H0_NS8_3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Fee4_H0_NS8_3.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Fee4_H0_NS8_3.Location = New System.Drawing.Point(618, 464)
        Me.Fee4_H0_NS8_3.Name = "Fee4_H0_NS8_3"
        Me.Fee4_H0_NS8_3.ReadOnly = True
        Me.Fee4_H0_NS8_3.Size = New System.Drawing.Size(78, 20)
        Me.Fee4_H0_NS8_3.TabIndex = 5
        Me.Fee4_H0_NS8_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Fee4_H0_S3
        '
        Me.Fee4_H0_S3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Fee4_H0_S3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Fee4_H0_S3.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Fee4_H0_S3.Location = New System.Drawing.Point(533, 145)
        Me.Fee4_H0_S3.Name = "Fee4_H0_S3"
        Me.Fee4_H0_S3.ReadOnly = True
        Me.Fee4_H0_S3.Size = New System.Drawing.Size(74, 20)
        Me.Fee4_H0_S3.TabIndex = 5
        Me.Fee4_H0_S3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Fee4_H0_S4
        '
        Me.Fee4_H0_S4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Fee4_H0_S4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Fee4_H0_S4.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Fee4_H0_S4.Location = New System.Drawing.Point(533, 179)
        Me.Fee4_H0_S4.Name = "Fee4_H0_S4"
        Me.Fee4_H0_S4.ReadOnly = True
        Me.Fee4_H0_S4.Size = New System.Drawing.Size(74, 20)
        Me.Fee4_H0_S4.TabIndex = 5
        Me.Fee4_H0_S4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Fee4_H0_S8_1
        '
        Me.Fee4_H0_S8_1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Fee4_H0_S8_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Fee4_H0_S8_1.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Fee4_H0_S8_1.Location = New System.Drawing.Point(533, 357)
        Me.Fee4_H0_S8_1.Name = "Fee4_H0_S8_1"
        Me.Fee4_H0_S8_1.ReadOnly = True
        Me.Fee4_H0_S8_1.Size = New System.Drawing.Size(74, 20)
        Me.Fee4_H0_S8_1.TabIndex = 5
        Me.Fee4_H0_S8_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Fee4_H0_S7
        '
        Me.Fee4_H0_S7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Fee4_H0_S7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Fee4_H0_S7.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Fee4_H0_S7.Location = New System.Drawing.Point(533, 391)
        Me.Fee4_H0_S7.Name = "Fee4_H0_S7"
        Me.Fee4_H0_S7.ReadOnly = True
        Me.Fee4_H0_S7.Size = New System.Drawing.Size(74, 20)
        Me.Fee4_H0_S7.TabIndex = 5
        Me.Fee4_H0_S7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Fee4_H0_S8_2
        '
        Me.Fee4_H0_S8_2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Fee4_H0_S8_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Fee4_H0_S8_2.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Fee4_H0_S8_2.Location = New System.Drawing.Point(533, 425)
        Me.Fee4_H0_S8_2.Name = "Fee4_H0_S8_2"
        Me.Fee4_H0_S8_2.ReadOnly = True
        Me.Fee4_H0_S8_2.Size = New System.Drawing.Size(74, 20)
        Me.Fee4_H0_S8_2.TabIndex = 5
        Me.Fee4_H0_S8_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Fee4_H0_S8_3
        '
        Me.Fee4_H0_S8_3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Fee4_H0_S8_3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Fee4_H0_S8_3.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Fee4_H0_S8_3.Location = New System.Drawing.Point(533, 464)
        Me.Fee4_H0_S8_3.Name = "Fee4_H0_S8_3"
        Me.Fee4_H0_S8_3.ReadOnly = True
        Me.Fee4_H0_S8_3.Size = New System.Drawing.Size(74, 20)
        Me.Fee4_H0_S8_3.TabIndex = 5
        Me.Fee4_H0_S8_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label194
        '
        Me.Label194.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label194.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label194.Location = New System.Drawing.Point(230, 208)
        Me.Label194.Margin = New System.Windows.Forms.Padding(0)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(82, 31)
        Me.Label194.TabIndex = 3
        Me.Label194.Text = "尖峰時間"
        Me.Label194.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label195
        '
        Me.Label195.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label195.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label195.Location = New System.Drawing.Point(230, 242)
        Me.Label195.Margin = New System.Windows.Forms.Padding(0)
        Me.Label195.Name = "Label195"
        Me.TableLayoutPanel3.SetRowSpan(Me.Label195, 3)
        Me.Label195.Size = New System.Drawing.Size(82, 107)
        Me.Label195.TabIndex = 3
        Me.Label195.Text = "半尖峰時間"
        Me.Label195.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label196
        '
        Me.Label196.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label196.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label196.Location = New System.Drawing.Point(315, 242)
        Me.Label196.Margin = New System.Windows.Forms.Padding(0)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(63, 34)
        Me.Label196.TabIndex = 3
        Me.Label196.Text = "夏月" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(指定30天)"
        Me.Label196.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label197
        '
        Me.Label197.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label197.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label197.Location = New System.Drawing.Point(315, 318)
        Me.Label197.Margin = New System.Windows.Forms.Padding(0)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(63, 31)
        Me.Label197.TabIndex = 3
        Me.Label197.Text = "非夏月"
        Me.Label197.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label198
        '
        Me.Label198.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label198.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label198.Location = New System.Drawing.Point(381, 208)
        Me.Label198.Margin = New System.Windows.Forms.Padding(0)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(75, 31)
        Me.Label198.TabIndex = 3
        Me.Label198.Text = "10:00~12:00" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "13:00~17:00"
        Me.Label198.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label199
        '
        Me.Label199.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label199.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label199.Location = New System.Drawing.Point(315, 208)
        Me.Label199.Margin = New System.Windows.Forms.Padding(0)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(63, 31)
        Me.Label199.TabIndex = 3
        Me.Label199.Text = "夏月" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(指定30天)"
        Me.Label199.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label200
        '
        Me.Label200.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label200.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label200.Location = New System.Drawing.Point(381, 242)
        Me.Label200.Margin = New System.Windows.Forms.Padding(0)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(75, 34)
        Me.Label200.TabIndex = 3
        Me.Label200.Text = "07:30~10:00" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "12:00~13:00" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "17:00~22:30"
        Me.Label200.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label201
        '
        Me.Label201.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label201.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label201.Location = New System.Drawing.Point(459, 242)
        Me.Label201.Margin = New System.Windows.Forms.Padding(0)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(68, 34)
        Me.Label201.TabIndex = 3
        Me.Label201.Text = "每度"
        Me.Label201.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label202
        '
        Me.Label202.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label202.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label202.Location = New System.Drawing.Point(459, 208)
        Me.Label202.Margin = New System.Windows.Forms.Padding(0)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(68, 31)
        Me.Label202.TabIndex = 3
        Me.Label202.Text = "每度"
        Me.Label202.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Fee4_H0_S2
        '
        Me.Fee4_H0_S2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Fee4_H0_S2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Fee4_H0_S2.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Fee4_H0_S2.Location = New System.Drawing.Point(533, 111)
        Me.Fee4_H0_S2.Name = "Fee4_H0_S2"
        Me.Fee4_H0_S2.ReadOnly = True
        Me.Fee4_H0_S2.Size = New System.Drawing.Size(74, 20)
        Me.Fee4_H0_S2.TabIndex = 5
        Me.Fee4_H0_S2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Fee4_H0_S5
        '
        Me.Fee4_H0_S5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Fee4_H0_S5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Fee4_H0_S5.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Fee4_H0_S5.Location = New System.Drawing.Point(533, 213)
        Me.Fee4_H0_S5.Name = "Fee4_H0_S5"
        Me.Fee4_H0_S5.ReadOnly = True
        Me.Fee4_H0_S5.Size = New System.Drawing.Size(74, 20)
        Me.Fee4_H0_S5.TabIndex = 5
        Me.Fee4_H0_S5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Fee4_H0_S6
        '
        Me.Fee4_H0_S6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Fee4_H0_S6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Fee4_H0_S6.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Fee4_H0_S6.Location = New System.Drawing.Point(533, 268)
        Me.Fee4_H0_S6.Name = "Fee4_H0_S6"
        Me.Fee4_H0_S6.ReadOnly = True
        Me.TableLayoutPanel3.SetRowSpan(Me.Fee4_H0_S6, 2)
        Me.Fee4_H0_S6.Size = New System.Drawing.Size(74, 20)
        Me.Fee4_H0_S6.TabIndex = 5
        Me.Fee4_H0_S6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label203
        '
        Me.Label203.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label203.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label203.Location = New System.Drawing.Point(533, 318)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(74, 31)
        Me.Label203.TabIndex = 6
        Me.Label203.Text = "--"
        Me.Label203.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label204
        '
        Me.Label204.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label204.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label204.Location = New System.Drawing.Point(616, 208)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(83, 31)
        Me.Label204.TabIndex = 6
        Me.Label204.Text = "--"
        Me.Label204.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label205
        '
        Me.Label205.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label205.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label205.Location = New System.Drawing.Point(616, 242)
        Me.Label205.Name = "Label205"
        Me.TableLayoutPanel3.SetRowSpan(Me.Label205, 2)
        Me.Label205.Size = New System.Drawing.Size(83, 72)
        Me.Label205.TabIndex = 6
        Me.Label205.Text = "--"
        Me.Label205.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label206
        '
        Me.Label206.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label206.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label206.Location = New System.Drawing.Point(708, 318)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(74, 31)
        Me.Label206.TabIndex = 6
        Me.Label206.Text = "--"
        Me.Label206.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label207
        '
        Me.Label207.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label207.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label207.Location = New System.Drawing.Point(791, 242)
        Me.Label207.Name = "Label207"
        Me.TableLayoutPanel3.SetRowSpan(Me.Label207, 2)
        Me.Label207.Size = New System.Drawing.Size(89, 73)
        Me.Label207.TabIndex = 6
        Me.Label207.Text = "--"
        Me.Label207.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label208
        '
        Me.Label208.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label208.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label208.Location = New System.Drawing.Point(791, 208)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(89, 31)
        Me.Label208.TabIndex = 6
        Me.Label208.Text = "--"
        Me.Label208.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Fee4_H1_S2
        '
        Me.Fee4_H1_S2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Fee4_H1_S2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Fee4_H1_S2.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Fee4_H1_S2.Location = New System.Drawing.Point(708, 111)
        Me.Fee4_H1_S2.Name = "Fee4_H1_S2"
        Me.Fee4_H1_S2.ReadOnly = True
        Me.Fee4_H1_S2.Size = New System.Drawing.Size(74, 20)
        Me.Fee4_H1_S2.TabIndex = 5
        Me.Fee4_H1_S2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Fee4_H1_S5
        '
        Me.Fee4_H1_S5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Fee4_H1_S5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Fee4_H1_S5.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Fee4_H1_S5.Location = New System.Drawing.Point(708, 213)
        Me.Fee4_H1_S5.Name = "Fee4_H1_S5"
        Me.Fee4_H1_S5.ReadOnly = True
        Me.Fee4_H1_S5.Size = New System.Drawing.Size(74, 20)
        Me.Fee4_H1_S5.TabIndex = 5
        Me.Fee4_H1_S5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Fee4_H1_S6
        '
        Me.Fee4_H1_S6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Fee4_H1_S6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Fee4_H1_S6.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Fee4_H1_S6.Location = New System.Drawing.Point(708, 268)
        Me.Fee4_H1_S6.Name = "Fee4_H1_S6"
        Me.Fee4_H1_S6.ReadOnly = True
        Me.TableLayoutPanel3.SetRowSpan(Me.Fee4_H1_S6, 2)
        Me.Fee4_H1_S6.Size = New System.Drawing.Size(74, 20)
        Me.Fee4_H1_S6.TabIndex = 5
        Me.Fee4_H1_S6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label209
        '
        Me.Label209.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label209.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label209.Location = New System.Drawing.Point(315, 279)
        Me.Label209.Margin = New System.Windows.Forms.Padding(0)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(63, 36)
        Me.Label209.TabIndex = 3
        Me.Label209.Text = "夏月" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(指定以外日期)"
        Me.Label209.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label210
        '
        Me.Label210.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label210.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label210.Location = New System.Drawing.Point(381, 279)
        Me.Label210.Margin = New System.Windows.Forms.Padding(0)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(75, 36)
        Me.Label210.TabIndex = 3
        Me.Label210.Text = "07:30~22:30"
        Me.Label210.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel1.ColumnCount = 10
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 11.77803!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.040771!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label78, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label71, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label72, 6, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label73, 8, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label74, 6, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label75, 7, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label76, 8, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label77, 9, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label79, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label80, 1, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Label81, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label82, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label83, 2, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label84, 2, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label85, 2, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Label86, 2, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Label87, 2, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.Label88, 3, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Label89, 3, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Label90, 3, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Label91, 3, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.Label92, 3, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.Label93, 4, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Label94, 4, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Label95, 4, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Label96, 4, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.Label97, 4, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.Label98, 5, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label99, 5, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label100, 5, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label101, 5, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label102, 5, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Label103, 5, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Label104, 5, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Label106, 5, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.Label107, 5, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.Label105, 6, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label108, 8, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Two_High_Sum_Demand, 6, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Two_Hyper_Sum_Demand, 8, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Two_Hyper_NS_Demand, 9, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Two_Hyper_NS_NoSumDemand, 9, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Two_Hyper_NS_SatHalfDemand, 9, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Two_Hyper_NS_OffDemand, 9, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Two_Hyper_NS_TopHour, 9, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Two_Hyper_NS_OffHour1, 9, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Two_Hyper_NS_SatHalfHour, 9, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Two_Hyper_NS_OffHour2, 9, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.Two_Hyper_NS_OffHour3, 9, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.Two_Hyper_Sum_SatHalfDemand, 8, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Two_Hyper_Sum_OffDemand, 8, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Two_Hyper_Sum_TopHour, 8, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Two_Hyper_Sum_OffHour1, 8, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Two_Hyper_Sum_SatHalfHour, 8, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Two_Hyper_Sum_OffHour2, 8, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.Two_Hyper_Sum_OffHour3, 8, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.Two_High_NS_Demand, 7, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Two_High_NS_NoSumDemand, 7, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Two_High_NS_SatHalfDemand, 7, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Two_High_NS_OffDemand, 7, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Two_High_NS_TopHour, 7, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Two_High_NS_SatHalfHour, 7, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Two_High_NS_OffHour1, 7, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Two_High_NS_OffHour2, 7, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.Two_High_NS_OffHour3, 7, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.Two_High_Sum_SatHalfDemand, 6, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Two_High_Sum_OffDemand, 6, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Two_High_Sum_TopHour, 6, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Two_High_Sum_OffHour1, 6, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Two_High_Sum_SatHalfHour, 6, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Two_High_Sum_OffHour2, 6, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.Two_High_Sum_OffHour3, 6, 10)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(38, 275)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 11
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090909!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090909!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090909!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090909!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090909!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090909!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090909!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090909!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090909!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090909!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090909!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(886, 393)
        Me.TableLayoutPanel1.TabIndex = 3
        '
        'Label78
        '
        Me.Label78.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label78.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label78.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label78.Location = New System.Drawing.Point(3, 73)
        Me.Label78.Margin = New System.Windows.Forms.Padding(0)
        Me.Label78.Name = "Label78"
        Me.TableLayoutPanel1.SetRowSpan(Me.Label78, 9)
        Me.Label78.Size = New System.Drawing.Size(85, 317)
        Me.Label78.TabIndex = 3
        Me.Label78.Text = "二段式" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "時間電價"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label71
        '
        Me.Label71.BackColor = System.Drawing.Color.PaleTurquoise
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label71, 6)
        Me.Label71.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label71.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label71.Location = New System.Drawing.Point(3, 3)
        Me.Label71.Margin = New System.Windows.Forms.Padding(0)
        Me.Label71.Name = "Label71"
        Me.TableLayoutPanel1.SetRowSpan(Me.Label71, 2)
        Me.Label71.Size = New System.Drawing.Size(523, 67)
        Me.Label71.TabIndex = 3
        Me.Label71.Text = "分類"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label72
        '
        Me.Label72.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label72, 2)
        Me.Label72.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label72.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label72.Location = New System.Drawing.Point(529, 3)
        Me.Label72.Margin = New System.Windows.Forms.Padding(0)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(173, 32)
        Me.Label72.TabIndex = 4
        Me.Label72.Text = "高壓供電"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label73
        '
        Me.Label73.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label73, 2)
        Me.Label73.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label73.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label73.Location = New System.Drawing.Point(705, 3)
        Me.Label73.Margin = New System.Windows.Forms.Padding(0)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(178, 32)
        Me.Label73.TabIndex = 4
        Me.Label73.Text = "特高壓供電"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label74
        '
        Me.Label74.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label74.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label74.Location = New System.Drawing.Point(529, 38)
        Me.Label74.Margin = New System.Windows.Forms.Padding(0)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(85, 32)
        Me.Label74.TabIndex = 4
        Me.Label74.Text = "夏月" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(6/1~9/30)"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label75
        '
        Me.Label75.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label75.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label75.Location = New System.Drawing.Point(617, 38)
        Me.Label75.Margin = New System.Windows.Forms.Padding(0)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(85, 32)
        Me.Label75.TabIndex = 4
        Me.Label75.Text = "非夏月" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(夏月以外時間)"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label76
        '
        Me.Label76.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label76.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label76.Location = New System.Drawing.Point(705, 38)
        Me.Label76.Margin = New System.Windows.Forms.Padding(0)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(85, 32)
        Me.Label76.TabIndex = 4
        Me.Label76.Text = "夏月" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(6/1~9/30)"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label77
        '
        Me.Label77.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label77.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label77.Location = New System.Drawing.Point(793, 38)
        Me.Label77.Margin = New System.Windows.Forms.Padding(0)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(90, 32)
        Me.Label77.TabIndex = 4
        Me.Label77.Text = "非夏月" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(夏月以外時間)"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label79
        '
        Me.Label79.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label79.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label79.Location = New System.Drawing.Point(91, 73)
        Me.Label79.Margin = New System.Windows.Forms.Padding(0)
        Me.Label79.Name = "Label79"
        Me.TableLayoutPanel1.SetRowSpan(Me.Label79, 4)
        Me.Label79.Size = New System.Drawing.Size(85, 137)
        Me.Label79.TabIndex = 3
        Me.Label79.Text = "基本電價"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label80
        '
        Me.Label80.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label80.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label80.Location = New System.Drawing.Point(91, 213)
        Me.Label80.Margin = New System.Windows.Forms.Padding(0)
        Me.Label80.Name = "Label80"
        Me.TableLayoutPanel1.SetRowSpan(Me.Label80, 5)
        Me.Label80.Size = New System.Drawing.Size(85, 177)
        Me.Label80.TabIndex = 3
        Me.Label80.Text = "流動電費"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label81
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label81, 3)
        Me.Label81.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label81.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label81.Location = New System.Drawing.Point(179, 73)
        Me.Label81.Margin = New System.Windows.Forms.Padding(0)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(276, 32)
        Me.Label81.TabIndex = 3
        Me.Label81.Text = "經常契約"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label82
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label82, 3)
        Me.Label82.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label82.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label82.Location = New System.Drawing.Point(179, 108)
        Me.Label82.Margin = New System.Windows.Forms.Padding(0)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(276, 32)
        Me.Label82.TabIndex = 3
        Me.Label82.Text = "非夏月契約"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label83
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label83, 3)
        Me.Label83.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label83.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label83.Location = New System.Drawing.Point(179, 143)
        Me.Label83.Margin = New System.Windows.Forms.Padding(0)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(276, 32)
        Me.Label83.TabIndex = 3
        Me.Label83.Text = "週六半尖峰契約"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label84
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label84, 3)
        Me.Label84.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label84.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label84.Location = New System.Drawing.Point(179, 178)
        Me.Label84.Margin = New System.Windows.Forms.Padding(0)
    End Sub

End Class
