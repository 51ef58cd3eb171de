' Keeps a large data-entry form's numeric fields consistent and writes the whole form as one row
' to an Excel workbook. TextChanged handlers recompute totals with Val, which reads the leading
' number of a box and gives 0 for empty or non-numeric text. They enforce upper bounds by showing
' a message and clearing the offending box; clearing raises TextChanged again, so any sum that
' reads that box is recomputed with 0. Check boxes copy one block of seven fields into another,
' and ComboBox8 switches GroupBox7 and a set of buttons. Button6 gathers 123 values in a fixed
' column order and drives Excel through late-bound COM to put them in row 1 of a workbook at a
' fixed path, save it and quit.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Является обязательной для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Every Handles clause below names one of these fields, which is why they are declared
    ''' WithEvents; removing WithEvents from one breaks the handler that names it.
    ''' </summary>
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox38 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox7 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox8 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox39 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox40 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox41 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox42 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox43 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox44 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox45 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox46 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox47 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox48 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox49 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox50 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox51 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox52 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox53 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox54 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox55 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox56 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox57 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox58 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox59 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox60 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox61 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox62 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox63 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox64 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox65 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox66 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox67 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox68 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox69 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox70 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox71 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox72 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox73 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox74 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox75 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox76 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox77 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox78 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox79 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox80 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox81 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox82 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox83 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox84 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox85 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox86 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox87 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox88 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox89 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox90 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox91 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox92 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox93 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Shown or hidden as a whole by ComboBox8, together with Button2, Button3 and Button5.
    ''' </summary>
    Protected WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox96 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox105 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox104 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox103 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox102 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox101 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox100 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox99 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox98 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox97 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox95 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox94 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox9 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox10 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox11 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Button4 is shown exactly when Button2, Button3 and Button5 are hidden, and the reverse;
    ''' Button6 runs the Excel export.
    ''' </summary>
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox106 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox107 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox108 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox109 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox110 As System.Windows.Forms.TextBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button

    ''' <summary>
    ''' TextBox87 is the sum of TextBox82 to TextBox85, so each of those boxes' handlers repeats the
    ''' formula. For example, 82 = "3", 83 = "", 84 = "5 " and 85 = "x" give 3 + 0 + 5 + 0 = 8.
    ''' TextBox73 pairs TextBox78 with TextBox84.
    ''' </summary>
    Private Sub TextBox84_TextChanged(sender As Object, e As EventArgs) Handles TextBox84.TextChanged
        TextBox87.Text = Val(TextBox82.Text) + Val(TextBox83.Text) + Val(TextBox84.Text) + Val(TextBox85.Text)
        TextBox73.Text = Val(TextBox78.Text) + Val(TextBox84.Text)
        ' TextBox84 may not exceed TextBox60. Val compares the values as numbers, so 9 is below
        ' 10. An empty TextBox60 counts as 0, so any positive entry is rejected until it is
        ' filled. The Clear re-enters this handler with an empty box and recomputes both sums
        ' without the rejected value.
        If Val(TextBox84.Text) > Val(TextBox60.Text) Then
            MsgBox("Значение 'Забронированно граждан, пребывающих в запасе', не может быть больше значения 'всего граждан, пребывающих в запасе'")
            TextBox84.Clear()
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as TextBox84, but the bound is TextBox66 and the paired sum is TextBox74 =
    ''' TextBox79 + TextBox85.
    ''' </summary>
    Private Sub TextBox85_TextChanged(sender As Object, e As EventArgs) Handles TextBox85.TextChanged
        TextBox87.Text = Val(TextBox82.Text) + Val(TextBox83.Text) + Val(TextBox84.Text) + Val(TextBox85.Text)
        TextBox74.Text = Val(TextBox79.Text) + Val(TextBox85.Text)
        If Val(TextBox85.Text) > Val(TextBox66.Text) Then
            MsgBox("Значение 'Забронированно граждан, пребывающих в запасе', не может быть больше значения 'всего граждан, пребывающих в запасе'")
            TextBox85.Clear()
        End If
    End Sub

    ''' <summary>
    ''' TextBox87 is recomputed here from TextBox82 to TextBox85 only, so TextBox86 itself does not
    ''' enter it. Setting TextBox75 = TextBox80 + TextBox86 runs TextBox75's handler, which checks
    ''' the new sum against TextBox98 before the bound below is tested.
    ''' </summary>
    Private Sub TextBox86_TextChanged(sender As Object, e As EventArgs) Handles TextBox86.TextChanged
        TextBox87.Text = Val(TextBox82.Text) + Val(TextBox83.Text) + Val(TextBox84.Text) + Val(TextBox85.Text)
        TextBox75.Text = Val(TextBox80.Text) + Val(TextBox86.Text)
        ' TextBox86 is bounded by TextBox85; an empty TextBox85 rejects any positive value.
        If Val(TextBox86.Text) > Val(TextBox85.Text) Then
            MsgBox("Значение из 'них водители' не может быть больше значения 'рабочие'")
            TextBox86.Clear()
        End If
    End Sub

    ''' <summary>
    ''' TextBox93 totals TextBox88 to TextBox91. All four handlers share the formula, so the total
    ''' stays current whichever box changes. TextBox92 is not a term; it is bounded by TextBox91
    ''' instead.
    ''' </summary>
    Private Sub TextBox88_TextChanged(sender As Object, e As EventArgs) Handles TextBox88.TextChanged
        TextBox93.Text = Val(TextBox88.Text) + Val(TextBox89.Text) + Val(TextBox90.Text) + Val(TextBox91.Text)
    End Sub

    Private Sub TextBox89_TextChanged(sender As Object, e As EventArgs) Handles TextBox89.TextChanged
        TextBox93.Text = Val(TextBox88.Text) + Val(TextBox89.Text) + Val(TextBox90.Text) + Val(TextBox91.Text)
    End Sub

    Private Sub TextBox90_TextChanged(sender As Object, e As EventArgs) Handles TextBox90.TextChanged
        TextBox93.Text = Val(TextBox88.Text) + Val(TextBox89.Text) + Val(TextBox90.Text) + Val(TextBox91.Text)
    End Sub

    Private Sub TextBox91_TextChanged(sender As Object, e As EventArgs) Handles TextBox91.TextChanged
        TextBox93.Text = Val(TextBox88.Text) + Val(TextBox89.Text) + Val(TextBox90.Text) + Val(TextBox91.Text)
    End Sub

    Private Sub TextBox57_TextChanged(sender As Object, e As EventArgs) Handles TextBox57.TextChanged
        ' Mirrors the numeric value rather than the text: "12abc" shows as 12, and an empty
        ' TextBox57 shows "0" instead of blank.
        TextBox105.Text = Val(TextBox57.Text)
    End Sub

    Private Sub TextBox56_TextChanged(sender As Object, e As EventArgs) Handles TextBox56.TextChanged
        ' TextBox99 mirrors TextBox56. TextBox15 = TextBox56 − TextBox70 is recomputed by this
        ' handler only when TextBox56 changes. For example, 40 and 15 give 25, while 10 and 15
        ' give −5 with no bound applied.
        TextBox99.Text = Val(TextBox56.Text)
        TextBox15.Text = Val(TextBox56.Text) - Val(TextBox70.Text)
    End Sub

    Private Sub TextBox104_TextChanged(sender As Object, e As EventArgs) Handles TextBox104.TextChanged
        ' TextBox104 may not exceed TextBox103.
        If Val(TextBox104.Text) > Val(TextBox103.Text) Then
            MsgBox("Значение из 'них водители' не может быть больше значения 'рабочие'")
            TextBox104.Clear()
        End If
    End Sub

    Private Sub TextBox98_TextChanged(sender As Object, e As EventArgs) Handles TextBox98.TextChanged
        ' Two bounds are tested in turn: TextBox97 and then TextBox104. If the first one clears
        ' the box, the second reads "" as 0 and does not fire again unless TextBox104 is negative,
        ' so one entry gives at most one message in the usual case. For example, 97 = 10, 104 = 8
        ' and 98 = 9 pass the first test and fail the second.
        If Val(TextBox98.Text) > Val(TextBox97.Text) Then
            MsgBox("Значение из 'них водители' не может быть больше значения 'рабочие'")
            TextBox98.Clear()
        End If
        If Val(TextBox98.Text) > Val(TextBox104.Text) Then
            MsgBox("Значение 'всего граждан, пребываюших в запасе,' не может быть больше значения 'всего работающих'")
            TextBox98.Clear()
        End If
    End Sub

    Private Sub TextBox92_TextChanged(sender As Object, e As EventArgs) Handles TextBox92.TextChanged
        ' TextBox92 may not exceed TextBox91, which is one of the terms of TextBox93.
        If Val(TextBox92.Text) > Val(TextBox91.Text) Then
            MsgBox("Значение из 'них водители' не может быть больше значения 'рабочие'")
            TextBox92.Clear()
        End If
    End Sub

    Private Sub ComboBox8_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox8.SelectedIndexChanged
        ' Only the two exact texts act. Any other text, including an empty one, leaves all
        ' visibility as it was.
        If ComboBox8.Text = "Да" Then
            GroupBox7.Visible = True
            Button2.Visible = True
            Button3.Visible = True
            Button5.Visible = True
            Button4.Visible = False
        End If

        If ComboBox8.Text = "Нет" Then
            GroupBox7.Visible = False
            Button2.Visible = False
            Button3.Visible = False
            Button4.Visible = True
            Button5.Visible = False
        End If
    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        ' Copies the first block of seven fields into the second, once, at the moment of checking.
        ' Unchecking undoes nothing, and later edits to the source are not followed. In Button6
        ' the blocks sit seven columns apart (indices 15–21 and 22–28). TextBox17→TextBox22 and
        ' TextBox18→TextBox21 keep each copied value in the matching column.
        If CheckBox1.Checked = True Then
            TextBox25.Text = TextBox14.Text
            ComboBox10.Text = ComboBox9.Text
            ComboBox2.Text = ComboBox1.Text
            TextBox23.Text = TextBox16.Text
            TextBox21.Text = TextBox18.Text
            TextBox22.Text = TextBox17.Text
            TextBox20.Text = TextBox19.Text
        End If

    End Sub

    Private Sub CheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox2.CheckedChanged
        ' Copies the first block into the third block, which Button6 writes at indices 29–35,
        ' fourteen columns after the first.
        If CheckBox2.Checked = True Then
            TextBox31.Text = TextBox14.Text
            ComboBox11.Text = ComboBox9.Text
            ComboBox3.Text = ComboBox1.Text
            TextBox29.Text = TextBox16.Text
            TextBox27.Text = TextBox18.Text
            TextBox28.Text = TextBox17.Text
            TextBox26.Text = TextBox19.Text
        End If
    End Sub

    Private Sub CheckBox3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox3.CheckedChanged
        ' Copies the second block into the third. Since CheckBox2 and CheckBox3 both overwrite all
        ' seven fields of the third block, whichever was checked last decides its contents.
        If CheckBox3.Checked = True Then
            TextBox31.Text = TextBox25.Text
            ComboBox11.Text = ComboBox10.Text
            ComboBox3.Text = ComboBox2.Text
            TextBox29.Text = TextBox23.Text
            TextBox27.Text = TextBox21.Text
            TextBox28.Text = TextBox22.Text
            TextBox26.Text = TextBox20.Text
        End If
    End Sub

    Private Sub TextBox106_TextChanged(sender As Object, e As EventArgs) Handles TextBox106.TextChanged
        ' Replaces whatever is typed with the sum of TextBox44, TextBox50, TextBox59 and
        ' TextBox65. The sum refreshes only when this box's own text changes, not when one of the
        ' four source boxes changes.
        TextBox106.Text = Val(TextBox44.Text) + Val(TextBox50.Text) + Val(TextBox59.Text) + Val(TextBox65.Text)
    End Sub

    Private Sub TextBox107_TextChanged(sender As Object, e As EventArgs) Handles TextBox107.TextChanged
        ' TextBox107 may not exceed TextBox98.
        If Val(TextBox107.Text) > Val(TextBox98.Text) Then
            MsgBox("Значение 'Имеют моб. предписание' не может быть больше значения 'всего граждан, пребывающих в запасе'")
            TextBox107.Clear()
        End If
    End Sub

    Private Sub TextBox75_TextChanged(sender As Object, e As EventArgs) Handles TextBox75.TextChanged
        ' TextBox75 is bounded by TextBox98, but instead of clearing itself it clears its two
        ' addends. Clearing TextBox86 runs that box's handler, which sets TextBox75 =
        ' Val(TextBox80) + 0, and TextBox80 is already empty by then. For example, 80 = 3 and 86 =
        ' 4 against 98 = 5 give 7 > 5: a message appears, both addends are cleared and TextBox75
        ' ends at 0.
        If Val(TextBox75.Text) > Val(TextBox98.Text) Then
            MsgBox("Значение 'имеют моб предписание' не может быть больше значения 'всего граждан, пребывающих в запасе'")
            TextBox80.Clear()
            TextBox86.Clear()
        End If
    End Sub

    Private Sub TextBox2_TextChanged(sender As Object, e As EventArgs) Handles TextBox2.TextChanged

    End Sub

    ''' <summary>
    ''' Writes one snapshot of the form. Each value's array index fixes its sheet column, so adding
    ''' a field means changing the array bound, the Resize width and this index list together.
    ''' Indices 1 and 13 hold DateTimePicker values rather than text.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        ' Array bounds are inclusive, so this is one row of 123 cells, matching Resize(1, 123)
        ' below. Indexes 0 to 122 map to columns A to DS.
        Dim Values(0, 122) As Object
        Values(0, 0) = TextBox1.Text
        Values(0, 1) = DateTimePicker1.Value
        Values(0, 2) = TextBox2.Text
        Values(0, 3) = TextBox3.Text
        Values(0, 4) = TextBox4.Text
        Values(0, 5) = TextBox5.Text
        Values(0, 6) = TextBox6.Text
        Values(0, 7) = TextBox7.Text
        ' The order follows the sheet's columns, not the control numbers: TextBox12 down to
        ' TextBox8 fill indices 8–12, TextBox36 comes before TextBox35, and TextBox63 down to
        ' TextBox58 fill indices 61–66.
        Values(0, 8) = TextBox12.Text
        Values(0, 9) = TextBox11.Text
        Values(0, 10) = TextBox10.Text
        Values(0, 11) = TextBox9.Text
        Values(0, 12) = TextBox8.Text
        Values(0, 13) = DateTimePicker2.Value
        Values(0, 14) = TextBox13.Text
        Values(0, 15) = TextBox14.Text
        Values(0, 16) = ComboBox9.Text
        Values(0, 17) = ComboBox1.Text
        Values(0, 18) = TextBox16.Text
        Values(0, 19) = TextBox17.Text
        Values(0, 20) = TextBox18.Text
        Values(0, 21) = TextBox19.Text
        Values(0, 22) = TextBox25.Text
        Values(0, 23) = ComboBox10.Text
        Values(0, 24) = ComboBox2.Text
        Values(0, 25) = TextBox23.Text
        Values(0, 26) = TextBox22.Text
        Values(0, 27) = TextBox21.Text
        Values(0, 28) = TextBox20.Text
        Values(0, 29) = TextBox31.Text
        Values(0, 30) = ComboBox11.Text
        Values(0, 31) = ComboBox3.Text
        Values(0, 32) = TextBox29.Text
        Values(0, 33) = TextBox28.Text
        Values(0, 34) = TextBox27.Text
        Values(0, 35) = TextBox26.Text
        Values(0, 36) = TextBox32.Text
        Values(0, 37) = TextBox33.Text
        Values(0, 38) = TextBox34.Text
        Values(0, 39) = TextBox36.Text
        Values(0, 40) = TextBox35.Text
        Values(0, 41) = ComboBox4.Text
        Values(0, 42) = ComboBox5.Text
        Values(0, 43) = TextBox37.Text
        Values(0, 44) = TextBox38.Text
        Values(0, 45) = ComboBox6.Text
        Values(0, 46) = ComboBox7.Text
        Values(0, 47) = ComboBox8.Text
        Values(0, 48) = TextBox39.Text
        Values(0, 49) = TextBox40.Text
        Values(0, 50) = TextBox41.Text
        Values(0, 51) = TextBox42.Text
        Values(0, 52) = TextBox43.Text
        Values(0, 53) = TextBox44.Text
        Values(0, 54) = TextBox45.Text
        Values(0, 55) = TextBox46.Text
        Values(0, 56) = TextBox47.Text
        Values(0, 57) = TextBox48.Text
        Values(0, 58) = TextBox49.Text
        Values(0, 59) = TextBox50.Text
        Values(0, 60) = TextBox51.Text
        Values(0, 61) = TextBox63.Text
        Values(0, 62) = TextBox62.Text
        Values(0, 63) = TextBox61.Text
        Values(0, 64) = TextBox60.Text
        Values(0, 65) = TextBox59.Text
        Values(0, 66) = TextBox58.Text
        Values(0, 67) = TextBox69.Text
        Values(0, 68) = TextBox68.Text
        Values(0, 69) = TextBox67.Text
        Values(0, 70) = TextBox66.Text
        Values(0, 71) = TextBox65.Text
        Values(0, 72) = TextBox64.Text
        Values(0, 73) = TextBox57.Text
        Values(0, 74) = TextBox56.Text
        Values(0, 75) = TextBox55.Text
        Values(0, 76) = TextBox54.Text
        Values(0, 77) = TextBox53.Text
        Values(0, 78) = TextBox52.Text
        Values(0, 79) = TextBox24.Text
        ' Derived boxes such as TextBox105, TextBox99, TextBox87, TextBox93 and TextBox15 are
        ' exported as their displayed text, so they hold whatever the handlers above last
        ' computed.
        Values(0, 80) = TextBox100.Text
        Values(0, 81) = TextBox101.Text
        Values(0, 82) = TextBox102.Text
        Values(0, 83) = TextBox103.Text
        Values(0, 84) = TextBox104.Text
        Values(0, 85) = TextBox105.Text
        Values(0, 86) = TextBox94.Text
        Values(0, 87) = TextBox95.Text
        Values(0, 88) = TextBox96.Text
        Values(0, 89) = TextBox97.Text
        Values(0, 90) = TextBox98.Text
        Values(0, 91) = TextBox99.Text
        Values(0, 92) = TextBox110.Text
        Values(0, 93) = TextBox109.Text
        Values(0, 94) = TextBox30.Text
        Values(0, 95) = TextBox108.Text
        Values(0, 96) = TextBox107.Text
        Values(0, 97) = TextBox106.Text
        Values(0, 98) = TextBox71.Text
        Values(0, 99) = TextBox72.Text
        Values(0, 100) = TextBox73.Text
        Values(0, 101) = TextBox74.Text
        Values(0, 102) = TextBox75.Text
        Values(0, 103) = TextBox70.Text
        Values(0, 104) = TextBox76.Text
        Values(0, 105) = TextBox77.Text
        Values(0, 106) = TextBox78.Text
        Values(0, 107) = TextBox79.Text
        Values(0, 108) = TextBox80.Text
        Values(0, 109) = TextBox81.Text
        Values(0, 110) = TextBox82.Text
        Values(0, 111) = TextBox83.Text
        Values(0, 112) = TextBox84.Text
        Values(0, 113) = TextBox85.Text
        Values(0, 114) = TextBox86.Text
        Values(0, 115) = TextBox87.Text
        Values(0, 116) = TextBox88.Text
        Values(0, 117) = TextBox89.Text
        Values(0, 118) = TextBox90.Text
        Values(0, 119) = TextBox91.Text
        Values(0, 120) = TextBox92.Text
        Values(0, 121) = TextBox93.Text
        Values(0, 122) = TextBox15.Text

        'Создание объекта, который будет хранить в себе объкт таблицы Exsel
        Dim oEs As Object = CreateObject("Excel.Application")
        ' CreateObject sits before the Try, so if Excel cannot be started the exception leaves
        ' before Finally, and Quit is never called on Nothing. Any COM error from opening, writing
        ' or saving propagates out of this click handler after Finally has run, because nothing
        ' here catches it.
        Try
            'Open_metod открывает файл который в нем есть
            oEs.Workbooks.Open("C:\Воинский учет Рыбинск\baza.xls")
            ' Workbooks(1) is used as the workbook just opened. ActiveSheet is whichever sheet was
            ' active when the file was last saved, not a sheet chosen by name.
            Dim oSheet As Object = oEs.Workbooks(1).ActiveSheet
            'Visible = false программно открываем Excel но его не видно а мы в нем работаем
            oEs.Visible = False
            ' Always starts at A1, so each export overwrites row 1 of that sheet rather than
            ' adding a new row.
            oSheet.Range("A1").Resize(1, 123).Value = Values
            oEs.Workbooks(1).save
            ' Close(True) saves again before closing. Quit, in Finally, ends the Excel instance started
            ' above even when a step before it fails.
            oEs.Workbooks(1).Close(True)
        Finally
            oEs.Quit
        End Try
    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged

    End Sub

    'Форма переопределяет dispose для очистки списка компонентов.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' components can be Nothing, so it is checked before use. When disposing is False, the
            ' call comes from finalization and the contained components are left alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Sits in Finally so the base Form's own cleanup still runs if components.Dispose
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
