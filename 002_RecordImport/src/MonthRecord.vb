''' <summary>
''' Fills the Report_Month and Report_Month_Date tables of the record dataset in turn when the form
''' loads. The picture boxes switch screens by bringing DataShow, DayRecord, Calculation or Setting
''' to the front.
''' </summary>
Public Class MonthRecord

    Private Sub MonthRecord_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Report_MonthTableAdapter.Fill(Me.Eco5_RecordDataSet.Report_Month)
        Me.Report_Month_DateTableAdapter.Fill(Me.Eco5_RecordDataSet.Report_Month_Date)
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        DataShow.BringToFront()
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
