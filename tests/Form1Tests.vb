<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class Form1Tests

    ''' <summary>
    ''' Each space-separated "N=value" pair names TextBoxN and its expected text. A pair such as
    ''' "42=" splits to an empty second part, so it asserts that the box was cleared.
    ''' </summary>
    Private Shared Sub AssertBoxes(W As Window, Expected As String)
        For Each Pair In Expected.Split(" "c)
            Dim Parts = Pair.Split("="c)
            Assert.True(Parts(1) = W.Box(CInt(Parts(0))).Text, $"TextBox{Parts(0)}: expected '{Parts(1)}', got '{W.Box(CInt(Parts(0))).Text}'")
        Next
    End Sub

    <Fact>
    Public Sub StartOpensForm1WithEveryControlPlacedAndCaptioned()
        ' The assembly's entry point must be declared on Form1, so these tests open the same form
        ' the program starts with.
        Assert.Equal(GetType(Form1), GetType(Form1).Assembly.EntryPoint.DeclaringType)
        Using W As New Window()
            Assert.Equal("Воинский учет", W.Form.Text)
            ' Walks every private instance field of Form1. Fields of non-Control types are
            ' skipped, but a Control-typed field still Nothing fails the next assertion.
            For Each Field In GetType(Form1).GetFields(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
                Dim Item = TryCast(Field.GetValue(W.Form), Control)
                If Item Is Nothing AndAlso Not GetType(Control).IsAssignableFrom(Field.FieldType) Then Continue For
                Assert.True(Item IsNot Nothing AndAlso Item.Parent IsNot Nothing, Field.Name & " is not on the form")
                ' Every control must fit inside a 1280×1024 screen.
                Assert.True(Item.Right <= 1280 AndAlso Item.Bottom <= 1024, Field.Name & " is off the screen")
                If TypeOf Item Is Label OrElse TypeOf Item Is ButtonBase OrElse TypeOf Item Is GroupBox Then
                    Assert.False(String.IsNullOrEmpty(Item.Text), Field.Name & " has no caption")
                End If
            Next
            Assert.Equal("Рег. №", W.Form.рег.Text)
            Assert.Equal("Сохранить", W.Form.Button6.Text)
            Assert.Equal("Сводные сведения", W.Box(94).Parent.Text)
            ' Index 0 is "Да" and index 1 is "Нет"; the reservation test below relies on this
            ' order.
            Assert.Equal({"Да", "Нет"}, W.Form.ComboBox8.Items.Cast(Of String)())
        End Using
    End Sub

    <Fact>
    Public Sub CountsTotalAsTheyAreTyped()
        Using W As New Window()
            ' Typed in this order, each total is checked against sums of its parts. For example,
            ' 41=6 is 42+43 (1+5), 57=100 is 40+46+63+69 (10+20+30+40), and 56=36 is 41+47+62+68
            ' (6+8+10+12).
            W.Type("40=10 46=20 63=30 69=40 42=1 43=5 48=2 49=6 61=3 60=7 67=4 66=8 44=1 50=1 59=2 65=3 45=1 51=2 58=3 64=4")
            AssertBoxes(W, "41=6 47=8 62=10 68=12 57=100 56=36 55=10 54=26 53=7 52=10 15=36 " &
                           "100=10 101=20 102=30 103=40 105=100 94=6 95=8 96=10 97=12 99=36 110=1 109=1 30=2 108=3 106=7")
            ' No limit is crossed here, so the Window timer must have closed no message box.
            Assert.Empty(W.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub ReserveOverStaffIsRefusedAndItsPartsCleared()
        Using W As New Window()
            ' 42+43 is 3+4=7, which exceeds 40=5. Typing 43 triggers the refusal, and the boxes
            ' derived from it fall back to 0.
            W.Type("40=5 42=3 43=4")
            ' Window's timer reads this text from the open message box's msgbox_text field and
            ' closes the box.
            Assert.Equal({"Значение 'всего граждан, пребываюших в запасе,' не может быть больше значения 'всего работающих'"}, W.Messages)
            AssertBoxes(W, "42= 43= 41=0 94=0 56=0")
        End Using
    End Sub

    <Theory>
    <InlineData("40=9 42=2 44=3", "44=", "моб предписание")>
    <InlineData("46=9 48=2 49=2 50=5", "50=", "моб предписание")>
    <InlineData("63=9 61=2 59=3", "59=", "моб предписание")>
    <InlineData("69=9 66=2 65=3", "65=", "моб предписание")>
    <InlineData("46=9 48=2 77=3", "77=", "Забронированно")>
    <InlineData("63=9 61=2 78=3", "78=", "Забронированно")>
    <InlineData("63=9 60=2 84=3", "84=", "Забронированно")>
    <InlineData("69=9 67=3 104=9 98=3 79=2 80=3", "80= 75=0", "водители")>
    <InlineData("69=9 67=3 66=3 104=9 98=3 85=2 86=3", "86= 75=0", "водители")>
    <InlineData("91=2 92=3", "92=", "водители")>
    <InlineData("69=4 104=5", "104=", "водители")>
    <InlineData("69=9 67=3 104=5 98=4", "98=", "водители")>
    <InlineData("69=9 67=3 104=1 98=2", "98=", "всего работающих")>
    <InlineData("69=9 67=3 104=9 98=2 107=3", "107=", "Имеют моб. предписание")>
    <InlineData("69=9 67=3 66=3 104=9 98=3 79=2 85=2 80=2 86=2", "80= 86= 75=0", "имеют моб предписание")>
    Public Sub EachLimitRefusesACountOverIt(Steps As String, Cleared As String, Message As String)
        Using W As New Window()
            W.Type(Steps)
            ' Exactly one refusal is expected, so the steps before the last one must stay within
            ' every limit.
            Assert.Single(W.Messages)
            Assert.Contains(Message, W.Messages(0))
            AssertBoxes(W, Cleared)
        End Using
    End Sub

    <Fact>
    Public Sub BookingCountsTotal()
        Using W As New Window()
            ' Booking totals: 81=10 is 76+77+78+79, 87=4 is 82+83+84+85, and 70=14 is 81+87. Each
            ' of 71 to 75 pairs one column from each group, for example 74=5 from 79+85.
            W.Type("40=20 46=20 63=20 69=20 42=5 43=5 48=5 49=5 61=5 60=5 67=5 66=5 104=5 98=5 76=1 77=2 78=3 79=4 82=1 83=1 84=1 85=1 80=1 86=1 88=1 89=2 90=3 91=4")
            AssertBoxes(W, "81=10 87=4 71=2 72=3 73=4 74=5 75=2 70=14 93=10")
            Assert.Empty(W.Messages)
            ' Raising 43 from 5 to 6 lifts 56 from 40 to 41, which shows that totals are
            ' recomputed on later edits too.
            W.Type("43=6")
            AssertBoxes(W, "56=41 15=27")
        End Using
    End Sub

    <Fact>
    Public Sub ReservationChoiceShowsAndHidesTheSummaryAndButtons()
        Using W As New Window()
            With W.Form
                ' Choosing "Нет" hides the summary group and every button except Button4; choosing
                ' "Да" reverses that.
                .ComboBox8.SelectedIndex = 1
                Assert.Equal({False, False, False, True, False}, {W.Box(94).Parent.Visible, .Button2.Visible, .Button3.Visible, .Button4.Visible, .Button5.Visible})
                .ComboBox8.SelectedIndex = 0
                Assert.Equal({True, True, True, False, True}, {W.Box(94).Parent.Visible, .Button2.Visible, .Button3.Visible, .Button4.Visible, .Button5.Visible})
            End With
        End Using
    End Sub

    <Fact>
    Public Sub AddressCheckBoxesCopyTheAddress()
        Using W As New Window()
            With W.Form
                W.Type("14=150000 16=Ленина 17=1 18=2 19=3")
                .ComboBox9.Text = "Ярославская"
                .ComboBox1.Text = "Рыбинск"
                ' CheckBox1 copies the first address into the second set of boxes, and CheckBox2
                ' copies it into the third set.
                .CheckBox1.Checked = True
                Assert.Equal({"150000", "Ярославская", "Рыбинск", "Ленина", "1", "2", "3"}, { .TextBox25.Text, .ComboBox10.Text, .ComboBox2.Text, .TextBox23.Text, .TextBox22.Text, .TextBox21.Text, .TextBox20.Text})
                .CheckBox2.Checked = True
                Assert.Equal({"150000", "Ярославская", "Рыбинск", "Ленина", "1", "2", "3"}, { .TextBox31.Text, .ComboBox11.Text, .ComboBox3.Text, .TextBox29.Text, .TextBox28.Text, .TextBox27.Text, .TextBox26.Text})
                W.Type("25=152900 23=Мира 22=5 21=6 20=7")
                .ComboBox2.Text = "Углич"
                ' CheckBox3 copies the second address, including the edited city, into the third
                ' set; the region stays as it was already copied.
                .CheckBox3.Checked = True
                Assert.Equal({"152900", "Ярославская", "Углич", "Мира", "5", "6", "7"}, { .TextBox31.Text, .ComboBox11.Text, .ComboBox3.Text, .TextBox29.Text, .TextBox28.Text, .TextBox27.Text, .TextBox26.Text})
            End With
        End Using
    End Sub

    <Fact>
    Public Sub SaveWritesTheCardIntoTheFirstRowOfTheBase()
        ' A fresh Guid makes sure the first cell read back comes from this run and not from an
        ' earlier one.
        Dim Number = Guid.NewGuid().ToString()
        Using W As New Window()
            W.Type("40=10 42=3 43=4 76=2")
            W.Form.TextBox1.Text = Number
            W.Form.TextBox2.Text = "ООО Ромашка"
            W.Form.DateTimePicker1.Value = New Date(2026, 3, 4)
            W.Form.Button6.PerformClick()
        End Using
        ' Off Windows, Workbook.LocalPath maps a C:\ path onto the program folder, so the file is
        ' read back from there.
        Dim Base = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Воинский учет Рыбинск", "baza.xls")
        Using File = IO.File.OpenRead(Base)
            Dim Row = New NPOI.HSSF.UserModel.HSSFWorkbook(File).GetSheetAt(0).GetRow(0)
            Assert.Equal(Number, Row.GetCell(0).StringCellValue)
            Assert.Equal(New Date(2026, 3, 4), Row.GetCell(1).DateCellValue)
            ' The date must be stored as a date-formatted number. Range.Value gives Date items the
            ' style from DateStyle.
            Assert.True(NPOI.SS.UserModel.DateUtil.IsCellDateFormatted(Row.GetCell(1)))
            Assert.Equal("ООО Ромашка", Row.GetCell(2).StringCellValue)
            ' Non-date values are written with CStr, so counts come back as text. Here "7" matches
            ' 42+43 (3+4).
            Assert.Equal("7", Row.GetCell(50).StringCellValue)
            Assert.Equal("2", Row.GetCell(98).StringCellValue)
            Assert.Equal("7", Row.GetCell(122).StringCellValue)
        End Using
    End Sub

End Class
