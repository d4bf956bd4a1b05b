Partial Class Setting
    Inherits System.Windows.Forms.Form

    '注意: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeTwoPeriodTable()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Setting))
        '
        'Label84
        '
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(276, 32)
        Me.Label84.TabIndex = 3
        Me.Label84.Text = "離峰契約"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label85
        '
        Me.Label85.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label85.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label85.Location = New System.Drawing.Point(179, 213)
        Me.Label85.Margin = New System.Windows.Forms.Padding(0)
        Me.Label85.Name = "Label85"
        Me.TableLayoutPanel1.SetRowSpan(Me.Label85, 2)
        Me.Label85.Size = New System.Drawing.Size(85, 67)
        Me.Label85.TabIndex = 3
        Me.Label85.Text = "週一" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "至" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "週五"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label86
        '
        Me.Label86.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label86.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label86.Location = New System.Drawing.Point(179, 283)
        Me.Label86.Margin = New System.Windows.Forms.Padding(0)
        Me.Label86.Name = "Label86"
        Me.TableLayoutPanel1.SetRowSpan(Me.Label86, 2)
        Me.Label86.Size = New System.Drawing.Size(85, 67)
        Me.Label86.TabIndex = 3
        Me.Label86.Text = "週六"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label87
        '
        Me.Label87.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label87.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label87.Location = New System.Drawing.Point(179, 353)
        Me.Label87.Margin = New System.Windows.Forms.Padding(0)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(85, 37)
        Me.Label87.TabIndex = 3
        Me.Label87.Text = "週日" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "及" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "離峰日"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label88
        '
        Me.Label88.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label88.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label88.Location = New System.Drawing.Point(267, 213)
        Me.Label88.Margin = New System.Windows.Forms.Padding(0)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(85, 32)
        Me.Label88.TabIndex = 3
        Me.Label88.Text = "尖峰時間"
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label89
        '
        Me.Label89.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label89.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label89.Location = New System.Drawing.Point(267, 248)
        Me.Label89.Margin = New System.Windows.Forms.Padding(0)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(85, 32)
        Me.Label89.TabIndex = 3
        Me.Label89.Text = "離峰時間"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label90
        '
        Me.Label90.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label90.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label90.Location = New System.Drawing.Point(267, 283)
        Me.Label90.Margin = New System.Windows.Forms.Padding(0)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(85, 32)
        Me.Label90.TabIndex = 3
        Me.Label90.Text = "半尖峰時間"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label91
        '
        Me.Label91.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label91.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label91.Location = New System.Drawing.Point(267, 318)
        Me.Label91.Margin = New System.Windows.Forms.Padding(0)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(85, 32)
        Me.Label91.TabIndex = 3
        Me.Label91.Text = "離峰時間"
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label92
        '
        Me.Label92.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label92.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label92.Location = New System.Drawing.Point(267, 353)
        Me.Label92.Margin = New System.Windows.Forms.Padding(0)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(85, 37)
        Me.Label92.TabIndex = 3
        Me.Label92.Text = "離峰時間"
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label93
        '
        Me.Label93.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label93.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label93.Location = New System.Drawing.Point(355, 213)
        Me.Label93.Margin = New System.Windows.Forms.Padding(0)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(100, 32)
        Me.Label93.TabIndex = 3
        Me.Label93.Text = "07:30~22:30"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label94
        '
        Me.Label94.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label94.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label94.Location = New System.Drawing.Point(355, 248)
        Me.Label94.Margin = New System.Windows.Forms.Padding(0)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(100, 32)
        Me.Label94.TabIndex = 3
        Me.Label94.Text = "00:00~07:30" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "22:30~24:00"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label95
        '
        Me.Label95.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label95.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label95.Location = New System.Drawing.Point(355, 283)
        Me.Label95.Margin = New System.Windows.Forms.Padding(0)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(100, 32)
        Me.Label95.TabIndex = 3
        Me.Label95.Text = "07:30~22:30"
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label96
        '
        Me.Label96.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label96.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label96.Location = New System.Drawing.Point(355, 318)
        Me.Label96.Margin = New System.Windows.Forms.Padding(0)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(100, 32)
        Me.Label96.TabIndex = 3
        Me.Label96.Text = "00:00~07:30" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "22:30~24:00"
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label97
        '
        Me.Label97.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label97.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label97.Location = New System.Drawing.Point(355, 353)
        Me.Label97.Margin = New System.Windows.Forms.Padding(0)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(100, 37)
        Me.Label97.TabIndex = 3
        Me.Label97.Text = "全日"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label98
        '
        Me.Label98.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label98.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label98.Location = New System.Drawing.Point(458, 73)
        Me.Label98.Margin = New System.Windows.Forms.Padding(0)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(68, 32)
        Me.Label98.TabIndex = 3
        Me.Label98.Text = "每瓩每月"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label99
        '
        Me.Label99.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label99.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label99.Location = New System.Drawing.Point(458, 108)
        Me.Label99.Margin = New System.Windows.Forms.Padding(0)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(68, 32)
        Me.Label99.TabIndex = 3
        Me.Label99.Text = "每瓩每月"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label100
        '
        Me.Label100.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label100.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label100.Location = New System.Drawing.Point(458, 143)
        Me.Label100.Margin = New System.Windows.Forms.Padding(0)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(68, 32)
        Me.Label100.TabIndex = 3
        Me.Label100.Text = "每瓩每月"
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label101
        '
        Me.Label101.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label101.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label101.Location = New System.Drawing.Point(458, 178)
        Me.Label101.Margin = New System.Windows.Forms.Padding(0)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(68, 32)
        Me.Label101.TabIndex = 3
        Me.Label101.Text = "每瓩每月"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label102
        '
        Me.Label102.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label102.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label102.Location = New System.Drawing.Point(458, 213)
        Me.Label102.Margin = New System.Windows.Forms.Padding(0)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(68, 32)
        Me.Label102.TabIndex = 3
        Me.Label102.Text = "每度"
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label103
        '
        Me.Label103.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label103.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label103.Location = New System.Drawing.Point(458, 248)
        Me.Label103.Margin = New System.Windows.Forms.Padding(0)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(68, 32)
        Me.Label103.TabIndex = 3
        Me.Label103.Text = "每度"
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label104
        '
        Me.Label104.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label104.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label104.Location = New System.Drawing.Point(458, 283)
        Me.Label104.Margin = New System.Windows.Forms.Padding(0)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(68, 32)
        Me.Label104.TabIndex = 3
        Me.Label104.Text = "每度"
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label106
        '
        Me.Label106.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label106.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label106.Location = New System.Drawing.Point(458, 318)
        Me.Label106.Margin = New System.Windows.Forms.Padding(0)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(68, 32)
        Me.Label106.TabIndex = 3
        Me.Label106.Text = "每度"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label107
        '
        Me.Label107.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label107.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label107.Location = New System.Drawing.Point(458, 353)
        Me.Label107.Margin = New System.Windows.Forms.Padding(0)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(68, 37)
        Me.Label107.TabIndex = 3
        Me.Label107.Text = "每度"
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label105
        '
        Me.Label105.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label105.Location = New System.Drawing.Point(532, 108)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(74, 32)
        Me.Label105.TabIndex = 3
        Me.Label105.Text = "--"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label108
        '
        Me.Label108.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label108.Location = New System.Drawing.Point(708, 108)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(74, 32)
        Me.Label108.TabIndex = 3
        Me.Label108.Text = "--"
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Two_High_Sum_Demand
        '
        Me.Two_High_Sum_Demand.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Two_High_Sum_Demand.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Two_High_Sum_Demand.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Two_High_Sum_Demand.Location = New System.Drawing.Point(532, 79)
        Me.Two_High_Sum_Demand.Name = "Two_High_Sum_Demand"
        Me.Two_High_Sum_Demand.ReadOnly = True
        Me.Two_High_Sum_Demand.Size = New System.Drawing.Size(79, 20)
        Me.Two_High_Sum_Demand.TabIndex = 5
        Me.Two_High_Sum_Demand.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Two_Hyper_Sum_Demand
        '
        Me.Two_Hyper_Sum_Demand.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Two_Hyper_Sum_Demand.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Two_Hyper_Sum_Demand.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Two_Hyper_Sum_Demand.Location = New System.Drawing.Point(708, 79)
        Me.Two_Hyper_Sum_Demand.Name = "Two_Hyper_Sum_Demand"
        Me.Two_Hyper_Sum_Demand.ReadOnly = True
        Me.Two_Hyper_Sum_Demand.Size = New System.Drawing.Size(79, 20)
        Me.Two_Hyper_Sum_Demand.TabIndex = 5
        Me.Two_Hyper_Sum_Demand.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Two_Hyper_NS_Demand
        '
        Me.Two_Hyper_NS_Demand.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Two_Hyper_NS_Demand.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Two_Hyper_NS_Demand.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Two_Hyper_NS_Demand.Location = New System.Drawing.Point(798, 79)
        Me.Two_Hyper_NS_Demand.Name = "Two_Hyper_NS_Demand"
        Me.Two_Hyper_NS_Demand.ReadOnly = True
        Me.Two_Hyper_NS_Demand.Size = New System.Drawing.Size(79, 20)
        Me.Two_Hyper_NS_Demand.TabIndex = 5
        Me.Two_Hyper_NS_Demand.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Two_Hyper_NS_NoSumDemand
        '
        Me.Two_Hyper_NS_NoSumDemand.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Two_Hyper_NS_NoSumDemand.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Two_Hyper_NS_NoSumDemand.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Two_Hyper_NS_NoSumDemand.Location = New System.Drawing.Point(798, 114)
        Me.Two_Hyper_NS_NoSumDemand.Name = "Two_Hyper_NS_NoSumDemand"
        Me.Two_Hyper_NS_NoSumDemand.ReadOnly = True
        Me.Two_Hyper_NS_NoSumDemand.Size = New System.Drawing.Size(79, 20)
        Me.Two_Hyper_NS_NoSumDemand.TabIndex = 5
        Me.Two_Hyper_NS_NoSumDemand.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Two_Hyper_NS_SatHalfDemand
        '
        Me.Two_Hyper_NS_SatHalfDemand.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Two_Hyper_NS_SatHalfDemand.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Two_Hyper_NS_SatHalfDemand.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Two_Hyper_NS_SatHalfDemand.Location = New System.Drawing.Point(798, 149)
        Me.Two_Hyper_NS_SatHalfDemand.Name = "Two_Hyper_NS_SatHalfDemand"
        Me.Two_Hyper_NS_SatHalfDemand.ReadOnly = True
        Me.Two_Hyper_NS_SatHalfDemand.Size = New System.Drawing.Size(79, 20)
        Me.Two_Hyper_NS_SatHalfDemand.TabIndex = 5
        Me.Two_Hyper_NS_SatHalfDemand.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Two_Hyper_NS_OffDemand
        '
        Me.Two_Hyper_NS_OffDemand.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Two_Hyper_NS_OffDemand.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Two_Hyper_NS_OffDemand.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Two_Hyper_NS_OffDemand.Location = New System.Drawing.Point(798, 184)
        Me.Two_Hyper_NS_OffDemand.Name = "Two_Hyper_NS_OffDemand"
        Me.Two_Hyper_NS_OffDemand.ReadOnly = True
        Me.Two_Hyper_NS_OffDemand.Size = New System.Drawing.Size(79, 20)
        Me.Two_Hyper_NS_OffDemand.TabIndex = 5
        Me.Two_Hyper_NS_OffDemand.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Two_Hyper_NS_TopHour
        '
        Me.Two_Hyper_NS_TopHour.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Two_Hyper_NS_TopHour.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Two_Hyper_NS_TopHour.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Two_Hyper_NS_TopHour.Location = New System.Drawing.Point(798, 219)
        Me.Two_Hyper_NS_TopHour.Name = "Two_Hyper_NS_TopHour"
        Me.Two_Hyper_NS_TopHour.ReadOnly = True
        Me.Two_Hyper_NS_TopHour.Size = New System.Drawing.Size(79, 20)
        Me.Two_Hyper_NS_TopHour.TabIndex = 5
        Me.Two_Hyper_NS_TopHour.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Two_Hyper_NS_OffHour1
        '
        Me.Two_Hyper_NS_OffHour1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Two_Hyper_NS_OffHour1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Two_Hyper_NS_OffHour1.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Two_Hyper_NS_OffHour1.Location = New System.Drawing.Point(798, 254)
        Me.Two_Hyper_NS_OffHour1.Name = "Two_Hyper_NS_OffHour1"
        Me.Two_Hyper_NS_OffHour1.ReadOnly = True
        Me.Two_Hyper_NS_OffHour1.Size = New System.Drawing.Size(79, 20)
        Me.Two_Hyper_NS_OffHour1.TabIndex = 5
        Me.Two_Hyper_NS_OffHour1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Two_Hyper_NS_SatHalfHour
        '
        Me.Two_Hyper_NS_SatHalfHour.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Two_Hyper_NS_SatHalfHour.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Two_Hyper_NS_SatHalfHour.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Two_Hyper_NS_SatHalfHour.Location = New System.Drawing.Point(798, 289)
        Me.Two_Hyper_NS_SatHalfHour.Name = "Two_Hyper_NS_SatHalfHour"
        Me.Two_Hyper_NS_SatHalfHour.ReadOnly = True
        Me.Two_Hyper_NS_SatHalfHour.Size = New System.Drawing.Size(79, 20)
        Me.Two_Hyper_NS_SatHalfHour.TabIndex = 5
        Me.Two_Hyper_NS_SatHalfHour.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Two_Hyper_NS_OffHour2
        '
        Me.Two_Hyper_NS_OffHour2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Two_Hyper_NS_OffHour2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Two_Hyper_NS_OffHour2.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Two_Hyper_NS_OffHour2.Location = New System.Drawing.Point(798, 324)
        Me.Two_Hyper_NS_OffHour2.Name = "Two_Hyper_NS_OffHour2"
        Me.Two_Hyper_NS_OffHour2.ReadOnly = True
        Me.Two_Hyper_NS_OffHour2.Size = New System.Drawing.Size(79, 20)
        Me.Two_Hyper_NS_OffHour2.TabIndex = 5
        Me.Two_Hyper_NS_OffHour2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Two_Hyper_NS_OffHour3
        '
        Me.Two_Hyper_NS_OffHour3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Two_Hyper_NS_OffHour3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Two_Hyper_NS_OffHour3.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Two_Hyper_NS_OffHour3.Location = New System.Drawing.Point(798, 361)
        Me.Two_Hyper_NS_OffHour3.Name = "Two_Hyper_NS_OffHour3"
        Me.Two_Hyper_NS_OffHour3.ReadOnly = True
        Me.Two_Hyper_NS_OffHour3.Size = New System.Drawing.Size(79, 20)
        Me.Two_Hyper_NS_OffHour3.TabIndex = 5
        Me.Two_Hyper_NS_OffHour3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Two_Hyper_Sum_SatHalfDemand
        '
        Me.Two_Hyper_Sum_SatHalfDemand.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Two_Hyper_Sum_SatHalfDemand.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Two_Hyper_Sum_SatHalfDemand.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Two_Hyper_Sum_SatHalfDemand.Location = New System.Drawing.Point(708, 149)
        Me.Two_Hyper_Sum_SatHalfDemand.Name = "Two_Hyper_Sum_SatHalfDemand"
        Me.Two_Hyper_Sum_SatHalfDemand.ReadOnly = True
        Me.Two_Hyper_Sum_SatHalfDemand.Size = New System.Drawing.Size(79, 20)
        Me.Two_Hyper_Sum_SatHalfDemand.TabIndex = 5
        Me.Two_Hyper_Sum_SatHalfDemand.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Two_Hyper_Sum_OffDemand
        '
        Me.Two_Hyper_Sum_OffDemand.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Two_Hyper_Sum_OffDemand.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Two_Hyper_Sum_OffDemand.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Two_Hyper_Sum_OffDemand.Location = New System.Drawing.Point(708, 184)
        Me.Two_Hyper_Sum_OffDemand.Name = "Two_Hyper_Sum_OffDemand"
        Me.Two_Hyper_Sum_OffDemand.ReadOnly = True
        Me.Two_Hyper_Sum_OffDemand.Size = New System.Drawing.Size(79, 20)
        Me.Two_Hyper_Sum_OffDemand.TabIndex = 5
        Me.Two_Hyper_Sum_OffDemand.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Two_Hyper_Sum_TopHour
        '
        Me.Two_Hyper_Sum_TopHour.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Two_Hyper_Sum_TopHour.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Two_Hyper_Sum_TopHour.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Two_Hyper_Sum_TopHour.Location = New System.Drawing.Point(708, 219)
        Me.Two_Hyper_Sum_TopHour.Name = "Two_Hyper_Sum_TopHour"
        Me.Two_Hyper_Sum_TopHour.ReadOnly = True
        Me.Two_Hyper_Sum_TopHour.Size = New System.Drawing.Size(79, 20)
        Me.Two_Hyper_Sum_TopHour.TabIndex = 5
        Me.Two_Hyper_Sum_TopHour.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Two_Hyper_Sum_OffHour1
        '
        Me.Two_Hyper_Sum_OffHour1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Two_Hyper_Sum_OffHour1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Two_Hyper_Sum_OffHour1.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Two_Hyper_Sum_OffHour1.Location = New System.Drawing.Point(708, 254)
        Me.Two_Hyper_Sum_OffHour1.Name = "Two_Hyper_Sum_OffHour1"
        Me.Two_Hyper_Sum_OffHour1.ReadOnly = True
        Me.Two_Hyper_Sum_OffHour1.Size = New System.Drawing.Size(79, 20)
        Me.Two_Hyper_Sum_OffHour1.TabIndex = 5
        Me.Two_Hyper_Sum_OffHour1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Two_Hyper_Sum_SatHalfHour
        '
        Me.Two_Hyper_Sum_SatHalfHour.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Two_Hyper_Sum_SatHalfHour.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Two_Hyper_Sum_SatHalfHour.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Two_Hyper_Sum_SatHalfHour.Location = New System.Drawing.Point(708, 289)
        Me.Two_Hyper_Sum_SatHalfHour.Name = "Two_Hyper_Sum_SatHalfHour"
        Me.Two_Hyper_Sum_SatHalfHour.ReadOnly = True
        Me.Two_Hyper_Sum_SatHalfHour.Size = New System.Drawing.Size(79, 20)
        Me.Two_Hyper_Sum_SatHalfHour.TabIndex = 5
        Me.Two_Hyper_Sum_SatHalfHour.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Two_Hyper_Sum_OffHour2
        '
        Me.Two_Hyper_Sum_OffHour2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Two_Hyper_Sum_OffHour2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Two_Hyper_Sum_OffHour2.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Two_Hyper_Sum_OffHour2.Location = New System.Drawing.Point(708, 324)
        Me.Two_Hyper_Sum_OffHour2.Name = "Two_Hyper_Sum_OffHour2"
        Me.Two_Hyper_Sum_OffHour2.ReadOnly = True
        Me.Two_Hyper_Sum_OffHour2.Size = New System.Drawing.Size(79, 20)
        Me.Two_Hyper_Sum_OffHour2.TabIndex = 5
        Me.Two_Hyper_Sum_OffHour2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Two_Hyper_Sum_OffHour3
        '
        Me.Two_Hyper_Sum_OffHour3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Two_Hyper_Sum_OffHour3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Two_Hyper_Sum_OffHour3.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Two_Hyper_Sum_OffHour3.Location = New System.Drawing.Point(708, 361)
        Me.Two_Hyper_Sum_OffHour3.Name = "Two_Hyper_Sum_OffHour3"
        Me.Two_Hyper_Sum_OffHour3.ReadOnly = True
        Me.Two_Hyper_Sum_OffHour3.Size = New System.Drawing.Size(79, 20)
        Me.Two_Hyper_Sum_OffHour3.TabIndex = 5
        Me.Two_Hyper_Sum_OffHour3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Two_High_NS_Demand
        '
        Me.Two_High_NS_Demand.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Two_High_NS_Demand.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Two_High_NS_Demand.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Two_High_NS_Demand.Location = New System.Drawing.Point(620, 79)
        Me.Two_High_NS_Demand.Name = "Two_High_NS_Demand"
        Me.Two_High_NS_Demand.ReadOnly = True
        Me.Two_High_NS_Demand.Size = New System.Drawing.Size(79, 20)
        Me.Two_High_NS_Demand.TabIndex = 5
        Me.Two_High_NS_Demand.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Two_High_NS_NoSumDemand
        '
        Me.Two_High_NS_NoSumDemand.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Two_High_NS_NoSumDemand.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Two_High_NS_NoSumDemand.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Two_High_NS_NoSumDemand.Location = New System.Drawing.Point(620, 114)
        Me.Two_High_NS_NoSumDemand.Name = "Two_High_NS_NoSumDemand"
        Me.Two_High_NS_NoSumDemand.ReadOnly = True
        Me.Two_High_NS_NoSumDemand.Size = New System.Drawing.Size(79, 20)
        Me.Two_High_NS_NoSumDemand.TabIndex = 5
        Me.Two_High_NS_NoSumDemand.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Two_High_NS_SatHalfDemand
        '
        Me.Two_High_NS_SatHalfDemand.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Two_High_NS_SatHalfDemand.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Two_High_NS_SatHalfDemand.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Two_High_NS_SatHalfDemand.Location = New System.Drawing.Point(620, 149)
        Me.Two_High_NS_SatHalfDemand.Name = "Two_High_NS_SatHalfDemand"
        Me.Two_High_NS_SatHalfDemand.ReadOnly = True
        Me.Two_High_NS_SatHalfDemand.Size = New System.Drawing.Size(79, 20)
        Me.Two_High_NS_SatHalfDemand.TabIndex = 5
        Me.Two_High_NS_SatHalfDemand.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Two_High_NS_OffDemand
        '
        Me.Two_High_NS_OffDemand.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Two_High_NS_OffDemand.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Two_High_NS_OffDemand.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Two_High_NS_OffDemand.Location = New System.Drawing.Point(620, 184)
        Me.Two_High_NS_OffDemand.Name = "Two_High_NS_OffDemand"
        Me.Two_High_NS_OffDemand.ReadOnly = True
        Me.Two_High_NS_OffDemand.Size = New System.Drawing.Size(79, 20)
        Me.Two_High_NS_OffDemand.TabIndex = 5
        Me.Two_High_NS_OffDemand.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Two_High_NS_TopHour
        '
        Me.Two_High_NS_TopHour.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Two_High_NS_TopHour.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Two_High_NS_TopHour.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Two_High_NS_TopHour.Location = New System.Drawing.Point(620, 219)
        Me.Two_High_NS_TopHour.Name = "Two_High_NS_TopHour"
        Me.Two_High_NS_TopHour.ReadOnly = True
        Me.Two_High_NS_TopHour.Size = New System.Drawing.Size(79, 20)
        Me.Two_High_NS_TopHour.TabIndex = 5
        Me.Two_High_NS_TopHour.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Two_High_NS_SatHalfHour
        '
        Me.Two_High_NS_SatHalfHour.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Two_High_NS_SatHalfHour.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Two_High_NS_SatHalfHour.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Two_High_NS_SatHalfHour.Location = New System.Drawing.Point(620, 289)
        Me.Two_High_NS_SatHalfHour.Name = "Two_High_NS_SatHalfHour"
        Me.Two_High_NS_SatHalfHour.ReadOnly = True
        Me.Two_High_NS_SatHalfHour.Size = New System.Drawing.Size(79, 20)
        Me.Two_High_NS_SatHalfHour.TabIndex = 5
        Me.Two_High_NS_SatHalfHour.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Two_High_NS_OffHour1
        '
        Me.Two_High_NS_OffHour1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Two_High_NS_OffHour1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Two_High_NS_OffHour1.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Two_High_NS_OffHour1.Location = New System.Drawing.Point(620, 254)
        Me.Two_High_NS_OffHour1.Name = "Two_High_NS_OffHour1"
        Me.Two_High_NS_OffHour1.ReadOnly = True
        Me.Two_High_NS_OffHour1.Size = New System.Drawing.Size(79, 20)
        Me.Two_High_NS_OffHour1.TabIndex = 5
        Me.Two_High_NS_OffHour1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Two_High_NS_OffHour2
        '
        Me.Two_High_NS_OffHour2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Two_High_NS_OffHour2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Two_High_NS_OffHour2.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Two_High_NS_OffHour2.Location = New System.Drawing.Point(620, 324)
        Me.Two_High_NS_OffHour2.Name = "Two_High_NS_OffHour2"
        Me.Two_High_NS_OffHour2.ReadOnly = True
        Me.Two_High_NS_OffHour2.Size = New System.Drawing.Size(79, 20)
        Me.Two_High_NS_OffHour2.TabIndex = 5
        Me.Two_High_NS_OffHour2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Two_High_NS_OffHour3
        '
        Me.Two_High_NS_OffHour3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Two_High_NS_OffHour3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Two_High_NS_OffHour3.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Two_High_NS_OffHour3.Location = New System.Drawing.Point(620, 361)
        Me.Two_High_NS_OffHour3.Name = "Two_High_NS_OffHour3"
        Me.Two_High_NS_OffHour3.ReadOnly = True
        Me.Two_High_NS_OffHour3.Size = New System.Drawing.Size(79, 20)
        Me.Two_High_NS_OffHour3.TabIndex = 5
        Me.Two_High_NS_OffHour3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Two_High_Sum_SatHalfDemand
        '
        Me.Two_High_Sum_SatHalfDemand.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Two_High_Sum_SatHalfDemand.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Two_High_Sum_SatHalfDemand.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Two_High_Sum_SatHalfDemand.Location = New System.Drawing.Point(532, 149)
        Me.Two_High_Sum_SatHalfDemand.Name = "Two_High_Sum_SatHalfDemand"
        Me.Two_High_Sum_SatHalfDemand.ReadOnly = True
        Me.Two_High_Sum_SatHalfDemand.Size = New System.Drawing.Size(79, 20)
        Me.Two_High_Sum_SatHalfDemand.TabIndex = 5
        Me.Two_High_Sum_SatHalfDemand.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Two_High_Sum_OffDemand
        '
        Me.Two_High_Sum_OffDemand.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Two_High_Sum_OffDemand.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Two_High_Sum_OffDemand.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Two_High_Sum_OffDemand.Location = New System.Drawing.Point(532, 184)
        Me.Two_High_Sum_OffDemand.Name = "Two_High_Sum_OffDemand"
        Me.Two_High_Sum_OffDemand.ReadOnly = True
        Me.Two_High_Sum_OffDemand.Size = New System.Drawing.Size(79, 20)
        Me.Two_High_Sum_OffDemand.TabIndex = 5
        Me.Two_High_Sum_OffDemand.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Two_High_Sum_TopHour
        '
        Me.Two_High_Sum_TopHour.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Two_High_Sum_TopHour.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Two_High_Sum_TopHour.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Two_High_Sum_TopHour.Location = New System.Drawing.Point(532, 219)
        Me.Two_High_Sum_TopHour.Name = "Two_High_Sum_TopHour"
        Me.Two_High_Sum_TopHour.ReadOnly = True
        Me.Two_High_Sum_TopHour.Size = New System.Drawing.Size(79, 20)
        Me.Two_High_Sum_TopHour.TabIndex = 5
        Me.Two_High_Sum_TopHour.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Two_High_Sum_OffHour1
        '
        Me.Two_High_Sum_OffHour1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Two_High_Sum_OffHour1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Two_High_Sum_OffHour1.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Two_High_Sum_OffHour1.Location = New System.Drawing.Point(532, 254)
        Me.Two_High_Sum_OffHour1.Name = "Two_High_Sum_OffHour1"
        Me.Two_High_Sum_OffHour1.ReadOnly = True
        Me.Two_High_Sum_OffHour1.Size = New System.Drawing.Size(79, 20)
        Me.Two_High_Sum_OffHour1.TabIndex = 5
        Me.Two_High_Sum_OffHour1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Two_High_Sum_SatHalfHour
        '
        Me.Two_High_Sum_SatHalfHour.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Two_High_Sum_SatHalfHour.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Two_High_Sum_SatHalfHour.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Two_High_Sum_SatHalfHour.Location = New System.Drawing.Point(532, 289)
        Me.Two_High_Sum_SatHalfHour.Name = "Two_High_Sum_SatHalfHour"
        Me.Two_High_Sum_SatHalfHour.ReadOnly = True
        Me.Two_High_Sum_SatHalfHour.Size = New System.Drawing.Size(79, 20)
        Me.Two_High_Sum_SatHalfHour.TabIndex = 5
        Me.Two_High_Sum_SatHalfHour.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Two_High_Sum_OffHour2
        '
        Me.Two_High_Sum_OffHour2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Two_High_Sum_OffHour2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Two_High_Sum_OffHour2.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Two_High_Sum_OffHour2.Location = New System.Drawing.Point(532, 324)
        Me.Two_High_Sum_OffHour2.Name = "Two_High_Sum_OffHour2"
        Me.Two_High_Sum_OffHour2.ReadOnly = True
        Me.Two_High_Sum_OffHour2.Size = New System.Drawing.Size(79, 20)
        Me.Two_High_Sum_OffHour2.TabIndex = 5
        Me.Two_High_Sum_OffHour2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Two_High_Sum_OffHour3
        '
        Me.Two_High_Sum_OffHour3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Two_High_Sum_OffHour3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Two_High_Sum_OffHour3.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Two_High_Sum_OffHour3.Location = New System.Drawing.Point(532, 361)
        Me.Two_High_Sum_OffHour3.Name = "Two_High_Sum_OffHour3"
        Me.Two_High_Sum_OffHour3.ReadOnly = True
        Me.Two_High_Sum_OffHour3.Size = New System.Drawing.Size(79, 20)
        Me.Two_High_Sum_OffHour3.TabIndex = 5
        Me.Two_High_Sum_OffHour3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Transparent
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Location = New System.Drawing.Point(12, 11)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(200, 34)
        Me.Button3.TabIndex = 1
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Fee_Edit
        '
        Me.Fee_Edit.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Fee_Edit.Location = New System.Drawing.Point(418, 58)
        Me.Fee_Edit.Name = "Fee_Edit"
        Me.Fee_Edit.Size = New System.Drawing.Size(75, 23)
        Me.Fee_Edit.TabIndex = 12
        Me.Fee_Edit.Text = "修改"
        Me.Fee_Edit.UseVisualStyleBackColor = True
        '
        'PictureBox5
        '
        Me.PictureBox5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(672, 9)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(92, 26)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox5.TabIndex = 34
        Me.PictureBox5.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(571, 9)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(92, 26)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox4.TabIndex = 33
        Me.PictureBox4.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(470, 9)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(92, 26)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox3.TabIndex = 32
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(369, 9)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(92, 26)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 31
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(237, 9)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(124, 26)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 30
        Me.PictureBox1.TabStop = False
        '
        'Setting
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(978, 740)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Panel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Setting"
        Me.Text = "Setting"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
