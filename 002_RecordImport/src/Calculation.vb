' Builds a one-month power-bill report for a chosen meter and tariff type. Choosing a meter
' through the selection dialog fills Memo, which the calculate button requires before it runs. The
' button then loads the meter's contract capacities into the form's capacity fields through
' GetMeterData and reads the month's peak, half-peak, Saturday half-peak and off-peak consumption
' and maximum demands from MeterRecord. It loads the tariff's rate row from FeeSet into the Two or
' Three rate tables and passes everything to their Caculate method. The resulting fees, unit
' prices, usage and capacities are pushed as parameters into an embedded RDLC local report, while
' the picture boxes switch to other forms.
Imports Microsoft.Reporting.WinForms
Imports PowerFeeCalculate.FeeCalculate

Public Class Calculation
    Dim Cal1 As New PowerFeeCalculate.FeeCalculate
    ''' <summary>
    ''' Contract capacities per period, set by GetMeterData and read by the Caculate calls and the
    ''' report parameters. They persist between clicks, so a meter with no PowerMeter row keeps the
    ''' previous meter's values.
    ''' </summary>
    Dim ocap As Integer
    Dim halfcap As Integer
    Dim sathalfcap As Integer
    Dim offcap As Integer
    ''' <summary>
    ''' Embedded resource name of the RDLC layout; it must match the report's resource name in the
    ''' assembly or the viewer cannot load it.
    ''' </summary>
    Dim ReportSourceName As String = "RecordImport.FeeCaculate.rdlc"
    ''' <summary>
    ''' Selecting index 0 defaults the tariff to code 1, the two-stage high-voltage entry, until the
    ''' user chooses another.
    ''' </summary>
    Private Sub Calculation_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Fee_Type.SelectedIndex = 0
        Me.Report_DayTableAdapter.Fill(Me.Eco5_RecordDataSet.Report_Day)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim MeterID As Integer
        Dim FeeTypeIndex As Integer
        Dim BasicFee As Double
        Dim FlowTop As Double
        Dim FlowHalf As Double
        Dim FlowSatHalf As Double
        Dim FlowOff As Double
        Dim FlowFee As Double
        Dim OverFee As Double
        Dim TotalFee As Double

        Dim BasicFeeD As Double
        Dim FlowFeeD As Double
        Dim OverFeeD As Double
        Dim sTopUse(1) As Integer
        Dim sHalfUse(1) As Integer
        Dim sSatHalfUse(1) As Integer
        Dim sOffUse(1) As Integer
        Dim Demand(1) As Integer
        Dim DemandHalf(1) As Integer
        Dim DemandSatHalf(1) As Integer
        Dim DemandOff(1) As Integer
        Dim aDate(1) As Integer
        Dim Condition As String
        Dim SupplyT As Integer
        ' cn is a shared connection; it is opened on demand and left open for the later queries in
        ' this handler and in GetMeterData.
        If cn.State = ConnectionState.Closed Then
            cn.Open()
        End If
        ' Memo is only filled by Btn_Meter_Click after the meter dialog returns OK, so empty text
        ' means no meter has been chosen.
        If Memo.Text = "" Then
            MessageBox.Show("請選擇查詢電表", "用電分析小幫手", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        MeterID = MeterSelectID
        ' The tariff code is 1-based so it lines up with FeeSet.ID; for example the third list
        ' entry gives code 3.
        FeeTypeIndex = Fee_Type.SelectedIndex + 1
        ' Odd codes are high voltage; even codes are extra-high voltage.
        Select Case FeeTypeIndex
            Case 1, 3, 5       '二段式高壓, 三段式(尖峰時間固定)高壓, 三段式(尖峰時間可變動)高壓
                SupplyT = SupplyType.HighPress
            Case Else
                SupplyT = SupplyType.HyperPress
        End Select
        ' Must run before the Caculate calls, since it sets the capacity fields they receive.
        GetMeterData(MeterID)
        ' Condition is spliced into the SQL text, but it only holds parameter placeholders, so the
        ' dates still travel as parameters.
        Condition = " @StartDate and @EndDate"

        Dim Sqlf1 As String = ""
        ' The inner query groups the meter's readings in the range by month (key yyyy-MM from
        ' style 120), giving each month's first and last reading time and its maximum demands. The
        ' outer join picks the readings at those two times, and MAX minus MIN of each cumulative
        ' counter is that month's consumption per period. Example: a counter of 1200 at the first
        ' reading and 1850 at the last gives 650.
        Sqlf1 = "SELECT CONVERT(char(7), T1.RecDate, 120) AS '日期', MAX(T1.TopHour)-Min(T1.TopHour) AS '尖峰用電', MAX(T1.HalfHour)-Min(T1.HalfHour) AS '半尖峰用電', " _
                & "MAX(T1.SatHalfHour)-Min(T1.SatHalfHour) AS '週六半尖峰用電', MAX(T1.OffHour)-Min(T1.OffHour) AS '離峰用電', Max(T2.Demand) as Demand, Max(T2.DemandHalf) as DemandHalf," _
                & " Max(T2.DemandSatHalf) as DemandSatHalf, Max(T2.DemandOff) as DemandOff FROM MeterRecord AS T1 INNER JOIN (SELECT TOP (100)" _
                & " PERCENT CONVERT(char(7), RecDate, 120) AS Recdate, MAX(CONVERT(Datetime, RecDate)) AS MaxDate, MIN(CONVERT(Datetime,RecDate)) AS MinDate,Max(Demand) as Demand, Max(DemandHalf) as DemandHalf," _
                & " Max(DemandSatHalf) as DemandSatHalf, Max(DemandOff) as DemandOff FROM MeterRecord WHERE (MeterID = @MeterID) and (CONVERT(Datetime," _
                & " RecDate) BETWEEN " & Condition & ")  GROUP BY CONVERT(char(7)," _
                & " RecDate, 120)) AS T2 ON T1.RecDate = T2.MaxDate or T1.RecDate = T2.MinDate " _
                & " Where MeterID=@MeterID GROUP BY CONVERT(char(7), T1.RecDate, 120) ORDER BY CONVERT(char(7), T1.RecDate, 120)"

        Using cmdC As New SqlClient.SqlCommand(Sqlf1, cn)
            cmdC.Parameters.AddWithValue("@MeterID", MeterID)
            ' The range runs from the first of the chosen month to the first of the next month,
            ' and BETWEEN includes both ends.
            cmdC.Parameters.AddWithValue("@StartDate", StartTime.Value.ToString("yyyy/MM/1"))
            cmdC.Parameters.AddWithValue("@EndDate", StartTime.Value.AddMonths(1).ToString("yyyy/MM/1"))
            Using dr As SqlClient.SqlDataReader = cmdC.ExecuteReader
                ' Only the first row, the earliest month because of the ORDER BY, is copied into
                ' slot 0; later rows are read past, and slot 1 of every array stays zero.
                Dim i As Integer = 0
                While dr.Read
                    If i = 0 Then
                        ' The month number taken from the group key decides whether summer rates
                        ' apply below.
                        aDate(i) = Convert.ToDateTime(dr("日期") & "/01").Month
                        sTopUse(i) = dr("尖峰用電")
                        sHalfUse(i) = dr("半尖峰用電")
                        sSatHalfUse(i) = dr("週六半尖峰用電")
                        sOffUse(i) = dr("離峰用電")
                        Demand(i) = dr("Demand")
                        DemandHalf(i) = dr("DemandHalf")
                        DemandSatHalf(i) = dr("DemandSatHalf")
                        DemandOff(i) = dr("DemandOff")
                        i += 1
                    End If
                End While

            End Using
            ' The same command is reused, so @MeterID and the date parameters stay attached; only
            ' @FeeTypeID is added for this query.
            Sqlf1 = "Select * from FeeSet Where ID=@FeeTypeID"
            cmdC.CommandText = Sqlf1
            cmdC.Parameters.AddWithValue("@FeeTypeID", FeeTypeIndex)
            Using dr As SqlClient.SqlDataReader = cmdC.ExecuteReader
                While dr.Read
                    ' S columns feed the summer (Sum) rates and NS columns the non-summer ones,
                    ' each stored under the supply type. Two-stage tariffs have no half-peak
                    ' period, so S2 and NS2 are not read for codes 1 and 2.
                    Select Case FeeTypeIndex
                        Case 1, 2
                            Two.Sum_Basic_Demand(SupplyT) = dr("S1")
                            Two.Sum_Basic_SatHalfDemand(SupplyT) = dr("S3")
                            Two.Sum_Basic_OffDemand(SupplyT) = dr("S4")
                            Two.Sum_Flow_Top(SupplyT) = dr("S5")
                            Two.Sum_Flow_SatHalf(SupplyT) = dr("S7")
                            Two.Sum_Flow_Off(SupplyT) = dr("S8")
                            Two.NoSum_Basic_Demand(SupplyT) = dr("NS1")
                            Two.NoSum_Basic_SatHalfDemand(SupplyT) = dr("NS3")
                            Two.NoSum_Basic_OffDemand(SupplyT) = dr("NS4")
                            Two.NoSum_Flow_Top(SupplyT) = dr("NS5")
                            Two.NoSum_Flow_SatHalf(SupplyT) = dr("NS7")
                            Two.NoSum_Flow_Off(SupplyT) = dr("NS8")
                        Case 3, 4
                            Three.Sum_Basic_Demand(SupplyT) = dr("S1")
                            Three.Sum_Basic_HalfDemand(SupplyT) = dr("S2")
                            Three.Sum_Basic_SatHalfDemand(SupplyT) = dr("S3")
                            Three.Sum_Basic_OffDemand(SupplyT) = dr("S4")
                            Three.Sum_Flow_Top(SupplyT) = dr("S5")
                            Three.Sum_Flow_Half(SupplyT) = dr("S6")
                            Three.Sum_Flow_SatHalf(SupplyT) = dr("S7")
                            Three.Sum_Flow_Off(SupplyT) = dr("S8")
                            ' NS5 is not read for three-stage tariffs, matching the zero
                            ' non-summer peak price the report shows below.
                            Three.NoSum_Basic_Demand(SupplyT) = dr("NS1")
                            Three.NoSum_Basic_HalfDemand(SupplyT) = dr("NS2")
                            Three.NoSum_Basic_SatHalfDemand(SupplyT) = dr("NS3")
                            Three.NoSum_Basic_OffDemand(SupplyT) = dr("NS4")
                            Three.NoSum_Flow_Half(SupplyT) = dr("NS6")
                            Three.NoSum_Flow_SatHalf(SupplyT) = dr("NS7")
                            Three.NoSum_Flow_Off(SupplyT) = dr("NS8")
                        ' Codes 5 and 6 differ from 3 and 4 only in storing the summer peak price
                        ' in Sum_Flow_Top_IfNoFix, which the report uses when IfFix is False.
                        Case 5, 6
                            Three.Sum_Basic_Demand(SupplyT) = dr("S1")
                            Three.Sum_Basic_HalfDemand(SupplyT) = dr("S2")
                            Three.Sum_Basic_SatHalfDemand(SupplyT) = dr("S3")
                            Three.Sum_Basic_OffDemand(SupplyT) = dr("S4")
                            Three.Sum_Flow_Top_IfNoFix(SupplyT) = dr("S5")
                            Three.Sum_Flow_Half(SupplyT) = dr("S6")
                            Three.Sum_Flow_SatHalf(SupplyT) = dr("S7")
                            Three.Sum_Flow_Off(SupplyT) = dr("S8")

                            Three.NoSum_Basic_Demand(SupplyT) = dr("NS1")
                            Three.NoSum_Basic_HalfDemand(SupplyT) = dr("NS2")
                            Three.NoSum_Basic_SatHalfDemand(SupplyT) = dr("NS3")
                            Three.NoSum_Basic_OffDemand(SupplyT) = dr("NS4")
                            Three.NoSum_Flow_Half(SupplyT) = dr("NS6")
                            Three.NoSum_Flow_SatHalf(SupplyT) = dr("NS7")
                            Three.NoSum_Flow_Off(SupplyT) = dr("NS8")
                    End Select
                End While
            End Using
        End Using

        ' Summer is June through September inclusive, so month 7 is summer and month 10 is not.
        ' The D variables handed to Caculate are then added to the fee totals, which start at
        ' zero.
        Select Case FeeTypeIndex
            Case 1, 2
                Dim Summer As Boolean = False
                If aDate(0) >= 6 And aDate(0) <= 9 Then
                    Summer = True
                End If
                TotalFee += Two.Caculate(SupplyT, Summer, sTopUse(0), sSatHalfUse(0), sOffUse(0),
                                     Demand(0), DemandSatHalf(0), DemandOff(0), ocap, halfcap, sathalfcap, offcap, BasicFeeD,
                                     FlowFeeD, OverFeeD)
                BasicFee += BasicFeeD
                FlowFee += FlowFeeD
                OverFee += OverFeeD
                ' These are the unit prices shown in the report; two-stage has no half-peak price,
                ' so FlowHalf is 0.
                If Summer Then
                    FlowTop = Two.Sum_Flow_Top(SupplyT)
                    FlowHalf = 0
                    FlowSatHalf = Two.Sum_Flow_SatHalf(SupplyT)
                    FlowOff = Two.Sum_Flow_Off(SupplyT)
                Else
                    FlowTop = Two.NoSum_Flow_Top(SupplyT)
                    FlowHalf = 0
                    FlowSatHalf = Two.NoSum_Flow_SatHalf(SupplyT)
                    FlowOff = Two.NoSum_Flow_Off(SupplyT)
                End If

            Case 3, 4, 5, 6
                Dim IfFix As Boolean = True
                ' Codes 5 and 6 are the variable-peak three-stage tariffs, marked by IfFix being
                ' False.
                If FeeTypeIndex = 5 Or FeeTypeIndex = 6 Then
                    IfFix = False
                End If
                Dim Summer As Boolean = False
                If aDate(0) >= 6 And aDate(0) <= 9 Then
                    Summer = True
                End If
                TotalFee += Three.Caculate(SupplyT, Summer, IfFix, sTopUse(0), sHalfUse(0), sSatHalfUse(0), sOffUse(0),
                                     Demand(0), DemandHalf(0), DemandSatHalf(0), DemandOff(0), ocap, halfcap, sathalfcap, offcap, BasicFeeD,
                                     FlowFeeD, OverFeeD)
                BasicFee += BasicFeeD
                FlowFee += FlowFeeD
                OverFee += OverFeeD
                If Summer Then
                    If IfFix Then
                        FlowTop = Three.Sum_Flow_Top(SupplyT)
                    Else
                        FlowTop = Three.Sum_Flow_Top_IfNoFix(SupplyT)
                    End If

                    FlowHalf = Three.Sum_Flow_Half(SupplyT)
                    FlowSatHalf = Three.Sum_Flow_SatHalf(SupplyT)
                    FlowOff = Three.Sum_Flow_Off(SupplyT)
                Else
                    ' In non-summer months the three-stage report shows no peak price.
                    FlowTop = 0
                    FlowHalf = Three.NoSum_Flow_Half(SupplyT)
                    FlowSatHalf = Three.NoSum_Flow_SatHalf(SupplyT)
                    FlowOff = Three.NoSum_Flow_Off(SupplyT)
                End If
        End Select
        ' Reset clears the previous run's report definition so the resource, data source and
        ' parameters can all be set again.
        ReportViewer1.Reset()
        Dim DataTableA = Me.Eco5_RecordDataSet.Report_Day_Date
        ReportViewer1.LocalReport.ReportEmbeddedResource = ReportSourceName
        ' The data source name must match the dataset name in the RDLC; it is bound to
        ' Report_Day_Date, not the Report_Day table filled at load.
        Dim rds As New ReportDataSource("Eco5_RecordDataSet_Report_Day", DataTableA)
        ReportViewer1.LocalReport.DataSources.Clear()
        ReportViewer1.LocalReport.DataSources.Add(rds)

        ' An upper bound of 23 gives 24 parameters, indices 0 to 23, and every one is assigned
        ' below.
        Dim rp(23) As ReportParameter
        rp(0) = New ReportParameter("MeterID", CStr(MeterID))
        rp(1) = New ReportParameter("LoopName", Memo.Text)
        rp(2) = New ReportParameter("SearchDate", StartTime.Value.ToString("yyyy/MM"))
        rp(3) = New ReportParameter("FeeType", CStr(FeeTypeIndex))
        rp(4) = New ReportParameter("Demand", CStr(Demand(0)))
        rp(5) = New ReportParameter("DemandHalf", CStr(DemandHalf(0)))
        rp(6) = New ReportParameter("DemandSatHalf", CStr(DemandSatHalf(0)))
        rp(7) = New ReportParameter("DemandOff", CStr(DemandOff(0)))
        rp(8) = New ReportParameter("OCap", CStr(ocap))
        rp(9) = New ReportParameter("HalfCap", CStr(halfcap))
        rp(10) = New ReportParameter("SatHalfCap", CStr(sathalfcap))
        rp(11) = New ReportParameter("OffCap", CStr(offcap))

        ' Adding slot 1, which is always zero, leaves the selected month's usage unchanged.
        rp(12) = New ReportParameter("TopHour", CStr(sTopUse(0) + sTopUse(1)))
        rp(13) = New ReportParameter("HalfHour", CStr(sHalfUse(0) + sHalfUse(1)))
        rp(14) = New ReportParameter("SatHalfHour", CStr(sSatHalfUse(0) + sSatHalfUse(1)))
        rp(15) = New ReportParameter("OffHour", CStr(sOffUse(0) + sOffUse(1)))

        rp(16) = New ReportParameter("TopPrice", CStr(FlowTop))
        rp(17) = New ReportParameter("HalfPrice", CStr(FlowHalf))
        rp(18) = New ReportParameter("SatHalfPrice", CStr(FlowSatHalf))
        rp(19) = New ReportParameter("OffPrice", CStr(FlowOff))
        rp(20) = New ReportParameter("BasicFee", CStr(BasicFee))
        rp(21) = New ReportParameter("OverFee", CStr(OverFee))
        rp(22) = New ReportParameter("FlowFee", CStr(FlowFee))
        rp(23) = New ReportParameter("TotalFee", CStr(TotalFee))
        Me.ReportViewer1.LocalReport.SetParameters(rp)
        ' DisplayName is the default name for exported files, for example 2024-07 Power Bill
        ' Report.
        Me.ReportViewer1.LocalReport.DisplayName = StartTime.Value.ToString("yyyy-MM") & " Power Bill Report"
        Me.ReportViewer1.LocalReport.Refresh()
        Me.ReportViewer1.RefreshReport()
    End Sub
    ''' <summary>
    ''' Reads the meter's four contract capacities into the form fields. If several rows match, the
    ''' last one read wins, and if none match, the fields keep their earlier values.
    ''' </summary>
    Sub GetMeterData(ByVal MeterID As Integer)
        Using cmd As New SqlClient.SqlCommand("Select * from PowerMeter where MeterID= @MeterID", cn)
            cmd.Parameters.AddWithValue("@MeterID", MeterID)
            Using dr As SqlClient.SqlDataReader = cmd.ExecuteReader
                While dr.Read
                    ocap = dr("OCap")
                    offcap = dr("OffCap")
                    halfcap = dr("HalfCap")
                    sathalfcap = dr("SatHalfCap")
                End While
            End Using
        End Using


    End Sub

    Private Sub Btn_Meter_Click(sender As Object, e As EventArgs) Handles Btn_Meter.Click
        ' The dialog is modal; only an OK result copies the selected meter text into Memo, which
        ' Button1_Click then requires.
        MeterSelect.ShowDialog()
        If MeterSelect.DialogResult = DialogResult.OK Then
            Memo.Text = MeterSelectStr
        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' The picture boxes act as navigation, each bringing another form of the application to the
    ''' front.
    ''' </summary>
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        DataShow.BringToFront()
    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        MonthRecord.BringToFront()
    End Sub

    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click
        DayRecord.BringToFront()
    End Sub

    Private Sub PictureBox5_Click(sender As Object, e As EventArgs) Handles PictureBox5.Click
        Setting.BringToFront()
    End Sub
End Class
