<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MeterSelect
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
        Me.Meter1 = New System.Windows.Forms.Button()
        Me.Meter2 = New System.Windows.Forms.Button()
        Me.Meter3 = New System.Windows.Forms.Button()
        Me.Meter4 = New System.Windows.Forms.Button()
        Me.Meter5 = New System.Windows.Forms.Button()
        Me.Meter6 = New System.Windows.Forms.Button()
        Me.Meter7 = New System.Windows.Forms.Button()
        Me.Meter8 = New System.Windows.Forms.Button()
        Me.Meter9 = New System.Windows.Forms.Button()
        Me.Meter10 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Meter1
        '
        Me.Meter1.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Meter1.Location = New System.Drawing.Point(37, 24)
        Me.Meter1.Name = "Meter1"
        Me.Meter1.Size = New System.Drawing.Size(242, 46)
        Me.Meter1.TabIndex = 0
        Me.Meter1.Text = "電表1"
        Me.Meter1.UseVisualStyleBackColor = True
        '
        'Meter2
        '
        Me.Meter2.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Meter2.Location = New System.Drawing.Point(37, 77)
        Me.Meter2.Name = "Meter2"
        Me.Meter2.Size = New System.Drawing.Size(242, 47)
        Me.Meter2.TabIndex = 1
        Me.Meter2.Text = "電表2"
        Me.Meter2.UseVisualStyleBackColor = True
        '
        'Meter3
        '
        Me.Meter3.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Meter3.Location = New System.Drawing.Point(37, 130)
        Me.Meter3.Name = "Meter3"
        Me.Meter3.Size = New System.Drawing.Size(242, 47)
        Me.Meter3.TabIndex = 2
        Me.Meter3.Text = "電表3"
        Me.Meter3.UseVisualStyleBackColor = True
        '
        'Meter4
        '
        Me.Meter4.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Meter4.Location = New System.Drawing.Point(37, 184)
        Me.Meter4.Name = "Meter4"
        Me.Meter4.Size = New System.Drawing.Size(242, 47)
        Me.Meter4.TabIndex = 3
        Me.Meter4.Text = "電表4"
        Me.Meter4.UseVisualStyleBackColor = True
        '
        'Meter5
        '
        Me.Meter5.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Meter5.Location = New System.Drawing.Point(37, 238)
        Me.Meter5.Name = "Meter5"
        Me.Meter5.Size = New System.Drawing.Size(242, 47)
        Me.Meter5.TabIndex = 4
        Me.Meter5.Text = "電表5"
        Me.Meter5.UseVisualStyleBackColor = True
        '
        'Meter6
        '
        Me.Meter6.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Meter6.Location = New System.Drawing.Point(37, 292)
        Me.Meter6.Name = "Meter6"
        Me.Meter6.Size = New System.Drawing.Size(242, 47)
        Me.Meter6.TabIndex = 5
        Me.Meter6.Text = "電表6"
        Me.Meter6.UseVisualStyleBackColor = True
        '
        'Meter7
        '
        Me.Meter7.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Meter7.Location = New System.Drawing.Point(37, 346)
        Me.Meter7.Name = "Meter7"
        Me.Meter7.Size = New System.Drawing.Size(242, 47)
        Me.Meter7.TabIndex = 6
        Me.Meter7.Text = "電表7"
        Me.Meter7.UseVisualStyleBackColor = True
        '
        'Meter8
        '
        Me.Meter8.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Meter8.Location = New System.Drawing.Point(37, 400)
        Me.Meter8.Name = "Meter8"
        Me.Meter8.Size = New System.Drawing.Size(242, 47)
        Me.Meter8.TabIndex = 7
        Me.Meter8.Text = "電表8"
        Me.Meter8.UseVisualStyleBackColor = True
        '
        'Meter9
        '
        Me.Meter9.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Meter9.Location = New System.Drawing.Point(37, 454)
        Me.Meter9.Name = "Meter9"
        Me.Meter9.Size = New System.Drawing.Size(242, 47)
        Me.Meter9.TabIndex = 8
        Me.Meter9.Text = "電表9"
        Me.Meter9.UseVisualStyleBackColor = True
        '
        'Meter10
        '
        Me.Meter10.Font = New System.Drawing.Font("新細明體", 12.0!)
        Me.Meter10.Location = New System.Drawing.Point(37, 508)
        Me.Meter10.Name = "Meter10"
        Me.Meter10.Size = New System.Drawing.Size(242, 47)
        Me.Meter10.TabIndex = 9
        Me.Meter10.Text = "電表10"
        Me.Meter10.UseVisualStyleBackColor = True
        '
        'MeterSelect
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(317, 584)
        Me.Controls.Add(Me.Meter10)
        Me.Controls.Add(Me.Meter9)
        Me.Controls.Add(Me.Meter8)
        Me.Controls.Add(Me.Meter7)
        Me.Controls.Add(Me.Meter6)
        Me.Controls.Add(Me.Meter5)
        Me.Controls.Add(Me.Meter4)
        Me.Controls.Add(Me.Meter3)
        Me.Controls.Add(Me.Meter2)
        Me.Controls.Add(Me.Meter1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Name = "MeterSelect"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "電表選擇"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Meter1 As System.Windows.Forms.Button
    Friend WithEvents Meter2 As System.Windows.Forms.Button
    Friend WithEvents Meter3 As System.Windows.Forms.Button
    Friend WithEvents Meter4 As System.Windows.Forms.Button
    Friend WithEvents Meter5 As System.Windows.Forms.Button
    Friend WithEvents Meter6 As System.Windows.Forms.Button
    Friend WithEvents Meter7 As System.Windows.Forms.Button
    Friend WithEvents Meter8 As System.Windows.Forms.Button
    Friend WithEvents Meter9 As System.Windows.Forms.Button
    Friend WithEvents Meter10 As System.Windows.Forms.Button
End Class
