<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Calculation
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Calculation))
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.Report_DayBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Eco5_RecordDataSet = New RecordImport.Eco5_RecordDataSet()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Btn_Meter = New System.Windows.Forms.Button()
        Me.Fee_Type = New System.Windows.Forms.ComboBox()
        Me.Memo = New System.Windows.Forms.Label()
        Me.StartTime = New System.Windows.Forms.DateTimePicker()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.Report_DayTableAdapter = New RecordImport.Eco5_RecordDataSetTableAdapters.Report_DayTableAdapter()
        CType(Me.Report_DayBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Eco5_RecordDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Report_DayBindingSource
        '
        Me.Report_DayBindingSource.DataMember = "Report_Day"
        Me.Report_DayBindingSource.DataSource = Me.Eco5_RecordDataSet
        '
        'Eco5_RecordDataSet
        '
        Me.Eco5_RecordDataSet.DataSetName = "Eco5_RecordDataSet"
        Me.Eco5_RecordDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PictureBox5
        '
        Me.PictureBox5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(672, 9)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(92, 26)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox5.TabIndex = 60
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
        Me.PictureBox4.TabIndex = 59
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
        Me.PictureBox3.TabIndex = 58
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
        Me.PictureBox2.TabIndex = 57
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
        Me.PictureBox1.TabIndex = 56
        Me.PictureBox1.TabStop = False
        '
        'Btn_Meter
        '
        Me.Btn_Meter.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_Meter.Location = New System.Drawing.Point(351, 58)
        Me.Btn_Meter.Name = "Btn_Meter"
        Me.Btn_Meter.Size = New System.Drawing.Size(32, 32)
        Me.Btn_Meter.TabIndex = 55
        Me.Btn_Meter.Text = "..."
        Me.Btn_Meter.UseVisualStyleBackColor = True
        '
        'Fee_Type
        '
        Me.Fee_Type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Fee_Type.DropDownWidth = 350
        Me.Fee_Type.Font = New System.Drawing.Font("微軟正黑體", 12.0!)
        Me.Fee_Type.FormattingEnabled = True
        Me.Fee_Type.Items.AddRange(New Object() {"二段式-高壓", "二段式-特高壓", "三段式(尖峰時間固定)-高壓", "三段式(尖峰時間固定)-特高壓", "三段式(尖峰時間可變動)-高壓", "三段式(尖峰時間可變動)-特高壓"})
        Me.Fee_Type.Location = New System.Drawing.Point(738, 61)
        Me.Fee_Type.Name = "Fee_Type"
        Me.Fee_Type.Size = New System.Drawing.Size(131, 28)
        Me.Fee_Type.TabIndex = 54
        '
        'Memo
        '
        Me.Memo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Memo.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Memo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Memo.Location = New System.Drawing.Point(102, 61)
        Me.Memo.Name = "Memo"
        Me.Memo.Size = New System.Drawing.Size(248, 27)
        Me.Memo.TabIndex = 53
        Me.Memo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'StartTime
        '
        Me.StartTime.CustomFormat = "yyyy/MM"
        Me.StartTime.Font = New System.Drawing.Font("新細明體", 14.0!)
        Me.StartTime.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.StartTime.Location = New System.Drawing.Point(504, 60)
        Me.StartTime.Name = "StartTime"
        Me.StartTime.Size = New System.Drawing.Size(129, 30)
        Me.StartTime.TabIndex = 52
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("新細明體", 14.0!)
        Me.Button1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button1.Location = New System.Drawing.Point(873, 59)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 33)
        Me.Button1.TabIndex = 51
        Me.Button1.Text = "查詢"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ReportViewer1
        '
        ReportDataSource1.Name = "Eco5_RecordDataSet_Report_Day"
        ReportDataSource1.Value = Me.Report_DayBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "RecordImport.FeeCaculate.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(41, 105)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(900, 600)
        Me.ReportViewer1.TabIndex = 61
        '
        'Report_DayTableAdapter
        '
        Me.Report_DayTableAdapter.ClearBeforeFill = True
        '
        'Calculation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(978, 740)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Btn_Meter)
        Me.Controls.Add(Me.Fee_Type)
        Me.Controls.Add(Me.Memo)
        Me.Controls.Add(Me.StartTime)
        Me.Controls.Add(Me.Button1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Calculation"
        Me.Text = "Calculation"
        CType(Me.Report_DayBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Eco5_RecordDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox5 As PictureBox
    Friend WithEvents PictureBox4 As PictureBox
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Btn_Meter As Button
    Friend WithEvents Fee_Type As ComboBox
    Friend WithEvents Memo As Label
    Friend WithEvents StartTime As DateTimePicker
    Friend WithEvents Button1 As Button
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents Report_DayBindingSource As BindingSource
    Friend WithEvents Eco5_RecordDataSet As RecordImport.Eco5_RecordDataSet
    Friend WithEvents Report_DayTableAdapter As RecordImport.Eco5_RecordDataSetTableAdapters.Report_DayTableAdapter
End Class
