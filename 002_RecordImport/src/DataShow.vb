''' <summary>
''' Loads every MeterRecord row, sorted by meter and then by date, into the shared RecordTable and
''' binds it to the grid. The table is cleared before Fill so that loading again does not duplicate
''' rows. The picture boxes switch screens by bringing MonthRecord, DayRecord, Calculation or
''' Setting to the front.
''' </summary>
Public Class DataShow

    Private Sub DataShow_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The readings of every meter, by meter and time.
        SearchSQL = "Select * from MeterRecord order by MeterID,RecDate"
        Using Adp As New SqlClient.SqlDataAdapter(SearchSQL, cn)
            RecordTable.Clear()
            Adp.Fill(RecordTable)
        End Using
        DataGridView1.DataSource = RecordTable
    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        MonthRecord.BringToFront()
    End Sub

    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click
        DayRecord.BringToFront()
    End Sub

    Private Sub PictureBox4_Click(sender As Object, e As EventArgs) Handles PictureBox4.Click
        Calculation.BringToFront()
    End Sub

    Private Sub PictureBox5_Click(sender As Object, e As EventArgs) Handles PictureBox5.Click
        Setting.BringToFront()
    End Sub
End Class
