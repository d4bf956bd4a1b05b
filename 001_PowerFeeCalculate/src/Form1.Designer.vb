<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form 覆寫 Dispose 以清除元件清單。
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

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    '注意: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Fee_Type = New System.Windows.Forms.CheckBox
        Me.If_Fix = New System.Windows.Forms.CheckBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Normal_Demand = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Half_Demand = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.SatHalf_Demand = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Off_Demand = New System.Windows.Forms.TextBox
        Me.Month = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Normal_Max = New System.Windows.Forms.TextBox
        Me.Half_Max = New System.Windows.Forms.TextBox
        Me.SatHalf_Max = New System.Windows.Forms.TextBox
        Me.Off_Max = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.TopHour = New System.Windows.Forms.TextBox
        Me.HalfHour = New System.Windows.Forms.TextBox
        Me.SatHalfHour = New System.Windows.Forms.TextBox
        Me.OffHour = New System.Windows.Forms.TextBox
        Me.OK = New System.Windows.Forms.Button
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Basic_Fee = New System.Windows.Forms.TextBox
        Me.Flow_Fee = New System.Windows.Forms.TextBox
        Me.Over_Fee = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Total_Fee = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.SupplyType = New System.Windows.Forms.CheckBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Fee_Type
        '
        Me.Fee_Type.Appearance = System.Windows.Forms.Appearance.Button
        Me.Fee_Type.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Fee_Type.Checked = True
        Me.Fee_Type.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Fee_Type.Location = New System.Drawing.Point(127, 18)
        Me.Fee_Type.Name = "Fee_Type"
        Me.Fee_Type.Size = New System.Drawing.Size(51, 27)
        Me.Fee_Type.TabIndex = 2
        Me.Fee_Type.Text = "兩段式"
        Me.Fee_Type.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Fee_Type.UseVisualStyleBackColor = False
        '
        'If_Fix
        '
        Me.If_Fix.Appearance = System.Windows.Forms.Appearance.Button
        Me.If_Fix.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.If_Fix.Location = New System.Drawing.Point(193, 18)
        Me.If_Fix.Name = "If_Fix"
        Me.If_Fix.Size = New System.Drawing.Size(99, 27)
        Me.If_Fix.TabIndex = 3
        Me.If_Fix.Text = "尖峰時間可變動"
        Me.If_Fix.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.If_Fix.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(34, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(77, 12)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "經常契約容量"
        '
        'Normal_Demand
        '
        Me.Normal_Demand.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Normal_Demand.Location = New System.Drawing.Point(117, 24)
        Me.Normal_Demand.Name = "Normal_Demand"
        Me.Normal_Demand.Size = New System.Drawing.Size(80, 22)
        Me.Normal_Demand.TabIndex = 1
        Me.Normal_Demand.Text = "0"
        Me.Normal_Demand.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(227, 27)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(89, 12)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "非夏月契約容量"
        '
        'Half_Demand
        '
        Me.Half_Demand.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Half_Demand.Location = New System.Drawing.Point(322, 24)
        Me.Half_Demand.Name = "Half_Demand"
        Me.Half_Demand.Size = New System.Drawing.Size(80, 22)
        Me.Half_Demand.TabIndex = 2
        Me.Half_Demand.Text = "0"
        Me.Half_Demand.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(435, 27)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(113, 12)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "週六半尖峰契約容量"
        '
        'SatHalf_Demand
        '
        Me.SatHalf_Demand.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SatHalf_Demand.Location = New System.Drawing.Point(554, 24)
        Me.SatHalf_Demand.Name = "SatHalf_Demand"
        Me.SatHalf_Demand.Size = New System.Drawing.Size(80, 22)
        Me.SatHalf_Demand.TabIndex = 3
        Me.SatHalf_Demand.Text = "0"
        Me.SatHalf_Demand.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(671, 27)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(77, 12)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "離峰契約容量"
        '
        'Off_Demand
        '
        Me.Off_Demand.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Off_Demand.Location = New System.Drawing.Point(754, 24)
        Me.Off_Demand.Name = "Off_Demand"
        Me.Off_Demand.Size = New System.Drawing.Size(80, 22)
        Me.Off_Demand.TabIndex = 4
        Me.Off_Demand.Text = "0"
        Me.Off_Demand.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Month
        '
        Me.Month.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Month.FormattingEnabled = True
        Me.Month.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12"})
        Me.Month.Location = New System.Drawing.Point(375, 18)
        Me.Month.Name = "Month"
        Me.Month.Size = New System.Drawing.Size(63, 20)
        Me.Month.TabIndex = 4
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(316, 23)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(53, 12)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "計費月份"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(22, 67)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(89, 12)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "經常需量最大值"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(215, 67)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(101, 12)
        Me.Label7.TabIndex = 3
        Me.Label7.Text = "半尖峰需量最大值"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(423, 67)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(125, 12)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = "週六半尖峰需量最大值"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(659, 67)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(89, 12)
        Me.Label9.TabIndex = 3
        Me.Label9.Text = "離峰需量最大值"
        '
        'Normal_Max
        '
        Me.Normal_Max.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Normal_Max.Location = New System.Drawing.Point(117, 64)
        Me.Normal_Max.Name = "Normal_Max"
        Me.Normal_Max.Size = New System.Drawing.Size(80, 22)
        Me.Normal_Max.TabIndex = 5
        Me.Normal_Max.Text = "0"
        Me.Normal_Max.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Half_Max
        '
        Me.Half_Max.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Half_Max.Location = New System.Drawing.Point(322, 64)
        Me.Half_Max.Name = "Half_Max"
        Me.Half_Max.Size = New System.Drawing.Size(80, 22)
        Me.Half_Max.TabIndex = 6
        Me.Half_Max.Text = "0"
        Me.Half_Max.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SatHalf_Max
        '
        Me.SatHalf_Max.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SatHalf_Max.Location = New System.Drawing.Point(554, 64)
        Me.SatHalf_Max.Name = "SatHalf_Max"
        Me.SatHalf_Max.Size = New System.Drawing.Size(80, 22)
        Me.SatHalf_Max.TabIndex = 7
        Me.SatHalf_Max.Text = "0"
        Me.SatHalf_Max.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Off_Max
        '
        Me.Off_Max.Location = New System.Drawing.Point(754, 64)
        Me.Off_Max.Name = "Off_Max"
        Me.Off_Max.Size = New System.Drawing.Size(80, 22)
        Me.Off_Max.TabIndex = 8
        Me.Off_Max.Text = "0"
        Me.Off_Max.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(34, 24)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(77, 12)
        Me.Label10.TabIndex = 3
        Me.Label10.Text = "尖峰用電度數"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(227, 24)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(89, 12)
        Me.Label11.TabIndex = 3
        Me.Label11.Text = "半尖峰用電度數"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(435, 24)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(113, 12)
        Me.Label12.TabIndex = 3
        Me.Label12.Text = "週六半尖峰用電度數"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(671, 24)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(77, 12)
        Me.Label13.TabIndex = 3
        Me.Label13.Text = "離峰用電度數"
        '
        'TopHour
        '
        Me.TopHour.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TopHour.Location = New System.Drawing.Point(117, 21)
        Me.TopHour.Name = "TopHour"
        Me.TopHour.Size = New System.Drawing.Size(80, 22)
        Me.TopHour.TabIndex = 1
        Me.TopHour.Text = "0"
        Me.TopHour.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'HalfHour
        '
        Me.HalfHour.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HalfHour.Location = New System.Drawing.Point(322, 21)
        Me.HalfHour.Name = "HalfHour"
        Me.HalfHour.Size = New System.Drawing.Size(80, 22)
        Me.HalfHour.TabIndex = 2
        Me.HalfHour.Text = "0"
        Me.HalfHour.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SatHalfHour
        '
        Me.SatHalfHour.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SatHalfHour.Location = New System.Drawing.Point(554, 21)
        Me.SatHalfHour.Name = "SatHalfHour"
        Me.SatHalfHour.Size = New System.Drawing.Size(80, 22)
        Me.SatHalfHour.TabIndex = 3
        Me.SatHalfHour.Text = "0"
        Me.SatHalfHour.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OffHour
        '
        Me.OffHour.Location = New System.Drawing.Point(754, 21)
        Me.OffHour.Name = "OffHour"
        Me.OffHour.Size = New System.Drawing.Size(80, 22)
        Me.OffHour.TabIndex = 4
        Me.OffHour.Text = "0"
        Me.OffHour.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OK
        '
        Me.OK.Location = New System.Drawing.Point(474, 18)
        Me.OK.Name = "OK"
        Me.OK.Size = New System.Drawing.Size(75, 23)
        Me.OK.TabIndex = 5
        Me.OK.Text = "計算"
        Me.OK.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(60, 41)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(53, 12)
        Me.Label14.TabIndex = 8
        Me.Label14.Text = "基本電費"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(60, 99)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(53, 12)
        Me.Label15.TabIndex = 9
        Me.Label15.Text = "流動電費"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(60, 157)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(65, 12)
        Me.Label16.TabIndex = 10
        Me.Label16.Text = "超約附加費"
        '
        'Basic_Fee
        '
        Me.Basic_Fee.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Basic_Fee.Location = New System.Drawing.Point(131, 38)
        Me.Basic_Fee.Name = "Basic_Fee"
        Me.Basic_Fee.ReadOnly = True
        Me.Basic_Fee.Size = New System.Drawing.Size(153, 22)
        Me.Basic_Fee.TabIndex = 1
        Me.Basic_Fee.Text = "0"
        Me.Basic_Fee.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Flow_Fee
        '
        Me.Flow_Fee.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Flow_Fee.Location = New System.Drawing.Point(131, 96)
        Me.Flow_Fee.Name = "Flow_Fee"
        Me.Flow_Fee.ReadOnly = True
        Me.Flow_Fee.Size = New System.Drawing.Size(153, 22)
        Me.Flow_Fee.TabIndex = 2
        Me.Flow_Fee.Text = "0"
        Me.Flow_Fee.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Over_Fee
        '
        Me.Over_Fee.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Over_Fee.Location = New System.Drawing.Point(131, 154)
        Me.Over_Fee.Name = "Over_Fee"
        Me.Over_Fee.ReadOnly = True
        Me.Over_Fee.Size = New System.Drawing.Size(153, 22)
        Me.Over_Fee.TabIndex = 3
        Me.Over_Fee.Text = "0"
        Me.Over_Fee.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(60, 217)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(29, 12)
        Me.Label17.TabIndex = 10
        Me.Label17.Text = "總計"
        '
        'Total_Fee
        '
        Me.Total_Fee.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Total_Fee.Location = New System.Drawing.Point(131, 214)
        Me.Total_Fee.Name = "Total_Fee"
        Me.Total_Fee.ReadOnly = True
        Me.Total_Fee.Size = New System.Drawing.Size(153, 22)
        Me.Total_Fee.TabIndex = 4
        Me.Total_Fee.Text = "0"
        Me.Total_Fee.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(289, 41)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(17, 12)
        Me.Label18.TabIndex = 8
        Me.Label18.Text = "元"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(290, 99)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(17, 12)
        Me.Label19.TabIndex = 8
        Me.Label19.Text = "元"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(289, 157)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(17, 12)
        Me.Label20.TabIndex = 8
        Me.Label20.Text = "元"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(289, 217)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(17, 12)
        Me.Label21.TabIndex = 8
        Me.Label21.Text = "元"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Normal_Demand)
        Me.GroupBox1.Controls.Add(Me.Normal_Max)
        Me.GroupBox1.Controls.Add(Me.Half_Demand)
        Me.GroupBox1.Controls.Add(Me.Half_Max)
        Me.GroupBox1.Controls.Add(Me.SatHalf_Demand)
        Me.GroupBox1.Controls.Add(Me.SatHalf_Max)
        Me.GroupBox1.Controls.Add(Me.Off_Demand)
        Me.GroupBox1.Controls.Add(Me.Off_Max)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Green
        Me.GroupBox1.Location = New System.Drawing.Point(23, 61)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(878, 100)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "契約容量與需量"
        '
        'Label23
        '
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(320, 67)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(89, 12)
        Me.Label23.TabIndex = 3
        Me.Label23.Text = "--"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.SatHalfHour)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.TopHour)
        Me.GroupBox2.Controls.Add(Me.OffHour)
        Me.GroupBox2.Controls.Add(Me.HalfHour)
        Me.GroupBox2.Controls.Add(Me.Label22)
        Me.GroupBox2.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox2.Location = New System.Drawing.Point(23, 179)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(878, 52)
        Me.GroupBox2.TabIndex = 7
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "用電度數"
        '
        'Label22
        '
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(322, 24)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(89, 12)
        Me.Label22.TabIndex = 3
        Me.Label22.Text = "--"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SupplyType
        '
        Me.SupplyType.Appearance = System.Windows.Forms.Appearance.Button
        Me.SupplyType.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SupplyType.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SupplyType.Location = New System.Drawing.Point(37, 18)
        Me.SupplyType.Name = "SupplyType"
        Me.SupplyType.Size = New System.Drawing.Size(75, 27)
        Me.SupplyType.TabIndex = 1
        Me.SupplyType.Text = "高壓供電"
        Me.SupplyType.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SupplyType.UseVisualStyleBackColor = False
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.Location = New System.Drawing.Point(60, 188)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(381, 12)
        Me.Label24.TabIndex = 15
        Me.Label24.Text = "----------------------------------------------------------------------------------------------"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.Label24)
        Me.GroupBox3.Controls.Add(Me.Label18)
        Me.GroupBox3.Controls.Add(Me.Label19)
        Me.GroupBox3.Controls.Add(Me.Label20)
        Me.GroupBox3.Controls.Add(Me.Label21)
        Me.GroupBox3.Controls.Add(Me.Total_Fee)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.Over_Fee)
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Controls.Add(Me.Flow_Fee)
        Me.GroupBox3.Controls.Add(Me.Label17)
        Me.GroupBox3.Controls.Add(Me.Basic_Fee)
        Me.GroupBox3.ForeColor = System.Drawing.Color.Red
        Me.GroupBox3.Location = New System.Drawing.Point(23, 252)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(878, 264)
        Me.GroupBox3.TabIndex = 8
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "電費計算"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(931, 550)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.SupplyType)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.OK)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Month)
        Me.Controls.Add(Me.If_Fix)
        Me.Controls.Add(Me.Fee_Type)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Text = "電費計算小程式"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Fee_Type As System.Windows.Forms.CheckBox
    Friend WithEvents If_Fix As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Normal_Demand As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Half_Demand As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents SatHalf_Demand As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Off_Demand As System.Windows.Forms.TextBox
    Friend WithEvents Month As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Normal_Max As System.Windows.Forms.TextBox
    Friend WithEvents Half_Max As System.Windows.Forms.TextBox
    Friend WithEvents SatHalf_Max As System.Windows.Forms.TextBox
    Friend WithEvents Off_Max As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TopHour As System.Windows.Forms.TextBox
    Friend WithEvents HalfHour As System.Windows.Forms.TextBox
    Friend WithEvents SatHalfHour As System.Windows.Forms.TextBox
    Friend WithEvents OffHour As System.Windows.Forms.TextBox
    Friend WithEvents OK As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Basic_Fee As System.Windows.Forms.TextBox
    Friend WithEvents Flow_Fee As System.Windows.Forms.TextBox
    Friend WithEvents Over_Fee As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Total_Fee As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents SupplyType As System.Windows.Forms.CheckBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox

End Class
