' Lets the user switch between two stacked pages and among three fee layouts, and edit the fee
' text boxes. On load, it puts the three fee tables in the same spot and attaches the shared
' TextBox click, key-press and lost-focus handlers. It then adds two tables to db before calling
' the two bind methods. The radio buttons choose which fee table is visible. Edit and Cancel lock
' or unlock the fee text boxes and swap which buttons show, and Cancel rebinds first so unsaved
' edits are discarded.
Partial Public Class Setting
    Inherits System.Windows.Forms.Form

    Private Sub Setting_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Moving tables 1 and 2 onto table 3's location stacks all three in one place, so only the
        ' visible or front-most one shows; table 1 starts on top.
        TableLayoutPanel1.Location = TableLayoutPanel3.Location
        TableLayoutPanel2.Location = TableLayoutPanel3.Location
        TableLayoutPanel1.BringToFront()
        For Each c As Object In Panel1.Controls
            If TypeOf c Is TextBox Then
                AddHandler CType(c, TextBox).MouseClick, AddressOf TextBox_MouseClick
                ' Panel1 text boxes whose names start with "Memo" get only the click handler; a
                ' box named "MemoNote" gets one handler while "Price" gets all three.
                If (c.name).ToString.StartsWith("Memo") Then
                Else
                    AddHandler CType(c, TextBox).KeyPress, AddressOf TextBox_KeyPress
                    AddHandler CType(c, TextBox).LostFocus, AddressOf TextBox_LostFocus
                End If
            End If
        Next
        For Each c As Object In TableLayoutPanel1.Controls
            If TypeOf c Is TextBox Then
                AddHandler CType(c, TextBox).MouseClick, AddressOf TextBox_MouseClick
                AddHandler CType(c, TextBox).KeyPress, AddressOf TextBox_KeyPress
                AddHandler CType(c, TextBox).LostFocus, AddressOf TextBox_LostFocus
            End If
        Next
        For Each c As Object In TableLayoutPanel2.Controls
            If TypeOf c Is TextBox Then
                AddHandler CType(c, TextBox).MouseClick, AddressOf TextBox_MouseClick
                AddHandler CType(c, TextBox).KeyPress, AddressOf TextBox_KeyPress
                AddHandler CType(c, TextBox).LostFocus, AddressOf TextBox_LostFocus
            End If
        Next
        For Each c As Object In TableLayoutPanel3.Controls
            If TypeOf c Is TextBox Then
                AddHandler CType(c, TextBox).MouseClick, AddressOf TextBox_MouseClick
                AddHandler CType(c, TextBox).KeyPress, AddressOf TextBox_KeyPress
                AddHandler CType(c, TextBox).LostFocus, AddressOf TextBox_LostFocus
            End If
        Next
        ' The tables must exist before the bind calls below run; Load adds them by name each time,
        ' so db must not already hold tables with these names.
        db.Tables.Add("PowerMeter")
        db.Tables.Add("FeeSet")
        DataBind()
        FeeSet_DataBind()
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' Panel1 and Panel2 act as pages; bringing one to the front covers the other.
        Panel2.BringToFront()
    End Sub

    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs)
        Panel1.BringToFront()
    End Sub

    Private Sub Button6_Click(sender As System.Object, e As System.EventArgs)
        Panel2.BringToFront()
    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        Panel1.BringToFront()
    End Sub

    Private Sub FeeType2_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles FeeType4.CheckedChanged, FeeType3.CheckedChanged, FeeType2.CheckedChanged
        ' The handler does not test Checked, so it also runs for the radio button being unchecked;
        ' each case leaves exactly one of the three fee tables visible.
        Select Case sender.name
            Case "FeeType2"
                TableLayoutPanel1.BringToFront()
                TableLayoutPanel1.Visible = True
                TableLayoutPanel2.Visible = False
                TableLayoutPanel3.Visible = False
            Case "FeeType3"
                TableLayoutPanel2.BringToFront()
                TableLayoutPanel1.Visible = False
                TableLayoutPanel2.Visible = True
                TableLayoutPanel3.Visible = False
            Case "FeeType4"
                TableLayoutPanel3.BringToFront()
                TableLayoutPanel1.Visible = False
                TableLayoutPanel2.Visible = False
                TableLayoutPanel3.Visible = True
        End Select
    End Sub

    Private Sub Fee_Edit_Click(sender As System.Object, e As System.EventArgs) Handles Fee_Edit.Click
        ' Every TextBox in all three fee tables is unlocked, hidden tables included, so switching
        ' fee type mid-edit still allows editing.
        For Each c As Object In TableLayoutPanel1.Controls
            If TypeOf c Is TextBox Then
                c.readonly = False
            End If
        Next
        For Each c As Object In TableLayoutPanel2.Controls
            If TypeOf c Is TextBox Then
                c.readonly = False
            End If
        Next
        For Each c As Object In TableLayoutPanel3.Controls
            If TypeOf c Is TextBox Then
                c.readonly = False
            End If
        Next
        Fee_Edit.Visible = False
        Fee_Save.Visible = True
        Fee_Cancel.Visible = True
    End Sub

    Private Sub Fee_Cancel_Click(sender As System.Object, e As System.EventArgs) Handles Fee_Cancel.Click
        ' Rebinding comes before relocking so stored values overwrite any edits typed since Edit
        ' was pressed.
        FeeSet_DataBind()
        For Each c As Object In TableLayoutPanel1.Controls
            If TypeOf c Is TextBox Then
                c.readonly = True
            End If
        Next
        For Each c As Object In TableLayoutPanel2.Controls
            If TypeOf c Is TextBox Then
                c.readonly = True
            End If
        Next
        For Each c As Object In TableLayoutPanel3.Controls
            If TypeOf c Is TextBox Then
                c.readonly = True
            End If
        Next
        ' This restores the button state that existed before Edit was clicked.
        Fee_Edit.Visible = True
        Fee_Save.Visible = False
        Fee_Cancel.Visible = False
    End Sub

End Class
