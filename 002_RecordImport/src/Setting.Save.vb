' Saves two kinds of settings from the Setting form to SQL Server through the shared connection
' cn, and controls whether their text boxes can be edited. The tariff save writes six fixed FeeSet
' rows, turning each box's text into an invariant-culture decimal literal with SqlNumber. The
' meter save writes ten PowerMeter rows keyed by MeterID, and DataBind refills those boxes from
' the database. The meter page runs Edit, then Save or Cancel: Edit unlocks the boxes and swaps
' the buttons, and Save or Cancel locks the boxes again and brings back Edit. The TextBox_
' handlers and the LostFocus handlers keep input numeric, turn a blank box into 0 and keep each
' group of three off-hour boxes equal.
Imports System.Configuration
Imports System.Globalization
Partial Public Class Setting
    Inherits Form

    Private Sub Fee_Save_Click(sender As Object, e As EventArgs) Handles Fee_Save.Click
        ' Any exception in this block, including a FormatException from SqlNumber on empty or
        ' non-numeric text, reaches the Catch and shows the same write-permission message; the
        ' boxes then stay editable and the buttons stay as they were.
        Try
            '儲存台電設定
            '高壓電力-綜合設定---------------------------------------------------------------
            Using Cmd As SqlClient.SqlCommand = cn.CreateCommand
                ' The connection is opened only when it is closed, so one left open earlier is
                ' reused as is. The updates below run without a transaction: if one throws, rows
                ' written before it keep their new values and the Close further down is skipped.
                If cn.State = ConnectionState.Closed Then cn.Open()
                ' Each FeeSet row is fixed by ID. 1 and 2 are the two-period rates, 3 and 4 the
                ' three-period rates with a fixed peak, 5 and 6 those with a variable peak. An
                ' update whose ID row is absent changes nothing and raises no error.
                Cmd.CommandText = "update FeeSet set S1=" & SqlNumber(Two_High_Sum_Demand.Text) & _
                    ",S3=" & SqlNumber(Two_High_Sum_SatHalfDemand.Text) & _
                    ",S4=" & SqlNumber(Two_High_Sum_OffDemand.Text) & _
                    ",S5=" & SqlNumber(Two_High_Sum_TopHour.Text) & _
                    ",S7=" & SqlNumber(Two_High_Sum_SatHalfHour.Text) & _
                    ",S8=" & SqlNumber(Two_High_Sum_OffHour1.Text) & _
                    ",NS1=" & SqlNumber(Two_High_NS_Demand.Text) & _
                    ",NS2=" & SqlNumber(Two_High_NS_NoSumDemand.Text) & _
                    ",NS3=" & SqlNumber(Two_High_NS_SatHalfDemand.Text) & _
                    ",NS4=" & SqlNumber(Two_High_NS_OffDemand.Text) & _
                    ",NS5=" & SqlNumber(Two_High_NS_TopHour.Text) & _
                    ",NS7=" & SqlNumber(Two_High_NS_SatHalfHour.Text) & _
                    ",NS8=" & SqlNumber(Two_High_NS_OffHour1.Text) & _
                    " where ID=1"
                Cmd.ExecuteNonQuery()
                ' Writes the same columns as ID 1, taken from the Two_Hyper boxes; neither
                ' statement sets S2, S6 or NS6, so those columns keep their stored values.
                Cmd.CommandText = "update FeeSet set S1=" & SqlNumber(Two_Hyper_Sum_Demand.Text) & _
                    ",S3=" & SqlNumber(Two_Hyper_Sum_SatHalfDemand.Text) & _
                    ",S4=" & SqlNumber(Two_Hyper_Sum_OffDemand.Text) & _
                    ",S5=" & SqlNumber(Two_Hyper_Sum_TopHour.Text) & _
                    ",S7=" & SqlNumber(Two_Hyper_Sum_SatHalfHour.Text) & _
                    ",S8=" & SqlNumber(Two_Hyper_Sum_OffHour1.Text) & _
                    ",NS1=" & SqlNumber(Two_Hyper_NS_Demand.Text) & _
                    ",NS2=" & SqlNumber(Two_Hyper_NS_NoSumDemand.Text) & _
                    ",NS3=" & SqlNumber(Two_Hyper_NS_SatHalfDemand.Text) & _
                    ",NS4=" & SqlNumber(Two_Hyper_NS_OffDemand.Text) & _
                    ",NS5=" & SqlNumber(Two_Hyper_NS_TopHour.Text) & _
                    ",NS7=" & SqlNumber(Two_Hyper_NS_SatHalfHour.Text) & _
                    ",NS8=" & SqlNumber(Two_Hyper_NS_OffHour1.Text) & _
                    " where ID=2"
                Cmd.ExecuteNonQuery()


                '高壓電力-三段式-------------------------------------------------------------------
                Cmd.CommandText = "update FeeSet set S1=" & SqlNumber(Fee3_H0_S1.Text) & _
                    ",S2=" & SqlNumber(Fee3_H0_S2.Text) & _
                    ",S3=" & SqlNumber(Fee3_H0_S3.Text) & _
                     ",S4=" & SqlNumber(Fee3_H0_S4.Text) & _
                    ",S5=" & SqlNumber(Fee3_H0_S5.Text) & _
                    ",S6=" & SqlNumber(Fee3_H0_S6.Text) & _
                    ",S7=" & SqlNumber(Fee3_H0_S7.Text) & _
                    ",S8=" & SqlNumber(Fee3_H0_S8_1.Text) & _
                    ",NS1=" & SqlNumber(Fee3_H0_NS1.Text) & _
                    ",NS2=" & SqlNumber(Fee3_H0_NS2.Text) & _
                    ",NS3=" & SqlNumber(Fee3_H0_NS3.Text) & _
                    ",NS4=" & SqlNumber(Fee3_H0_NS4.Text) & _
                     ",NS6=" & SqlNumber(Fee3_H0_NS6.Text) & _
                    ",NS7=" & SqlNumber(Fee3_H0_NS7.Text) & _
                    ",NS8=" & SqlNumber(Fee3_H0_NS8_1.Text) & _
                    " where ID=3"
                Cmd.ExecuteNonQuery()
                ' ID 4 uses the Fee3_H1 boxes and the same column set as ID 3: S1 to S8, and NS1
                ' to NS4 plus NS6 to NS8, with no NS5. S8 and NS8 are read only from the _1 box of
                ' each off-hour group.
                Cmd.CommandText = "update FeeSet set S1=" & SqlNumber(Fee3_H1_S1.Text) & _
                    ",S2=" & SqlNumber(Fee3_H1_S2.Text) & _
                    ",S3=" & SqlNumber(Fee3_H1_S3.Text) & _
                    ",S4=" & SqlNumber(Fee3_H1_S4.Text) & _
                    ",S5=" & SqlNumber(Fee3_H1_S5.Text) & _
                    ",S6=" & SqlNumber(Fee3_H1_S6.Text) & _
                    ",S7=" & SqlNumber(Fee3_H1_S7.Text) & _
                    ",S8=" & SqlNumber(Fee3_H1_S8_1.Text) & _
                    ",NS1=" & SqlNumber(Fee3_H1_NS1.Text) & _
                    ",NS2=" & SqlNumber(Fee3_H1_NS2.Text) & _
                    ",NS3=" & SqlNumber(Fee3_H1_NS3.Text) & _
                    ",NS4=" & SqlNumber(Fee3_H1_NS4.Text) & _
                     ",NS6=" & SqlNumber(Fee3_H1_NS6.Text) & _
                    ",NS7=" & SqlNumber(Fee3_H1_NS7.Text) & _
                    ",NS8=" & SqlNumber(Fee3_H1_NS8_1.Text) & _
                    " where ID=4"
                Cmd.ExecuteNonQuery()


                '高壓電力-表燈-------------------------------------------------------------------
                Cmd.CommandText = "update FeeSet set S1=" & SqlNumber(Fee4_H0_S1.Text) & _
                    ",S2=" & SqlNumber(Fee4_H0_S2.Text) & _
                    ",S3=" & SqlNumber(Fee4_H0_S3.Text) & _
                     ",S4=" & SqlNumber(Fee4_H0_S4.Text) & _
                    ",S5=" & SqlNumber(Fee4_H0_S5.Text) & _
                    ",S6=" & SqlNumber(Fee4_H0_S6.Text) & _
                    ",S7=" & SqlNumber(Fee4_H0_S7.Text) & _
                    ",S8=" & SqlNumber(Fee4_H0_S8_1.Text) & _
                    ",NS1=" & SqlNumber(Fee4_H0_NS1.Text) & _
                    ",NS2=" & SqlNumber(Fee4_H0_NS2.Text) & _
                    ",NS3=" & SqlNumber(Fee4_H0_NS3.Text) & _
                    ",NS4=" & SqlNumber(Fee4_H0_NS4.Text) & _
                     ",NS6=" & SqlNumber(Fee4_H0_NS6.Text) & _
                    ",NS7=" & SqlNumber(Fee4_H0_NS7.Text) & _
                    ",NS8=" & SqlNumber(Fee4_H0_NS8_1.Text) & _
                    " where ID=5"
                Cmd.ExecuteNonQuery()
                ' IDs 5 and 6 repeat the ID 3 and 4 column set, taken from the Fee4 boxes.
                Cmd.CommandText = "update FeeSet set S1=" & SqlNumber(Fee4_H1_S1.Text) & _
                    ",S2=" & SqlNumber(Fee4_H1_S2.Text) & _
                    ",S3=" & SqlNumber(Fee4_H1_S3.Text) & _
                    ",S4=" & SqlNumber(Fee4_H1_S4.Text) & _
                    ",S5=" & SqlNumber(Fee4_H1_S5.Text) & _
                    ",S6=" & SqlNumber(Fee4_H1_S6.Text) & _
                    ",S7=" & SqlNumber(Fee4_H1_S7.Text) & _
                    ",S8=" & SqlNumber(Fee4_H1_S8_1.Text) & _
                    ",NS1=" & SqlNumber(Fee4_H1_NS1.Text) & _
                    ",NS2=" & SqlNumber(Fee4_H1_NS2.Text) & _
                    ",NS3=" & SqlNumber(Fee4_H1_NS3.Text) & _
                    ",NS4=" & SqlNumber(Fee4_H1_NS4.Text) & _
                    ",NS6=" & SqlNumber(Fee4_H1_NS6.Text) & _
                    ",NS7=" & SqlNumber(Fee4_H1_NS7.Text) & _
                    ",NS8=" & SqlNumber(Fee4_H1_NS8_1.Text) & _
                    " where ID=6"
                Cmd.ExecuteNonQuery()


                ' This line runs only when every update has succeeded.
                If cn.State = ConnectionState.Open Then cn.Close()
            End Using

            '將所有TextBox設為唯讀
            For Each Ctl In TableLayoutPanel1.Controls
                ' Ctl is late-bound, so ReadOnly is set at run time on each TextBox found; only
                ' direct children of each panel are visited, not boxes inside nested containers.
                If TypeOf (Ctl) Is TextBox Then Ctl.readonly = True
            Next
            For Each Ctl In TableLayoutPanel2.Controls
                If TypeOf (Ctl) Is TextBox Then Ctl.readonly = True
            Next
            For Each Ctl In TableLayoutPanel3.Controls
                If TypeOf (Ctl) Is TextBox Then Ctl.readonly = True
            Next

            ' The tariff page returns to view mode only after a successful save.
            Fee_Edit.Visible = True
            Fee_Save.Visible = False
            Fee_Cancel.Visible = False
            MessageBox.Show("設定完成", "用電分析小幫手", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            MessageBox.Show("設定失敗(請開啟[用電分析小幫手]資料夾之Users寫入權限)", "用電分析小幫手", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Rewrites a box's text as a decimal literal that reads the same in any culture.
    ''' NumberStyles.Float allows surrounding spaces, a leading sign and a decimal point, but no
    ''' thousands separator. For example " -3.20 " gives "-3.20", while "" or "1,5" throws
    ''' FormatException, which the caller's Catch reports. Only digits, a sign and a point reach the
    ''' SQL text.
    ''' </summary>
    Private Function SqlNumber(ByVal Value As String) As String
        Return Decimal.Parse(Value, NumberStyles.Float, CultureInfo.InvariantCulture).ToString(CultureInfo.InvariantCulture)
    End Function

    Private Sub Btn_Cancel_Click(sender As Object, e As EventArgs) Handles Btn_Cancel.Click
        ' Throws away unsaved edits by reloading the PowerMeter values from the database; DataBind
        ' has no Try, so a failure there propagates out of this handler.
        DataBind()

        '將所有TextBox設為唯讀
        For Each Ctl In Panel1.Controls
            If TypeOf (Ctl) Is TextBox Then Ctl.readonly = True
        Next
        Btn_Save.Visible = False
        Btn_Cancel.Visible = False
        Btn_Edit.Visible = True

    End Sub

    Private Sub Btn_Save_Click(sender As Object, e As EventArgs) Handles Btn_Save.Click
        Try
            '儲存PowerAction設定
            Dim i As Integer
            Dim I_Memo As String
            Dim I_Normal, I_Half, I_SatHalf, I_Off As Integer
            Using Cmd As SqlClient.SqlCommand = cn.CreateCommand
                If cn.State = ConnectionState.Closed Then cn.Open()
                ' MeterIDs 1 to 10 map to the boxes whose names end in the same number; for
                ' MeterID 3 these are Memo3, Normal3, Half3, SatHalf3 and Off3. A missing control
                ' gives Nothing, and the .Text call on it throws.
                For i = 1 To 10
                    I_Memo = Panel1.Controls("Memo" & i).Text
                    ' Assigning the text to an Integer converts it at run time; non-numeric or
                    ' empty text throws and is reported by the Catch, so only converted integers
                    ' are placed in the SQL.
                    I_Normal = Panel1.Controls("Normal" & i).Text
                    I_Half = Panel1.Controls("Half" & i).Text
                    I_SatHalf = Panel1.Controls("SatHalf" & i).Text
                    I_Off = Panel1.Controls("Off" & i).Text
                    Cmd.CommandText = "update PowerMeter set LoopName=@LoopName,Ocap=" & I_Normal & ",HalfCap=" & I_Half & ",SatHalfCap=" & I_SatHalf & ",OffCap=" & I_Off & " where MeterID= " & i
                    ' The same command object serves every pass of the loop, so the previous
                    ' @LoopName must be removed before it is added again; otherwise the command
                    ' would carry two parameters with that name.
                    Cmd.Parameters.Clear()
                    Cmd.Parameters.AddWithValue("@LoopName", I_Memo)
                    Cmd.ExecuteNonQuery()
                Next
                ' The connection is closed only after all ten updates; an exception skips this
                ' line, leaves the connection open and keeps the updates already run.
                If cn.State = ConnectionState.Open Then cn.Close()
            End Using

            '將所有TextBox設為唯讀
            For Each Ctl In Panel1.Controls
                If TypeOf (Ctl) Is TextBox Then Ctl.readonly = True
            Next

            Btn_Save.Visible = False
            Btn_Cancel.Visible = False
            Btn_Edit.Visible = True
            MessageBox.Show("設定完成", "用電分析小幫手", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            MessageBox.Show("設定失敗(請開啟[用電分析小幫手]資料夾之Users寫入權限)", "用電分析小幫手", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Btn_Edit_Click(sender As Object, e As EventArgs) Handles Btn_Edit.Click
        Btn_Save.Visible = True
        Btn_Cancel.Visible = True
        Btn_Edit.Visible = False
        For Each Ctl In Panel1.Controls
            ' Only direct TextBox children of Panel1 are unlocked; the tariff panels are not
            ' touched.
            If TypeOf (Ctl) Is TextBox Then Ctl.readonly = False
        Next
    End Sub

    ''' <summary>
    ''' Whichever of the three boxes loses focus, its text is copied to all three, so the _1 box
    ''' read by the save holds the value last left in any of them.
    ''' </summary>
    Private Sub Two_High_Sum_OffHour1_LostFocus(sender As Object, e As EventArgs) Handles Two_High_Sum_OffHour1.LostFocus, Two_High_Sum_OffHour2.LostFocus, Two_High_Sum_OffHour3.LostFocus
        Dim C_Text As String = sender.text
        Two_High_Sum_OffHour1.Text = C_Text
        Two_High_Sum_OffHour2.Text = C_Text
        Two_High_Sum_OffHour3.Text = C_Text
    End Sub

    ''' <summary>
    ''' Does the same mirroring for the Two_High_NS off-hour group.
    ''' </summary>
    Private Sub Two_High_NS_OffHour1_LostFocus(sender As Object, e As EventArgs) Handles Two_High_NS_OffHour1.LostFocus, Two_High_NS_OffHour2.LostFocus, Two_High_NS_OffHour3.LostFocus
        Dim C_Text As String = sender.text
        Two_High_NS_OffHour1.Text = C_Text
        Two_High_NS_OffHour2.Text = C_Text
        Two_High_NS_OffHour3.Text = C_Text
    End Sub

    ''' <summary>
    ''' The handlers below do the same mirroring for the Fee3 and Fee4 NS8 groups.
    ''' </summary>
    Private Sub Fee3_H0_NS8_1_LostFocus(sender As Object, e As EventArgs) Handles Fee3_H0_NS8_1.LostFocus, Fee3_H0_NS8_2.LostFocus, Fee3_H0_NS8_3.LostFocus
        Dim C_Text As String = sender.text
        Fee3_H0_NS8_1.Text = C_Text
        Fee3_H0_NS8_2.Text = C_Text
        Fee3_H0_NS8_3.Text = C_Text
    End Sub

    Private Sub Fee3_H1_NS8_1_LostFocus(sender As Object, e As EventArgs) Handles Fee3_H1_NS8_1.LostFocus, Fee3_H1_NS8_2.LostFocus, Fee3_H1_NS8_3.LostFocus
        Dim C_Text As String = sender.text
        Fee3_H1_NS8_1.Text = C_Text
        Fee3_H1_NS8_2.Text = C_Text
        Fee3_H1_NS8_3.Text = C_Text
    End Sub

    Private Sub Fee4_H0_NS8_1_LostFocus(sender As Object, e As EventArgs) Handles Fee4_H0_NS8_1.LostFocus, Fee4_H0_NS8_2.LostFocus, Fee4_H0_NS8_3.LostFocus
        Dim C_Text As String = sender.text
        Fee4_H0_NS8_1.Text = C_Text
        Fee4_H0_NS8_2.Text = C_Text
        Fee4_H0_NS8_3.Text = C_Text
    End Sub

    Private Sub Fee4_H1_NS8_1_LostFocus(sender As Object, e As EventArgs) Handles Fee4_H1_NS8_1.LostFocus, Fee4_H1_NS8_2.LostFocus, Fee4_H1_NS8_3.LostFocus
        Dim C_Text As String = sender.text
        Fee4_H1_NS8_1.Text = C_Text
        Fee4_H1_NS8_2.Text = C_Text
        Fee4_H1_NS8_3.Text = C_Text
    End Sub

    ''' <summary>
    ''' sender is late-bound; selecting the whole value on click lets the next keystrokes replace
    ''' it.
    ''' </summary>
    Private Sub TextBox_MouseClick(sender As Object, e As MouseEventArgs)
        sender.SelectAll()
    End Sub
    Private Sub TextBox_KeyPress(sender As Object, ByVal e As KeyPressEventArgs)
        ' Lets digits, the decimal point, Enter and Backspace through and suppresses every other
        ' typed character, so a minus sign or letters cannot be typed.
        If e.KeyChar = "." Or e.KeyChar = "0" Or e.KeyChar = "1" Or e.KeyChar = "2" Or e.KeyChar = "3" Or e.KeyChar = "4" Or e.KeyChar = "5" Or e.KeyChar = "6" Or e.KeyChar = "7" Or e.KeyChar = "8" Or e.KeyChar = "9" Or e.KeyChar = ChrW(Keys.Enter) Or e.KeyChar = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
    Private Sub TextBox_LostFocus(sender As Object, e As EventArgs)
        ' An emptied box becomes 0, so a later save does not meet empty text from this box.
        If sender.text = "" Then sender.text = 0
        ' The three off-hour boxes of a row (names ending 1, 2, 3) show one value, the 0 included;
        ' the save reads only the first.
        Dim Name As String = sender.name
        ' Names ending in OffHour plus one digit, or S8_ plus one digit, form groups of three. The
        ' second pattern also matches NS8_ names, because * absorbs the N. For "Fee3_H0_NS8_2" the
        ' last character is dropped and 1, 2 and 3 are appended, so Fee3_H0_NS8_1, _2 and _3 all
        ' get the text.
        If Name Like "*OffHour#" Or Name Like "*S8_#" Then
            For i = 1 To 3
                ' Controls.Find searches nested containers; (0) takes the first match and throws
                ' if no control has that name.
                Controls.Find(Name.Remove(Name.Length - 1) & i, True)(0).Text = sender.text
            Next
        End If
    End Sub
    Public Sub DataBind()
        '裝機容量
        Using Adp As New SqlClient.SqlDataAdapter("Select MeterID,LoopName,Ocap,HalfCap,SatHalfCap,OffCap from PowerMeter order by MeterID", cn)
            ' The table is cleared first so that a reload replaces the earlier rows rather than
            ' adding to them.
            db.Tables("PowerMeter").Clear()
            Adp.Fill(db, "PowerMeter")
        End Using

        Dim rowX As Integer = 0
        Dim I_half As Integer
        Dim I_ID, I_OCap, I_SatHalfCap, I_OffCap As Integer
        Dim C_LoopName As String
        ' rowX starts at 0, so the loop walks every row returned; an empty table leaves the boxes
        ' as they were.
        For rowX = rowX To (db.Tables("PowerMeter").Rows.Count - 1)
            I_ID = db.Tables("PowerMeter").Rows(rowX).Item(0)
            C_LoopName = db.Tables("PowerMeter").Rows(rowX).Item(1)
            I_OCap = db.Tables("PowerMeter").Rows(rowX).Item(2)
            I_half = db.Tables("PowerMeter").Rows(rowX).Item(3)
            I_SatHalfCap = db.Tables("PowerMeter").Rows(rowX).Item(4)
            I_OffCap = db.Tables("PowerMeter").Rows(rowX).Item(5)
            ' Each row fills the boxes named after its MeterID, so rows are matched by ID, not by
            ' position. An ID with no matching box makes the indexer return Nothing, and the
            ' assignment then throws.
            Panel1.Controls("Memo" & I_ID).Text = C_LoopName
            Panel1.Controls("Normal" & I_ID).Text = I_OCap
            Panel1.Controls("Half" & I_ID).Text = I_half
            Panel1.Controls("SatHalf" & I_ID).Text = I_SatHalfCap
            Panel1.Controls("Off" & I_ID).Text = I_OffCap
        Next
    End Sub

End Class
