''' <summary>
''' Fills the Report_Day table of the record dataset when the form loads. The picture boxes switch
''' screens by bringing DataShow, MonthRecord, Calculation or Setting to the front.
''' </summary>
Public Class DayRecord

    Private Sub DayRecord_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Report_DayTableAdapter.Fill(Me.Eco5_RecordDataSet.Report_Day)
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        DataShow.BringToFront()
    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        MonthRecord.BringToFront()
    End Sub

    Private Sub PictureBox4_Click(sender As Object, e As EventArgs) Handles PictureBox4.Click
        Calculation.BringToFront()
    End Sub

    Private Sub PictureBox5_Click(sender As Object, e As EventArgs) Handles PictureBox5.Click
        Setting.BringToFront()
    End Sub
End Class
