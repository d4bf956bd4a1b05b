<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Setting
    Inherits System.Windows.Forms.Form

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend lets any code in the same assembly read or replace these controls. WithEvents lets a
    ''' Handles clause in any part of this Partial class bind their events. Each field holds Nothing
    ''' until some code assigns it a control, and assigning a new control moves any Handles-bound
    ''' handlers from the old instance to the new one.
    ''' </summary>
    Friend WithEvents Label149 As System.Windows.Forms.Label
    Friend WithEvents Label150 As System.Windows.Forms.Label
    Friend WithEvents Label148 As System.Windows.Forms.Label
    Friend WithEvents Label151 As System.Windows.Forms.Label
    Friend WithEvents Label152 As System.Windows.Forms.Label
    Friend WithEvents Label154 As System.Windows.Forms.Label
    Friend WithEvents Label153 As System.Windows.Forms.Label
    ''' <summary>
    ''' The Fee3_ boxes come in two groups, H0 and H1, each with exactly the suffixes S2, S5 and S6,
    ''' so code that builds these names as strings or pairs an H0 box with its H1 twin finds three
    ''' matches per group.
    ''' </summary>
    Friend WithEvents Fee3_H0_S2 As System.Windows.Forms.TextBox
    Friend WithEvents Fee3_H0_S5 As System.Windows.Forms.TextBox
    Friend WithEvents Fee3_H0_S6 As System.Windows.Forms.TextBox
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents Label155 As System.Windows.Forms.Label
    Friend WithEvents Label156 As System.Windows.Forms.Label
    Friend WithEvents Label157 As System.Windows.Forms.Label
    Friend WithEvents Label158 As System.Windows.Forms.Label
    Friend WithEvents Fee3_H1_S2 As System.Windows.Forms.TextBox
    Friend WithEvents Fee3_H1_S5 As System.Windows.Forms.TextBox
    Friend WithEvents Fee3_H1_S6 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Which labels or boxes sit inside this panel is set by what gets added to its Controls
    ''' collection, not by where the field is declared among the others.
    ''' </summary>
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    ''' <summary>
    ''' Label159 through Label193 form an unbroken run of 35 labels, and their declaration order has
    ''' no bearing on layout or tab order.
    ''' </summary>
    Friend WithEvents Label159 As System.Windows.Forms.Label
    Friend WithEvents Label160 As System.Windows.Forms.Label
    Friend WithEvents Label161 As System.Windows.Forms.Label
    Friend WithEvents Label162 As System.Windows.Forms.Label
    Friend WithEvents Label163 As System.Windows.Forms.Label
    Friend WithEvents Label164 As System.Windows.Forms.Label
    Friend WithEvents Label165 As System.Windows.Forms.Label
    Friend WithEvents Label166 As System.Windows.Forms.Label
    Friend WithEvents Label167 As System.Windows.Forms.Label
    Friend WithEvents Label168 As System.Windows.Forms.Label
    Friend WithEvents Label169 As System.Windows.Forms.Label
    Friend WithEvents Label170 As System.Windows.Forms.Label
    Friend WithEvents Label171 As System.Windows.Forms.Label
    Friend WithEvents Label172 As System.Windows.Forms.Label
    Friend WithEvents Label173 As System.Windows.Forms.Label
    Friend WithEvents Label174 As System.Windows.Forms.Label
    Friend WithEvents Label175 As System.Windows.Forms.Label
    Friend WithEvents Label176 As System.Windows.Forms.Label
    Friend WithEvents Label177 As System.Windows.Forms.Label
    Friend WithEvents Label178 As System.Windows.Forms.Label
    Friend WithEvents Label179 As System.Windows.Forms.Label
    Friend WithEvents Label180 As System.Windows.Forms.Label
    Friend WithEvents Label181 As System.Windows.Forms.Label
    Friend WithEvents Label182 As System.Windows.Forms.Label
    Friend WithEvents Label183 As System.Windows.Forms.Label
    Friend WithEvents Label184 As System.Windows.Forms.Label
    Friend WithEvents Label185 As System.Windows.Forms.Label
    Friend WithEvents Label186 As System.Windows.Forms.Label
    Friend WithEvents Label187 As System.Windows.Forms.Label
    Friend WithEvents Label188 As System.Windows.Forms.Label
    Friend WithEvents Label189 As System.Windows.Forms.Label
    Friend WithEvents Label190 As System.Windows.Forms.Label
    Friend WithEvents Label191 As System.Windows.Forms.Label
    Friend WithEvents Label192 As System.Windows.Forms.Label
    Friend WithEvents Label193 As System.Windows.Forms.Label
    ''' <summary>
    ''' The Fee4_ set has the same suffixes as the Fee3_ set above, one box per suffix.
    ''' </summary>
    Friend WithEvents Fee4_H0_S1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The H1 group has S1, S3, S4, S7 and S8_1 to S8_3, plus NS1 to NS4, NS6, NS7 and NS8_1 to
    ''' NS8_3. The H0 group has S1 and NS1 to NS4, NS6 and NS7 only, so code that pairs H0 and H1
    ''' boxes by suffix finds no H0 partner for the S3, S4, S7 or any _8 boxes. Neither group has an
    ''' S5 or NS5 box.
    ''' </summary>
    Friend WithEvents Fee4_H1_S1 As System.Windows.Forms.TextBox
    Friend WithEvents Fee4_H1_NS1 As System.Windows.Forms.TextBox
    Friend WithEvents Fee4_H1_NS2 As System.Windows.Forms.TextBox
    Friend WithEvents Fee4_H1_NS3 As System.Windows.Forms.TextBox
    Friend WithEvents Fee4_H1_NS4 As System.Windows.Forms.TextBox
    Friend WithEvents Fee4_H1_NS6 As System.Windows.Forms.TextBox
    Friend WithEvents Fee4_H1_NS8_1 As System.Windows.Forms.TextBox
    Friend WithEvents Fee4_H1_NS7 As System.Windows.Forms.TextBox
    Friend WithEvents Fee4_H1_NS8_2 As System.Windows.Forms.TextBox
    Friend WithEvents Fee4_H1_NS8_3 As System.Windows.Forms.TextBox
    Friend WithEvents Fee4_H1_S3 As System.Windows.Forms.TextBox
    Friend WithEvents Fee4_H1_S4 As System.Windows.Forms.TextBox
    Friend WithEvents Fee4_H1_S8_1 As System.Windows.Forms.TextBox
    Friend WithEvents Fee4_H1_S7 As System.Windows.Forms.TextBox
    Friend WithEvents Fee4_H1_S8_2 As System.Windows.Forms.TextBox
    Friend WithEvents Fee4_H1_S8_3 As System.Windows.Forms.TextBox
    Friend WithEvents Fee4_H0_NS1 As System.Windows.Forms.TextBox
    Friend WithEvents Fee4_H0_NS2 As System.Windows.Forms.TextBox
    Friend WithEvents Fee4_H0_NS3 As System.Windows.Forms.TextBox
    Friend WithEvents Fee4_H0_NS4 As System.Windows.Forms.TextBox
    Friend WithEvents Fee4_H0_NS6 As System.Windows.Forms.TextBox
    Friend WithEvents Fee4_H0_NS7 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Suffixes 1 and 6 each have five boxes, Off, SatHalf, Half, Normal and Memo, while suffix 2
    ''' has only Normal and Memo. Code that loops over all five prefixes for every suffix would find
    ''' no Off2, SatHalf2 or Half2 field.
    ''' </summary>
    Friend WithEvents Normal2 As System.Windows.Forms.TextBox
    Friend WithEvents Memo2 As System.Windows.Forms.TextBox
    Friend WithEvents Off6 As System.Windows.Forms.TextBox
    Friend WithEvents SatHalf6 As System.Windows.Forms.TextBox
    Friend WithEvents Half6 As System.Windows.Forms.TextBox
    Friend WithEvents Normal6 As System.Windows.Forms.TextBox
    Friend WithEvents Memo6 As System.Windows.Forms.TextBox
    Friend WithEvents Off1 As System.Windows.Forms.TextBox
    Friend WithEvents SatHalf1 As System.Windows.Forms.TextBox
    Friend WithEvents Half1 As System.Windows.Forms.TextBox
    Friend WithEvents Normal1 As System.Windows.Forms.TextBox
    Friend WithEvents Memo1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Because these buttons are WithEvents, their Click events can be wired by a Handles clause in
    ''' another part of this Partial class, and such wiring follows the field if a different Button
    ''' is assigned to it.
    ''' </summary>
    Friend WithEvents Btn_Cancel As System.Windows.Forms.Button
    Friend WithEvents Btn_Save As System.Windows.Forms.Button
    Friend WithEvents Btn_Edit As System.Windows.Forms.Button
    ''' <summary>
    ''' The PictureBox fields are declared from 5 down to 1. This order does not set their on-screen
    ''' stacking, which follows their position in a parent's Controls collection.
    ''' </summary>
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox

    ''' <summary>
    ''' Dim at class level makes this Private to the form, so other code in the assembly cannot
    ''' reach it, unlike the Friend controls. It is not WithEvents, so no Handles clause can bind to
    ''' it. It is created here, so Setting_Load can add its PowerMeter and FeeSet tables.
    ''' </summary>
    Dim db As New DataSet

End Class
