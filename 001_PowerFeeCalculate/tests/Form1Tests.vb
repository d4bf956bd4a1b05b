' Drives Form1 as a user does: fill the boxes, pick month and options, click 計算, read the totals.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test gets its own instance, so every test starts from a newly shown form that Dispose
''' closes. Test parallelization is switched off for the assembly, so no two test classes drive
''' forms at the same time.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' This is a new Form1 for each test. Within one test, every Calculate call reuses it, so a box
    ''' that a call leaves out keeps the value the previous call wrote.
    ''' </summary>
    Private ReadOnly Form As New PowerFeeCalculate.Form1

    Public Sub New()
        ' Show raises the form's Load event and makes the form visible. StartsWithForm1 checks
        ' both the visibility and the initial month.
        Form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Form.Close()
    End Sub

    ''' <summary>
    ''' Find with True also searches nested containers. An unknown name leaves the result empty, so
    ''' (0) throws, and a control of a different type makes CType throw.
    ''' </summary>
    Private Function Ctl(Of T As Control)(ByVal Name As String) As T
        Return CType(Form.Controls.Find(Name, True)(0), T)
    End Function

    ''' <summary>Sets the boxes named in pairs ("Normal_Demand", "1000", ...), then clicks 計算.</summary>
    Private Function Calculate(ByVal Month As Integer, ByVal TwoPeriod As Boolean, ByVal ExtraHigh As Boolean, ByVal Fixed As Boolean,
                               ByVal ParamArray Boxes() As String) As Double()
        ' The options are set before the boxes are filled, because switching Fee_Type changes
        ' which boxes are visible. TwoPeriodHidesHalfPeakBoxesAndRelabelsHalfDemand shows this.
        Ctl(Of CheckBox)("Fee_Type").Checked = TwoPeriod
        Ctl(Of CheckBox)("SupplyType").Checked = ExtraHigh
        Ctl(Of CheckBox)("If_Fix").Checked = Fixed
        ' The month is selected by its string form. This matches only because the combo holds
        ' strings such as "1".
        Ctl(Of ComboBox)("Month").SelectedItem = CStr(Month)
        ' Boxes must come in name/value pairs. An odd count throws at Boxes(i + 1). A name that
        ' appears twice is set twice, and the later value wins.
        For i = 0 To Boxes.Length - 1 Step 2
            Ctl(Of TextBox)(Boxes(i)).Text = Boxes(i + 1)
        Next
        Ctl(Of Button)("OK").PerformClick()
        ' The four results are read back in the order Total, Basic, Flow, Over. AssertFees and the
        ' (n) indexes in the tests depend on this order.
        Return {CDbl(Ctl(Of Control)("Total_Fee").Text), CDbl(Ctl(Of Control)("Basic_Fee").Text),
                CDbl(Ctl(Of Control)("Flow_Fee").Text), CDbl(Ctl(Of Control)("Over_Fee").Text)}
    End Function

    ''' <summary>
    ''' Each figure is compared to 6 decimal places, which absorbs floating-point error in products
    ''' such as 80 * 2 * 223.6.
    ''' </summary>
    Private Shared Sub AssertFees(ByVal Total As Double, ByVal Basic As Double, ByVal Flow As Double, ByVal Over As Double, ByVal Fees() As Double)
        Assert.Equal(Total, Fees(0), 6)
        Assert.Equal(Basic, Fees(1), 6)
        Assert.Equal(Flow, Fees(2), 6)
        Assert.Equal(Over, Fees(3), 6)
    End Sub

    Private Shared ReadOnly Plant As String() = {"Normal_Demand", "1000", "Half_Demand", "200", "SatHalf_Demand", "300", "Off_Demand", "500",
                                                 "TopHour", "1000", "HalfHour", "800", "SatHalfHour", "500", "OffHour", "2000",
                                                 "Normal_Max", "0", "Half_Max", "0", "SatHalf_Max", "0", "Off_Max", "0"}

    ''' <summary>
    ''' Extra is appended after Plant, so a box named in both, such as Normal_Max, ends up with
    ''' Extra's value.
    ''' </summary>
    Private Shared Function With_(ByVal Extra As String()) As String()
        Dim All As New List(Of String)(Plant)
        All.AddRange(Extra)
        Return All.ToArray
    End Function

    <Fact>
    Public Sub StartsWithForm1()
        Assert.Equal("電費計算小程式", Form.Text)
        Assert.True(Form.Visible)
        Assert.Equal("1", Ctl(Of ComboBox)("Month").SelectedItem)
    End Sub

    <Fact>
    Public Sub TwoPeriodFeeFillsTheFourTotals()
        ' Summer, high voltage: 223.6*1000 + 44.7*(800 - 600); 3.13*1000 + 2.09*500 + 1.45*2000;
        ' peak excess 150 over 1000: (100*2 + 50*3)*223.6.
        AssertFees(317875, 232540, 7075, 78260, Calculate(7, True, False, False, With_({"Normal_Max", "1150"})))
    End Sub

    <Fact>
    Public Sub TwoPeriodSummerAgainstOtherMonths()
        ' Outside summer Normal and the non-summer capacity (Half_Demand) are charged at 166.9,
        ' and the peak excess is measured against both, so 1150 is no excess.
        AssertFees(213635, 206940, 6695, 0, Calculate(10, True, False, False, With_({"Normal_Max", "1150"})))
        ' Months 6 and 9 are summer; 5 is not.
        Assert.Equal(317875, Calculate(6, True, False, False, With_({"Normal_Max", "1150"}))(0), 6)
        Assert.Equal(317875, Calculate(9, True, False, False, With_({"Normal_Max", "1150"}))(0), 6)
        Assert.Equal(213635, Calculate(5, True, False, False, With_({"Normal_Max", "1150"}))(0), 6)
    End Sub

    <Fact>
    Public Sub ExtraHighSupplyUsesRateSlotOne()
        Ctl(Of CheckBox)("SupplyType").Checked = True
        Assert.Equal("特高壓供電", Ctl(Of CheckBox)("SupplyType").Text)
        AssertFees(308880, 225980, 6845, 76055, Calculate(7, True, True, False, With_({"Normal_Max", "1150"})))
        ' Three-period, summer, fixed peak: 217.3*1000 + 160.6*200 + 43.4*200; 4.21*1000 + 2.66*800 + 1.67*500 + 1.3*2000.
        AssertFees(267873, 258100, 9773, 0, Calculate(7, False, True, True, Plant))
    End Sub

    <Fact>
    Public Sub ThreePeriodFixedAndVariablePeak()
        ' 223.6*1000 + 166.9*200 + 44.7*200; 4.26*1000 + 2.7*800 + 1.8*500 + 1.35*2000.
        AssertFees(275940, 265920, 10020, 0, Calculate(7, False, False, True, Plant))
        Assert.Equal("尖峰時間固定", Ctl(Of CheckBox)("If_Fix").Text)
        ' A variable peak prices summer peak energy at 7.22 instead of 4.26.
        AssertFees(278900, 265920, 12980, 0, Calculate(7, False, False, False, Plant))
        Assert.Equal("尖峰時間可變動", Ctl(Of CheckBox)("If_Fix").Text)
        ' Outside summer there is no peak energy or peak capacity charge, fixed or not.
        AssertFees(212431, 206940, 5491, 0, Calculate(1, False, False, True, Plant))
        AssertFees(212431, 206940, 5491, 0, Calculate(1, False, False, False, Plant))
    End Sub

    <Fact>
    Public Sub ExcessDemandBandIsTenPercentRoundedByCInt()
        ' Zero leaves out Normal_Demand, Normal_Max, HalfHour and Half_Max. Those boxes keep the
        ' values from the previous Calculate until Small sets Normal_Demand and Normal_Max.
        Dim Zero As String() = {"Half_Demand", "0", "SatHalf_Demand", "0", "Off_Demand", "0", "TopHour", "0", "SatHalfHour", "0", "OffHour", "0",
                                "SatHalf_Max", "0", "Off_Max", "0"}
        ' Within the band: twice the basic rate.
        Assert.Equal(80 * 2 * 223.6, Calculate(7, True, False, False, With_({"Normal_Max", "1080"}))(3), 6)
        ' Capacity 25: band CInt(2.5) = 2; capacity 35: band CInt(3.5) = 4; excess 5 each.
        Dim Small As New List(Of String)(Zero)
        Small.AddRange({"Normal_Demand", "25", "Normal_Max", "30"})
        Assert.Equal((2 * 2 + 3 * 3) * 223.6, Calculate(7, True, False, False, Small.ToArray)(3), 6)
        ' The 35/40 pairs are appended after the 25/30 pairs. Calculate writes them later, so they
        ' replace the earlier values.
        Small.AddRange({"Normal_Demand", "35", "Normal_Max", "40"})
        Assert.Equal((4 * 2 + 1 * 3) * 223.6, Calculate(7, True, False, False, Small.ToArray)(3), 6)
    End Sub

    <Fact>
    Public Sub ExcessDemandThresholdsAreCumulative()
        ' Peak 1100 over 1000: 100. Saturday 1350 over 1000 + 200 + 100: 50. Off-peak 1500 over
        ' 1000 + 200 + 100 + 100 + 50: 50. Bands 100, 120 and 130.
        Dim Over = Calculate(7, True, False, False, "Normal_Demand", "1000", "Half_Demand", "0", "SatHalf_Demand", "200", "Off_Demand", "100",
                             "Normal_Max", "1100", "SatHalf_Max", "1350", "Off_Max", "1500")(3)
        ' All three excesses fall within their 10% bands (100, 120 and 130), so each is charged at
        ' twice its rate. None reaches the threefold rate.
        Assert.Equal(100 * 2 * 223.6 + 50 * 2 * 44.7 + 50 * 2 * 44.7, Over, 6)
        ' Three-period: the half-peak period sits between: 1300 over 1000 + 200 + 50 = 50.
        Over = Calculate(7, False, False, True, "Normal_Demand", "1000", "Half_Demand", "200", "SatHalf_Demand", "0", "Off_Demand", "0",
                         "Normal_Max", "1050", "Half_Max", "1300", "SatHalf_Max", "0", "Off_Max", "0")(3)
        Assert.Equal(50 * 2 * 223.6 + 50 * 2 * 166.9, Over, 6)
    End Sub

    <Fact>
    Public Sub TwoPeriodHidesHalfPeakBoxesAndRelabelsHalfDemand()
        Ctl(Of CheckBox)("Fee_Type").Checked = False
        Assert.Equal("三段式", Ctl(Of CheckBox)("Fee_Type").Text)
        Assert.Equal("半尖峰契約容量", Ctl(Of Label)("Label2").Text)
        Assert.True(Ctl(Of TextBox)("HalfHour").Visible)
        Ctl(Of CheckBox)("Fee_Type").Checked = True
        Assert.Equal("兩段式", Ctl(Of CheckBox)("Fee_Type").Text)
        Assert.Equal("非夏月契約容量", Ctl(Of Label)("Label2").Text)
        Assert.False(Ctl(Of TextBox)("HalfHour").Visible)
        Assert.False(Ctl(Of TextBox)("Half_Max").Visible)
        Assert.False(Ctl(Of CheckBox)("If_Fix").Enabled)
        ' The hidden half-peak usage and demand play no part.
        AssertFees(317875, 232540, 7075, 78260, Calculate(7, True, False, False, With_({"Normal_Max", "1150", "HalfHour", "99999", "Half_Max", "99999"})))
    End Sub

    <Fact>
    Public Sub BoxesTakeOnlyDigitsAndAnEmptiedBoxBecomesZero()
        Dim Box = Ctl(Of TextBox)("TopHour")
        For Each Key In {"0"c, "9"c, ChrW(Keys.Enter), ChrW(Keys.Back), "a"c, "."c, "-"c}
            Dim e As New KeyPressEventArgs(Key)
            ' OnKeyPress is protected, so it is called through reflection. This raises KeyPress as
            ' typing would, and the test then reads e.Handled.
            GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Box, {e})
            Assert.Equal(Not Char.IsDigit(Key) AndAlso Key <> ChrW(Keys.Enter) AndAlso Key <> ChrW(Keys.Back), e.Handled)
        Next
        ' This baseline has TopHour at 1000. The check below measures what emptying that box
        ' removes.
        Dim Fees = Calculate(7, True, False, False, Plant)
        Box.Text = ""
        ' OnLostFocus is invoked directly, so the LostFocus handlers run without moving real
        ' focus.
        GetType(Control).GetMethod("OnLostFocus", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Box, {EventArgs.Empty})
        Assert.Equal("0", Box.Text)
        Ctl(Of Button)("OK").PerformClick()
        ' In summer two-period mode TopHour is charged at 3.13 per unit, so going from 1000 to 0
        ' lowers the total by 3130.
        Assert.Equal(Fees(0) - 1000 * 3.13, CDbl(Ctl(Of Control)("Total_Fee").Text), 6)
    End Sub
End Class
