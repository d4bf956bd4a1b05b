Partial Class Setting
    Inherits System.Windows.Forms.Form

    'NOTE: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeFixedPeakTable()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Setting))
        Me.Normal1.Location = New System.Drawing.Point(400, 136)
        Me.Normal1.Name = "Normal1"
        Me.Normal1.ReadOnly = True
        Me.Normal1.Size = New System.Drawing.Size(108, 28)
        Me.Normal1.TabIndex = 20
        Me.Normal1.Text = "0"
        Me.Normal1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Memo1
        '
        Me.Memo1.BackColor = System.Drawing.SystemColors.Window
        Me.Memo1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Memo1.Font = New System.Drawing.Font("微軟正黑體", 15.75!)
        Me.Memo1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Memo1.Location = New System.Drawing.Point(119, 136)
        Me.Memo1.Name = "Memo1"
        Me.Memo1.ReadOnly = True
        Me.Memo1.Size = New System.Drawing.Size(238, 28)
        Me.Memo1.TabIndex = 19
        Me.Memo1.Text = "電表1"
        Me.Memo1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Btn_Cancel
        '
        Me.Btn_Cancel.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Btn_Cancel.Font = New System.Drawing.Font("微軟正黑體", 12.0!)
        Me.Btn_Cancel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_Cancel.Location = New System.Drawing.Point(870, 552)
        Me.Btn_Cancel.Name = "Btn_Cancel"
        Me.Btn_Cancel.Size = New System.Drawing.Size(75, 30)
        Me.Btn_Cancel.TabIndex = 55
        Me.Btn_Cancel.Text = "取消"
        Me.Btn_Cancel.UseVisualStyleBackColor = False
        Me.Btn_Cancel.Visible = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Transparent
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(215, 10)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(149, 34)
        Me.Button1.TabIndex = 0
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Btn_Save
        '
        Me.Btn_Save.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Btn_Save.Font = New System.Drawing.Font("微軟正黑體", 12.0!)
        Me.Btn_Save.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_Save.Location = New System.Drawing.Point(789, 552)
        Me.Btn_Save.Name = "Btn_Save"
        Me.Btn_Save.Size = New System.Drawing.Size(75, 30)
        Me.Btn_Save.TabIndex = 54
        Me.Btn_Save.Text = "確定"
        Me.Btn_Save.UseVisualStyleBackColor = False
        Me.Btn_Save.Visible = False
        '
        'Btn_Edit
        '
        Me.Btn_Edit.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Btn_Edit.Font = New System.Drawing.Font("微軟正黑體", 12.0!)
        Me.Btn_Edit.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_Edit.Location = New System.Drawing.Point(790, 552)
        Me.Btn_Edit.Name = "Btn_Edit"
        Me.Btn_Edit.Size = New System.Drawing.Size(75, 30)
        Me.Btn_Edit.TabIndex = 53
        Me.Btn_Edit.Text = "修改"
        Me.Btn_Edit.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.BackgroundImage = CType(resources.GetObject("Panel2.BackgroundImage"), System.Drawing.Image)
        Me.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel2.Controls.Add(Me.Fee_Save)
        Me.Panel2.Controls.Add(Me.Fee_Cancel)
        Me.Panel2.Controls.Add(Me.FeeType4)
        Me.Panel2.Controls.Add(Me.FeeType3)
        Me.Panel2.Controls.Add(Me.FeeType2)
        Me.Panel2.Controls.Add(Me.TableLayoutPanel2)
        Me.Panel2.Controls.Add(Me.TableLayoutPanel3)
        Me.Panel2.Controls.Add(Me.TableLayoutPanel1)
        Me.Panel2.Controls.Add(Me.Button3)
        Me.Panel2.Controls.Add(Me.Fee_Edit)
        Me.Panel2.Location = New System.Drawing.Point(1, 48)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(977, 667)
        Me.Panel2.TabIndex = 9
        '
        'Fee_Save
        '
        Me.Fee_Save.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Fee_Save.Location = New System.Drawing.Point(418, 57)
        Me.Fee_Save.Name = "Fee_Save"
        Me.Fee_Save.Size = New System.Drawing.Size(75, 23)
        Me.Fee_Save.TabIndex = 11
        Me.Fee_Save.Text = "儲存"
        Me.Fee_Save.UseVisualStyleBackColor = True
        Me.Fee_Save.Visible = False
        '
        'Fee_Cancel
        '
        Me.Fee_Cancel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Fee_Cancel.Location = New System.Drawing.Point(499, 57)
        Me.Fee_Cancel.Name = "Fee_Cancel"
        Me.Fee_Cancel.Size = New System.Drawing.Size(75, 23)
        Me.Fee_Cancel.TabIndex = 10
        Me.Fee_Cancel.Text = "取消"
        Me.Fee_Cancel.UseVisualStyleBackColor = True
        Me.Fee_Cancel.Visible = False
        '
        'FeeType4
        '
        Me.FeeType4.AutoSize = True
        Me.FeeType4.BackColor = System.Drawing.Color.Transparent
        Me.FeeType4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.FeeType4.Location = New System.Drawing.Point(254, 61)
        Me.FeeType4.Name = "FeeType4"
        Me.FeeType4.Size = New System.Drawing.Size(151, 16)
        Me.FeeType4.TabIndex = 8
        Me.FeeType4.Text = "三段式(尖峰時間可變動)"
        Me.FeeType4.UseVisualStyleBackColor = False
        '
        'FeeType3
        '
        Me.FeeType3.AutoSize = True
        Me.FeeType3.BackColor = System.Drawing.Color.Transparent
        Me.FeeType3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.FeeType3.Location = New System.Drawing.Point(110, 61)
        Me.FeeType3.Name = "FeeType3"
        Me.FeeType3.Size = New System.Drawing.Size(139, 16)
        Me.FeeType3.TabIndex = 9
        Me.FeeType3.Text = "三段式(尖峰時間固定)"
        Me.FeeType3.UseVisualStyleBackColor = False
        '
        'FeeType2
        '
        Me.FeeType2.AutoSize = True
        Me.FeeType2.BackColor = System.Drawing.Color.Transparent
        Me.FeeType2.Checked = True
        Me.FeeType2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.FeeType2.Location = New System.Drawing.Point(29, 61)
        Me.FeeType2.Name = "FeeType2"
        Me.FeeType2.Size = New System.Drawing.Size(59, 16)
        Me.FeeType2.TabIndex = 7
        Me.FeeType2.TabStop = True
        Me.FeeType2.Text = "二段式"
        Me.FeeType2.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel2.ColumnCount = 11
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.999285!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.999285!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.939575!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.702411!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.419491!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.90339!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.92752!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.173273!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.64553!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.739524!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.999285!))
        Me.TableLayoutPanel2.Controls.Add(Me.Label109, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label110, 7, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label111, 9, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label112, 7, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label113, 8, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label114, 9, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label115, 10, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label116, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label117, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label118, 1, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.Label119, 2, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label120, 2, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Label121, 2, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.Label122, 2, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.Label123, 2, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.Label124, 2, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.Label125, 2, 12)
        Me.TableLayoutPanel2.Controls.Add(Me.Label127, 3, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.Label128, 3, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.Label129, 3, 11)
        Me.TableLayoutPanel2.Controls.Add(Me.Label130, 3, 12)
        Me.TableLayoutPanel2.Controls.Add(Me.Label131, 5, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.Label132, 4, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.Label133, 4, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.Label134, 4, 11)
        Me.TableLayoutPanel2.Controls.Add(Me.Label135, 4, 12)
        Me.TableLayoutPanel2.Controls.Add(Me.Label136, 6, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label137, 6, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Label138, 6, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.Label139, 6, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.Label140, 6, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.Label141, 6, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.Label142, 6, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.Label143, 6, 11)
        Me.TableLayoutPanel2.Controls.Add(Me.Label144, 6, 12)
        Me.TableLayoutPanel2.Controls.Add(Me.Fee3_H0_S1, 7, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Fee3_H1_S1, 9, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Fee3_H1_NS1, 10, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Fee3_H1_NS2, 10, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Fee3_H1_NS3, 10, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.Fee3_H1_NS4, 10, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.Fee3_H1_NS6, 10, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.Fee3_H1_NS8_1, 10, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.Fee3_H1_NS7, 10, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.Fee3_H1_NS8_2, 10, 11)
        Me.TableLayoutPanel2.Controls.Add(Me.Fee3_H1_NS8_3, 10, 12)
        Me.TableLayoutPanel2.Controls.Add(Me.Fee3_H1_S3, 9, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.Fee3_H1_S4, 9, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.Fee3_H1_S8_1, 9, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.Fee3_H1_S7, 9, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.Fee3_H1_S8_2, 9, 11)
        Me.TableLayoutPanel2.Controls.Add(Me.Fee3_H1_S8_3, 9, 12)
        Me.TableLayoutPanel2.Controls.Add(Me.Fee3_H0_NS1, 8, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Fee3_H0_NS2, 8, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Fee3_H0_NS3, 8, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.Fee3_H0_NS4, 8, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.Fee3_H0_NS6, 8, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.Fee3_H0_NS7, 8, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.Fee3_H0_NS8_1, 8, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.Fee3_H0_NS8_2, 8, 11)
        Me.TableLayoutPanel2.Controls.Add(Me.Fee3_H0_NS8_3, 8, 12)
        Me.TableLayoutPanel2.Controls.Add(Me.Fee3_H0_S3, 7, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.Fee3_H0_S4, 7, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.Fee3_H0_S8_1, 7, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.Fee3_H0_S7, 7, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.Fee3_H0_S8_2, 7, 11)
        Me.TableLayoutPanel2.Controls.Add(Me.Fee3_H0_S8_3, 7, 12)
        Me.TableLayoutPanel2.Controls.Add(Me.Label126, 3, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.Label147, 3, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.Label149, 4, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.Label150, 4, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.Label148, 5, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.Label151, 4, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.Label152, 5, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.Label154, 6, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.Label153, 6, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.Fee3_H0_S2, 7, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Fee3_H0_S5, 7, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.Fee3_H0_S6, 7, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.Label145, 7, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.Label146, 8, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.Label155, 8, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.Label156, 9, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.Label157, 10, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.Label158, 10, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.Fee3_H1_S2, 9, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Fee3_H1_S5, 9, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.Fee3_H1_S6, 9, 7)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(80, 192)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 13
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.868687!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 7.878788!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 7.471819!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 7.471819!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 7.471819!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 7.471819!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 7.471819!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.82631!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 7.22774!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 7.22774!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 7.471819!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 7.471819!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 7.471819!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(886, 498)
        Me.TableLayoutPanel2.TabIndex = 6
        Me.TableLayoutPanel2.Visible = False
        '
        'Label109
        '
        Me.Label109.BackColor = System.Drawing.Color.PaleTurquoise
        Me.TableLayoutPanel2.SetColumnSpan(Me.Label109, 7)
        Me.Label109.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label109.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label109.Location = New System.Drawing.Point(3, 3)
        Me.Label109.Margin = New System.Windows.Forms.Padding(0)
        Me.Label109.Name = "Label109"
        Me.TableLayoutPanel2.SetRowSpan(Me.Label109, 2)
        Me.Label109.Size = New System.Drawing.Size(526, 69)
        Me.Label109.TabIndex = 3
        Me.Label109.Text = "分類"
        Me.Label109.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label110
        '
        Me.Label110.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TableLayoutPanel2.SetColumnSpan(Me.Label110, 2)
        Me.Label110.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label110.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label110.Location = New System.Drawing.Point(532, 3)
        Me.Label110.Margin = New System.Windows.Forms.Padding(0)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(171, 31)
        Me.Label110.TabIndex = 4
        Me.Label110.Text = "高壓供電"
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label111
        '
        Me.Label111.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TableLayoutPanel2.SetColumnSpan(Me.Label111, 2)
        Me.Label111.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label111.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label111.Location = New System.Drawing.Point(706, 3)
        Me.Label111.Margin = New System.Windows.Forms.Padding(0)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(177, 31)
        Me.Label111.TabIndex = 4
        Me.Label111.Text = "特高壓供電"
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label112
        '
        Me.Label112.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label112.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label112.Location = New System.Drawing.Point(532, 37)
        Me.Label112.Margin = New System.Windows.Forms.Padding(0)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(78, 35)
        Me.Label112.TabIndex = 4
        Me.Label112.Text = "夏月" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(6/1~9/30)"
        Me.Label112.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label113
        '
        Me.Label113.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label113.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label113.Location = New System.Drawing.Point(613, 37)
        Me.Label113.Margin = New System.Windows.Forms.Padding(0)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(90, 35)
        Me.Label113.TabIndex = 4
        Me.Label113.Text = "非夏月" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(夏月以外時間)"
        Me.Label113.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label114
        '
        Me.Label114.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label114.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label114.Location = New System.Drawing.Point(706, 37)
        Me.Label114.Margin = New System.Windows.Forms.Padding(0)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(83, 35)
        Me.Label114.TabIndex = 4
        Me.Label114.Text = "夏月" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(6/1~9/30)"
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label115
        '
        Me.Label115.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label115.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label115.Location = New System.Drawing.Point(792, 37)
        Me.Label115.Margin = New System.Windows.Forms.Padding(0)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(91, 35)
        Me.Label115.TabIndex = 4
        Me.Label115.Text = "非夏月" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(夏月以外時間)"
        Me.Label115.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label116
        '
        Me.Label116.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label116.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label116.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label116.Location = New System.Drawing.Point(3, 75)
        Me.Label116.Margin = New System.Windows.Forms.Padding(0)
        Me.Label116.Name = "Label116"
        Me.TableLayoutPanel2.SetRowSpan(Me.Label116, 11)
        Me.Label116.Size = New System.Drawing.Size(85, 420)
        Me.Label116.TabIndex = 3
        Me.Label116.Text = "三段式" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "時間電價"
        Me.Label116.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label117
        '
        Me.Label117.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label117.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label117.Location = New System.Drawing.Point(91, 75)
        Me.Label117.Margin = New System.Windows.Forms.Padding(0)
        Me.Label117.Name = "Label117"
        Me.TableLayoutPanel2.SetRowSpan(Me.Label117, 4)
        Me.Label117.Size = New System.Drawing.Size(85, 145)
        Me.Label117.TabIndex = 3
        Me.Label117.Text = "基本電價"
        Me.Label117.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label118
        '
        Me.Label118.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label118.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label118.Location = New System.Drawing.Point(91, 223)
        Me.Label118.Margin = New System.Windows.Forms.Padding(0)
        Me.Label118.Name = "Label118"
        Me.TableLayoutPanel2.SetRowSpan(Me.Label118, 7)
        Me.Label118.Size = New System.Drawing.Size(85, 272)
        Me.Label118.TabIndex = 3
        Me.Label118.Text = "流動電費"
        Me.Label118.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label119
        '
        Me.TableLayoutPanel2.SetColumnSpan(Me.Label119, 4)
        Me.Label119.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label119.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label119.Location = New System.Drawing.Point(179, 75)
        Me.Label119.Margin = New System.Windows.Forms.Padding(0)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(280, 34)
        Me.Label119.TabIndex = 3
        Me.Label119.Text = "經常契約"
        Me.Label119.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label120
        '
        Me.TableLayoutPanel2.SetColumnSpan(Me.Label120, 4)
        Me.Label120.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label120.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label120.Location = New System.Drawing.Point(179, 112)
        Me.Label120.Margin = New System.Windows.Forms.Padding(0)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(280, 34)
        Me.Label120.TabIndex = 3
        Me.Label120.Text = "半尖峰契約"
        Me.Label120.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label121
        '
        Me.TableLayoutPanel2.SetColumnSpan(Me.Label121, 4)
        Me.Label121.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label121.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label121.Location = New System.Drawing.Point(179, 149)
        Me.Label121.Margin = New System.Windows.Forms.Padding(0)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(280, 34)
        Me.Label121.TabIndex = 3
        Me.Label121.Text = "週六半尖峰契約"
        Me.Label121.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label122
        '
        Me.TableLayoutPanel2.SetColumnSpan(Me.Label122, 4)
        Me.Label122.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label122.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label122.Location = New System.Drawing.Point(179, 186)
        Me.Label122.Margin = New System.Windows.Forms.Padding(0)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(280, 34)
        Me.Label122.TabIndex = 3
        Me.Label122.Text = "離峰契約"
        Me.Label122.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label123
        '
        Me.Label123.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label123.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label123.Location = New System.Drawing.Point(179, 223)
        Me.Label123.Margin = New System.Windows.Forms.Padding(0)
        Me.Label123.Name = "Label123"
        Me.TableLayoutPanel2.SetRowSpan(Me.Label123, 4)
        Me.Label123.Size = New System.Drawing.Size(50, 158)
        Me.Label123.TabIndex = 3
        Me.Label123.Text = "週一" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "至" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "週五"
        Me.Label123.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label124
        '
        Me.Label124.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label124.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label124.Location = New System.Drawing.Point(179, 384)
        Me.Label124.Margin = New System.Windows.Forms.Padding(0)
        Me.Label124.Name = "Label124"
        Me.TableLayoutPanel2.SetRowSpan(Me.Label124, 2)
        Me.Label124.Size = New System.Drawing.Size(50, 71)
        Me.Label124.TabIndex = 3
        Me.Label124.Text = "週六"
        Me.Label124.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label125
        '
        Me.Label125.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label125.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label125.Location = New System.Drawing.Point(179, 458)
        Me.Label125.Margin = New System.Windows.Forms.Padding(0)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(50, 37)
        Me.Label125.TabIndex = 3
        Me.Label125.Text = "週日" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "及" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "離峰日"
        Me.Label125.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label127
        '
        Me.Label127.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label127.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label127.Location = New System.Drawing.Point(232, 348)
        Me.Label127.Margin = New System.Windows.Forms.Padding(0)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(82, 33)
        Me.Label127.TabIndex = 3
        Me.Label127.Text = "離峰時間"
        Me.Label127.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label128
        '
        Me.Label128.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label128.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label128.Location = New System.Drawing.Point(232, 384)
        Me.Label128.Margin = New System.Windows.Forms.Padding(0)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(82, 34)
        Me.Label128.TabIndex = 3
        Me.Label128.Text = "半尖峰時間"
        Me.Label128.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label129
        '
        Me.Label129.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label129.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label129.Location = New System.Drawing.Point(232, 421)
        Me.Label129.Margin = New System.Windows.Forms.Padding(0)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(82, 34)
        Me.Label129.TabIndex = 3
        Me.Label129.Text = "離峰時間"
        Me.Label129.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label130
        '
        Me.Label130.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label130.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label130.Location = New System.Drawing.Point(232, 458)
        Me.Label130.Margin = New System.Windows.Forms.Padding(0)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(82, 37)
        Me.Label130.TabIndex = 3
        Me.Label130.Text = "離峰時間"
        Me.Label130.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label131
        '
        Me.Label131.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label131.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label131.Location = New System.Drawing.Point(383, 312)
        Me.Label131.Margin = New System.Windows.Forms.Padding(0)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(76, 33)
        Me.Label131.TabIndex = 3
        Me.Label131.Text = "07:30~22:30"
        Me.Label131.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label132
        '
        Me.TableLayoutPanel2.SetColumnSpan(Me.Label132, 2)
        Me.Label132.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label132.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label132.Location = New System.Drawing.Point(317, 348)
        Me.Label132.Margin = New System.Windows.Forms.Padding(0)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(142, 33)
        Me.Label132.TabIndex = 3
        Me.Label132.Text = "00:00~07:30" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "22:30~24:00"
        Me.Label132.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label133
        '
        Me.TableLayoutPanel2.SetColumnSpan(Me.Label133, 2)
        Me.Label133.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label133.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label133.Location = New System.Drawing.Point(317, 384)
        Me.Label133.Margin = New System.Windows.Forms.Padding(0)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(142, 34)
        Me.Label133.TabIndex = 3
        Me.Label133.Text = "07:30~22:30"
        Me.Label133.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label134
        '
        Me.TableLayoutPanel2.SetColumnSpan(Me.Label134, 2)
        Me.Label134.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label134.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label134.Location = New System.Drawing.Point(317, 421)
        Me.Label134.Margin = New System.Windows.Forms.Padding(0)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(142, 34)
        Me.Label134.TabIndex = 3
        Me.Label134.Text = "00:00~07:30" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "22:30~24:00"
        Me.Label134.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label135
        '
        Me.TableLayoutPanel2.SetColumnSpan(Me.Label135, 2)
        Me.Label135.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label135.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label135.Location = New System.Drawing.Point(317, 458)
        Me.Label135.Margin = New System.Windows.Forms.Padding(0)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(142, 37)
        Me.Label135.TabIndex = 3
        Me.Label135.Text = "全日"
        Me.Label135.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label136
        '
        Me.Label136.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label136.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label136.Location = New System.Drawing.Point(462, 75)
        Me.Label136.Margin = New System.Windows.Forms.Padding(0)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(67, 34)
        Me.Label136.TabIndex = 3
        Me.Label136.Text = "每瓩每月"
        Me.Label136.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label137
        '
        Me.Label137.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label137.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label137.Location = New System.Drawing.Point(462, 112)
        Me.Label137.Margin = New System.Windows.Forms.Padding(0)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(67, 34)
        Me.Label137.TabIndex = 3
        Me.Label137.Text = "每瓩每月"
        Me.Label137.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label138
        '
        Me.Label138.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label138.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label138.Location = New System.Drawing.Point(462, 149)
        Me.Label138.Margin = New System.Windows.Forms.Padding(0)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(67, 34)
        Me.Label138.TabIndex = 3
        Me.Label138.Text = "每瓩每月"
        Me.Label138.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label139
        '
        Me.Label139.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label139.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label139.Location = New System.Drawing.Point(462, 186)
        Me.Label139.Margin = New System.Windows.Forms.Padding(0)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(67, 34)
        Me.Label139.TabIndex = 3
        Me.Label139.Text = "每瓩每月"
        Me.Label139.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label140
        '
        Me.Label140.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label140.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label140.Location = New System.Drawing.Point(462, 312)
        Me.Label140.Margin = New System.Windows.Forms.Padding(0)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(67, 33)
        Me.Label140.TabIndex = 3
        Me.Label140.Text = "每度"
        Me.Label140.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label141
        '
        Me.Label141.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label141.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label141.Location = New System.Drawing.Point(462, 348)
        Me.Label141.Margin = New System.Windows.Forms.Padding(0)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(67, 33)
        Me.Label141.TabIndex = 3
        Me.Label141.Text = "每度"
        Me.Label141.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label142
        '
        Me.Label142.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label142.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label142.Location = New System.Drawing.Point(462, 384)
        Me.Label142.Margin = New System.Windows.Forms.Padding(0)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(67, 34)
        Me.Label142.TabIndex = 3
        Me.Label142.Text = "每度"
        Me.Label142.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label143
        '
        Me.Label143.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label143.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label143.Location = New System.Drawing.Point(462, 421)
        Me.Label143.Margin = New System.Windows.Forms.Padding(0)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(67, 34)
        Me.Label143.TabIndex = 3
        Me.Label143.Text = "每度"
        Me.Label143.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label144
        '
        Me.Label144.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label144.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label144.Location = New System.Drawing.Point(462, 458)
        Me.Label144.Margin = New System.Windows.Forms.Padding(0)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(67, 37)
        Me.Label144.TabIndex = 3
        Me.Label144.Text = "每度"
        Me.Label144.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Fee3_H0_S1
        '
        Me.Fee3_H0_S1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Fee3_H0_S1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Fee3_H0_S1.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Fee3_H0_S1.Location = New System.Drawing.Point(535, 82)
        Me.Fee3_H0_S1.Name = "Fee3_H0_S1"
        Me.Fee3_H0_S1.ReadOnly = True
        Me.Fee3_H0_S1.Size = New System.Drawing.Size(72, 20)
        Me.Fee3_H0_S1.TabIndex = 5
        Me.Fee3_H0_S1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Fee3_H1_S1
        '
        Me.Fee3_H1_S1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Fee3_H1_S1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Fee3_H1_S1.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Fee3_H1_S1.Location = New System.Drawing.Point(709, 82)
        Me.Fee3_H1_S1.Name = "Fee3_H1_S1"
        Me.Fee3_H1_S1.ReadOnly = True
        Me.Fee3_H1_S1.Size = New System.Drawing.Size(77, 20)
        Me.Fee3_H1_S1.TabIndex = 5
        Me.Fee3_H1_S1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Fee3_H1_NS1
        '
        Me.Fee3_H1_NS1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Fee3_H1_NS1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Fee3_H1_NS1.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Fee3_H1_NS1.Location = New System.Drawing.Point(798, 82)
        Me.Fee3_H1_NS1.Name = "Fee3_H1_NS1"
        Me.Fee3_H1_NS1.ReadOnly = True
        Me.Fee3_H1_NS1.Size = New System.Drawing.Size(79, 20)
        Me.Fee3_H1_NS1.TabIndex = 5
        Me.Fee3_H1_NS1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Fee3_H1_NS2
        '
        Me.Fee3_H1_NS2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Fee3_H1_NS2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Fee3_H1_NS2.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Fee3_H1_NS2.Location = New System.Drawing.Point(798, 119)
        Me.Fee3_H1_NS2.Name = "Fee3_H1_NS2"
        Me.Fee3_H1_NS2.ReadOnly = True
        Me.Fee3_H1_NS2.Size = New System.Drawing.Size(79, 20)
        Me.Fee3_H1_NS2.TabIndex = 5
        Me.Fee3_H1_NS2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Fee3_H1_NS3
        '
        Me.Fee3_H1_NS3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Fee3_H1_NS3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Fee3_H1_NS3.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Fee3_H1_NS3.Location = New System.Drawing.Point(798, 156)
        Me.Fee3_H1_NS3.Name = "Fee3_H1_NS3"
        Me.Fee3_H1_NS3.ReadOnly = True
        Me.Fee3_H1_NS3.Size = New System.Drawing.Size(79, 20)
        Me.Fee3_H1_NS3.TabIndex = 5
        Me.Fee3_H1_NS3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Fee3_H1_NS4
        '
        Me.Fee3_H1_NS4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Fee3_H1_NS4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Fee3_H1_NS4.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Fee3_H1_NS4.Location = New System.Drawing.Point(798, 193)
        Me.Fee3_H1_NS4.Name = "Fee3_H1_NS4"
        Me.Fee3_H1_NS4.ReadOnly = True
        Me.Fee3_H1_NS4.Size = New System.Drawing.Size(79, 20)
        Me.Fee3_H1_NS4.TabIndex = 5
        Me.Fee3_H1_NS4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Fee3_H1_NS6
        '
        Me.Fee3_H1_NS6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Fee3_H1_NS6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Fee3_H1_NS6.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Fee3_H1_NS6.Location = New System.Drawing.Point(798, 318)
        Me.Fee3_H1_NS6.Name = "Fee3_H1_NS6"
        Me.Fee3_H1_NS6.ReadOnly = True
        Me.Fee3_H1_NS6.Size = New System.Drawing.Size(79, 20)
        Me.Fee3_H1_NS6.TabIndex = 5
        Me.Fee3_H1_NS6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Fee3_H1_NS8_1
        '
        Me.Fee3_H1_NS8_1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Fee3_H1_NS8_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Fee3_H1_NS8_1.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Fee3_H1_NS8_1.Location = New System.Drawing.Point(798, 354)
        Me.Fee3_H1_NS8_1.Name = "Fee3_H1_NS8_1"
        Me.Fee3_H1_NS8_1.ReadOnly = True
        Me.Fee3_H1_NS8_1.Size = New System.Drawing.Size(79, 20)
        Me.Fee3_H1_NS8_1.TabIndex = 5
        Me.Fee3_H1_NS8_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Fee3_H1_NS7
        '
        Me.Fee3_H1_NS7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Fee3_H1_NS7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Fee3_H1_NS7.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Fee3_H1_NS7.Location = New System.Drawing.Point(798, 391)
        Me.Fee3_H1_NS7.Name = "Fee3_H1_NS7"
        Me.Fee3_H1_NS7.ReadOnly = True
        Me.Fee3_H1_NS7.Size = New System.Drawing.Size(79, 20)
        Me.Fee3_H1_NS7.TabIndex = 5
        Me.Fee3_H1_NS7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Fee3_H1_NS8_2
        '
        Me.Fee3_H1_NS8_2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Fee3_H1_NS8_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Fee3_H1_NS8_2.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Fee3_H1_NS8_2.Location = New System.Drawing.Point(798, 428)
        Me.Fee3_H1_NS8_2.Name = "Fee3_H1_NS8_2"
        Me.Fee3_H1_NS8_2.ReadOnly = True
        Me.Fee3_H1_NS8_2.Size = New System.Drawing.Size(79, 20)
        Me.Fee3_H1_NS8_2.TabIndex = 5
        Me.Fee3_H1_NS8_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Fee3_H1_NS8_3
        '
        Me.Fee3_H1_NS8_3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Fee3_H1_NS8_3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Fee3_H1_NS8_3.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Fee3_H1_NS8_3.Location = New System.Drawing.Point(798, 466)
        Me.Fee3_H1_NS8_3.Name = "Fee3_H1_NS8_3"
        Me.Fee3_H1_NS8_3.ReadOnly = True
        Me.Fee3_H1_NS8_3.Size = New System.Drawing.Size(79, 20)
        Me.Fee3_H1_NS8_3.TabIndex = 5
        Me.Fee3_H1_NS8_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Fee3_H1_S3
        '
        Me.Fee3_H1_S3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Fee3_H1_S3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Fee3_H1_S3.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Fee3_H1_S3.Location = New System.Drawing.Point(709, 156)
        Me.Fee3_H1_S3.Name = "Fee3_H1_S3"
        Me.Fee3_H1_S3.ReadOnly = True
        Me.Fee3_H1_S3.Size = New System.Drawing.Size(77, 20)
        Me.Fee3_H1_S3.TabIndex = 5
        Me.Fee3_H1_S3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Fee3_H1_S4
        '
        Me.Fee3_H1_S4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Fee3_H1_S4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Fee3_H1_S4.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Fee3_H1_S4.Location = New System.Drawing.Point(709, 193)
        Me.Fee3_H1_S4.Name = "Fee3_H1_S4"
        Me.Fee3_H1_S4.ReadOnly = True
        Me.Fee3_H1_S4.Size = New System.Drawing.Size(77, 20)
        Me.Fee3_H1_S4.TabIndex = 5
        Me.Fee3_H1_S4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Fee3_H1_S8_1
        '
        Me.Fee3_H1_S8_1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Fee3_H1_S8_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Fee3_H1_S8_1.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Fee3_H1_S8_1.Location = New System.Drawing.Point(709, 354)
        Me.Fee3_H1_S8_1.Name = "Fee3_H1_S8_1"
        Me.Fee3_H1_S8_1.ReadOnly = True
        Me.Fee3_H1_S8_1.Size = New System.Drawing.Size(77, 20)
        Me.Fee3_H1_S8_1.TabIndex = 5
        Me.Fee3_H1_S8_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Fee3_H1_S7
        '
        Me.Fee3_H1_S7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Fee3_H1_S7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Fee3_H1_S7.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Fee3_H1_S7.Location = New System.Drawing.Point(709, 391)
        Me.Fee3_H1_S7.Name = "Fee3_H1_S7"
        Me.Fee3_H1_S7.ReadOnly = True
        Me.Fee3_H1_S7.Size = New System.Drawing.Size(77, 20)
        Me.Fee3_H1_S7.TabIndex = 5
        Me.Fee3_H1_S7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Fee3_H1_S8_2
        '
        Me.Fee3_H1_S8_2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Fee3_H1_S8_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Fee3_H1_S8_2.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Fee3_H1_S8_2.Location = New System.Drawing.Point(709, 428)
        Me.Fee3_H1_S8_2.Name = "Fee3_H1_S8_2"
        Me.Fee3_H1_S8_2.ReadOnly = True
        Me.Fee3_H1_S8_2.Size = New System.Drawing.Size(77, 20)
        Me.Fee3_H1_S8_2.TabIndex = 5
        Me.Fee3_H1_S8_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Fee3_H1_S8_3
        '
        Me.Fee3_H1_S8_3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Fee3_H1_S8_3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Fee3_H1_S8_3.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Fee3_H1_S8_3.Location = New System.Drawing.Point(709, 466)
        Me.Fee3_H1_S8_3.Name = "Fee3_H1_S8_3"
        Me.Fee3_H1_S8_3.ReadOnly = True
        Me.Fee3_H1_S8_3.Size = New System.Drawing.Size(77, 20)
        Me.Fee3_H1_S8_3.TabIndex = 5
        Me.Fee3_H1_S8_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Fee3_H0_NS1
        '
        Me.Fee3_H0_NS1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Fee3_H0_NS1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Fee3_H0_NS1.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Fee3_H0_NS1.Location = New System.Drawing.Point(619, 82)
        Me.Fee3_H0_NS1.Name = "Fee3_H0_NS1"
        Me.Fee3_H0_NS1.ReadOnly = True
        Me.Fee3_H0_NS1.Size = New System.Drawing.Size(78, 20)
        Me.Fee3_H0_NS1.TabIndex = 5
        Me.Fee3_H0_NS1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Fee3_H0_NS2
        '
        Me.Fee3_H0_NS2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Fee3_H0_NS2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Fee3_H0_NS2.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Fee3_H0_NS2.Location = New System.Drawing.Point(619, 119)
        Me.Fee3_H0_NS2.Name = "Fee3_H0_NS2"
        Me.Fee3_H0_NS2.ReadOnly = True
        Me.Fee3_H0_NS2.Size = New System.Drawing.Size(78, 20)
        Me.Fee3_H0_NS2.TabIndex = 5
        Me.Fee3_H0_NS2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Fee3_H0_NS3
        '
        Me.Fee3_H0_NS3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Fee3_H0_NS3.BorderStyle = System.Windows.Forms.BorderStyle.None
    End Sub

End Class
