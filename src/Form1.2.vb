' Keeps the derived cells of a tally form in step as the user types. Each TextChanged handler
' reads its neighbouring boxes with Val, where blank or non-numeric text counts as 0, and writes
' the results back as text. It writes row totals across four parallel columns, column totals from
' two part boxes, and plain copies into other boxes. Writing a derived box raises that box's own
' TextChanged, so edits cascade: a change to part 42 rewrites 41, whose handler then updates 56,
' runs its limit check and copies into 94. When a check fails, the handler shows a MsgBox and
' clears inputs, and that clearing cascades the same way.
Partial Public Class Form1
    Inherits Form

    ''' <summary>
    ''' Empty handler, so clicking рег does nothing here, as with the two empty handlers below.
    ''' </summary>
    Private Sub рег_Click(sender As Object, e As EventArgs) Handles рег.Click

    End Sub

    Private Sub TextBox13_TextChanged(sender As Object, e As EventArgs) Handles TextBox13.TextChanged

    End Sub

    Private Sub Label11_Click(sender As Object, e As EventArgs) Handles Label11.Click

    End Sub

    ''' <summary>
    ''' Runs both when the user types here and when the 42 or 43 handler writes their sum into this
    ''' box. The grand total 56 is summed over all four column totals, so it is correct whichever
    ''' column changed.
    ''' </summary>
    Private Sub TextBox41_TextChanged(sender As Object, e As EventArgs) Handles TextBox41.TextChanged
        TextBox56.Text = Val(TextBox41.Text) + Val(TextBox47.Text) + Val(TextBox62.Text) + Val(TextBox68.Text)

        ' Example: 42 = 30 and 43 = 20 give 41 = 50. With 40 = 45, 50 > 45 raises the warning. A
        ' blank 40 counts as 0, so any positive reserve count fails this check until 40 is filled
        ' in.
        If Val(TextBox41.Text) > Val(TextBox40.Text) Then
            MsgBox("Значение 'всего граждан, пребываюших в запасе,' не может быть больше значения 'всего работающих'")
            ' Clears the two parts rather than 41 itself. Each Clear re-enters the TextBox42 or
            ' TextBox43 handler, which rewrites 41 as their sum, so 41 reaches 0 once both are
            ' blank.
            TextBox42.Clear()
            TextBox43.Clear()
        End If
        ' The copy runs after the check and re-reads 41, so 94 receives the value left after any
        ' clearing.
        TextBox94.Text = Val(TextBox41.Text)
    End Sub

    ''' <summary>
    ''' Second column, same scheme: the parts are 48 and 49, the limit is 46, and the copy goes to
    ''' 95.
    ''' </summary>
    Private Sub TextBox47_TextChanged(sender As Object, e As EventArgs) Handles TextBox47.TextChanged
        TextBox56.Text = Val(TextBox41.Text) + Val(TextBox47.Text) + Val(TextBox62.Text) + Val(TextBox68.Text)

        If Val(TextBox47.Text) > Val(TextBox46.Text) Then
            MsgBox("Значение 'всего граждан, пребываюших в запасе,' не может быть больше значения 'всего работающих'")
            TextBox48.Clear()
            TextBox49.Clear()
        End If

        TextBox95.Text = Val(TextBox47.Text)
    End Sub

    ''' <summary>
    ''' Third column: the parts are 61 and 60, the limit is 63, and the copy goes to 96.
    ''' </summary>
    Private Sub TextBox62_TextChanged(sender As Object, e As EventArgs) Handles TextBox62.TextChanged
        TextBox56.Text = Val(TextBox41.Text) + Val(TextBox47.Text) + Val(TextBox62.Text) + Val(TextBox68.Text)

        If Val(TextBox62.Text) > Val(TextBox63.Text) Then
            MsgBox("Значение 'всего граждан, пребываюших в запасе,' не может быть больше значения 'всего работающих'")
            TextBox61.Clear()
            TextBox60.Clear()
        End If

        TextBox96.Text = Val(TextBox62.Text)
    End Sub

    ''' <summary>
    ''' Fourth column: the parts are 67 and 66, the limit is 69, and the copy goes to 97.
    ''' </summary>
    Private Sub TextBox68_TextChanged(sender As Object, e As EventArgs) Handles TextBox68.TextChanged
        TextBox56.Text = Val(TextBox41.Text) + Val(TextBox47.Text) + Val(TextBox62.Text) + Val(TextBox68.Text)

        If Val(TextBox68.Text) > Val(TextBox69.Text) Then
            MsgBox("Значение 'всего граждан, пребываюших в запасе,' не может быть больше значения 'всего работающих'")
            TextBox67.Clear()
            TextBox66.Clear()
        End If

        TextBox97.Text = Val(TextBox68.Text)
    End Sub

    ''' <summary>
    ''' Each part handler updates two totals. One runs across the row (55 for boxes 42, 48, 61 and
    ''' 67) and one runs down the column (41 = 42 + 43). Writing the column total triggers that
    ''' total's handler, so its limit check and copy follow.
    ''' </summary>
    Private Sub TextBox42_TextChanged(sender As Object, e As EventArgs) Handles TextBox42.TextChanged
        TextBox55.Text = Val(TextBox42.Text) + Val(TextBox48.Text) + Val(TextBox61.Text) + Val(TextBox67.Text)
        TextBox41.Text = Val(TextBox42.Text) + Val(TextBox43.Text)
    End Sub

    Private Sub TextBox48_TextChanged(sender As Object, e As EventArgs) Handles TextBox48.TextChanged
        TextBox55.Text = Val(TextBox42.Text) + Val(TextBox48.Text) + Val(TextBox61.Text) + Val(TextBox67.Text)
        TextBox47.Text = Val(TextBox48.Text) + Val(TextBox49.Text)
    End Sub

    Private Sub TextBox61_TextChanged(sender As Object, e As EventArgs) Handles TextBox61.TextChanged
        TextBox55.Text = Val(TextBox42.Text) + Val(TextBox48.Text) + Val(TextBox61.Text) + Val(TextBox67.Text)
        TextBox62.Text = Val(TextBox61.Text) + Val(TextBox60.Text)
    End Sub

    Private Sub TextBox67_TextChanged(sender As Object, e As EventArgs) Handles TextBox67.TextChanged
        TextBox55.Text = Val(TextBox42.Text) + Val(TextBox48.Text) + Val(TextBox61.Text) + Val(TextBox67.Text)
        TextBox68.Text = Val(TextBox67.Text) + Val(TextBox66.Text)
    End Sub

    ''' <summary>
    ''' Second part row, which sums into 54. The column total is rebuilt from both parts, so editing
    ''' either part gives the same 41.
    ''' </summary>
    Private Sub TextBox43_TextChanged(sender As Object, e As EventArgs) Handles TextBox43.TextChanged
        TextBox54.Text = Val(TextBox43.Text) + Val(TextBox49.Text) + Val(TextBox60.Text) + Val(TextBox66.Text)
        TextBox41.Text = Val(TextBox42.Text) + Val(TextBox43.Text)
    End Sub

    Private Sub TextBox49_TextChanged(sender As Object, e As EventArgs) Handles TextBox49.TextChanged
        TextBox54.Text = Val(TextBox43.Text) + Val(TextBox49.Text) + Val(TextBox60.Text) + Val(TextBox66.Text)
        TextBox47.Text = Val(TextBox48.Text) + Val(TextBox49.Text)
    End Sub

    Private Sub TextBox60_TextChanged(sender As Object, e As EventArgs) Handles TextBox60.TextChanged
        TextBox54.Text = Val(TextBox43.Text) + Val(TextBox49.Text) + Val(TextBox60.Text) + Val(TextBox66.Text)
        TextBox62.Text = Val(TextBox61.Text) + Val(TextBox60.Text)
    End Sub

    Private Sub TextBox66_TextChanged(sender As Object, e As EventArgs) Handles TextBox66.TextChanged
        TextBox54.Text = Val(TextBox43.Text) + Val(TextBox49.Text) + Val(TextBox60.Text) + Val(TextBox66.Text)
        TextBox68.Text = Val(TextBox67.Text) + Val(TextBox66.Text)
    End Sub

    ''' <summary>
    ''' Both 53 and 106 receive the same four-column sum of this row, and 110 receives a copy of
    ''' this column's value.
    ''' </summary>
    Private Sub TextBox44_TextChanged(sender As Object, e As EventArgs) Handles TextBox44.TextChanged
        TextBox53.Text = Val(TextBox44.Text) + Val(TextBox50.Text) + Val(TextBox59.Text) + Val(TextBox65.Text)
        TextBox110.Text = Val(TextBox44.Text)

        TextBox106.Text = Val(TextBox44.Text) + Val(TextBox50.Text) + Val(TextBox59.Text) + Val(TextBox65.Text)

        ' Compares against the derived reserve total 41. Lowering 42 or 43 later does not re-run
        ' this check, because the 41 handler never reads 44. Clearing 44 re-enters this handler
        ' with 0, which passes and resets 53, 106 and 110.
        If Val(TextBox44.Text) > Val(TextBox41.Text) Then
            MsgBox("Значение 'имеют моб предписание' не может быть больше значения 'всего граждан, пребывающих в запасе'")
            TextBox44.Clear()
        End If
    End Sub

    ''' <summary>
    ''' Second column of the same row: the copy goes to 109 and the limit is 47.
    ''' </summary>
    Private Sub TextBox50_TextChanged(sender As Object, e As EventArgs) Handles TextBox50.TextChanged
        TextBox53.Text = Val(TextBox44.Text) + Val(TextBox50.Text) + Val(TextBox59.Text) + Val(TextBox65.Text)
        TextBox109.Text = Val(TextBox50.Text)

        TextBox106.Text = Val(TextBox44.Text) + Val(TextBox50.Text) + Val(TextBox59.Text) + Val(TextBox65.Text)

        If Val(TextBox50.Text) > Val(TextBox47.Text) Then
            MsgBox("Значение 'имеют моб предписание' не может быть больше значения 'всего граждан, пребывающих в запасе'")
            TextBox50.Clear()
        End If
    End Sub

    ''' <summary>
    ''' Third column: the copy goes to TextBox30 and the limit is 62.
    ''' </summary>
    Private Sub TextBox59_TextChanged(sender As Object, e As EventArgs) Handles TextBox59.TextChanged
        TextBox53.Text = Val(TextBox44.Text) + Val(TextBox50.Text) + Val(TextBox59.Text) + Val(TextBox65.Text)
        TextBox30.Text = Val(TextBox59.Text)

        TextBox106.Text = Val(TextBox44.Text) + Val(TextBox50.Text) + Val(TextBox59.Text) + Val(TextBox65.Text)

        If Val(TextBox59.Text) > Val(TextBox62.Text) Then
            MsgBox("Значение 'имеют моб предписание' не может быть больше значения 'всего граждан, пребывающих в запасе'")
            TextBox59.Clear()
        End If
    End Sub

    ''' <summary>
    ''' Fourth column: the copy goes to 108 and the limit is 68.
    ''' </summary>
    Private Sub TextBox65_TextChanged(sender As Object, e As EventArgs) Handles TextBox65.TextChanged
        TextBox53.Text = Val(TextBox44.Text) + Val(TextBox50.Text) + Val(TextBox59.Text) + Val(TextBox65.Text)
        TextBox108.Text = Val(TextBox65.Text)

        TextBox106.Text = Val(TextBox44.Text) + Val(TextBox50.Text) + Val(TextBox59.Text) + Val(TextBox65.Text)

        If Val(TextBox65.Text) > Val(TextBox68.Text) Then
            MsgBox("Значение 'имеют моб предписание' не может быть больше значения 'всего граждан, пребывающих в запасе'")
            TextBox65.Clear()
        End If
    End Sub

    ''' <summary>
    ''' These four handlers only keep 52 equal to the sum of 45, 51, 58 and 64, with no limit check
    ''' or copy.
    ''' </summary>
    Private Sub TextBox45_TextChanged(sender As Object, e As EventArgs) Handles TextBox45.TextChanged
        TextBox52.Text = Val(TextBox45.Text) + Val(TextBox51.Text) + Val(TextBox58.Text) + Val(TextBox64.Text)
    End Sub

    Private Sub TextBox51_TextChanged(sender As Object, e As EventArgs) Handles TextBox51.TextChanged
        TextBox52.Text = Val(TextBox45.Text) + Val(TextBox51.Text) + Val(TextBox58.Text) + Val(TextBox64.Text)
    End Sub

    Private Sub TextBox58_TextChanged(sender As Object, e As EventArgs) Handles TextBox58.TextChanged
        TextBox52.Text = Val(TextBox45.Text) + Val(TextBox51.Text) + Val(TextBox58.Text) + Val(TextBox64.Text)
    End Sub

    Private Sub TextBox64_TextChanged(sender As Object, e As EventArgs) Handles TextBox64.TextChanged
        TextBox52.Text = Val(TextBox45.Text) + Val(TextBox51.Text) + Val(TextBox58.Text) + Val(TextBox64.Text)
    End Sub

    ''' <summary>
    ''' The total-workers row sums into 57 and copies each column into 100 to 103. The reserve
    ''' handlers read these boxes as limits, but editing a worker count does not re-run those
    ''' checks.
    ''' </summary>
    Private Sub TextBox40_TextChanged(sender As Object, e As EventArgs) Handles TextBox40.TextChanged
        TextBox57.Text = Val(TextBox40.Text) + Val(TextBox46.Text) + Val(TextBox63.Text) + Val(TextBox69.Text)
        TextBox100.Text = Val(TextBox40.Text)
    End Sub

    Private Sub TextBox46_TextChanged(sender As Object, e As EventArgs) Handles TextBox46.TextChanged
        TextBox57.Text = Val(TextBox40.Text) + Val(TextBox46.Text) + Val(TextBox63.Text) + Val(TextBox69.Text)
        TextBox101.Text = Val(TextBox46.Text)
    End Sub

    Private Sub TextBox63_TextChanged(sender As Object, e As EventArgs) Handles TextBox63.TextChanged
        TextBox57.Text = Val(TextBox40.Text) + Val(TextBox46.Text) + Val(TextBox63.Text) + Val(TextBox69.Text)
        TextBox102.Text = Val(TextBox63.Text)
    End Sub

    Private Sub TextBox69_TextChanged(sender As Object, e As EventArgs) Handles TextBox69.TextChanged
        TextBox57.Text = Val(TextBox40.Text) + Val(TextBox46.Text) + Val(TextBox63.Text) + Val(TextBox69.Text)
        TextBox103.Text = Val(TextBox69.Text)

    End Sub

    ''' <summary>
    ''' These four handlers keep 70 equal to 71 + 72 + 73 + 74. The reservation handlers below write
    ''' 71 to 74, so 70 follows edits made there as well.
    ''' </summary>
    Private Sub TextBox71_TextChanged(sender As Object, e As EventArgs) Handles TextBox71.TextChanged
        TextBox70.Text = Val(TextBox71.Text) + Val(TextBox72.Text) + Val(TextBox73.Text) + Val(TextBox74.Text)
    End Sub

    Private Sub TextBox72_TextChanged(sender As Object, e As EventArgs) Handles TextBox72.TextChanged
        TextBox70.Text = Val(TextBox71.Text) + Val(TextBox72.Text) + Val(TextBox73.Text) + Val(TextBox74.Text)
    End Sub

    Private Sub TextBox73_TextChanged(sender As Object, e As EventArgs) Handles TextBox73.TextChanged
        TextBox70.Text = Val(TextBox71.Text) + Val(TextBox72.Text) + Val(TextBox73.Text) + Val(TextBox74.Text)
    End Sub

    Private Sub TextBox74_TextChanged(sender As Object, e As EventArgs) Handles TextBox74.TextChanged
        TextBox70.Text = Val(TextBox71.Text) + Val(TextBox72.Text) + Val(TextBox73.Text) + Val(TextBox74.Text)
    End Sub

    ''' <summary>
    ''' Reserved citizens, first part row: 81 sums 76 to 79, and 71 = 76 + 82 joins this column's
    ''' two parts. The limit is 42, the matching reserve part, not the column total 41.
    ''' </summary>
    Private Sub TextBox76_TextChanged(sender As Object, e As EventArgs) Handles TextBox76.TextChanged
        TextBox81.Text = Val(TextBox76.Text) + Val(TextBox77.Text) + Val(TextBox78.Text) + Val(TextBox79.Text)
        TextBox71.Text = Val(TextBox76.Text) + Val(TextBox82.Text)

        ' Example: with 42 = 30, entering 76 = 35 shows the warning and clears 76. Clearing
        ' re-enters this handler with 0, which resets 81 and 71 to exclude it.
        If Val(TextBox76.Text) > Val(TextBox42.Text) Then
            MsgBox("Значение 'Забронированно граждан, пребывающих в запасе', не может быть больше значения 'всего граждан, пребывающих в запасе'")
            TextBox76.Clear()
        End If
    End Sub

    ''' <summary>
    ''' Column two: 77 is limited by 48 and feeds 72 together with 83.
    ''' </summary>
    Private Sub TextBox77_TextChanged(sender As Object, e As EventArgs) Handles TextBox77.TextChanged
        TextBox81.Text = Val(TextBox76.Text) + Val(TextBox77.Text) + Val(TextBox78.Text) + Val(TextBox79.Text)
        TextBox72.Text = Val(TextBox77.Text) + Val(TextBox83.Text)

        If Val(TextBox77.Text) > Val(TextBox48.Text) Then
            MsgBox("Значение 'Забронированно граждан, пребывающих в запасе', не может быть больше значения 'всего граждан, пребывающих в запасе'")
            TextBox77.Clear()
        End If
    End Sub

    ''' <summary>
    ''' Column three: 78 is limited by 61 and feeds 73 together with 84.
    ''' </summary>
    Private Sub TextBox78_TextChanged(sender As Object, e As EventArgs) Handles TextBox78.TextChanged
        TextBox81.Text = Val(TextBox76.Text) + Val(TextBox77.Text) + Val(TextBox78.Text) + Val(TextBox79.Text)
        TextBox73.Text = Val(TextBox78.Text) + Val(TextBox84.Text)

        If Val(TextBox78.Text) > Val(TextBox61.Text) Then
            MsgBox("Значение 'Забронированно граждан, пребывающих в запасе', не может быть больше значения 'всего граждан, пребывающих в запасе'")
            TextBox78.Clear()
        End If
    End Sub

    ''' <summary>
    ''' Column four: 79 is limited by 67 and feeds 74 together with 85. The 80 handler also reads 79
    ''' as its own limit.
    ''' </summary>
    Private Sub TextBox79_TextChanged(sender As Object, e As EventArgs) Handles TextBox79.TextChanged
        TextBox81.Text = Val(TextBox76.Text) + Val(TextBox77.Text) + Val(TextBox78.Text) + Val(TextBox79.Text)
        TextBox74.Text = Val(TextBox79.Text) + Val(TextBox85.Text)

        If Val(TextBox79.Text) > Val(TextBox67.Text) Then
            MsgBox("Значение 'Забронированно граждан, пребывающих в запасе', не может быть больше значения 'всего граждан, пребывающих в запасе'")
            TextBox79.Clear()
        End If
    End Sub

    ''' <summary>
    ''' 80 is not one of the boxes in the 81 sum this handler recomputes; it only feeds 75 together
    ''' with 86. Its limit is 79 from the same block, so lowering 79 afterwards does not re-check
    ''' 80.
    ''' </summary>
    Private Sub TextBox80_TextChanged(sender As Object, e As EventArgs) Handles TextBox80.TextChanged
        TextBox81.Text = Val(TextBox76.Text) + Val(TextBox77.Text) + Val(TextBox78.Text) + Val(TextBox79.Text)
        TextBox75.Text = Val(TextBox80.Text) + Val(TextBox86.Text)

        If Val(TextBox80.Text) > Val(TextBox79.Text) Then
            MsgBox("Значение из 'них водители' не может быть больше значения 'рабочие'")
            TextBox80.Clear()
        End If
    End Sub

    ''' <summary>
    ''' Second reserved row: 87 sums 82 to 85, and 71 is rebuilt as 76 + 82 so either part edit
    ''' gives the same total. The limit is 43.
    ''' </summary>
    Private Sub TextBox82_TextChanged(sender As Object, e As EventArgs) Handles TextBox82.TextChanged
        TextBox87.Text = Val(TextBox82.Text) + Val(TextBox83.Text) + Val(TextBox84.Text) + Val(TextBox85.Text)
        TextBox71.Text = Val(TextBox76.Text) + Val(TextBox82.Text)

        If Val(TextBox82.Text) > Val(TextBox43.Text) Then
            MsgBox("Значение 'Забронированно граждан, пребывающих в запасе', не может быть больше значения 'всего граждан, пребывающих в запасе'")
            TextBox82.Clear()
        End If
    End Sub

    ''' <summary>
    ''' 83 is limited by 49 and feeds 72 together with 77. Clearing it re-enters this handler with
    ''' 0.
    ''' </summary>
    Private Sub TextBox83_TextChanged(sender As Object, e As EventArgs) Handles TextBox83.TextChanged
        TextBox87.Text = Val(TextBox82.Text) + Val(TextBox83.Text) + Val(TextBox84.Text) + Val(TextBox85.Text)
        TextBox72.Text = Val(TextBox77.Text) + Val(TextBox83.Text)

        If Val(TextBox83.Text) > Val(TextBox49.Text) Then
            MsgBox("Значение 'Забронированно граждан, пребывающих в запасе', не может быть больше значения 'всего граждан, пребывающих в запасе'")
            TextBox83.Clear()
        End If
    End Sub


End Class
