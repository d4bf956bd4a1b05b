''' <summary>
''' Dialog for picking a power meter: on load, each PowerMeter row labels the control named "Meter"
''' plus its MeterID. A click on any of the ten Meter controls passes that meter's number and label
''' back through module-level variables, then closes the dialog with OK.
''' </summary>
Public Class MeterSelect

    Private Sub MeterSelect_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Using cmd As New SqlClient.SqlCommand("Select * from PowerMeter", cn)
            If cn.State = ConnectionState.Closed Then
                cn.Open()
            End If
            Using dr As SqlClient.SqlDataReader = cmd.ExecuteReader
                While dr.Read
                    Me.Controls("Meter" & dr("MeterID")).text = dr("MeterID") & "－" & dr("LoopName")
                End While
            End Using
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
        End Using
    End Sub
    Private Sub Meter_Click(sender As Object, e As EventArgs) Handles Meter1.Click, Meter2.Click, Meter3.Click, Meter4.Click, Meter5.Click _
          , Meter6.Click, Meter7.Click, Meter8.Click, Meter9.Click, Meter10.Click
        If sender.name = "" Then Exit Sub
        ' Mid from position 6 skips the "Meter" prefix, so "Meter10" yields 10.
        MeterSelectID = Mid(sender.name, 6)
        MeterSelectStr = sender.text
        Me.DialogResult = DialogResult.OK
        Me.Close()

    End Sub

End Class
