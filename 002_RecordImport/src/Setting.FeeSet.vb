' Loads the FeeSet table into the form's shared DataSet db through the connection cn, then copies
' the first six rows into the fee text boxes by row position. Four picture-box click handlers
' choose which of four controls is drawn on top. Rows are matched to box groups only by their
' place in the ORDER BY result, so the sort order and the row count decide what each group shows.
Imports System.Threading
Imports System.Data.SqlClient
Partial Public Class Setting
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Refreshes every fee box from the database. After the fill there must be at least six rows.
    ''' With fewer, reading a missing row index throws partway through, so earlier groups are
    ''' updated and later ones keep their old text. A NULL cell likewise fails when it is turned
    ''' into a box's text.
    ''' </summary>
    Public Sub FeeSet_DataBind()
        ' Blocks the calling thread for 500 ms before the query. If this runs on the form's
        ' thread, the window cannot repaint or respond during that time.
        Thread.Sleep(500)
        ' Fill opens cn if it is closed and closes it again afterwards; a connection that is
        ' already open is left open. The Using block disposes only the adapter, not cn.
        Using FeeSet As New SqlDataAdapter("Select * from FeeSet order by ID,FeeType,SupplyType", cn)
            ' Clearing first keeps values from an earlier load out of positions 0 to 5. Without a
            ' primary key to merge on, Fill appends rows after the old ones. The FeeSet table must
            ' already exist in db, or this lookup returns Nothing and the Clear call fails.
            db.Tables("FeeSet").Clear()
            Try
                FeeSet.Fill(db, "FeeSet")
            Catch ex As Exception
                ' The table was cleared above and holds nothing to read, so the boxes are left as they are.
                MsgBox(ex.ToString)
                ' Leaving here stops the Rows(0) reads below from throwing on the empty table.
                Exit Sub
            End Try
        End Using
        ' Row 0, the first by ID, then FeeType, then SupplyType, fills the Two_High group. This
        ' group reads S1, S3, S4, S5, S7 and S8, and NS1 to NS5, NS7 and NS8; S2, S6 and NS6 are
        ' not shown for it.
        Two_High_Sum_Demand.Text = db.Tables("FeeSet").Rows(0)("S1")
        Two_High_Sum_SatHalfDemand.Text = db.Tables("FeeSet").Rows(0)("S3")
        Two_High_Sum_OffDemand.Text = db.Tables("FeeSet").Rows(0)("S4")
        Two_High_Sum_TopHour.Text = db.Tables("FeeSet").Rows(0)("S5")
        Two_High_Sum_SatHalfHour.Text = db.Tables("FeeSet").Rows(0)("S7")
        ' S8 is copied into three boxes, so all three always show the same stored value.
        Two_High_Sum_OffHour1.Text = db.Tables("FeeSet").Rows(0)("S8")
        Two_High_Sum_OffHour2.Text = db.Tables("FeeSet").Rows(0)("S8")
        Two_High_Sum_OffHour3.Text = db.Tables("FeeSet").Rows(0)("S8")
        Two_High_NS_Demand.Text = db.Tables("FeeSet").Rows(0)("NS1")
        Two_High_NS_NoSumDemand.Text = db.Tables("FeeSet").Rows(0)("NS2")
        Two_High_NS_SatHalfDemand.Text = db.Tables("FeeSet").Rows(0)("NS3")
        Two_High_NS_OffDemand.Text = db.Tables("FeeSet").Rows(0)("NS4")
        Two_High_NS_TopHour.Text = db.Tables("FeeSet").Rows(0)("NS5")
        Two_High_NS_SatHalfHour.Text = db.Tables("FeeSet").Rows(0)("NS7")
        Two_High_NS_OffHour1.Text = db.Tables("FeeSet").Rows(0)("NS8")
        Two_High_NS_OffHour2.Text = db.Tables("FeeSet").Rows(0)("NS8")
        Two_High_NS_OffHour3.Text = db.Tables("FeeSet").Rows(0)("NS8")

        ' Row 1 fills the Two_Hyper group from the same columns as row 0. If a new row sorts ahead
        ' of it, every group below shifts down by one.
        Two_Hyper_Sum_Demand.Text = db.Tables("FeeSet").Rows(1)("S1")
        Two_Hyper_Sum_SatHalfDemand.Text = db.Tables("FeeSet").Rows(1)("S3")
        Two_Hyper_Sum_OffDemand.Text = db.Tables("FeeSet").Rows(1)("S4")
        Two_Hyper_Sum_TopHour.Text = db.Tables("FeeSet").Rows(1)("S5")
        Two_Hyper_Sum_SatHalfHour.Text = db.Tables("FeeSet").Rows(1)("S7")
        Two_Hyper_Sum_OffHour1.Text = db.Tables("FeeSet").Rows(1)("S8")
        Two_Hyper_Sum_OffHour2.Text = db.Tables("FeeSet").Rows(1)("S8")
        Two_Hyper_Sum_OffHour3.Text = db.Tables("FeeSet").Rows(1)("S8")
        Two_Hyper_NS_Demand.Text = db.Tables("FeeSet").Rows(1)("NS1")
        Two_Hyper_NS_NoSumDemand.Text = db.Tables("FeeSet").Rows(1)("NS2")
        Two_Hyper_NS_SatHalfDemand.Text = db.Tables("FeeSet").Rows(1)("NS3")
        Two_Hyper_NS_OffDemand.Text = db.Tables("FeeSet").Rows(1)("NS4")
        Two_Hyper_NS_TopHour.Text = db.Tables("FeeSet").Rows(1)("NS5")
        Two_Hyper_NS_SatHalfHour.Text = db.Tables("FeeSet").Rows(1)("NS7")
        Two_Hyper_NS_OffHour1.Text = db.Tables("FeeSet").Rows(1)("NS8")
        Two_Hyper_NS_OffHour2.Text = db.Tables("FeeSet").Rows(1)("NS8")
        Two_Hyper_NS_OffHour3.Text = db.Tables("FeeSet").Rows(1)("NS8")

        ' Rows 2 to 5 fill Fee3_H0, Fee3_H1, Fee4_H0 and Fee4_H1 in that order. Each reads S1 to
        ' S8, and every NS column except NS5.
        Fee3_H0_S1.Text = db.Tables("FeeSet").Rows(2)("S1")
        Fee3_H0_S2.Text = db.Tables("FeeSet").Rows(2)("S2")
        Fee3_H0_S3.Text = db.Tables("FeeSet").Rows(2)("S3")
        Fee3_H0_S4.Text = db.Tables("FeeSet").Rows(2)("S4")
        Fee3_H0_S5.Text = db.Tables("FeeSet").Rows(2)("S5")
        Fee3_H0_S6.Text = db.Tables("FeeSet").Rows(2)("S6")
        Fee3_H0_S7.Text = db.Tables("FeeSet").Rows(2)("S7")
        Fee3_H0_S8_1.Text = db.Tables("FeeSet").Rows(2)("S8")
        Fee3_H0_S8_2.Text = db.Tables("FeeSet").Rows(2)("S8")
        Fee3_H0_S8_3.Text = db.Tables("FeeSet").Rows(2)("S8")

        Fee3_H0_NS1.Text = db.Tables("FeeSet").Rows(2)("NS1")
        Fee3_H0_NS2.Text = db.Tables("FeeSet").Rows(2)("NS2")
        Fee3_H0_NS3.Text = db.Tables("FeeSet").Rows(2)("NS3")
        Fee3_H0_NS4.Text = db.Tables("FeeSet").Rows(2)("NS4")
        Fee3_H0_NS6.Text = db.Tables("FeeSet").Rows(2)("NS6")
        Fee3_H0_NS7.Text = db.Tables("FeeSet").Rows(2)("NS7")
        ' As on the S side, NS8 goes to three boxes with identical text.
        Fee3_H0_NS8_1.Text = db.Tables("FeeSet").Rows(2)("NS8")
        Fee3_H0_NS8_2.Text = db.Tables("FeeSet").Rows(2)("NS8")
        Fee3_H0_NS8_3.Text = db.Tables("FeeSet").Rows(2)("NS8")

        ' Row 3 gives the Fee3_H1 values, using the same column layout as row 2.
        Fee3_H1_S1.Text = db.Tables("FeeSet").Rows(3)("S1")
        Fee3_H1_S2.Text = db.Tables("FeeSet").Rows(3)("S2")
        Fee3_H1_S3.Text = db.Tables("FeeSet").Rows(3)("S3")
        Fee3_H1_S4.Text = db.Tables("FeeSet").Rows(3)("S4")
        Fee3_H1_S5.Text = db.Tables("FeeSet").Rows(3)("S5")
        Fee3_H1_S6.Text = db.Tables("FeeSet").Rows(3)("S6")
        Fee3_H1_S7.Text = db.Tables("FeeSet").Rows(3)("S7")
        Fee3_H1_S8_1.Text = db.Tables("FeeSet").Rows(3)("S8")
        Fee3_H1_S8_2.Text = db.Tables("FeeSet").Rows(3)("S8")
        Fee3_H1_S8_3.Text = db.Tables("FeeSet").Rows(3)("S8")

        Fee3_H1_NS1.Text = db.Tables("FeeSet").Rows(3)("NS1")
        Fee3_H1_NS2.Text = db.Tables("FeeSet").Rows(3)("NS2")
        Fee3_H1_NS3.Text = db.Tables("FeeSet").Rows(3)("NS3")
        Fee3_H1_NS4.Text = db.Tables("FeeSet").Rows(3)("NS4")
        Fee3_H1_NS6.Text = db.Tables("FeeSet").Rows(3)("NS6")
        Fee3_H1_NS7.Text = db.Tables("FeeSet").Rows(3)("NS7")
        Fee3_H1_NS8_1.Text = db.Tables("FeeSet").Rows(3)("NS8")
        Fee3_H1_NS8_2.Text = db.Tables("FeeSet").Rows(3)("NS8")
        Fee3_H1_NS8_3.Text = db.Tables("FeeSet").Rows(3)("NS8")

        ' Row 4 gives the Fee4_H0 values.
        Fee4_H0_S1.Text = db.Tables("FeeSet").Rows(4)("S1")
        Fee4_H0_S2.Text = db.Tables("FeeSet").Rows(4)("S2")
        Fee4_H0_S3.Text = db.Tables("FeeSet").Rows(4)("S3")
        Fee4_H0_S4.Text = db.Tables("FeeSet").Rows(4)("S4")
        Fee4_H0_S5.Text = db.Tables("FeeSet").Rows(4)("S5")
        Fee4_H0_S6.Text = db.Tables("FeeSet").Rows(4)("S6")
        Fee4_H0_S7.Text = db.Tables("FeeSet").Rows(4)("S7")
        Fee4_H0_S8_1.Text = db.Tables("FeeSet").Rows(4)("S8")
        Fee4_H0_S8_2.Text = db.Tables("FeeSet").Rows(4)("S8")
        Fee4_H0_S8_3.Text = db.Tables("FeeSet").Rows(4)("S8")

        Fee4_H0_NS1.Text = db.Tables("FeeSet").Rows(4)("NS1")
        Fee4_H0_NS2.Text = db.Tables("FeeSet").Rows(4)("NS2")
        Fee4_H0_NS3.Text = db.Tables("FeeSet").Rows(4)("NS3")
        Fee4_H0_NS4.Text = db.Tables("FeeSet").Rows(4)("NS4")
        Fee4_H0_NS6.Text = db.Tables("FeeSet").Rows(4)("NS6")
        Fee4_H0_NS7.Text = db.Tables("FeeSet").Rows(4)("NS7")
        Fee4_H0_NS8_1.Text = db.Tables("FeeSet").Rows(4)("NS8")
        Fee4_H0_NS8_2.Text = db.Tables("FeeSet").Rows(4)("NS8")
        Fee4_H0_NS8_3.Text = db.Tables("FeeSet").Rows(4)("NS8")

        ' Row 5 is the last row read; any rows after it are loaded into db but never shown.
        Fee4_H1_S1.Text = db.Tables("FeeSet").Rows(5)("S1")
        Fee4_H1_S2.Text = db.Tables("FeeSet").Rows(5)("S2")
        Fee4_H1_S3.Text = db.Tables("FeeSet").Rows(5)("S3")
        Fee4_H1_S4.Text = db.Tables("FeeSet").Rows(5)("S4")
        Fee4_H1_S5.Text = db.Tables("FeeSet").Rows(5)("S5")
        Fee4_H1_S6.Text = db.Tables("FeeSet").Rows(5)("S6")
        Fee4_H1_S7.Text = db.Tables("FeeSet").Rows(5)("S7")
        Fee4_H1_S8_1.Text = db.Tables("FeeSet").Rows(5)("S8")
        Fee4_H1_S8_2.Text = db.Tables("FeeSet").Rows(5)("S8")
        Fee4_H1_S8_3.Text = db.Tables("FeeSet").Rows(5)("S8")

        Fee4_H1_NS1.Text = db.Tables("FeeSet").Rows(5)("NS1")
        Fee4_H1_NS2.Text = db.Tables("FeeSet").Rows(5)("NS2")
        Fee4_H1_NS3.Text = db.Tables("FeeSet").Rows(5)("NS3")
        Fee4_H1_NS4.Text = db.Tables("FeeSet").Rows(5)("NS4")
        Fee4_H1_NS6.Text = db.Tables("FeeSet").Rows(5)("NS6")
        Fee4_H1_NS7.Text = db.Tables("FeeSet").Rows(5)("NS7")
        Fee4_H1_NS8_1.Text = db.Tables("FeeSet").Rows(5)("NS8")
        Fee4_H1_NS8_2.Text = db.Tables("FeeSet").Rows(5)("NS8")
        Fee4_H1_NS8_3.Text = db.Tables("FeeSet").Rows(5)("NS8")

    End Sub
    ''' <summary>
    ''' BringToFront moves DataShow to the top of the z-order within its parent, so it covers
    ''' sibling controls that overlap it. The other three handlers do the same for their own
    ''' control.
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

    Private Sub PictureBox4_Click(sender As Object, e As EventArgs) Handles PictureBox4.Click
        Calculation.BringToFront()
    End Sub
End Class
