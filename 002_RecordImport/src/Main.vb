''' <summary>
''' Hosts five screens inside Panel1 and lets the user drag the borderless window by Panel2. On
''' load, it stops if UpdateACL returns False. Otherwise it opens the shared connection cn, embeds
''' each screen as a non-top-level child, shows them all and closes cn again. The menu handlers
''' switch screens only by changing z-order, so every screen stays loaded. startmove, startx and
''' starty carry the drag state from MouseDown through MouseMove to MouseUp.
''' </summary>
Public Class Main
    Private startmove As Boolean
    Private startx, starty As Single

    Private Sub Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        If Not UpdateACL() Then Return

        With cn
            ' The connection string is looked up by its settings name in the application
            ' configuration file.
            .ConnectionString = Configuration.ConfigurationManager.ConnectionStrings("RecordImport.My.MySettings.Eco5_RecordConnectionString").ConnectionString
            .Open()
        End With

        ' Each screen is embedded in Panel1 as a child control. Mono refuses to add a form that has
        ' an MDI parent to a panel, so TopLevel is cleared instead, which embeds it the same way.
        '時間數據
        DataShow.TopLevel = False

        '月報表
        MonthRecord.TopLevel = False

        '日報表
        DayRecord.TopLevel = False

        '測試電費
        Calculation.TopLevel = False
        Setting.TopLevel = False

        '加入集合
        With Panel1.Controls
            '時間數據
            .Add(DataShow)

            '月報表
            .Add(MonthRecord)

            '日報表
            .Add(DayRecord)

            '測試電費
            .Add(Calculation)
            .Add(Setting)
        End With

        '顯示集合
        DataShow.Show()
        ' All five screens are shown at once and overlap in Panel1, so z-order alone decides which
        ' one is visible.
        MonthRecord.Show()
        DayRecord.Show()
        Calculation.Show()
        Setting.Show()

        ' Makes DataShow the first visible screen, whatever order the screens were added in.
        DataShow.BringToFront()
        cn.Close()
    End Sub

    Private Sub Main_SizeChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.SizeChanged

    End Sub

    Private Sub 用電數據ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        DataShow.BringToFront()
    End Sub

    Private Sub 電費試算ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Calculation.BringToFront()
    End Sub

    Private Sub 月報表ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MonthRecord.BringToFront()
    End Sub

    Private Sub 日報表ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        DayRecord.BringToFront()
    End Sub

    Private Sub 設定ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Setting.BringToFront()
    End Sub

    Private Sub Main_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        cn.Close()
    End Sub

    Private Sub Main_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseDown
        startmove = True
        ' e.X and e.Y are relative to Panel2, so this stores where inside the panel the pointer
        ' grabbed it.
        startx = e.X
        starty = e.Y
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub Main_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseMove
        If startmove Then
            ' The panel moves with the form, so the grab offset stays fixed: grabbed at X=10,
            ' pointer now at X=25, Left grows by 15 and the pointer is back at X=10.
            Me.Left += e.X - startx
            Me.Top += e.Y - starty
        End If
    End Sub

    Private Sub Main_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseUp
        startmove = False
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub Win_Small_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Win_Small.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub Win_Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Win_Close.Click
        Me.Close()
    End Sub
End Class
