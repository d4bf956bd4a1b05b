
''' <summary>
''' Checks the main window as a whole: the five screens hosted in Panel1 and the data they load at
''' start, the picture-box strips that switch between them, dragging by the title strip with its
''' minimise and close buttons, and the stop when the install folder is missing. The constructor,
''' each test and Dispose run through OnUi, so every window is made and touched on the one UI
''' thread. Main stays Nothing until a test starts it, hence the check in Dispose.
''' </summary>
Public Class MainTests
    Implements IDisposable

    Private Main As RecordImport.Main

    Public Sub New()
        OnUi(Sub()
            Db.Restore()
             End Sub)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        OnUi(Sub()
            If Main IsNot Nothing Then Main.Close()
            Db.Restore()
             End Sub)
    End Sub

    ''' <summary>
    ''' The order is the strip's: PictureBox n of any screen brings Screens(n − 1) to the front, and
    ''' the start test sorts the hosted names by it.
    ''' </summary>
    Private Shared ReadOnly Screens As String() = {"DataShow", "MonthRecord", "DayRecord", "Calculation", "Setting"}

    Private Function Screen(ByVal Name As String) As Form
        Return CType(Find(Of Control)(Main, "Panel1").Controls(Name), Form)
    End Function

    <Fact>
    Public Sub StartHostsTheFiveScreensWithTheirDataAndDataShowInFront()
        OnUi(Sub()
            ' Meter 1's February 2013 is what MonthRecord's and DayRecord's adapters ask for.
            Db.Reading(1, "2013/02/04 23:00:00", 100, 50, 20, 10, W:=30)
            Db.Reading(1, "2013/02/05 01:00:00", 110, 55, 22, 15, W:=40)
            Db.Reading(1, "2013/02/05 23:00:00", 160, 70, 30, 25, W:=50)
            Main = StartMain()
            Assert.Equal("用電分析小幫手", Main.Text)
            Dim Panel1 = Find(Of Control)(Main, "Panel1")
            ' Panel1's child order is z-order, not this list's, so the names are sorted by their
            ' index in Screens first; the check fails on any missing or extra screen.
            Assert.Equal(Screens, Panel1.Controls.Cast(Of Control).Select(Function(c) c.Name).OrderBy(Function(n) Array.IndexOf(Screens, n)).ToArray())
            ' Controls(0) is the front-most child, the screen being shown.
            Assert.Equal("DataShow", Panel1.Controls(0).Name)
            Assert.True(Screen("DataShow").Visible)
            Assert.Equal(Data.ConnectionState.Closed, RecordImport.Module1.cn.State)

            ' DataShow: the readings, by meter and time.
            Dim Readings = CType(Find(Of DataGridView)(Screen("DataShow"), "DataGridView1").DataSource, Data.DataTable)
            Assert.Equal({"2013/02/04 23:00:00", "2013/02/05 01:00:00", "2013/02/05 23:00:00"}, Readings.Rows.Cast(Of Data.DataRow).Select(Function(r) CStr(r("RecDate"))).ToArray())
            ' MonthRecord: the day's last counters less the day before's last; the daily W averages.
            Dim Month = CType(Screen("MonthRecord"), RecordImport.MonthRecord).Eco5_RecordDataSet
            ' February 4th has no day before, so its top usage is its own last counter, 100; the
            ' 5th's is 160 − 100 = 60.
            Assert.Equal({100D, 160D - 100D}, Month.Report_Month.Rows.Cast(Of Data.DataRow).Select(Function(r) CDec(r("尖峰"))).ToArray())
            Assert.Equal({"2013/02/04", "2013/02/05"}, Month.Report_Month_Date.Rows.Cast(Of Data.DataRow).Select(Function(r) CStr(r("日期"))).ToArray())
            ' The 5th's W average is (40 + 50) / 2 = 45, and the 4th's single reading gives 30.
            Assert.Equal({30D, 45D}, Month.Report_Month_Date.Rows.Cast(Of Data.DataRow).Select(Function(r) CDec(r("平均值"))).ToArray())
            Assert.Equal(50D, CDec(Month.Report_Month_Date.Rows(1)("最大值")))
            ' DayRecord: February 5th's readings, by time.
            Dim Day = CType(Screen("DayRecord"), RecordImport.DayRecord).Eco5_RecordDataSet.Report_Day
            ' Only February 5th's two readings are listed; the 4th's 23:00 row is left out.
            Assert.Equal({" 01:00:00", " 23:00:00"}, Day.Rows.Cast(Of Data.DataRow).Select(Function(r) CStr(r("時間"))).ToArray())
            Assert.Equal(Day.Rows.Count, Find(Of DataGridView)(Screen("DayRecord"), "DataGridView1").Rows.Count)
            ' The Calculation screen's dataset holds the same two rows of the 5th.
            Assert.Equal(2, CType(Screen("Calculation"), RecordImport.Calculation).Eco5_RecordDataSet.Report_Day.Rows.Count)
            ' Setting: the ten meters and the six rate rows.
            Assert.Equal("迴路10", Find(Of TextBox)(Screen("Setting"), "Memo10").Text)
            Assert.Equal("7.16", Find(Of TextBox)(Screen("Setting"), "Fee4_H1_S5").Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub NavigationStripOfEachScreenBringsEachOtherScreenToTheFront()
        OnUi(Sub()
            Main = StartMain()
            Dim Panel1 = Find(Of Control)(Main, "Panel1")
            For Each Own In Screens
                For n = 1 To 5
                    Dim Box = Find(Of PictureBox)(Screen(Own), "PictureBox" & n)
                    Assert.True(Box.Width > 1 AndAlso Box.Height > 1)
                    ' Each screen is put in front before its own box is clicked, so a box with no
                    ' target still leaves the expected screen in front.
                    Screen(Own).BringToFront()
                    Click(Box)
                    ' The strip's own screen has no target: it stays in front.
                    Assert.Equal(Screens(n - 1), Panel1.Controls(0).Name)
                Next
            Next
             End Sub)
    End Sub

    <Fact>
    Public Sub TitleStripDragsTheWindowAndItsButtonsMinimiseAndClose()
        OnUi(Sub()
            Main = StartMain()
            Dim Title = Find(Of Panel)(Main, "Panel2")
            Dim Left = Main.Left, Top = Main.Top
            Raise(Title, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 10, 10, 0))
            Raise(Title, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 15, 13, 0))
            Raise(Title, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 15, 13, 0))
            ' A press at (10, 10) and a move to (15, 13) with the left button shift the window by
            ' the difference, (5, 3).
            Assert.Equal({Left + 5, Top + 3}, {Main.Left, Main.Top})
            ' Once the button is released, a move no longer drags the window.
            Raise(Title, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 30, 30, 0))
            Assert.Equal({Left + 5, Top + 3}, {Main.Left, Main.Top})
            ' Minimising needs a window manager to show: Xvfb has none, so only the click is made.
            Click(Find(Of PictureBox)(Main, "Win_Small"))
            Click(Find(Of PictureBox)(Main, "Win_Close"))
            Assert.False(Main.Visible)
             End Sub)
    End Sub

    <Fact>
    Public Sub WithoutTheInstallFolderItSaysSoAndEnds()
        OnUi(Sub()
            Dim Work = IO.Path.Combine(IO.Path.GetTempPath(), "RecordImport.Tests.NoFolder")
            ' The folder is recreated empty, so the install folder made inside it at the end of an
            ' earlier run does not carry over.
            If IO.Directory.Exists(Work) Then IO.Directory.Delete(Work, True)
            IO.Directory.CreateDirectory(Work)
            Environment.CurrentDirectory = Work
            ' A second open form shows that the whole program ends, not just Main.
            Dim Open As New Form
            Open.Show()
            RecordImport.Module1.cn.ConnectionString = ""
            Main = New RecordImport.Main
            Assert.Equal({"資料夾不存在"}, Messages(Sub() Main.Show()))
            ' The program ends: its windows close, and Main's load goes no further, to the database.
            Assert.False(Open.Visible)
            Assert.Equal("", RecordImport.Module1.cn.ConnectionString)
            IO.Directory.CreateDirectory(IO.Path.Combine(Work, InstallFolder))
            ' Once the install folder exists, UpdateACL runs without any message.
            Assert.Empty(Messages(Sub() RecordImport.Module1.UpdateACL()))
             End Sub)
    End Sub
End Class
