''' <summary>The Setting screen's meter page (PowerMeter) and rate page (FeeSet).</summary>
Public Class SettingTests
    Implements IDisposable

    ''' <summary>
    ''' The message each page's save shows on failure; the fail test expects it from both Fee_Save
    ''' and Btn_Save.
    ''' </summary>
    Private Const Failed As String = "設定失敗(請開啟[用電分析小幫手]資料夾之Users寫入權限)"
    ''' <summary>
    ''' S1, NS1, S2, NS2 up to S8, NS8: sixteen columns of FeeSet.
    ''' </summary>
    Private Shared ReadOnly RateColumns As String() = Enumerable.Range(1, 8).SelectMany(Function(i) {"S" & i, "NS" & i}).ToArray()
    ''' <summary>
    ''' Key 'Column,Id', for example 'S5,1', to the value read at construction; 6 rows × 16 columns
    ''' = 96 entries.
    ''' </summary>
    Private ReadOnly StoredRates As New Dictionary(Of String, Object)
    Private Main As RecordImport.Main
    Private Setting As Form

    ''' <summary>
    ''' Db.Restore does not touch FeeSet, so every rate is saved before the screens start and
    ''' written back in Dispose, keeping one test's saved rates out of the next.
    ''' </summary>
    Public Sub New()
        OnUi(Sub()
            Db.Restore()
            For Each Id In Enumerable.Range(1, 6)
                For Each Column In RateColumns
                    StoredRates(Column & "," & Id) = Db.Exec("select " & Column & " from FeeSet where ID=@p0", Id)
                Next
            Next
            Start()
             End Sub)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        OnUi(Sub()
            Main.Close()
            For Each Stored In StoredRates
                ' The key is split back at its comma into the column and the row ID.
                Db.Exec("update FeeSet set " & Stored.Key.Split(","c)(0) & "=@p0 where ID=@p1", Stored.Value, CInt(Stored.Key.Split(","c)(1)))
            Next
            Db.Restore()
             End Sub)
    End Sub

    ''' <summary>
    ''' Closing Main and starting it again makes the Setting screen reload from the database, which
    ''' shows whether a save reached it.
    ''' </summary>
    Private Sub Start()
        If Main IsNot Nothing Then Main.Close()
        Main = StartMain()
        Setting = CType(Find(Of Control)(Main, "Panel1").Controls("Setting"), Form)
    End Sub

    Private Function Box(ByVal Name As String) As TextBox
        Return Find(Of TextBox)(Setting, Name)
    End Function

    ''' <summary>
    ''' The text of each message box the click shows, in order.
    ''' </summary>
    Private Function Press(ByVal Name As String) As List(Of String)
        Return Messages(Sub() Click(Find(Of Control)(Setting, Name)))
    End Function

    Private Shared Function Rate(ByVal Column As String, ByVal Id As Integer) As Double
        Return CDbl(Db.Exec("select " & Column & " from FeeSet where ID=@p0", Id))
    End Function

    <Fact>
    Public Sub MeterPageSavesNamesAndCapacitiesAndShowsThemAgain()
        OnUi(Sub()
            Assert.True(Box("Normal1").ReadOnly)
            Press("Btn_Edit")
            Assert.False(Box("Normal1").ReadOnly)
            ' Name, value pairs, read two at a time by the loop below.
            Dim Edits = {"Memo1", "壓縮機", "Normal1", "500", "Half1", "50", "SatHalf1", "20", "Off1", "30",
                         "Memo2", "照明", "Normal2", "80", "Half2", "2.6", "SatHalf2", "0", "Off2", "10"}
            For i = 0 To Edits.Length - 1 Step 2
                Box(Edits(i)).Text = Edits(i + 1)
            Next
            Assert.Equal({"設定完成"}, Press("Btn_Save"))
            Assert.True(Box("Normal1").ReadOnly)
            Assert.Equal("壓縮機", Db.Exec("select LoopName from PowerMeter where MeterID=@p0", 1))
            ' Capacities are whole kW: 2.6 is stored as 3.
            Assert.Equal(3, CInt(Db.Exec("select HalfCap from PowerMeter where MeterID=@p0", 2)))
            ' After the restart the boxes show what is stored: Half2 reads 3, and Memo3, never
            ' edited, keeps its restored name.
            Start()
            Assert.Equal({"壓縮機", "500", "50", "20", "30", "照明", "80", "3", "0", "10", "迴路3"},
                         {"Memo1", "Normal1", "Half1", "SatHalf1", "Off1", "Memo2", "Normal2", "Half2", "SatHalf2", "Off2", "Memo3"}.Select(Function(n) Box(n).Text))
             End Sub)
    End Sub

    <Fact>
    Public Sub CancelBringsBackTheStoredValuesAndLocksTheBoxes()
        OnUi(Sub()
            Press("Btn_Edit")
            Box("Memo1").Text = "x"
            Box("Off1").Text = "99"
            ' Cancel puts back the stored text, locks the boxes and shows Btn_Edit again; nothing
            ' is written.
            Press("Btn_Cancel")
            Assert.Equal({"迴路1", "0"}, {Box("Memo1").Text, Box("Off1").Text})
            Assert.True(Box("Memo1").ReadOnly)
            Assert.True(Find(Of Button)(Setting, "Btn_Edit").Visible)
            Assert.Equal("迴路1", Db.Exec("select LoopName from PowerMeter where MeterID=@p0", 1))

            Press("Fee_Edit")
            Assert.False(Box("Fee4_H1_S5").ReadOnly)
            Box("Two_High_Sum_Demand").Text = "1"
            Box("Fee4_H1_S5").Text = "2"
            ' The rate page cancels the same way, and row 1's S1 stays 223.6.
            Press("Fee_Cancel")
            Assert.Equal({"223.6", "7.16"}, {Box("Two_High_Sum_Demand").Text, Box("Fee4_H1_S5").Text})
            Assert.True(Box("Fee4_H1_S5").ReadOnly)
            Assert.Equal(223.6, Rate("S1", 1), 6)
             End Sub)
    End Sub

    <Fact>
    Public Sub RatePageShowsAndSavesEachOfTheThreeTables()
        OnUi(Sub()
            Dim Tables = {"TableLayoutPanel1", "TableLayoutPanel2", "TableLayoutPanel3"}
            For Each Choice In {"FeeType3", "FeeType4", "FeeType2"}
                Find(Of RadioButton)(Setting, Choice).Checked = True
                ' The digit after 'FeeType' less 2 picks the panel: FeeType3 gives index 1,
                ' TableLayoutPanel2, and exactly one panel is visible each time.
                Dim Shown = Tables(CInt(Choice.Substring(7)) - 2)
                Assert.Equal({Shown}, Tables.Where(Function(t) Find(Of Control)(Setting, t).Visible))
            Next
            Assert.Equal({"223.6", "217.3", "166.9", "2.58", "7.22", "1.22"},
                         {"Two_High_Sum_Demand", "Two_Hyper_Sum_Demand", "Fee3_H0_S2", "Fee3_H1_NS6", "Fee4_H0_S5", "Fee4_H1_NS8_3"}.Select(Function(n) Box(n).Text))
            Press("Fee_Edit")
            Dim Edits = {"Two_High_Sum_Demand", "230.5", "Two_Hyper_NS_TopHour", "3.5", "Fee3_H0_S2", "170.25", "Fee3_H1_NS6", "2.75", "Fee4_H0_S5", "8.5", "Fee4_H1_NS8_1", "1.5"}
            For i = 0 To Edits.Length - 1 Step 2
                Box(Edits(i)).Text = Edits(i + 1)
            Next
            Assert.Equal({"設定完成"}, Press("Fee_Save"))
            Assert.True(Box("Fee3_H0_S2").ReadOnly)
            ' Box prefixes pick the FeeSet row: Two_High is ID 1, Two_Hyper 2, Fee3_H0 3, Fee3_H1
            ' 4, Fee4_H0 5, Fee4_H1 6; Sum and S boxes go to S columns, NS boxes to NS columns,
            ' and Fee4_H1_NS8_1 to NS8.
            Assert.Equal({230.5, 3.5, 170.25, 2.75, 8.5, 1.5}, {Rate("S1", 1), Rate("NS5", 2), Rate("S2", 3), Rate("NS6", 4), Rate("S5", 5), Rate("NS8", 6)})
            ' The rows' other rates are written back unchanged.
            Assert.Equal({44.7, 1.3, 160.6}, {Rate("S3", 1), Rate("S8", 4), Rate("NS2", 6)})
             End Sub)
    End Sub

    <Fact>
    Public Sub RateThatIsNotANumberFailsAndTheUpdatesStopAtItsRow()
        OnUi(Sub()
            Press("Fee_Edit")
            ' '1.2.3' passes the key filter, which allows digits and points, but is no number, so
            ' the save fails and the boxes stay open for editing.
            Box("Two_High_Sum_Demand").Text = "1.2.3"
            Assert.Equal({Failed}, Press("Fee_Save"))
            Assert.Equal(223.6, Rate("S1", 1), 6)
            Assert.False(Box("Two_High_Sum_Demand").ReadOnly)
            ' A bad rate in row 3: rows 1 and 2 are written, rows 3 to 6 are not.
            Box("Two_High_Sum_Demand").Text = "230"
            Box("Two_Hyper_Sum_Demand").Text = "220"
            Box("Fee3_H0_S7").Text = "."
            Box("Fee4_H1_S1").Text = "210"
            Assert.Equal({Failed}, Press("Fee_Save"))
            ' Rows are written in order: 1 and 2 take 230 and 220, row 3 keeps 223.6, and row 6
            ' keeps 217.3 although its box was set to 210.
            Assert.Equal({230.0, 220, 223.6, 217.3}, {Rate("S1", 1), Rate("S1", 2), Rate("S1", 3), Rate("S1", 6)})
            ' The meter page fails the same way on a capacity that is not a number.
            Press("Btn_Edit")
            Box("Normal1").Text = "1.2.3"
            Assert.Equal({Failed}, Press("Btn_Save"))
            ' OCap stays at the 0 that Db.Restore wrote.
            Assert.Equal(0, CInt(Db.Exec("select OCap from PowerMeter where MeterID=@p0", 1)))
             End Sub)
    End Sub

    <Fact>
    Public Sub BoxesTakeOnlyDigitsPointEnterAndBackspaceAndAnEmptiedBoxBecomesZero()
        OnUi(Sub()
            For Each Name In {"Normal1", "Fee3_H0_S1"}
                For Each Key In {"0"c, "9"c, "."c, ChrW(Keys.Enter), ChrW(Keys.Back), "a"c, "-"c, ","c}
                    Dim e As New KeyPressEventArgs(Key)
                    Raise(Box(Name), "OnKeyPress", e)
                    ' Handled is True, so the key is dropped, only for the letter, the minus and
                    ' the comma; digits, the point, Enter and Backspace pass.
                    Assert.Equal(Key = "a"c OrElse Key = "-"c OrElse Key = ","c, e.Handled)
                Next
                ' An emptied numeric box reads 0 once it loses focus.
                Box(Name).Text = ""
                Raise(Box(Name), "OnLostFocus", EventArgs.Empty)
                Assert.Equal("0", Box(Name).Text)
            Next
            ' A meter's name takes any key.
            Dim Letter As New KeyPressEventArgs("a"c)
            Raise(Box("Memo1"), "OnKeyPress", Letter)
            Assert.False(Letter.Handled)
             End Sub)
    End Sub

    <Fact>
    Public Sub TheThreeOffHourBoxesOfARowShowOneValue()
        OnUi(Sub()
            ' Twelve rows, each with three off-peak boxes suffixed 1 to 3, across the two-period
            ' and both three-period tables.
            For Each Row In {"Two_High_Sum_OffHour", "Two_High_NS_OffHour", "Two_Hyper_Sum_OffHour", "Two_Hyper_NS_OffHour",
                             "Fee3_H0_S8_", "Fee3_H0_NS8_", "Fee3_H1_S8_", "Fee3_H1_NS8_", "Fee4_H0_S8_", "Fee4_H0_NS8_", "Fee4_H1_S8_", "Fee4_H1_NS8_"}
                Box(Row & "2").Text = "1.75"
                ' Leaving box 2 copies its value to boxes 1 and 3.
                Raise(Box(Row & "2"), "OnLostFocus", EventArgs.Empty)
                Assert.Equal({"1.75", "1.75", "1.75"}, {Box(Row & "1").Text, Box(Row & "2").Text, Box(Row & "3").Text})
                ' Emptying box 3 and leaving it sets all three to 0.
                Box(Row & "3").Text = ""
                Raise(Box(Row & "3"), "OnLostFocus", EventArgs.Empty)
                Assert.Equal({"0", "0", "0"}, {Box(Row & "1").Text, Box(Row & "2").Text, Box(Row & "3").Text})
            Next
             End Sub)
    End Sub
End Class
