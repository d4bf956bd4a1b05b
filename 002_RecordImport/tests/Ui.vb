Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Drives the program as a user does: starts Main, clicks, answers its dialogs.</summary>
Public Module Ui
    Public Const InstallFolder As String = "示範公司\用電分析小幫手"

    ''' <summary>One thread with a message loop runs every test's windows, as the program's one UI thread does.</summary>
    Private ReadOnly UiThread As Control = StartUiThread()

    Private Function StartUiThread() As Control
        Dim Ready As New Threading.ManualResetEvent(False)
        Dim Host As Control = Nothing
        Dim Loop_ As New Threading.Thread(Sub()
                                               Host = New Control
                                               Host.CreateControl()
                                               Ready.Set()
                                               ' Application.Exit, as the install-folder check calls, ends a loop: start the next.
                                               Do
                                                   Application.Run()
                                               Loop
                                           End Sub)
        Loop_.IsBackground = True
        Loop_.SetApartmentState(Threading.ApartmentState.STA)
        Loop_.Start()
        Ready.WaitOne()
        Return Host
    End Function

    ''' <summary>Runs Action on the UI thread and hands back what it throws.</summary>
    Public Sub OnUi(ByVal Action As Action)
        Dim Failure As Exception = Nothing
        UiThread.Invoke(New MethodInvoker(Sub()
                                              Try
                                                  Action()
                                              Catch ex As Exception
                                                  Failure = ex
                                              End Try
                                          End Sub))
        If Failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(Failure).Throw()
    End Sub

    ''' <summary>Starts Main from a working folder that holds the install folder.</summary>
    Public Function StartMain() As RecordImport.Main
        Dim Work = IO.Path.Combine(IO.Path.GetTempPath(), "RecordImport.Tests")
        IO.Directory.CreateDirectory(IO.Path.Combine(Work, InstallFolder))
        Environment.CurrentDirectory = Work
        ' Mono's My.Settings read the runner's exe config, not App.config: the typed DataSet's adapters are pointed at it here.
        RecordImport.My.MySettings.Default("Eco5_RecordConnectionString") = Db.ConnectionString()
        Dim Main As New RecordImport.Main
        Main.Show()
        Return Main
    End Function

    Public Function Find(Of T As Control)(ByVal Parent As Control, ByVal Name As String) As T
        Return CType(Parent.Controls.Find(Name, True)(0), T)
    End Function

    Public Sub Click(ByVal Target As Control)
        Raise(Target, "OnClick", EventArgs.Empty)
    End Sub

    ''' <summary>Calls a control's protected On... method, as a key press or focus change does.</summary>
    Public Sub Raise(ByVal Target As Control, ByVal Method As String, ByVal e As EventArgs)
        GetType(Control).GetMethod(Method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Target, {e})
    End Sub

    ''' <summary>Runs Action; each modal window that opens meanwhile is handed to Respond.</summary>
    Public Sub WithDialogs(ByVal Action As Action, ByVal Respond As Action(Of Form))
        Dim Poll As New Timer With {.Interval = 50}
        AddHandler Poll.Tick, Sub()
                                  For Each Dialog In Application.OpenForms.Cast(Of Form).Where(Function(f) f.Modal AndAlso f.Visible).ToList()
                                      Respond(Dialog)
                                  Next
                              End Sub
        Poll.Start()
        Try
            Action()
        Finally
            Poll.Dispose()
        End Try
    End Sub

    ''' <summary>Runs Action and returns the text of each message box it shows, answering OK.</summary>
    Public Function Messages(ByVal Action As Action) As List(Of String)
        Dim Shown As New List(Of String)
        WithDialogs(Action, Sub(Box)
                                Dim Text = Box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                                If Text Is Nothing Then Return
                                Shown.Add(CStr(Text.GetValue(Box)))
                                Box.DialogResult = DialogResult.OK
                                Box.Close()
                            End Sub)
        Return Shown
    End Function
End Module

''' <summary>The test's own statements against the database, through the SQL Server stand-in.</summary>
Public Module Db
    Public Function ConnectionString() As String
        Return Configuration.ConfigurationManager.ConnectionStrings("RecordImport.My.MySettings.Eco5_RecordConnectionString").ConnectionString
    End Function

    Public Function Connection() As SqlClient.SqlConnection
        Dim cn As New SqlClient.SqlConnection(ConnectionString)
        cn.Open()
        Return cn
    End Function

    ''' <summary>Runs Sql with the values @p0, @p1, ... and returns the first column of the first row.</summary>
    Public Function Exec(ByVal Sql As String, ByVal ParamArray Values() As Object) As Object
        Using cn = Connection(), cmd As New SqlClient.SqlCommand(Sql, cn)
            For i = 0 To Values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, Values(i))
            Next
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ''' <summary>Writes one reading; the counters are cumulative kWh, W the real power.</summary>
    Public Sub Reading(ByVal MeterID As Integer, ByVal RecDate As String, ByVal Top As Integer, ByVal Half As Integer, ByVal SatHalf As Integer, ByVal Off As Integer,
                       Optional ByVal Demand As Integer = 0, Optional ByVal DemandHalf As Integer = 0, Optional ByVal DemandSatHalf As Integer = 0, Optional ByVal DemandOff As Integer = 0,
                       Optional ByVal W As Integer = 0)
        Exec("insert into MeterRecord (MeterID, RecDate, TopHour, HalfHour, SatHalfHour, OffHour, Demand, DemandHalf, DemandSatHalf, DemandOff, W, V_ar, VA, PF, Iavg, Vavg, KWh) " &
             "values (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, @p10, 0, 0, 1, 10, 220, 0)",
             MeterID, RecDate, Top, Half, SatHalf, Off, Demand, DemandHalf, DemandSatHalf, DemandOff, W)
    End Sub

    ''' <summary>Empties MeterRecord and puts the ten meters back as Eco5_Record.sql ships them, in the tests' own database Eco5_Record_Test (App.config).</summary>
    Public Sub Restore()
        Exec("delete from MeterRecord")
        For i = 1 To 10
            Exec("update PowerMeter set LoopName=@p0, OCap=0, HalfCap=0, SatHalfCap=0, OffCap=0 where MeterID=@p1", "迴路" & i, i)
        Next
    End Sub
End Module
