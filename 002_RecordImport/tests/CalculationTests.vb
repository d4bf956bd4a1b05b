Imports PowerFeeCalculate.FeeCalculate

''' <summary>The fee trial: meter 3's month priced from MeterRecord and FeeSet into the report.</summary>
Public Class CalculationTests
    Implements IDisposable

    ''' <summary>
    ''' Calc is the Calculation screen, a form hosted in Main's Panel1; every query clicks and reads
    ''' controls inside it.
    ''' </summary>
    Private Main As RecordImport.Main
    Private Calc As Form

    ''' <summary>
    ''' xUnit builds a new instance per test, so each test starts from restored tables and its own
    ''' Main; the readings go in before StartMain because the screens load their data when Main
    ''' starts.
    ''' </summary>
    Public Sub New()
        OnUi(Sub()
            Db.Restore()
            ' Meter 4 gets 900 for every capacity and far larger readings, so any of its rows
            ' mixed into meter 3's query would change the capacities, usage or demands asserted
            ' below.
            Db.Exec("update PowerMeter set OCap=100, HalfCap=20, SatHalfCap=10, OffCap=10 where MeterID=3")
            Db.Exec("update PowerMeter set OCap=900, HalfCap=900, SatHalfCap=900, OffCap=900 where MeterID=4")
            ' July 2013: usage 500, 200, 100, 200; maximum demands 120, 100, 70, 65.
            Db.Reading(3, "2013/07/01 00:15:00", 1000, 500, 200, 300, 80, 90, 50, 60)
            ' The asserted July figures match the last July reading less the first, 1500 − 1000 =
            ' 500 for the top counter, and the month's largest demand, max(80, 120, 90) = 120.
            Db.Reading(3, "2013/07/15 12:00:00", 1200, 600, 250, 400, 120, 95, 70, 55)
            Db.Reading(3, "2013/07/31 23:45:00", 1500, 700, 300, 500, 90, 100, 40, 65)
            ' The first reading of August, and another meter's July.
            Db.Reading(3, "2013/08/01 00:00:00", 1900, 900, 400, 700, 300, 300, 300, 300)
            Db.Reading(4, "2013/07/10 00:00:00", 0, 0, 0, 0, 500, 500, 500, 500)
            Db.Reading(4, "2013/07/20 00:00:00", 9000, 9000, 9000, 9000, 500, 500, 500, 500)
            ' October 2013: usage 300, 100, 50, 100; maximum demands 130, 110, 60, 50.
            Db.Reading(3, "2013/10/02 00:00:00", 3000, 1000, 500, 800, 130, 110, 60, 50)
            Db.Reading(3, "2013/10/30 00:00:00", 3300, 1100, 550, 900, 100, 100, 50, 40)
            Main = StartMain()
            Calc = CType(Find(Of Control)(Main, "Panel1").Controls("Calculation"), Form)
             End Sub)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        OnUi(Sub()
            Main.Close()
            Db.Restore()
             End Sub)
    End Sub

    ''' <summary>
    ''' WithDialogs hands every open modal form to the lambda each 50 ms while the click waits; only
    ''' the MeterSelect dialog is answered, by clicking its button for MeterID, which closes it.
    ''' </summary>
    Private Sub ChooseMeter(ByVal MeterID As Integer)
        WithDialogs(Sub() Click(Find(Of Button)(Calc, "Btn_Meter")),
                    Sub(Dialog) If TypeOf Dialog Is RecordImport.MeterSelect Then Click(Dialog.Controls("Meter" & MeterID)))
    End Sub

    ''' <summary>Clicks 查詢 for a plan (1 to 6) and month, and reads the report's parameters.</summary>
    Private Function Query(ByVal Plan As Integer, ByVal Month As Integer) As Dictionary(Of String, Double)
        ' Plan 1 to 6 is index 0 to 5 of Fee_Type; the tests price odd plans as high voltage and
        ' even ones as extra-high, plans 1 and 2 as two-period and the rest as three-period.
        Find(Of ComboBox)(Calc, "Fee_Type").SelectedIndex = Plan - 1
        Find(Of DateTimePicker)(Calc, "StartTime").Value = New Date(2013, Month, 15)
        Assert.Empty(Messages(Sub() Click(Find(Of Button)(Calc, "Button1"))))
        Dim Report As New Dictionary(Of String, Double)
        ' The viewer's first child holds 'Name: value' lines; each is split at its first ': ', and
        ' only values that parse as invariant-culture numbers are kept, so text parameters drop
        ' out.
        For Each Line In Find(Of Control)(Calc, "ReportViewer1").Controls(0).Text.Split({Environment.NewLine}, StringSplitOptions.RemoveEmptyEntries)
            Dim Pair = Line.Split({": "}, 2, StringSplitOptions.None)
            Dim Value As Double
            If Double.TryParse(Pair(1), Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, Value) Then Report(Pair(0)) = Value
        Next
        Return Report
    End Function

    Private Shared Sub AssertFees(ByVal Report As Dictionary(Of String, Double), ByVal Total As Double, ByVal Basic As Double, ByVal Flow As Double, ByVal Over As Double)
        Assert.Equal(Total, Report("TotalFee"), 6)
        Assert.Equal(Basic, Report("BasicFee"), 6)
        Assert.Equal(Flow, Report("FlowFee"), 6)
        Assert.Equal(Over, Report("OverFee"), 6)
    End Sub

    <Fact>
    Public Sub MeterDialogShowsEachMeterAndHandsTheChosenOneBack()
        OnUi(Sub()
            Dim Labels As New List(Of String)
            WithDialogs(Sub() Click(Find(Of Button)(Calc, "Btn_Meter")),
                        Sub(Dialog)
                            ' The labels are read while the dialog is open, then Meter10 is
                            ' clicked, which closes it; each label joins the ID and the LoopName
                            ' that Db.Restore writes.
                            Labels.AddRange(Enumerable.Range(1, 10).Select(Function(i) Dialog.Controls("Meter" & i).Text))
                            Click(Dialog.Controls("Meter10"))
                        End Sub)
            Assert.Equal(Enumerable.Range(1, 10).Select(Function(i) i & "－迴路" & i), Labels)
            Assert.Equal("10－迴路10", Find(Of Label)(Calc, "Memo").Text)
            Assert.Equal(10, RecordImport.Module1.MeterSelectID)
             End Sub)
    End Sub

    <Fact>
    Public Sub QueryWithoutAMeterAsksForOneAndComputesNothing()
        OnUi(Sub()
            Assert.Equal({"請選擇查詢電表"}, Messages(Sub() Click(Find(Of Button)(Calc, "Button1"))))
            Assert.Equal("", Find(Of Control)(Calc, "ReportViewer1").Controls(0).Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub TwoPeriodQueryPricesTheChosenMetersMonth()
        OnUi(Sub()
            ChooseMeter(3)
            Dim Report = Query(1, 7)
            ' Meter 3's capacities and July's figures; August's first reading and meter 4 play no part.
            Assert.Equal({3.0, 100, 20, 10, 10}, {Report("MeterID"), Report("OCap"), Report("HalfCap"), Report("SatHalfCap"), Report("OffCap")})
            Assert.Equal({500.0, 200, 100, 200}, {Report("TopHour"), Report("HalfHour"), Report("SatHalfHour"), Report("OffHour")})
            Assert.Equal({120.0, 100, 70, 65}, {Report("Demand"), Report("DemandHalf"), Report("DemandSatHalf"), Report("DemandOff")})
            ' Plan 1 reports no half-peak price, and its flow fee uses only the top, Saturday
            ' half-peak and off-peak usages: 3.13 × 500 + 2.09 × 100 + 1.45 × 200 = 1565 + 209 +
            ' 290 = 2064.
            Assert.Equal({3.13, 0, 2.09, 1.45}, {Report("TopPrice"), Report("HalfPrice"), Report("SatHalfPrice"), Report("OffPrice")})
            Dim Basic, Flow, Over As Double
            ' Half-peak usage and demand are not passed to the two-period call; July passes True
            ' where October passes False, and the call leaves its fees in Basic, Flow and Over.
            Dim Total = Two.Caculate(SupplyType.HighPress, True, 500, 100, 200, 120, 70, 65, 100, 20, 10, 10, Basic, Flow, Over)
            ' Worked total: basic 22360, flow 2064 and the over-demand charge (10 × 2 + 10 × 3) ×
            ' 223.6 = 50 × 223.6 = 11180, so TotalFee is 35604.
            AssertFees(Report, Total, Basic, Flow, Over)
            ' By hand: 223.6*100; 3.13*500 + 2.09*100 + 1.45*200; peak excess 20 over a band of 10.
            AssertFees(Report, 22360 + 2064 + (10 * 2 + 10 * 3) * 223.6, 22360, 2064, (10 * 2 + 10 * 3) * 223.6)
             End Sub)
    End Sub

    <Fact>
    Public Sub ThreePeriodFixedAndVariablePeakQueries()
        OnUi(Sub()
            ChooseMeter(3)
            Dim Basic, Flow, Over As Double
            Dim Report = Query(3, 7)
            Assert.Equal({4.26, 2.7, 1.8, 1.35}, {Report("TopPrice"), Report("HalfPrice"), Report("SatHalfPrice"), Report("OffPrice")})
            Dim Total = Three.Caculate(SupplyType.HighPress, True, True, 500, 200, 100, 200, 120, 100, 70, 65, 100, 20, 10, 10, Basic, Flow, Over)
            AssertFees(Report, Total, Basic, Flow, Over)
            Report = Query(5, 7)
            Assert.Equal(7.22, Report("TopPrice"), 6)
            Total = Three.Caculate(SupplyType.HighPress, True, False, 500, 200, 100, 200, 120, 100, 70, 65, 100, 20, 10, 10, Basic, Flow, Over)
            AssertFees(Report, Total, Basic, Flow, Over)
            ' Worked flow fee for plan 5: 7.22 × 500 + 2.7 × 200 + 1.8 × 100 + 1.35 × 200 = 3610 +
            ' 540 + 180 + 270 = 4600.
            Assert.Equal(Flow, 7.22 * 500 + 2.7 * 200 + 1.8 * 100 + 1.35 * 200, 6)
             End Sub)
    End Sub

    <Fact>
    Public Sub SummerMonthAgainstAnotherMonth()
        OnUi(Sub()
            ChooseMeter(3)
            Dim Basic, Flow, Over As Double
            Dim Report = Query(1, 10)
            Assert.Equal({300.0, 50, 100, 130}, {Report("TopHour"), Report("SatHalfHour"), Report("OffHour"), Report("Demand")})
            Assert.Equal({3.02, 1.99, 1.34}, {Report("TopPrice"), Report("SatHalfPrice"), Report("OffPrice")})
            Dim Total = Two.Caculate(SupplyType.HighPress, False, 300, 50, 100, 130, 60, 50, 100, 20, 10, 10, Basic, Flow, Over)
            AssertFees(Report, Total, Basic, Flow, Over)
            ' Outside summer the three-period plans charge no peak energy.
            Report = Query(3, 10)
            Assert.Equal({0, 2.62}, {Report("TopPrice"), Report("HalfPrice")})
            Total = Three.Caculate(SupplyType.HighPress, False, True, 300, 100, 50, 100, 130, 110, 60, 50, 100, 20, 10, 10, Basic, Flow, Over)
            AssertFees(Report, Total, Basic, Flow, Over)
             End Sub)
    End Sub

    <Fact>
    Public Sub EvenPlansAreExtraHighVoltage()
        OnUi(Sub()
            ChooseMeter(3)
            Dim Basic, Flow, Over As Double
            For Each Plan In {2, 4, 6}
                Dim Report = Query(Plan, 7)
                Dim Total = If(Plan = 2, Two.Caculate(SupplyType.HyperPress, True, 500, 100, 200, 120, 70, 65, 100, 20, 10, 10, Basic, Flow, Over),
                               Three.Caculate(SupplyType.HyperPress, True, Plan = 4, 500, 200, 100, 200, 120, 100, 70, 65, 100, 20, 10, 10, Basic, Flow, Over))
                AssertFees(Report, Total, Basic, Flow, Over)
                ' Plan \ 2 − 1 gives index 0, 1, 2 for plans 2, 4, 6; after the loop Basic holds
                ' plan 6's value, 217.3 × 100 + 160.6 × 20 = 21730 + 3212 = 24942.
                Assert.Equal({3.07, 4.21, 7.16}(Plan \ 2 - 1), Report("TopPrice"), 6)
            Next
            ' The extra-high basic rate 217.3 is in use, not the high-voltage 223.6.
            Assert.Equal(217.3 * 100 + 160.6 * 20, Basic, 6)
             End Sub)
    End Sub

    <Fact>
    Public Sub RateChangedInFeeSetIsTheOneUsed()
        OnUi(Sub()
            ChooseMeter(3)
            ' Db.Restore leaves FeeSet alone, so row 1's S5 is saved here and written back in
            ' Finally even when an assertion throws.
            Dim Stored = Db.Exec("select S5 from FeeSet where ID=@p0", 1)
            Try
                Db.Exec("update FeeSet set S5=@p0 where ID=@p1", 5.5, 1)
                Dim Report = Query(1, 7)
                Assert.Equal(5.5, Report("TopPrice"), 6)
                ' Row 1's S5 is plan 1's top price: 5.5 × 500 + 209 + 290 = 2750 + 499 = 3249.
                Assert.Equal(5.5 * 500 + 2.09 * 100 + 1.45 * 200, Report("FlowFee"), 6)
            Finally
                Db.Exec("update FeeSet set S5=@p0 where ID=@p1", Stored, 1)
            End Try
             End Sub)
    End Sub
End Class
