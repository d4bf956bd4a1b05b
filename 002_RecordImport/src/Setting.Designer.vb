Partial Class Setting
    Inherits System.Windows.Forms.Form

    'NOTE: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Setting))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Off10 = New System.Windows.Forms.TextBox()
        Me.SatHalf10 = New System.Windows.Forms.TextBox()
        Me.Half10 = New System.Windows.Forms.TextBox()
        Me.Normal10 = New System.Windows.Forms.TextBox()
        Me.Memo10 = New System.Windows.Forms.TextBox()
        Me.Off5 = New System.Windows.Forms.TextBox()
        Me.SatHalf5 = New System.Windows.Forms.TextBox()
        Me.Half5 = New System.Windows.Forms.TextBox()
        Me.Normal5 = New System.Windows.Forms.TextBox()
        Me.Memo5 = New System.Windows.Forms.TextBox()
        Me.Off9 = New System.Windows.Forms.TextBox()
        Me.SatHalf9 = New System.Windows.Forms.TextBox()
        Me.Half9 = New System.Windows.Forms.TextBox()
        Me.Normal9 = New System.Windows.Forms.TextBox()
        Me.Memo9 = New System.Windows.Forms.TextBox()
        Me.Off4 = New System.Windows.Forms.TextBox()
        Me.SatHalf4 = New System.Windows.Forms.TextBox()
        Me.Half4 = New System.Windows.Forms.TextBox()
        Me.Normal4 = New System.Windows.Forms.TextBox()
        Me.Memo4 = New System.Windows.Forms.TextBox()
        Me.Off8 = New System.Windows.Forms.TextBox()
        Me.SatHalf8 = New System.Windows.Forms.TextBox()
        Me.Half8 = New System.Windows.Forms.TextBox()
        Me.Normal8 = New System.Windows.Forms.TextBox()
        Me.Memo8 = New System.Windows.Forms.TextBox()
        Me.Off3 = New System.Windows.Forms.TextBox()
        Me.SatHalf3 = New System.Windows.Forms.TextBox()
        Me.Half3 = New System.Windows.Forms.TextBox()
        Me.Normal3 = New System.Windows.Forms.TextBox()
        Me.Memo3 = New System.Windows.Forms.TextBox()
        Me.Off7 = New System.Windows.Forms.TextBox()
        Me.SatHalf7 = New System.Windows.Forms.TextBox()
        Me.Half7 = New System.Windows.Forms.TextBox()
        Me.Normal7 = New System.Windows.Forms.TextBox()
        Me.Memo7 = New System.Windows.Forms.TextBox()
        Me.Off2 = New System.Windows.Forms.TextBox()
        Me.SatHalf2 = New System.Windows.Forms.TextBox()
        Me.Half2 = New System.Windows.Forms.TextBox()
        Me.Normal2 = New System.Windows.Forms.TextBox()
        Me.Memo2 = New System.Windows.Forms.TextBox()
        Me.Off6 = New System.Windows.Forms.TextBox()
        Me.SatHalf6 = New System.Windows.Forms.TextBox()
        Me.Half6 = New System.Windows.Forms.TextBox()
        Me.Normal6 = New System.Windows.Forms.TextBox()
        Me.Memo6 = New System.Windows.Forms.TextBox()
        Me.Off1 = New System.Windows.Forms.TextBox()
        Me.SatHalf1 = New System.Windows.Forms.TextBox()
        Me.Half1 = New System.Windows.Forms.TextBox()
        Me.Normal1 = New System.Windows.Forms.TextBox()
        Me.Memo1 = New System.Windows.Forms.TextBox()
        Me.Btn_Cancel = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Btn_Save = New System.Windows.Forms.Button()
        Me.Btn_Edit = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Fee_Save = New System.Windows.Forms.Button()
        Me.Fee_Cancel = New System.Windows.Forms.Button()
        Me.FeeType4 = New System.Windows.Forms.RadioButton()
        Me.FeeType3 = New System.Windows.Forms.RadioButton()
        Me.FeeType2 = New System.Windows.Forms.RadioButton()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.Label139 = New System.Windows.Forms.Label()
        Me.Label140 = New System.Windows.Forms.Label()
        Me.Label141 = New System.Windows.Forms.Label()
        Me.Label142 = New System.Windows.Forms.Label()
        Me.Label143 = New System.Windows.Forms.Label()
        Me.Label144 = New System.Windows.Forms.Label()
        Me.Fee3_H0_S1 = New System.Windows.Forms.TextBox()
        Me.Fee3_H1_S1 = New System.Windows.Forms.TextBox()
        Me.Fee3_H1_NS1 = New System.Windows.Forms.TextBox()
        Me.Fee3_H1_NS2 = New System.Windows.Forms.TextBox()
        Me.Fee3_H1_NS3 = New System.Windows.Forms.TextBox()
        Me.Fee3_H1_NS4 = New System.Windows.Forms.TextBox()
        Me.Fee3_H1_NS6 = New System.Windows.Forms.TextBox()
        Me.Fee3_H1_NS8_1 = New System.Windows.Forms.TextBox()
        Me.Fee3_H1_NS7 = New System.Windows.Forms.TextBox()
        Me.Fee3_H1_NS8_2 = New System.Windows.Forms.TextBox()
        Me.Fee3_H1_NS8_3 = New System.Windows.Forms.TextBox()
        Me.Fee3_H1_S3 = New System.Windows.Forms.TextBox()
        Me.Fee3_H1_S4 = New System.Windows.Forms.TextBox()
        Me.Fee3_H1_S8_1 = New System.Windows.Forms.TextBox()
        Me.Fee3_H1_S7 = New System.Windows.Forms.TextBox()
        Me.Fee3_H1_S8_2 = New System.Windows.Forms.TextBox()
        Me.Fee3_H1_S8_3 = New System.Windows.Forms.TextBox()
        Me.Fee3_H0_NS1 = New System.Windows.Forms.TextBox()
        Me.Fee3_H0_NS2 = New System.Windows.Forms.TextBox()
        Me.Fee3_H0_NS3 = New System.Windows.Forms.TextBox()
        Me.Fee3_H0_NS4 = New System.Windows.Forms.TextBox()
        Me.Fee3_H0_NS6 = New System.Windows.Forms.TextBox()
        Me.Fee3_H0_NS7 = New System.Windows.Forms.TextBox()
        Me.Fee3_H0_NS8_1 = New System.Windows.Forms.TextBox()
        Me.Fee3_H0_NS8_2 = New System.Windows.Forms.TextBox()
        Me.Fee3_H0_NS8_3 = New System.Windows.Forms.TextBox()
        Me.Fee3_H0_S3 = New System.Windows.Forms.TextBox()
        Me.Fee3_H0_S4 = New System.Windows.Forms.TextBox()
        Me.Fee3_H0_S8_1 = New System.Windows.Forms.TextBox()
        Me.Fee3_H0_S7 = New System.Windows.Forms.TextBox()
        Me.Fee3_H0_S8_2 = New System.Windows.Forms.TextBox()
        Me.Fee3_H0_S8_3 = New System.Windows.Forms.TextBox()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.Label147 = New System.Windows.Forms.Label()
        Me.Label149 = New System.Windows.Forms.Label()
        Me.Label150 = New System.Windows.Forms.Label()
        Me.Label148 = New System.Windows.Forms.Label()
        Me.Label151 = New System.Windows.Forms.Label()
        Me.Label152 = New System.Windows.Forms.Label()
        Me.Label154 = New System.Windows.Forms.Label()
        Me.Label153 = New System.Windows.Forms.Label()
        Me.Fee3_H0_S2 = New System.Windows.Forms.TextBox()
        Me.Fee3_H0_S5 = New System.Windows.Forms.TextBox()
        Me.Fee3_H0_S6 = New System.Windows.Forms.TextBox()
        Me.Label145 = New System.Windows.Forms.Label()
        Me.Label146 = New System.Windows.Forms.Label()
        Me.Label155 = New System.Windows.Forms.Label()
        Me.Label156 = New System.Windows.Forms.Label()
        Me.Label157 = New System.Windows.Forms.Label()
        Me.Label158 = New System.Windows.Forms.Label()
        Me.Fee3_H1_S2 = New System.Windows.Forms.TextBox()
        Me.Fee3_H1_S5 = New System.Windows.Forms.TextBox()
        Me.Fee3_H1_S6 = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label159 = New System.Windows.Forms.Label()
        Me.Label160 = New System.Windows.Forms.Label()
        Me.Label161 = New System.Windows.Forms.Label()
        Me.Label162 = New System.Windows.Forms.Label()
        Me.Label163 = New System.Windows.Forms.Label()
        Me.Label164 = New System.Windows.Forms.Label()
        Me.Label165 = New System.Windows.Forms.Label()
        Me.Label166 = New System.Windows.Forms.Label()
        Me.Label167 = New System.Windows.Forms.Label()
        Me.Label168 = New System.Windows.Forms.Label()
        Me.Label169 = New System.Windows.Forms.Label()
        Me.Label170 = New System.Windows.Forms.Label()
        Me.Label171 = New System.Windows.Forms.Label()
        Me.Label172 = New System.Windows.Forms.Label()
        Me.Label173 = New System.Windows.Forms.Label()
        Me.Label174 = New System.Windows.Forms.Label()
        Me.Label175 = New System.Windows.Forms.Label()
        Me.Label176 = New System.Windows.Forms.Label()
        Me.Label177 = New System.Windows.Forms.Label()
        Me.Label178 = New System.Windows.Forms.Label()
        Me.Label179 = New System.Windows.Forms.Label()
        Me.Label180 = New System.Windows.Forms.Label()
        Me.Label181 = New System.Windows.Forms.Label()
        Me.Label182 = New System.Windows.Forms.Label()
        Me.Label183 = New System.Windows.Forms.Label()
        Me.Label184 = New System.Windows.Forms.Label()
        Me.Label185 = New System.Windows.Forms.Label()
        Me.Label186 = New System.Windows.Forms.Label()
        Me.Label187 = New System.Windows.Forms.Label()
        Me.Label188 = New System.Windows.Forms.Label()
        Me.Label189 = New System.Windows.Forms.Label()
        Me.Label190 = New System.Windows.Forms.Label()
        Me.Label191 = New System.Windows.Forms.Label()
        Me.Label192 = New System.Windows.Forms.Label()
        Me.Label193 = New System.Windows.Forms.Label()
        Me.Fee4_H0_S1 = New System.Windows.Forms.TextBox()
        Me.Fee4_H1_S1 = New System.Windows.Forms.TextBox()
        Me.Fee4_H1_NS1 = New System.Windows.Forms.TextBox()
        Me.Fee4_H1_NS2 = New System.Windows.Forms.TextBox()
        Me.Fee4_H1_NS3 = New System.Windows.Forms.TextBox()
        Me.Fee4_H1_NS4 = New System.Windows.Forms.TextBox()
        Me.Fee4_H1_NS6 = New System.Windows.Forms.TextBox()
        Me.Fee4_H1_NS8_1 = New System.Windows.Forms.TextBox()
        Me.Fee4_H1_NS7 = New System.Windows.Forms.TextBox()
        Me.Fee4_H1_NS8_2 = New System.Windows.Forms.TextBox()
        Me.Fee4_H1_NS8_3 = New System.Windows.Forms.TextBox()
        Me.Fee4_H1_S3 = New System.Windows.Forms.TextBox()
        Me.Fee4_H1_S4 = New System.Windows.Forms.TextBox()
        Me.Fee4_H1_S8_1 = New System.Windows.Forms.TextBox()
        Me.Fee4_H1_S7 = New System.Windows.Forms.TextBox()
        Me.Fee4_H1_S8_2 = New System.Windows.Forms.TextBox()
        Me.Fee4_H1_S8_3 = New System.Windows.Forms.TextBox()
        Me.Fee4_H0_NS1 = New System.Windows.Forms.TextBox()
        Me.Fee4_H0_NS2 = New System.Windows.Forms.TextBox()
        Me.Fee4_H0_NS3 = New System.Windows.Forms.TextBox()
        Me.Fee4_H0_NS4 = New System.Windows.Forms.TextBox()
        Me.Fee4_H0_NS6 = New System.Windows.Forms.TextBox()
        Me.Fee4_H0_NS7 = New System.Windows.Forms.TextBox()
        Me.Fee4_H0_NS8_1 = New System.Windows.Forms.TextBox()
        Me.Fee4_H0_NS8_2 = New System.Windows.Forms.TextBox()
        Me.Fee4_H0_NS8_3 = New System.Windows.Forms.TextBox()
        Me.Fee4_H0_S3 = New System.Windows.Forms.TextBox()
        Me.Fee4_H0_S4 = New System.Windows.Forms.TextBox()
        Me.Fee4_H0_S8_1 = New System.Windows.Forms.TextBox()
        Me.Fee4_H0_S7 = New System.Windows.Forms.TextBox()
        Me.Fee4_H0_S8_2 = New System.Windows.Forms.TextBox()
        Me.Fee4_H0_S8_3 = New System.Windows.Forms.TextBox()
        Me.Label194 = New System.Windows.Forms.Label()
        Me.Label195 = New System.Windows.Forms.Label()
        Me.Label196 = New System.Windows.Forms.Label()
        Me.Label197 = New System.Windows.Forms.Label()
        Me.Label198 = New System.Windows.Forms.Label()
        Me.Label199 = New System.Windows.Forms.Label()
        Me.Label200 = New System.Windows.Forms.Label()
        Me.Label201 = New System.Windows.Forms.Label()
        Me.Label202 = New System.Windows.Forms.Label()
        Me.Fee4_H0_S2 = New System.Windows.Forms.TextBox()
        Me.Fee4_H0_S5 = New System.Windows.Forms.TextBox()
        Me.Fee4_H0_S6 = New System.Windows.Forms.TextBox()
        Me.Label203 = New System.Windows.Forms.Label()
        Me.Label204 = New System.Windows.Forms.Label()
        Me.Label205 = New System.Windows.Forms.Label()
        Me.Label206 = New System.Windows.Forms.Label()
        Me.Label207 = New System.Windows.Forms.Label()
        Me.Label208 = New System.Windows.Forms.Label()
        Me.Fee4_H1_S2 = New System.Windows.Forms.TextBox()
        Me.Fee4_H1_S5 = New System.Windows.Forms.TextBox()
        Me.Fee4_H1_S6 = New System.Windows.Forms.TextBox()
        Me.Label209 = New System.Windows.Forms.Label()
        Me.Label210 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Two_High_Sum_Demand = New System.Windows.Forms.TextBox()
        Me.Two_Hyper_Sum_Demand = New System.Windows.Forms.TextBox()
        Me.Two_Hyper_NS_Demand = New System.Windows.Forms.TextBox()
        Me.Two_Hyper_NS_NoSumDemand = New System.Windows.Forms.TextBox()
        Me.Two_Hyper_NS_SatHalfDemand = New System.Windows.Forms.TextBox()
        Me.Two_Hyper_NS_OffDemand = New System.Windows.Forms.TextBox()
        Me.Two_Hyper_NS_TopHour = New System.Windows.Forms.TextBox()
        Me.Two_Hyper_NS_OffHour1 = New System.Windows.Forms.TextBox()
        Me.Two_Hyper_NS_SatHalfHour = New System.Windows.Forms.TextBox()
        Me.Two_Hyper_NS_OffHour2 = New System.Windows.Forms.TextBox()
        Me.Two_Hyper_NS_OffHour3 = New System.Windows.Forms.TextBox()
        Me.Two_Hyper_Sum_SatHalfDemand = New System.Windows.Forms.TextBox()
        Me.Two_Hyper_Sum_OffDemand = New System.Windows.Forms.TextBox()
        Me.Two_Hyper_Sum_TopHour = New System.Windows.Forms.TextBox()
        Me.Two_Hyper_Sum_OffHour1 = New System.Windows.Forms.TextBox()
        Me.Two_Hyper_Sum_SatHalfHour = New System.Windows.Forms.TextBox()
        Me.Two_Hyper_Sum_OffHour2 = New System.Windows.Forms.TextBox()
        Me.Two_Hyper_Sum_OffHour3 = New System.Windows.Forms.TextBox()
        Me.Two_High_NS_Demand = New System.Windows.Forms.TextBox()
        Me.Two_High_NS_NoSumDemand = New System.Windows.Forms.TextBox()
        Me.Two_High_NS_SatHalfDemand = New System.Windows.Forms.TextBox()
        Me.Two_High_NS_OffDemand = New System.Windows.Forms.TextBox()
        Me.Two_High_NS_TopHour = New System.Windows.Forms.TextBox()
        Me.Two_High_NS_SatHalfHour = New System.Windows.Forms.TextBox()
        Me.Two_High_NS_OffHour1 = New System.Windows.Forms.TextBox()
        Me.Two_High_NS_OffHour2 = New System.Windows.Forms.TextBox()
        Me.Two_High_NS_OffHour3 = New System.Windows.Forms.TextBox()
        Me.Two_High_Sum_SatHalfDemand = New System.Windows.Forms.TextBox()
        Me.Two_High_Sum_OffDemand = New System.Windows.Forms.TextBox()
        Me.Two_High_Sum_TopHour = New System.Windows.Forms.TextBox()
        Me.Two_High_Sum_OffHour1 = New System.Windows.Forms.TextBox()
        Me.Two_High_Sum_SatHalfHour = New System.Windows.Forms.TextBox()
        Me.Two_High_Sum_OffHour2 = New System.Windows.Forms.TextBox()
        Me.Two_High_Sum_OffHour3 = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Fee_Edit = New System.Windows.Forms.Button()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel1.SuspendLayout
        Me.Panel2.SuspendLayout
        Me.TableLayoutPanel2.SuspendLayout
        Me.TableLayoutPanel3.SuspendLayout
        Me.TableLayoutPanel1.SuspendLayout
        CType(Me.PictureBox5,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PictureBox4,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PictureBox3,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PictureBox2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PictureBox1,System.ComponentModel.ISupportInitialize).BeginInit
        Me.SuspendLayout
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"),System.Drawing.Image)
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.Off10)
        Me.Panel1.Controls.Add(Me.SatHalf10)
        Me.Panel1.Controls.Add(Me.Half10)
        Me.Panel1.Controls.Add(Me.Normal10)
        Me.Panel1.Controls.Add(Me.Memo10)
        Me.Panel1.Controls.Add(Me.Off5)
        Me.Panel1.Controls.Add(Me.SatHalf5)
        Me.Panel1.Controls.Add(Me.Half5)
        Me.Panel1.Controls.Add(Me.Normal5)
        Me.Panel1.Controls.Add(Me.Memo5)
        Me.Panel1.Controls.Add(Me.Off9)
        Me.Panel1.Controls.Add(Me.SatHalf9)
        Me.Panel1.Controls.Add(Me.Half9)
        Me.Panel1.Controls.Add(Me.Normal9)
        Me.Panel1.Controls.Add(Me.Memo9)
        Me.Panel1.Controls.Add(Me.Off4)
        Me.Panel1.Controls.Add(Me.SatHalf4)
        Me.Panel1.Controls.Add(Me.Half4)
        Me.Panel1.Controls.Add(Me.Normal4)
        Me.Panel1.Controls.Add(Me.Memo4)
        Me.Panel1.Controls.Add(Me.Off8)
        Me.Panel1.Controls.Add(Me.SatHalf8)
        Me.Panel1.Controls.Add(Me.Half8)
        Me.Panel1.Controls.Add(Me.Normal8)
        Me.Panel1.Controls.Add(Me.Memo8)
        Me.Panel1.Controls.Add(Me.Off3)
        Me.Panel1.Controls.Add(Me.SatHalf3)
        Me.Panel1.Controls.Add(Me.Half3)
        Me.Panel1.Controls.Add(Me.Normal3)
        Me.Panel1.Controls.Add(Me.Memo3)
        Me.Panel1.Controls.Add(Me.Off7)
        Me.Panel1.Controls.Add(Me.SatHalf7)
        Me.Panel1.Controls.Add(Me.Half7)
        Me.Panel1.Controls.Add(Me.Normal7)
        Me.Panel1.Controls.Add(Me.Memo7)
        Me.Panel1.Controls.Add(Me.Off2)
        Me.Panel1.Controls.Add(Me.SatHalf2)
        Me.Panel1.Controls.Add(Me.Half2)
        Me.Panel1.Controls.Add(Me.Normal2)
        Me.Panel1.Controls.Add(Me.Memo2)
        Me.Panel1.Controls.Add(Me.Off6)
        Me.Panel1.Controls.Add(Me.SatHalf6)
        Me.Panel1.Controls.Add(Me.Half6)
        Me.Panel1.Controls.Add(Me.Normal6)
        Me.Panel1.Controls.Add(Me.Memo6)
        Me.Panel1.Controls.Add(Me.Off1)
        Me.Panel1.Controls.Add(Me.SatHalf1)
        Me.Panel1.Controls.Add(Me.Half1)
        Me.Panel1.Controls.Add(Me.Normal1)
        Me.Panel1.Controls.Add(Me.Memo1)
        Me.Panel1.Controls.Add(Me.Btn_Cancel)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.Btn_Save)
        Me.Panel1.Controls.Add(Me.Btn_Edit)
        Me.Panel1.Location = New System.Drawing.Point(1, 45)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(977, 667)
        Me.Panel1.TabIndex = 7
        '
        'Off10
        '
        Me.Off10.BackColor = System.Drawing.SystemColors.Window
        Me.Off10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Off10.Font = New System.Drawing.Font("微軟正黑體", 15.75!)
        Me.Off10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Off10.Location = New System.Drawing.Point(813, 489)
        Me.Off10.Name = "Off10"
        Me.Off10.ReadOnly = true
        Me.Off10.Size = New System.Drawing.Size(108, 28)
        Me.Off10.TabIndex = 36
        Me.Off10.Text = "0"
        Me.Off10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SatHalf10
        '
        Me.SatHalf10.BackColor = System.Drawing.SystemColors.Window
        Me.SatHalf10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SatHalf10.Font = New System.Drawing.Font("微軟正黑體", 15.75!)
        Me.SatHalf10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.SatHalf10.Location = New System.Drawing.Point(675, 489)
        Me.SatHalf10.Name = "SatHalf10"
        Me.SatHalf10.ReadOnly = true
        Me.SatHalf10.Size = New System.Drawing.Size(108, 28)
        Me.SatHalf10.TabIndex = 35
        Me.SatHalf10.Text = "0"
        Me.SatHalf10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Half10
        '
        Me.Half10.BackColor = System.Drawing.SystemColors.Window
        Me.Half10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Half10.Font = New System.Drawing.Font("微軟正黑體", 15.75!)
        Me.Half10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Half10.Location = New System.Drawing.Point(538, 489)
        Me.Half10.Name = "Half10"
        Me.Half10.ReadOnly = true
        Me.Half10.Size = New System.Drawing.Size(108, 28)
        Me.Half10.TabIndex = 34
        Me.Half10.Text = "0"
        Me.Half10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Normal10
        '
        Me.Normal10.BackColor = System.Drawing.SystemColors.Window
        Me.Normal10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Normal10.Font = New System.Drawing.Font("微軟正黑體", 15.75!)
        Me.Normal10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Normal10.Location = New System.Drawing.Point(400, 489)
        Me.Normal10.Name = "Normal10"
        Me.Normal10.ReadOnly = true
        Me.Normal10.Size = New System.Drawing.Size(108, 28)
        Me.Normal10.TabIndex = 39
        Me.Normal10.Text = "0"
        Me.Normal10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Memo10
        '
        Me.Memo10.BackColor = System.Drawing.SystemColors.Window
        Me.Memo10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Memo10.Font = New System.Drawing.Font("微軟正黑體", 15.75!)
        Me.Memo10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Memo10.Location = New System.Drawing.Point(119, 489)
        Me.Memo10.Name = "Memo10"
        Me.Memo10.ReadOnly = true
        Me.Memo10.Size = New System.Drawing.Size(238, 28)
        Me.Memo10.TabIndex = 38
        Me.Memo10.Text = "電表10"
        Me.Memo10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Off5
        '
        Me.Off5.BackColor = System.Drawing.SystemColors.Window
        Me.Off5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Off5.Font = New System.Drawing.Font("微軟正黑體", 15.75!)
        Me.Off5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Off5.Location = New System.Drawing.Point(813, 293)
        Me.Off5.Name = "Off5"
        Me.Off5.ReadOnly = true
        Me.Off5.Size = New System.Drawing.Size(108, 28)
        Me.Off5.TabIndex = 37
        Me.Off5.Text = "0"
        Me.Off5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SatHalf5
        '
        Me.SatHalf5.BackColor = System.Drawing.SystemColors.Window
        Me.SatHalf5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SatHalf5.Font = New System.Drawing.Font("微軟正黑體", 15.75!)
        Me.SatHalf5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.SatHalf5.Location = New System.Drawing.Point(675, 293)
        Me.SatHalf5.Name = "SatHalf5"
        Me.SatHalf5.ReadOnly = true
        Me.SatHalf5.Size = New System.Drawing.Size(108, 28)
        Me.SatHalf5.TabIndex = 30
        Me.SatHalf5.Text = "0"
        Me.SatHalf5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Half5
        '
        Me.Half5.BackColor = System.Drawing.SystemColors.Window
        Me.Half5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Half5.Font = New System.Drawing.Font("微軟正黑體", 15.75!)
        Me.Half5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Half5.Location = New System.Drawing.Point(538, 293)
        Me.Half5.Name = "Half5"
        Me.Half5.ReadOnly = true
        Me.Half5.Size = New System.Drawing.Size(108, 28)
        Me.Half5.TabIndex = 29
        Me.Half5.Text = "0"
        Me.Half5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Normal5
        '
        Me.Normal5.BackColor = System.Drawing.SystemColors.Window
        Me.Normal5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Normal5.Font = New System.Drawing.Font("微軟正黑體", 15.75!)
        Me.Normal5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Normal5.Location = New System.Drawing.Point(400, 293)
        Me.Normal5.Name = "Normal5"
        Me.Normal5.ReadOnly = true
        Me.Normal5.Size = New System.Drawing.Size(108, 28)
        Me.Normal5.TabIndex = 28
        Me.Normal5.Text = "0"
        Me.Normal5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Memo5
        '
        Me.Memo5.BackColor = System.Drawing.SystemColors.Window
        Me.Memo5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Memo5.Font = New System.Drawing.Font("微軟正黑體", 15.75!)
        Me.Memo5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Memo5.Location = New System.Drawing.Point(119, 293)
        Me.Memo5.Name = "Memo5"
        Me.Memo5.ReadOnly = true
        Me.Memo5.Size = New System.Drawing.Size(238, 28)
        Me.Memo5.TabIndex = 33
        Me.Memo5.Text = "電表5"
        Me.Memo5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Off9
        '
        Me.Off9.BackColor = System.Drawing.SystemColors.Window
        Me.Off9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Off9.Font = New System.Drawing.Font("微軟正黑體", 15.75!)
        Me.Off9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Off9.Location = New System.Drawing.Point(813, 448)
        Me.Off9.Name = "Off9"
        Me.Off9.ReadOnly = true
        Me.Off9.Size = New System.Drawing.Size(108, 28)
        Me.Off9.TabIndex = 32
        Me.Off9.Text = "0"
        Me.Off9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SatHalf9
        '
        Me.SatHalf9.BackColor = System.Drawing.SystemColors.Window
        Me.SatHalf9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SatHalf9.Font = New System.Drawing.Font("微軟正黑體", 15.75!)
        Me.SatHalf9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.SatHalf9.Location = New System.Drawing.Point(675, 448)
        Me.SatHalf9.Name = "SatHalf9"
        Me.SatHalf9.ReadOnly = true
        Me.SatHalf9.Size = New System.Drawing.Size(108, 28)
        Me.SatHalf9.TabIndex = 31
        Me.SatHalf9.Text = "0"
        Me.SatHalf9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Half9
        '
        Me.Half9.BackColor = System.Drawing.SystemColors.Window
        Me.Half9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Half9.Font = New System.Drawing.Font("微軟正黑體", 15.75!)
        Me.Half9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Half9.Location = New System.Drawing.Point(538, 448)
        Me.Half9.Name = "Half9"
        Me.Half9.ReadOnly = true
        Me.Half9.Size = New System.Drawing.Size(108, 28)
        Me.Half9.TabIndex = 40
        Me.Half9.Text = "0"
        Me.Half9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Normal9
        '
        Me.Normal9.BackColor = System.Drawing.SystemColors.Window
        Me.Normal9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Normal9.Font = New System.Drawing.Font("微軟正黑體", 15.75!)
        Me.Normal9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Normal9.Location = New System.Drawing.Point(400, 448)
        Me.Normal9.Name = "Normal9"
        Me.Normal9.ReadOnly = true
        Me.Normal9.Size = New System.Drawing.Size(108, 28)
        Me.Normal9.TabIndex = 49
        Me.Normal9.Text = "0"
        Me.Normal9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Memo9
        '
        Me.Memo9.BackColor = System.Drawing.SystemColors.Window
        Me.Memo9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Memo9.Font = New System.Drawing.Font("微軟正黑體", 15.75!)
        Me.Memo9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Memo9.Location = New System.Drawing.Point(119, 448)
        Me.Memo9.Name = "Memo9"
        Me.Memo9.ReadOnly = true
        Me.Memo9.Size = New System.Drawing.Size(238, 28)
        Me.Memo9.TabIndex = 48
        Me.Memo9.Text = "電表9"
        Me.Memo9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Off4
        '
        Me.Off4.BackColor = System.Drawing.SystemColors.Window
        Me.Off4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Off4.Font = New System.Drawing.Font("微軟正黑體", 15.75!)
        Me.Off4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Off4.Location = New System.Drawing.Point(813, 254)
        Me.Off4.Name = "Off4"
        Me.Off4.ReadOnly = true
        Me.Off4.Size = New System.Drawing.Size(108, 28)
        Me.Off4.TabIndex = 47
        Me.Off4.Text = "0"
        Me.Off4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SatHalf4
        '
        Me.SatHalf4.BackColor = System.Drawing.SystemColors.Window
        Me.SatHalf4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SatHalf4.Font = New System.Drawing.Font("微軟正黑體", 15.75!)
        Me.SatHalf4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.SatHalf4.Location = New System.Drawing.Point(675, 254)
        Me.SatHalf4.Name = "SatHalf4"
        Me.SatHalf4.ReadOnly = true
        Me.SatHalf4.Size = New System.Drawing.Size(108, 28)
        Me.SatHalf4.TabIndex = 52
        Me.SatHalf4.Text = "0"
        Me.SatHalf4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Half4
        '
        Me.Half4.BackColor = System.Drawing.SystemColors.Window
        Me.Half4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Half4.Font = New System.Drawing.Font("微軟正黑體", 15.75!)
        Me.Half4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Half4.Location = New System.Drawing.Point(538, 254)
        Me.Half4.Name = "Half4"
        Me.Half4.ReadOnly = true
        Me.Half4.Size = New System.Drawing.Size(108, 28)
        Me.Half4.TabIndex = 51
        Me.Half4.Text = "0"
        Me.Half4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Normal4
        '
        Me.Normal4.BackColor = System.Drawing.SystemColors.Window
        Me.Normal4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Normal4.Font = New System.Drawing.Font("微軟正黑體", 15.75!)
        Me.Normal4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Normal4.Location = New System.Drawing.Point(400, 254)
        Me.Normal4.Name = "Normal4"
        Me.Normal4.ReadOnly = true
        Me.Normal4.Size = New System.Drawing.Size(108, 28)
        Me.Normal4.TabIndex = 50
        Me.Normal4.Text = "0"
        Me.Normal4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Memo4
        '
        Me.Memo4.BackColor = System.Drawing.SystemColors.Window
        Me.Memo4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Memo4.Font = New System.Drawing.Font("微軟正黑體", 15.75!)
        Me.Memo4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Memo4.Location = New System.Drawing.Point(119, 254)
        Me.Memo4.Name = "Memo4"
        Me.Memo4.ReadOnly = true
        Me.Memo4.Size = New System.Drawing.Size(238, 28)
        Me.Memo4.TabIndex = 43
        Me.Memo4.Text = "電表4"
        Me.Memo4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Off8
        '
        Me.Off8.BackColor = System.Drawing.SystemColors.Window
        Me.Off8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Off8.Font = New System.Drawing.Font("微軟正黑體", 15.75!)
        Me.Off8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Off8.Location = New System.Drawing.Point(813, 411)
        Me.Off8.Name = "Off8"
        Me.Off8.ReadOnly = true
        Me.Off8.Size = New System.Drawing.Size(108, 28)
        Me.Off8.TabIndex = 42
        Me.Off8.Text = "0"
        Me.Off8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SatHalf8
        '
        Me.SatHalf8.BackColor = System.Drawing.SystemColors.Window
        Me.SatHalf8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SatHalf8.Font = New System.Drawing.Font("微軟正黑體", 15.75!)
        Me.SatHalf8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.SatHalf8.Location = New System.Drawing.Point(675, 411)
        Me.SatHalf8.Name = "SatHalf8"
        Me.SatHalf8.ReadOnly = true
        Me.SatHalf8.Size = New System.Drawing.Size(108, 28)
        Me.SatHalf8.TabIndex = 41
        Me.SatHalf8.Text = "0"
        Me.SatHalf8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Half8
        '
        Me.Half8.BackColor = System.Drawing.SystemColors.Window
        Me.Half8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Half8.Font = New System.Drawing.Font("微軟正黑體", 15.75!)
        Me.Half8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Half8.Location = New System.Drawing.Point(538, 411)
        Me.Half8.Name = "Half8"
        Me.Half8.ReadOnly = true
        Me.Half8.Size = New System.Drawing.Size(108, 28)
        Me.Half8.TabIndex = 46
        Me.Half8.Text = "0"
        Me.Half8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Normal8
        '
        Me.Normal8.BackColor = System.Drawing.SystemColors.Window
        Me.Normal8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Normal8.Font = New System.Drawing.Font("微軟正黑體", 15.75!)
        Me.Normal8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Normal8.Location = New System.Drawing.Point(400, 411)
        Me.Normal8.Name = "Normal8"
        Me.Normal8.ReadOnly = true
        Me.Normal8.Size = New System.Drawing.Size(108, 28)
        Me.Normal8.TabIndex = 45
        Me.Normal8.Text = "0"
        Me.Normal8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Memo8
        '
        Me.Memo8.BackColor = System.Drawing.SystemColors.Window
        Me.Memo8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Memo8.Font = New System.Drawing.Font("微軟正黑體", 15.75!)
        Me.Memo8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Memo8.Location = New System.Drawing.Point(119, 411)
        Me.Memo8.Name = "Memo8"
        Me.Memo8.ReadOnly = true
        Me.Memo8.Size = New System.Drawing.Size(238, 28)
        Me.Memo8.TabIndex = 44
        Me.Memo8.Text = "電表8"
        Me.Memo8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Off3
        '
        Me.Off3.BackColor = System.Drawing.SystemColors.Window
        Me.Off3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Off3.Font = New System.Drawing.Font("微軟正黑體", 15.75!)
        Me.Off3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Off3.Location = New System.Drawing.Point(813, 215)
        Me.Off3.Name = "Off3"
        Me.Off3.ReadOnly = true
        Me.Off3.Size = New System.Drawing.Size(108, 28)
        Me.Off3.TabIndex = 11
        Me.Off3.Text = "0"
        Me.Off3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SatHalf3
        '
        Me.SatHalf3.BackColor = System.Drawing.SystemColors.Window
        Me.SatHalf3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SatHalf3.Font = New System.Drawing.Font("微軟正黑體", 15.75!)
        Me.SatHalf3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.SatHalf3.Location = New System.Drawing.Point(675, 215)
        Me.SatHalf3.Name = "SatHalf3"
        Me.SatHalf3.ReadOnly = true
        Me.SatHalf3.Size = New System.Drawing.Size(108, 28)
        Me.SatHalf3.TabIndex = 10
        Me.SatHalf3.Text = "0"
        Me.SatHalf3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Half3
        '
        Me.Half3.BackColor = System.Drawing.SystemColors.Window
        Me.Half3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Half3.Font = New System.Drawing.Font("微軟正黑體", 15.75!)
        Me.Half3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Half3.Location = New System.Drawing.Point(538, 215)
        Me.Half3.Name = "Half3"
        Me.Half3.ReadOnly = true
        Me.Half3.Size = New System.Drawing.Size(108, 28)
        Me.Half3.TabIndex = 9
        Me.Half3.Text = "0"
        Me.Half3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Normal3
        '
        Me.Normal3.BackColor = System.Drawing.SystemColors.Window
        Me.Normal3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Normal3.Font = New System.Drawing.Font("微軟正黑體", 15.75!)
        Me.Normal3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Normal3.Location = New System.Drawing.Point(400, 215)
        Me.Normal3.Name = "Normal3"
        Me.Normal3.ReadOnly = true
        Me.Normal3.Size = New System.Drawing.Size(108, 28)
        Me.Normal3.TabIndex = 14
        Me.Normal3.Text = "0"
        Me.Normal3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Memo3
        '
        Me.Memo3.BackColor = System.Drawing.SystemColors.Window
        Me.Memo3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Memo3.Font = New System.Drawing.Font("微軟正黑體", 15.75!)
        Me.Memo3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Memo3.Location = New System.Drawing.Point(119, 215)
        Me.Memo3.Name = "Memo3"
        Me.Memo3.ReadOnly = true
        Me.Memo3.Size = New System.Drawing.Size(238, 28)
        Me.Memo3.TabIndex = 13
        Me.Memo3.Text = "電表3"
        Me.Memo3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Off7
        '
        Me.Off7.BackColor = System.Drawing.SystemColors.Window
        Me.Off7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Off7.Font = New System.Drawing.Font("微軟正黑體", 15.75!)
        Me.Off7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Off7.Location = New System.Drawing.Point(813, 371)
        Me.Off7.Name = "Off7"
        Me.Off7.ReadOnly = true
        Me.Off7.Size = New System.Drawing.Size(108, 28)
        Me.Off7.TabIndex = 12
        Me.Off7.Text = "0"
        Me.Off7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SatHalf7
        '
        Me.SatHalf7.BackColor = System.Drawing.SystemColors.Window
        Me.SatHalf7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SatHalf7.Font = New System.Drawing.Font("微軟正黑體", 15.75!)
        Me.SatHalf7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.SatHalf7.Location = New System.Drawing.Point(675, 371)
        Me.SatHalf7.Name = "SatHalf7"
        Me.SatHalf7.ReadOnly = true
        Me.SatHalf7.Size = New System.Drawing.Size(108, 28)
        Me.SatHalf7.TabIndex = 5
        Me.SatHalf7.Text = "0"
        Me.SatHalf7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Half7
        '
        Me.Half7.BackColor = System.Drawing.SystemColors.Window
        Me.Half7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Half7.Font = New System.Drawing.Font("微軟正黑體", 15.75!)
        Me.Half7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Half7.Location = New System.Drawing.Point(538, 371)
        Me.Half7.Name = "Half7"
        Me.Half7.ReadOnly = true
        Me.Half7.Size = New System.Drawing.Size(108, 28)
        Me.Half7.TabIndex = 4
        Me.Half7.Text = "0"
        Me.Half7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Normal7
        '
        Me.Normal7.BackColor = System.Drawing.SystemColors.Window
        Me.Normal7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Normal7.Font = New System.Drawing.Font("微軟正黑體", 15.75!)
        Me.Normal7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Normal7.Location = New System.Drawing.Point(400, 371)
        Me.Normal7.Name = "Normal7"
        Me.Normal7.ReadOnly = true
        Me.Normal7.Size = New System.Drawing.Size(108, 28)
        Me.Normal7.TabIndex = 3
        Me.Normal7.Text = "0"
        Me.Normal7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Memo7
        '
        Me.Memo7.BackColor = System.Drawing.SystemColors.Window
        Me.Memo7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Memo7.Font = New System.Drawing.Font("微軟正黑體", 15.75!)
        Me.Memo7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Memo7.Location = New System.Drawing.Point(119, 371)
        Me.Memo7.Name = "Memo7"
        Me.Memo7.ReadOnly = true
        Me.Memo7.Size = New System.Drawing.Size(238, 28)
        Me.Memo7.TabIndex = 8
        Me.Memo7.Text = "電表7"
        Me.Memo7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Off2
        '
        Me.Off2.BackColor = System.Drawing.SystemColors.Window
        Me.Off2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Off2.Font = New System.Drawing.Font("微軟正黑體", 15.75!)
        Me.Off2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Off2.Location = New System.Drawing.Point(813, 175)
        Me.Off2.Name = "Off2"
        Me.Off2.ReadOnly = true
        Me.Off2.Size = New System.Drawing.Size(108, 28)
        Me.Off2.TabIndex = 7
        Me.Off2.Text = "0"
        Me.Off2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SatHalf2
        '
        Me.SatHalf2.BackColor = System.Drawing.SystemColors.Window
        Me.SatHalf2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SatHalf2.Font = New System.Drawing.Font("微軟正黑體", 15.75!)
        Me.SatHalf2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.SatHalf2.Location = New System.Drawing.Point(675, 175)
        Me.SatHalf2.Name = "SatHalf2"
        Me.SatHalf2.ReadOnly = true
        Me.SatHalf2.Size = New System.Drawing.Size(108, 28)
        Me.SatHalf2.TabIndex = 6
        Me.SatHalf2.Text = "0"
        Me.SatHalf2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Half2
        '
        Me.Half2.BackColor = System.Drawing.SystemColors.Window
        Me.Half2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Half2.Font = New System.Drawing.Font("微軟正黑體", 15.75!)
        Me.Half2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Half2.Location = New System.Drawing.Point(538, 175)
        Me.Half2.Name = "Half2"
        Me.Half2.ReadOnly = true
        Me.Half2.Size = New System.Drawing.Size(108, 28)
        Me.Half2.TabIndex = 15
        Me.Half2.Text = "0"
        Me.Half2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Normal2
        '
        Me.Normal2.BackColor = System.Drawing.SystemColors.Window
        Me.Normal2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Normal2.Font = New System.Drawing.Font("微軟正黑體", 15.75!)
        Me.Normal2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Normal2.Location = New System.Drawing.Point(400, 175)
        Me.Normal2.Name = "Normal2"
        Me.Normal2.ReadOnly = true
        Me.Normal2.Size = New System.Drawing.Size(108, 28)
        Me.Normal2.TabIndex = 24
        Me.Normal2.Text = "0"
        Me.Normal2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Memo2
        '
        Me.Memo2.BackColor = System.Drawing.SystemColors.Window
        Me.Memo2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Memo2.Font = New System.Drawing.Font("微軟正黑體", 15.75!)
        Me.Memo2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Memo2.Location = New System.Drawing.Point(119, 175)
        Me.Memo2.Name = "Memo2"
        Me.Memo2.ReadOnly = true
        Me.Memo2.Size = New System.Drawing.Size(238, 28)
        Me.Memo2.TabIndex = 23
        Me.Memo2.Text = "電表2"
        Me.Memo2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Off6
        '
        Me.Off6.BackColor = System.Drawing.SystemColors.Window
        Me.Off6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Off6.Font = New System.Drawing.Font("微軟正黑體", 15.75!)
        Me.Off6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Off6.Location = New System.Drawing.Point(813, 333)
        Me.Off6.Name = "Off6"
        Me.Off6.ReadOnly = true
        Me.Off6.Size = New System.Drawing.Size(108, 28)
        Me.Off6.TabIndex = 22
        Me.Off6.Text = "0"
        Me.Off6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SatHalf6
        '
        Me.SatHalf6.BackColor = System.Drawing.SystemColors.Window
        Me.SatHalf6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SatHalf6.Font = New System.Drawing.Font("微軟正黑體", 15.75!)
        Me.SatHalf6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.SatHalf6.Location = New System.Drawing.Point(675, 333)
        Me.SatHalf6.Name = "SatHalf6"
        Me.SatHalf6.ReadOnly = true
        Me.SatHalf6.Size = New System.Drawing.Size(108, 28)
        Me.SatHalf6.TabIndex = 27
        Me.SatHalf6.Text = "0"
        Me.SatHalf6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Half6
        '
        Me.Half6.BackColor = System.Drawing.SystemColors.Window
        Me.Half6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Half6.Font = New System.Drawing.Font("微軟正黑體", 15.75!)
        Me.Half6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Half6.Location = New System.Drawing.Point(538, 333)
        Me.Half6.Name = "Half6"
        Me.Half6.ReadOnly = true
        Me.Half6.Size = New System.Drawing.Size(108, 28)
        Me.Half6.TabIndex = 26
        Me.Half6.Text = "0"
        Me.Half6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Normal6
        '
        Me.Normal6.BackColor = System.Drawing.SystemColors.Window
        Me.Normal6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Normal6.Font = New System.Drawing.Font("微軟正黑體", 15.75!)
        Me.Normal6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Normal6.Location = New System.Drawing.Point(400, 333)
        Me.Normal6.Name = "Normal6"
        Me.Normal6.ReadOnly = true
        Me.Normal6.Size = New System.Drawing.Size(108, 28)
        Me.Normal6.TabIndex = 25
        Me.Normal6.Text = "0"
        Me.Normal6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Memo6
        '
        Me.Memo6.BackColor = System.Drawing.SystemColors.Window
        Me.Memo6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Memo6.Font = New System.Drawing.Font("微軟正黑體", 15.75!)
        Me.Memo6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Memo6.Location = New System.Drawing.Point(119, 333)
        Me.Memo6.Name = "Memo6"
        Me.Memo6.ReadOnly = true
        Me.Memo6.Size = New System.Drawing.Size(238, 28)
        Me.Memo6.TabIndex = 18
        Me.Memo6.Text = "電表6"
        Me.Memo6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Off1
        '
        Me.Off1.BackColor = System.Drawing.SystemColors.Window
        Me.Off1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Off1.Font = New System.Drawing.Font("微軟正黑體", 15.75!)
        Me.Off1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Off1.Location = New System.Drawing.Point(813, 136)
        Me.Off1.Name = "Off1"
        Me.Off1.ReadOnly = true
        Me.Off1.Size = New System.Drawing.Size(108, 28)
        Me.Off1.TabIndex = 17
        Me.Off1.Text = "0"
        Me.Off1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SatHalf1
        '
        Me.SatHalf1.BackColor = System.Drawing.SystemColors.Window
        Me.SatHalf1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SatHalf1.Font = New System.Drawing.Font("微軟正黑體", 15.75!)
        Me.SatHalf1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.SatHalf1.Location = New System.Drawing.Point(675, 136)
        Me.SatHalf1.Name = "SatHalf1"
        Me.SatHalf1.ReadOnly = true
        Me.SatHalf1.Size = New System.Drawing.Size(108, 28)
        Me.SatHalf1.TabIndex = 16
        Me.SatHalf1.Text = "0"
        Me.SatHalf1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Half1
        '
        Me.Half1.BackColor = System.Drawing.SystemColors.Window
        Me.Half1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Half1.Font = New System.Drawing.Font("微軟正黑體", 15.75!)
        Me.Half1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Half1.Location = New System.Drawing.Point(538, 136)
        Me.Half1.Name = "Half1"
        Me.Half1.ReadOnly = true
        Me.Half1.Size = New System.Drawing.Size(108, 28)
        Me.Half1.TabIndex = 21
        Me.Half1.Text = "0"
        Me.Half1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Normal1
        '
        Me.Normal1.BackColor = System.Drawing.SystemColors.Window
        Me.Normal1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Normal1.Font = New System.Drawing.Font("微軟正黑體", 15.75!)
        Me.Normal1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.InitializeFixedPeakTable()
        Me.InitializeThreePeriodTables()
        Me.InitializeVariablePeakTable()
        Me.InitializeTwoPeriodTable()
    End Sub
End Class
