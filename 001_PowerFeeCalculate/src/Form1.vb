''' <summary>
''' Windows Forms screen that takes electricity usage hours and contract-capacity figures, computes
''' a bill through FeeCalculate.Two or FeeCalculate.Three, and shows the total with its basic, flow
''' and over parts. On load it sets a starting month and attaches the same input handlers to the
''' text boxes of three group boxes. The check boxes only relabel themselves and show or hide
''' fields. OK_Click reads every control's current state at click time, so nothing is cached between
''' clicks.
''' </summary>
Public Class Form1


    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Without a starting selection, SelectedItem is Nothing and the summer test in OK_Click
        ' throws.
        Month.SelectedIndex = 0

        '設定Table中所有TextBox的Event
        For Each ctl In GroupBox3.Controls
            ' Only direct children of the group box are enumerated, so a TextBox nested in another
            ' container inside it would get none of these handlers.
            If TypeOf ctl Is TextBox Then
                AddHandler CType(ctl, TextBox).MouseClick, AddressOf TextBox_MouseClick
                AddHandler CType(ctl, TextBox).KeyPress, AddressOf TextBox_KeyPress
                AddHandler CType(ctl, TextBox).LostFocus, AddressOf TextBox_LostFocus
            End If
        Next
        For Each ctl In GroupBox1.Controls
            If TypeOf ctl Is TextBox Then
                AddHandler CType(ctl, TextBox).MouseClick, AddressOf TextBox_MouseClick
                AddHandler CType(ctl, TextBox).KeyPress, AddressOf TextBox_KeyPress
                AddHandler CType(ctl, TextBox).LostFocus, AddressOf TextBox_LostFocus
            End If
        Next

        For Each ctl In GroupBox2.Controls
            If TypeOf ctl Is TextBox Then
                AddHandler CType(ctl, TextBox).MouseClick, AddressOf TextBox_MouseClick
                AddHandler CType(ctl, TextBox).KeyPress, AddressOf TextBox_KeyPress
                AddHandler CType(ctl, TextBox).LostFocus, AddressOf TextBox_LostFocus
            End If
        Next
    End Sub

    Private Sub If_Fix_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles If_Fix.CheckedChanged
        ' The late-bound sender.checked works because this handler is only attached to If_Fix; the
        ' same pattern is used by the other toggles.
        If sender.checked = True Then
            sender.text = "尖峰時間固定"
        Else
            sender.text = "尖峰時間可變動"
        End If

    End Sub

    Private Sub Fee_Type_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Fee_Type.CheckedChanged
        If sender.checked = True Then

            '兩段式
            sender.text = "兩段式"

            '將半尖峰時間與容量隱藏
            If_Fix.Enabled = False
            ' In two-period mode Half_Demand holds the non-summer contract capacity, and HalfHour
            ' and Half_Max are left out of the calculation.
            Label2.text = "非夏月契約容量"
            HalfHour.Visible = False
            Half_Max.Visible = False
          
        Else
            ' Three-period mode re-enables the fixed-peak toggle, since blIfFixed is only passed
            ' to FeeCalculate.Three.
            sender.text = "三段式"

            '將半尖峰時間與容量顯示
            If_Fix.Enabled = True
            ' Half_Demand now means half-peak contract capacity again, matching its slot in the
            ' three-period call.
            Label2.text = "半尖峰契約容量"
            HalfHour.Visible = True
            Half_Max.Visible = True

        End If

    End Sub

    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        Dim blTOUEnable = True
        Dim intSupplyType As Integer = 0
        Dim blIsSummer As Boolean = False
        Dim blIfFixed As Boolean = True

        '選擇供電方式
        If SupplyType.Checked = True Then
            intSupplyType = FeeCalculate.SupplyType.HyperPress
        Else
            intSupplyType = FeeCalculate.SupplyType.HighPress
        End If

        '選擇夏月或非夏月
        If Month.SelectedItem.ToString >= 6 And Month.SelectedItem.ToString <= 9 Then
            ' Reaching here means the month text, converted to a number by the late-bound
            ' comparison, lies in 6 through 9; for example "7" gives summer and "10" does not.
            blIsSummer = True
        Else
            blIsSummer = False
        End If

        '設定尖峰時間是否固定
        If If_Fix.Checked = True Then
            ' Read even in two-period mode, but only the three-period call uses it.
            blIfFixed = True
        Else
            blIfFixed = False
        End If

        '宣告電費變數
        Dim BasicFee As Double = 0
        ' The three fee parts start at 0, are handed to the calculation with the inputs, and are
        ' displayed after it returns.
        Dim FlowFee As Double = 0
        Dim OverFee As Double = 0

        '判斷是計算兩段式或是三段式電費
        If Fee_Type.Checked = True Then '兩段式
            If blTOUEnable = True Then
                ' The two-period call gets neither HalfHour, Half_Max nor blIfFixed. The text
                ' values go in as typed, relying on the key filter and empty-box refill to keep
                ' them numeric.
                Total_Fee.Text = FeeCalculate.Two.Caculate(intSupplyType, blIsSummer, TopHour.Text, SatHalfHour.Text, OffHour.Text, _
                                                    Normal_Max.Text, SatHalf_Max.Text, Off_Max.Text, _
                                                    Normal_Demand.Text, Half_Demand.Text, SatHalf_Demand.Text, Off_Demand.Text, _
                                                    BasicFee, FlowFee, OverFee)
            End If

        Else '三段式
            ' The three-period call takes all four hour fields, all four max fields and the
            ' fixed-peak flag.
            Total_Fee.Text = FeeCalculate.Three.Caculate(intSupplyType, blIsSummer, blIfFixed, TopHour.Text, HalfHour.Text, SatHalfHour.Text, OffHour.Text, _
                                                         Normal_Max.Text, Half_Max.Text, SatHalf_Max.Text, Off_Max.Text, _
                                                         Normal_Demand.Text, Half_Demand.Text, SatHalf_Demand.Text, Off_Demand.Text, _
                                                         BasicFee, FlowFee, OverFee)
        End If


        ' Each Double is converted to text implicitly for display.
        Basic_Fee.Text = BasicFee
        Flow_Fee.Text = FlowFee
        Over_Fee.Text = OverFee
    End Sub

    Private Sub SupplyType_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SupplyType.CheckedChanged
        If sender.checked = True Then
            ' Checked maps to HyperPress in OK_Click, unchecked to HighPress.
            sender.text = "特高壓供電"
        Else
            sender.text = "高壓供電"
        End If
    End Sub

#Region "TextBox事件處理"
    Private Sub TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' Select the whole value on click so typing replaces it.
        sender.SelectAll()
    End Sub

    Private Sub TextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' Only digits, Enter and Backspace get through, so typed values are non-negative whole
        ' numbers.
        If e.KeyChar = "0" Or e.KeyChar = "1" Or e.KeyChar = "2" Or e.KeyChar = "3" Or e.KeyChar = "4" Or e.KeyChar = "5" Or _
                    e.KeyChar = "6" Or e.KeyChar = "7" Or e.KeyChar = "8" Or e.KeyChar = "9" Or e.KeyChar = Chr(Keys.Enter) Or _
                    e.KeyChar = Chr(Keys.Back) Then
            ' Leaving Handled False lets the key reach the box; setting it True drops the
            ' character.
            e.Handled = False
        Else
            e.Handled = True
        End If

    End Sub

    Private Sub TextBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        If sender.text = "" Then
            ' Refill an emptied box with 0 so the calculation always receives a number.
            sender.text = 0
        End If
    End Sub
#End Region

End Class
