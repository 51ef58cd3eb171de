Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents рег As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents DateTimePicker1 As DateTimePicker
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents TextBox3 As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents TextBox4 As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents TextBox5 As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents TextBox6 As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents TextBox7 As TextBox
    Friend WithEvents TextBox8 As TextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents TextBox9 As TextBox
    Friend WithEvents Label11 As Label
    Friend WithEvents TextBox10 As TextBox
    Friend WithEvents Label12 As Label
    Friend WithEvents TextBox11 As TextBox
    Friend WithEvents Label13 As Label
    Friend WithEvents TextBox12 As TextBox
    Friend WithEvents Label14 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents DateTimePicker2 As DateTimePicker
    Friend WithEvents Label18 As Label
    Friend WithEvents TextBox13 As TextBox
    Friend WithEvents Label19 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents TextBox14 As TextBox
    Friend WithEvents Label21 As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents Label23 As Label
    Friend WithEvents TextBox16 As TextBox
    Friend WithEvents Label24 As Label
    Friend WithEvents TextBox17 As TextBox
    Friend WithEvents Label25 As Label
    Friend WithEvents TextBox18 As TextBox
    Friend WithEvents Label26 As Label
    Friend WithEvents TextBox19 As TextBox
    Friend WithEvents CheckBox1 As CheckBox
    Friend WithEvents CheckBox2 As CheckBox
    Friend WithEvents CheckBox3 As CheckBox
    Friend WithEvents TextBox20 As TextBox
    Friend WithEvents Label27 As Label
    Friend WithEvents TextBox21 As TextBox
    Friend WithEvents Label28 As Label
    Friend WithEvents TextBox22 As TextBox
    Friend WithEvents Label29 As Label
    Friend WithEvents TextBox23 As TextBox
    Friend WithEvents Label30 As Label
    Friend WithEvents Label31 As Label
    Friend WithEvents Label32 As Label
    Friend WithEvents TextBox25 As TextBox
    Friend WithEvents Label33 As Label
    Friend WithEvents Label34 As Label
    Friend WithEvents TextBox26 As TextBox
    Friend WithEvents Label35 As Label
    Friend WithEvents TextBox27 As TextBox
    Friend WithEvents Label36 As Label
    Friend WithEvents TextBox28 As TextBox
    Friend WithEvents Label37 As Label
    Friend WithEvents TextBox29 As TextBox
    Friend WithEvents Label38 As Label
    Friend WithEvents Label39 As Label
    Friend WithEvents Label40 As Label
    Friend WithEvents TextBox31 As TextBox
    Friend WithEvents Label41 As Label
    Friend WithEvents Label42 As Label
    Friend WithEvents Label43 As Label
    Friend WithEvents TextBox32 As TextBox

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim Label44 As System.Windows.Forms.Label
        Dim Label45 As System.Windows.Forms.Label
        Dim Label46 As System.Windows.Forms.Label
        Dim Label47 As System.Windows.Forms.Label
        Dim Label48 As System.Windows.Forms.Label
        Dim Label49 As System.Windows.Forms.Label
        Dim Label50 As System.Windows.Forms.Label
        Dim Label51 As System.Windows.Forms.Label
        Dim Label52 As System.Windows.Forms.Label
        Dim Label53 As System.Windows.Forms.Label
        Dim Label54 As System.Windows.Forms.Label
        Dim Label55 As System.Windows.Forms.Label
        Dim Label56 As System.Windows.Forms.Label
        Dim Label57 As System.Windows.Forms.Label
        Dim Label58 As System.Windows.Forms.Label
        Dim Label59 As System.Windows.Forms.Label
        Dim Label60 As System.Windows.Forms.Label
        Dim Label61 As System.Windows.Forms.Label
        Dim Label62 As System.Windows.Forms.Label
        Dim Label63 As System.Windows.Forms.Label
        Dim Label64 As System.Windows.Forms.Label
        Dim Label65 As System.Windows.Forms.Label
        Dim Label66 As System.Windows.Forms.Label
        Dim Label67 As System.Windows.Forms.Label
        Dim Label68 As System.Windows.Forms.Label
        Dim Label69 As System.Windows.Forms.Label
        Dim Label70 As System.Windows.Forms.Label
        Dim Label71 As System.Windows.Forms.Label
        Dim Label72 As System.Windows.Forms.Label
        Dim Label73 As System.Windows.Forms.Label
        Dim Label74 As System.Windows.Forms.Label
        Dim Label75 As System.Windows.Forms.Label
        Dim Label76 As System.Windows.Forms.Label
        Me.рег = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.ComboBox9 = New System.Windows.Forms.ComboBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.ComboBox10 = New System.Windows.Forms.ComboBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.TextBox31 = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.ComboBox11 = New System.Windows.Forms.ComboBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.TextBox29 = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.TextBox32 = New System.Windows.Forms.TextBox()
        Label44 = New System.Windows.Forms.Label()
        Me.TextBox33 = New System.Windows.Forms.TextBox()
        Label45 = New System.Windows.Forms.Label()
        Me.TextBox34 = New System.Windows.Forms.TextBox()
        Label46 = New System.Windows.Forms.Label()
        Me.TextBox36 = New System.Windows.Forms.TextBox()
        Label47 = New System.Windows.Forms.Label()
        Me.TextBox35 = New System.Windows.Forms.TextBox()
        Label48 = New System.Windows.Forms.Label()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Label49 = New System.Windows.Forms.Label()
        Me.ComboBox5 = New System.Windows.Forms.ComboBox()
        Label50 = New System.Windows.Forms.Label()
        Me.TextBox37 = New System.Windows.Forms.TextBox()
        Label51 = New System.Windows.Forms.Label()
        Me.TextBox38 = New System.Windows.Forms.TextBox()
        Label52 = New System.Windows.Forms.Label()
        Me.ComboBox6 = New System.Windows.Forms.ComboBox()
        Label53 = New System.Windows.Forms.Label()
        Me.ComboBox7 = New System.Windows.Forms.ComboBox()
        Label54 = New System.Windows.Forms.Label()
        Me.ComboBox8 = New System.Windows.Forms.ComboBox()
        Label55 = New System.Windows.Forms.Label()
        Me.TextBox39 = New System.Windows.Forms.TextBox()
        Label56 = New System.Windows.Forms.Label()
        Label57 = New System.Windows.Forms.Label()
        Label58 = New System.Windows.Forms.Label()
        Label59 = New System.Windows.Forms.Label()
        Label60 = New System.Windows.Forms.Label()
        Label61 = New System.Windows.Forms.Label()
        Label62 = New System.Windows.Forms.Label()
        Label63 = New System.Windows.Forms.Label()
        Label64 = New System.Windows.Forms.Label()
        Label65 = New System.Windows.Forms.Label()
        Label66 = New System.Windows.Forms.Label()
        Label67 = New System.Windows.Forms.Label()
        Me.TextBox40 = New System.Windows.Forms.TextBox()
        Me.TextBox41 = New System.Windows.Forms.TextBox()
        Me.TextBox42 = New System.Windows.Forms.TextBox()
        Me.TextBox43 = New System.Windows.Forms.TextBox()
        Me.TextBox44 = New System.Windows.Forms.TextBox()
        Me.TextBox45 = New System.Windows.Forms.TextBox()
        Me.TextBox46 = New System.Windows.Forms.TextBox()
        Me.TextBox47 = New System.Windows.Forms.TextBox()
        Me.TextBox48 = New System.Windows.Forms.TextBox()
        Me.TextBox49 = New System.Windows.Forms.TextBox()
        Me.TextBox50 = New System.Windows.Forms.TextBox()
        Me.TextBox51 = New System.Windows.Forms.TextBox()
        Me.TextBox63 = New System.Windows.Forms.TextBox()
        Me.TextBox62 = New System.Windows.Forms.TextBox()
        Me.TextBox61 = New System.Windows.Forms.TextBox()
        Me.TextBox60 = New System.Windows.Forms.TextBox()
        Me.TextBox59 = New System.Windows.Forms.TextBox()
        Me.TextBox58 = New System.Windows.Forms.TextBox()
        Me.TextBox69 = New System.Windows.Forms.TextBox()
        Me.TextBox68 = New System.Windows.Forms.TextBox()
        Me.TextBox67 = New System.Windows.Forms.TextBox()
        Me.TextBox66 = New System.Windows.Forms.TextBox()
        Me.TextBox65 = New System.Windows.Forms.TextBox()
        Me.TextBox64 = New System.Windows.Forms.TextBox()
        Me.TextBox57 = New System.Windows.Forms.TextBox()
        Me.TextBox56 = New System.Windows.Forms.TextBox()
        Me.TextBox55 = New System.Windows.Forms.TextBox()
        Me.TextBox54 = New System.Windows.Forms.TextBox()
        Me.TextBox53 = New System.Windows.Forms.TextBox()
        Me.TextBox52 = New System.Windows.Forms.TextBox()
        Label68 = New System.Windows.Forms.Label()
        Label69 = New System.Windows.Forms.Label()
        Label70 = New System.Windows.Forms.Label()
        Label71 = New System.Windows.Forms.Label()
        Me.TextBox76 = New System.Windows.Forms.TextBox()
        Me.TextBox82 = New System.Windows.Forms.TextBox()
        Me.TextBox71 = New System.Windows.Forms.TextBox()
        Me.TextBox88 = New System.Windows.Forms.TextBox()
        Me.TextBox77 = New System.Windows.Forms.TextBox()
        Me.TextBox83 = New System.Windows.Forms.TextBox()
        Me.TextBox72 = New System.Windows.Forms.TextBox()
        Me.TextBox89 = New System.Windows.Forms.TextBox()
        Me.TextBox78 = New System.Windows.Forms.TextBox()
        Me.TextBox84 = New System.Windows.Forms.TextBox()
        Me.TextBox73 = New System.Windows.Forms.TextBox()
        Me.TextBox90 = New System.Windows.Forms.TextBox()
        Me.TextBox79 = New System.Windows.Forms.TextBox()
        Me.TextBox85 = New System.Windows.Forms.TextBox()
        Me.TextBox74 = New System.Windows.Forms.TextBox()
        Me.TextBox91 = New System.Windows.Forms.TextBox()
        Me.TextBox80 = New System.Windows.Forms.TextBox()
        Me.TextBox86 = New System.Windows.Forms.TextBox()
        Me.TextBox75 = New System.Windows.Forms.TextBox()
        Me.TextBox92 = New System.Windows.Forms.TextBox()
        Me.TextBox81 = New System.Windows.Forms.TextBox()
        Me.TextBox87 = New System.Windows.Forms.TextBox()
        Me.TextBox70 = New System.Windows.Forms.TextBox()
        Me.TextBox93 = New System.Windows.Forms.TextBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Label72 = New System.Windows.Forms.Label()
        Label73 = New System.Windows.Forms.Label()
        Label74 = New System.Windows.Forms.Label()
        Me.TextBox100 = New System.Windows.Forms.TextBox()
        Me.TextBox94 = New System.Windows.Forms.TextBox()
        Me.TextBox110 = New System.Windows.Forms.TextBox()
        Me.TextBox101 = New System.Windows.Forms.TextBox()
        Me.TextBox95 = New System.Windows.Forms.TextBox()
        Me.TextBox109 = New System.Windows.Forms.TextBox()
        Me.TextBox102 = New System.Windows.Forms.TextBox()
        Me.TextBox96 = New System.Windows.Forms.TextBox()
        Me.TextBox30 = New System.Windows.Forms.TextBox()
        Me.TextBox103 = New System.Windows.Forms.TextBox()
        Me.TextBox97 = New System.Windows.Forms.TextBox()
        Me.TextBox108 = New System.Windows.Forms.TextBox()
        Me.TextBox104 = New System.Windows.Forms.TextBox()
        Me.TextBox98 = New System.Windows.Forms.TextBox()
        Me.TextBox107 = New System.Windows.Forms.TextBox()
        Me.TextBox105 = New System.Windows.Forms.TextBox()
        Me.TextBox99 = New System.Windows.Forms.TextBox()
        Me.TextBox106 = New System.Windows.Forms.TextBox()
        Label75 = New System.Windows.Forms.Label()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Label76 = New System.Windows.Forms.Label()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.GroupBox7.SuspendLayout()
        Me.SuspendLayout()
        Me.рег.AutoSize = True
        Me.рег.Location = New System.Drawing.Point(12, 15)
        Me.рег.Text = "Рег. №"
        Me.TextBox1.Location = New System.Drawing.Point(200, 12)
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 41)
        Me.Label1.Text = "Дата заполнения"
        Me.DateTimePicker1.Location = New System.Drawing.Point(200, 38)
        Me.DateTimePicker1.Size = New System.Drawing.Size(230, 20)
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 68)
        Me.Label2.Text = "Сведения об организации"
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 93)
        Me.Label3.Text = "Полное наименование"
        Me.TextBox2.Location = New System.Drawing.Point(200, 90)
        Me.TextBox2.Size = New System.Drawing.Size(300, 20)
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 119)
        Me.Label4.Text = "Сокращенное наименование"
        Me.TextBox3.Location = New System.Drawing.Point(200, 116)
        Me.TextBox3.Size = New System.Drawing.Size(300, 20)
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 145)
        Me.Label5.Text = "ИНН"
        Me.TextBox4.Location = New System.Drawing.Point(200, 142)
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 171)
        Me.Label6.Text = "КПП"
        Me.TextBox5.Location = New System.Drawing.Point(200, 168)
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(12, 197)
        Me.Label7.Text = "ОГРН"
        Me.TextBox6.Location = New System.Drawing.Point(200, 194)
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(12, 223)
        Me.Label8.Text = "ОКПО"
        Me.TextBox7.Location = New System.Drawing.Point(200, 220)
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(12, 250)
        Me.Label9.Text = "Коды статистики"
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(12, 275)
        Me.Label14.Text = "ОКВЭД"
        Me.TextBox12.Location = New System.Drawing.Point(200, 272)
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(12, 301)
        Me.Label13.Text = "ОКОПФ"
        Me.TextBox11.Location = New System.Drawing.Point(200, 298)
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(12, 327)
        Me.Label12.Text = "ОКФС"
        Me.TextBox10.Location = New System.Drawing.Point(200, 324)
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(12, 353)
        Me.Label11.Text = "ОКОГУ"
        Me.TextBox9.Location = New System.Drawing.Point(200, 350)
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(12, 379)
        Me.Label10.Text = "ОКАТО"
        Me.TextBox8.Location = New System.Drawing.Point(200, 376)
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(12, 406)
        Me.Label15.Text = "Государственная регистрация"
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(12, 431)
        Me.Label17.Text = "Дата регистрации"
        Me.DateTimePicker2.Location = New System.Drawing.Point(200, 428)
        Me.DateTimePicker2.Size = New System.Drawing.Size(230, 20)
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(12, 457)
        Me.Label18.Text = "Регистрирующий орган"
        Me.TextBox13.Location = New System.Drawing.Point(200, 454)
        Me.TextBox13.Size = New System.Drawing.Size(300, 20)
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(520, 12)
        Me.Label16.Text = "Адреса"
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(520, 36)
        Me.Label19.Text = "Юридический адрес"
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(520, 113)
        Me.Label20.Text = "Индекс"
        Me.TextBox14.Location = New System.Drawing.Point(635, 110)
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(520, 139)
        Me.Label21.Text = "Область"
        Me.ComboBox9.Location = New System.Drawing.Point(635, 136)
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(520, 165)
        Me.Label22.Text = "Населенный пункт"
        Me.ComboBox1.Location = New System.Drawing.Point(635, 162)
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(520, 191)
        Me.Label23.Text = "Улица"
        Me.TextBox16.Location = New System.Drawing.Point(635, 188)
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(520, 217)
        Me.Label24.Text = "Дом"
        Me.TextBox17.Location = New System.Drawing.Point(635, 214)
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(520, 243)
        Me.Label25.Text = "Корпус"
        Me.TextBox18.Location = New System.Drawing.Point(635, 240)
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(520, 269)
        Me.Label26.Text = "Офис"
        Me.TextBox19.Location = New System.Drawing.Point(635, 266)
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(760, 36)
        Me.Label34.Text = "Фактический адрес"
        Me.CheckBox1.Location = New System.Drawing.Point(760, 56)
        Me.CheckBox1.Size = New System.Drawing.Size(230, 24)
        Me.CheckBox1.Text = "Совпадает с юридическим"
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(760, 113)
        Me.Label33.Text = "Индекс"
        Me.TextBox25.Location = New System.Drawing.Point(875, 110)
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(760, 139)
        Me.Label32.Text = "Область"
        Me.ComboBox10.Location = New System.Drawing.Point(875, 136)
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(760, 165)
        Me.Label31.Text = "Населенный пункт"
        Me.ComboBox2.Location = New System.Drawing.Point(875, 162)
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(760, 191)
        Me.Label30.Text = "Улица"
        Me.TextBox23.Location = New System.Drawing.Point(875, 188)
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(760, 217)
        Me.Label29.Text = "Дом"
        Me.TextBox22.Location = New System.Drawing.Point(875, 214)
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(760, 243)
        Me.Label28.Text = "Корпус"
        Me.TextBox21.Location = New System.Drawing.Point(875, 240)
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(760, 269)
        Me.Label27.Text = "Офис"
        Me.TextBox20.Location = New System.Drawing.Point(875, 266)
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(1000, 36)
        Me.Label42.Text = "Почтовый адрес"
        Me.CheckBox2.Location = New System.Drawing.Point(1000, 56)
        Me.CheckBox2.Size = New System.Drawing.Size(230, 24)
        Me.CheckBox2.Text = "Совпадает с юридическим"
        Me.CheckBox3.Location = New System.Drawing.Point(1000, 80)
        Me.CheckBox3.Size = New System.Drawing.Size(230, 24)
        Me.CheckBox3.Text = "Совпадает с фактическим"
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(1000, 113)
        Me.Label41.Text = "Индекс"
        Me.TextBox31.Location = New System.Drawing.Point(1115, 110)
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(1000, 139)
        Me.Label40.Text = "Область"
        Me.ComboBox11.Location = New System.Drawing.Point(1115, 136)
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(1000, 165)
        Me.Label39.Text = "Населенный пункт"
        Me.ComboBox3.Location = New System.Drawing.Point(1115, 162)
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(1000, 191)
        Me.Label38.Text = "Улица"
        Me.TextBox29.Location = New System.Drawing.Point(1115, 188)
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(1000, 217)
        Me.Label37.Text = "Дом"
        Me.TextBox28.Location = New System.Drawing.Point(1115, 214)
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(1000, 243)
        Me.Label36.Text = "Корпус"
        Me.TextBox27.Location = New System.Drawing.Point(1115, 240)
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(1000, 269)
        Me.Label35.Text = "Офис"
        Me.TextBox26.Location = New System.Drawing.Point(1115, 266)
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(520, 303)
        Me.Label43.Text = "Телефон"
        Me.TextBox32.Location = New System.Drawing.Point(695, 300)
        Me.TextBox32.Size = New System.Drawing.Size(150, 21)
        Label44.AutoSize = True
        Label44.Location = New System.Drawing.Point(520, 329)
        Label44.Text = "Факс"
        Me.TextBox33.Location = New System.Drawing.Point(695, 326)
        Me.TextBox33.Size = New System.Drawing.Size(150, 21)
        Label45.AutoSize = True
        Label45.Location = New System.Drawing.Point(520, 355)
        Label45.Text = "Электронная почта"
        Me.TextBox34.Location = New System.Drawing.Point(695, 352)
        Me.TextBox34.Size = New System.Drawing.Size(150, 21)
        Label46.AutoSize = True
        Label46.Location = New System.Drawing.Point(520, 381)
        Label46.Text = "Руководитель"
        Me.TextBox36.Location = New System.Drawing.Point(695, 378)
        Me.TextBox36.Size = New System.Drawing.Size(150, 21)
        Label47.AutoSize = True
        Label47.Location = New System.Drawing.Point(520, 407)
        Label47.Text = "Телефон руководителя"
        Me.TextBox35.Location = New System.Drawing.Point(695, 404)
        Me.TextBox35.Size = New System.Drawing.Size(150, 21)
        Label48.AutoSize = True
        Label48.Location = New System.Drawing.Point(520, 433)
        Label48.Text = "Форма собственности"
        Me.ComboBox4.Location = New System.Drawing.Point(695, 430)
        Me.ComboBox4.Size = New System.Drawing.Size(150, 21)
        Label49.AutoSize = True
        Label49.Location = New System.Drawing.Point(520, 459)
        Label49.Text = "Отрасль"
        Me.ComboBox5.Location = New System.Drawing.Point(695, 456)
        Me.ComboBox5.Size = New System.Drawing.Size(150, 21)
        Label50.AutoSize = True
        Label50.Location = New System.Drawing.Point(870, 303)
        Label50.Text = "Ответственный за воинский учет"
        Me.TextBox37.Location = New System.Drawing.Point(1075, 300)
        Me.TextBox37.Size = New System.Drawing.Size(150, 21)
        Label51.AutoSize = True
        Label51.Location = New System.Drawing.Point(870, 329)
        Label51.Text = "Телефон ответственного"
        Me.TextBox38.Location = New System.Drawing.Point(1075, 326)
        Me.TextBox38.Size = New System.Drawing.Size(150, 21)
        Label52.AutoSize = True
        Label52.Location = New System.Drawing.Point(870, 355)
        Label52.Text = "Военный комиссариат"
        Me.ComboBox6.Location = New System.Drawing.Point(1075, 352)
        Me.ComboBox6.Size = New System.Drawing.Size(150, 21)
        Label53.AutoSize = True
        Label53.Location = New System.Drawing.Point(870, 381)
        Label53.Text = "Категория организации"
        Me.ComboBox7.Location = New System.Drawing.Point(1075, 378)
        Me.ComboBox7.Size = New System.Drawing.Size(150, 21)
        Label54.Location = New System.Drawing.Point(870, 400)
        Label54.Size = New System.Drawing.Size(200, 30)
        Label54.Text = "Бронирование граждан, пребывающих в запасе"
        Me.ComboBox8.Location = New System.Drawing.Point(1075, 404)
        Me.ComboBox8.Size = New System.Drawing.Size(150, 21)
        Me.ComboBox8.Items.AddRange(New Object() {"Да", "Нет"})
        Label55.AutoSize = True
        Label55.Location = New System.Drawing.Point(870, 433)
        Label55.Text = "Примечание"
        Me.TextBox39.Location = New System.Drawing.Point(1075, 430)
        Me.TextBox39.Size = New System.Drawing.Size(150, 21)
        Label56.AutoSize = True
        Label56.Location = New System.Drawing.Point(12, 593)
        Label56.Text = "Руководители"
        Label57.AutoSize = True
        Label57.Location = New System.Drawing.Point(12, 619)
        Label57.Text = "Специалисты"
        Label58.AutoSize = True
        Label58.Location = New System.Drawing.Point(12, 645)
        Label58.Text = "Служащие"
        Label59.AutoSize = True
        Label59.Location = New System.Drawing.Point(12, 671)
        Label59.Text = "Рабочие"
        Label60.AutoSize = True
        Label60.Location = New System.Drawing.Point(12, 697)
        Label60.Text = "из них водители"
        Label61.AutoSize = True
        Label61.Location = New System.Drawing.Point(12, 723)
        Label61.Text = "Всего"
        Label62.Location = New System.Drawing.Point(120, 492)
        Label62.Size = New System.Drawing.Size(78, 92)
        Label62.Text = "Всего работающих"
        Label63.Location = New System.Drawing.Point(200, 492)
        Label63.Size = New System.Drawing.Size(78, 92)
        Label63.Text = "Всего граждан, пребывающих в запасе"
        Label64.Location = New System.Drawing.Point(280, 492)
        Label64.Size = New System.Drawing.Size(78, 92)
        Label64.Text = "из них офицеров"
        Label65.Location = New System.Drawing.Point(360, 492)
        Label65.Size = New System.Drawing.Size(78, 92)
        Label65.Text = "прапорщиков, сержантов, солдат"
        Label66.Location = New System.Drawing.Point(440, 492)
        Label66.Size = New System.Drawing.Size(78, 92)
        Label66.Text = "Имеют моб. предписание"
        Label67.Location = New System.Drawing.Point(520, 492)
        Label67.Size = New System.Drawing.Size(78, 92)
        Label67.Text = "Графа 7"
        Me.TextBox40.Location = New System.Drawing.Point(120, 590)
        Me.TextBox40.Size = New System.Drawing.Size(65, 20)
        Me.TextBox41.Location = New System.Drawing.Point(200, 590)
        Me.TextBox41.Size = New System.Drawing.Size(65, 20)
        Me.TextBox42.Location = New System.Drawing.Point(280, 590)
        Me.TextBox42.Size = New System.Drawing.Size(65, 20)
        Me.TextBox43.Location = New System.Drawing.Point(360, 590)
        Me.TextBox43.Size = New System.Drawing.Size(65, 20)
        Me.TextBox44.Location = New System.Drawing.Point(440, 590)
        Me.TextBox44.Size = New System.Drawing.Size(65, 20)
        Me.TextBox45.Location = New System.Drawing.Point(520, 590)
        Me.TextBox45.Size = New System.Drawing.Size(65, 20)
        Me.TextBox46.Location = New System.Drawing.Point(120, 616)
        Me.TextBox46.Size = New System.Drawing.Size(65, 20)
        Me.TextBox47.Location = New System.Drawing.Point(200, 616)
        Me.TextBox47.Size = New System.Drawing.Size(65, 20)
        Me.TextBox48.Location = New System.Drawing.Point(280, 616)
        Me.TextBox48.Size = New System.Drawing.Size(65, 20)
        Me.TextBox49.Location = New System.Drawing.Point(360, 616)
        Me.TextBox49.Size = New System.Drawing.Size(65, 20)
        Me.TextBox50.Location = New System.Drawing.Point(440, 616)
        Me.TextBox50.Size = New System.Drawing.Size(65, 20)
        Me.TextBox51.Location = New System.Drawing.Point(520, 616)
        Me.TextBox51.Size = New System.Drawing.Size(65, 20)
        Me.TextBox63.Location = New System.Drawing.Point(120, 642)
        Me.TextBox63.Size = New System.Drawing.Size(65, 20)
        Me.TextBox62.Location = New System.Drawing.Point(200, 642)
        Me.TextBox62.Size = New System.Drawing.Size(65, 20)
        Me.TextBox61.Location = New System.Drawing.Point(280, 642)
        Me.TextBox61.Size = New System.Drawing.Size(65, 20)
        Me.TextBox60.Location = New System.Drawing.Point(360, 642)
        Me.TextBox60.Size = New System.Drawing.Size(65, 20)
        Me.TextBox59.Location = New System.Drawing.Point(440, 642)
        Me.TextBox59.Size = New System.Drawing.Size(65, 20)
        Me.TextBox58.Location = New System.Drawing.Point(520, 642)
        Me.TextBox58.Size = New System.Drawing.Size(65, 20)
        Me.TextBox69.Location = New System.Drawing.Point(120, 668)
        Me.TextBox69.Size = New System.Drawing.Size(65, 20)
        Me.TextBox68.Location = New System.Drawing.Point(200, 668)
        Me.TextBox68.Size = New System.Drawing.Size(65, 20)
        Me.TextBox67.Location = New System.Drawing.Point(280, 668)
        Me.TextBox67.Size = New System.Drawing.Size(65, 20)
        Me.TextBox66.Location = New System.Drawing.Point(360, 668)
        Me.TextBox66.Size = New System.Drawing.Size(65, 20)
        Me.TextBox65.Location = New System.Drawing.Point(440, 668)
        Me.TextBox65.Size = New System.Drawing.Size(65, 20)
        Me.TextBox64.Location = New System.Drawing.Point(520, 668)
        Me.TextBox64.Size = New System.Drawing.Size(65, 20)
        Me.TextBox57.Location = New System.Drawing.Point(120, 720)
        Me.TextBox57.Size = New System.Drawing.Size(65, 20)
        Me.TextBox56.Location = New System.Drawing.Point(200, 720)
        Me.TextBox56.Size = New System.Drawing.Size(65, 20)
        Me.TextBox55.Location = New System.Drawing.Point(280, 720)
        Me.TextBox55.Size = New System.Drawing.Size(65, 20)
        Me.TextBox54.Location = New System.Drawing.Point(360, 720)
        Me.TextBox54.Size = New System.Drawing.Size(65, 20)
        Me.TextBox53.Location = New System.Drawing.Point(440, 720)
        Me.TextBox53.Size = New System.Drawing.Size(65, 20)
        Me.TextBox52.Location = New System.Drawing.Point(520, 720)
        Me.TextBox52.Size = New System.Drawing.Size(65, 20)
        Label68.Location = New System.Drawing.Point(610, 492)
        Label68.Size = New System.Drawing.Size(78, 92)
        Label68.Text = "Забронировано офицеров"
        Label69.Location = New System.Drawing.Point(690, 492)
        Label69.Size = New System.Drawing.Size(78, 92)
        Label69.Text = "Забронировано прапорщиков, сержантов, солдат"
        Label70.Location = New System.Drawing.Point(770, 492)
        Label70.Size = New System.Drawing.Size(78, 92)
        Label70.Text = "Забронировано всего"
        Label71.Location = New System.Drawing.Point(850, 492)
        Label71.Size = New System.Drawing.Size(78, 92)
        Label71.Text = "Графа 11"
        Me.TextBox76.Location = New System.Drawing.Point(610, 590)
        Me.TextBox76.Size = New System.Drawing.Size(65, 20)
        Me.TextBox82.Location = New System.Drawing.Point(690, 590)
        Me.TextBox82.Size = New System.Drawing.Size(65, 20)
        Me.TextBox71.Location = New System.Drawing.Point(770, 590)
        Me.TextBox71.Size = New System.Drawing.Size(65, 20)
        Me.TextBox88.Location = New System.Drawing.Point(850, 590)
        Me.TextBox88.Size = New System.Drawing.Size(65, 20)
        Me.TextBox77.Location = New System.Drawing.Point(610, 616)
        Me.TextBox77.Size = New System.Drawing.Size(65, 20)
        Me.TextBox83.Location = New System.Drawing.Point(690, 616)
        Me.TextBox83.Size = New System.Drawing.Size(65, 20)
        Me.TextBox72.Location = New System.Drawing.Point(770, 616)
        Me.TextBox72.Size = New System.Drawing.Size(65, 20)
        Me.TextBox89.Location = New System.Drawing.Point(850, 616)
        Me.TextBox89.Size = New System.Drawing.Size(65, 20)
        Me.TextBox78.Location = New System.Drawing.Point(610, 642)
        Me.TextBox78.Size = New System.Drawing.Size(65, 20)
        Me.TextBox84.Location = New System.Drawing.Point(690, 642)
        Me.TextBox84.Size = New System.Drawing.Size(65, 20)
        Me.TextBox73.Location = New System.Drawing.Point(770, 642)
        Me.TextBox73.Size = New System.Drawing.Size(65, 20)
        Me.TextBox90.Location = New System.Drawing.Point(850, 642)
        Me.TextBox90.Size = New System.Drawing.Size(65, 20)
        Me.TextBox79.Location = New System.Drawing.Point(610, 668)
        Me.TextBox79.Size = New System.Drawing.Size(65, 20)
        Me.TextBox85.Location = New System.Drawing.Point(690, 668)
        Me.TextBox85.Size = New System.Drawing.Size(65, 20)
        Me.TextBox74.Location = New System.Drawing.Point(770, 668)
        Me.TextBox74.Size = New System.Drawing.Size(65, 20)
        Me.TextBox91.Location = New System.Drawing.Point(850, 668)
        Me.TextBox91.Size = New System.Drawing.Size(65, 20)
        Me.TextBox80.Location = New System.Drawing.Point(610, 694)
        Me.TextBox80.Size = New System.Drawing.Size(65, 20)
        Me.TextBox86.Location = New System.Drawing.Point(690, 694)
        Me.TextBox86.Size = New System.Drawing.Size(65, 20)
        Me.TextBox75.Location = New System.Drawing.Point(770, 694)
        Me.TextBox75.Size = New System.Drawing.Size(65, 20)
        Me.TextBox92.Location = New System.Drawing.Point(850, 694)
        Me.TextBox92.Size = New System.Drawing.Size(65, 20)
        Me.TextBox81.Location = New System.Drawing.Point(610, 720)
        Me.TextBox81.Size = New System.Drawing.Size(65, 20)
        Me.TextBox87.Location = New System.Drawing.Point(690, 720)
        Me.TextBox87.Size = New System.Drawing.Size(65, 20)
        Me.TextBox70.Location = New System.Drawing.Point(770, 720)
        Me.TextBox70.Size = New System.Drawing.Size(65, 20)
        Me.TextBox93.Location = New System.Drawing.Point(850, 720)
        Me.TextBox93.Size = New System.Drawing.Size(65, 20)
        Me.GroupBox7.Location = New System.Drawing.Point(945, 476)
        Me.GroupBox7.Size = New System.Drawing.Size(255, 280)
        Me.GroupBox7.Text = "Сводные сведения"
        Label72.Location = New System.Drawing.Point(10, 16)
        Label72.Size = New System.Drawing.Size(78, 92)
        Label72.Text = "Всего работающих"
        Label73.Location = New System.Drawing.Point(90, 16)
        Label73.Size = New System.Drawing.Size(78, 92)
        Label73.Text = "Всего в запасе"
        Label74.Location = New System.Drawing.Point(170, 16)
        Label74.Size = New System.Drawing.Size(78, 92)
        Label74.Text = "Имеют моб. предписание"
        Me.TextBox100.Location = New System.Drawing.Point(10, 114)
        Me.TextBox100.Size = New System.Drawing.Size(65, 20)
        Me.TextBox94.Location = New System.Drawing.Point(90, 114)
        Me.TextBox94.Size = New System.Drawing.Size(65, 20)
        Me.TextBox110.Location = New System.Drawing.Point(170, 114)
        Me.TextBox110.Size = New System.Drawing.Size(65, 20)
        Me.TextBox101.Location = New System.Drawing.Point(10, 140)
        Me.TextBox101.Size = New System.Drawing.Size(65, 20)
        Me.TextBox95.Location = New System.Drawing.Point(90, 140)
        Me.TextBox95.Size = New System.Drawing.Size(65, 20)
        Me.TextBox109.Location = New System.Drawing.Point(170, 140)
        Me.TextBox109.Size = New System.Drawing.Size(65, 20)
        Me.TextBox102.Location = New System.Drawing.Point(10, 166)
        Me.TextBox102.Size = New System.Drawing.Size(65, 20)
        Me.TextBox96.Location = New System.Drawing.Point(90, 166)
        Me.TextBox96.Size = New System.Drawing.Size(65, 20)
        Me.TextBox30.Location = New System.Drawing.Point(170, 166)
        Me.TextBox30.Size = New System.Drawing.Size(65, 20)
        Me.TextBox103.Location = New System.Drawing.Point(10, 192)
        Me.TextBox103.Size = New System.Drawing.Size(65, 20)
        Me.TextBox97.Location = New System.Drawing.Point(90, 192)
        Me.TextBox97.Size = New System.Drawing.Size(65, 20)
        Me.TextBox108.Location = New System.Drawing.Point(170, 192)
        Me.TextBox108.Size = New System.Drawing.Size(65, 20)
        Me.TextBox104.Location = New System.Drawing.Point(10, 218)
        Me.TextBox104.Size = New System.Drawing.Size(65, 20)
        Me.TextBox98.Location = New System.Drawing.Point(90, 218)
        Me.TextBox98.Size = New System.Drawing.Size(65, 20)
        Me.TextBox107.Location = New System.Drawing.Point(170, 218)
        Me.TextBox107.Size = New System.Drawing.Size(65, 20)
        Me.TextBox105.Location = New System.Drawing.Point(10, 244)
        Me.TextBox105.Size = New System.Drawing.Size(65, 20)
        Me.TextBox99.Location = New System.Drawing.Point(90, 244)
        Me.TextBox99.Size = New System.Drawing.Size(65, 20)
        Me.TextBox106.Location = New System.Drawing.Point(170, 244)
        Me.TextBox106.Size = New System.Drawing.Size(65, 20)
        Label75.AutoSize = True
        Label75.Location = New System.Drawing.Point(12, 767)
        Label75.Text = "Не забронировано"
        Me.TextBox15.Location = New System.Drawing.Point(140, 764)
        Me.TextBox15.Size = New System.Drawing.Size(65, 20)
        Label76.AutoSize = True
        Label76.Location = New System.Drawing.Point(240, 767)
        Label76.Text = "Примечание к отчету"
        Me.TextBox24.Location = New System.Drawing.Point(380, 764)
        Me.TextBox24.Size = New System.Drawing.Size(400, 20)
        Me.Button6.Location = New System.Drawing.Point(12, 800)
        Me.Button6.Text = "Сохранить"
        Me.Button2.Location = New System.Drawing.Point(105, 800)
        Me.Button2.Text = "Button2"
        Me.Button3.Location = New System.Drawing.Point(190, 800)
        Me.Button3.Text = "Button3"
        Me.Button4.Location = New System.Drawing.Point(275, 800)
        Me.Button4.Text = "Button4"
        Me.Button5.Location = New System.Drawing.Point(360, 800)
        Me.Button5.Text = "Button5"
        Me.GroupBox7.Controls.Add(Label72)
        Me.GroupBox7.Controls.Add(Label73)
        Me.GroupBox7.Controls.Add(Label74)
        Me.GroupBox7.Controls.Add(Me.TextBox100)
        Me.GroupBox7.Controls.Add(Me.TextBox94)
        Me.GroupBox7.Controls.Add(Me.TextBox110)
        Me.GroupBox7.Controls.Add(Me.TextBox101)
        Me.GroupBox7.Controls.Add(Me.TextBox95)
        Me.GroupBox7.Controls.Add(Me.TextBox109)
        Me.GroupBox7.Controls.Add(Me.TextBox102)
        Me.GroupBox7.Controls.Add(Me.TextBox96)
        Me.GroupBox7.Controls.Add(Me.TextBox30)
        Me.GroupBox7.Controls.Add(Me.TextBox103)
        Me.GroupBox7.Controls.Add(Me.TextBox97)
        Me.GroupBox7.Controls.Add(Me.TextBox108)
        Me.GroupBox7.Controls.Add(Me.TextBox104)
        Me.GroupBox7.Controls.Add(Me.TextBox98)
        Me.GroupBox7.Controls.Add(Me.TextBox107)
        Me.GroupBox7.Controls.Add(Me.TextBox105)
        Me.GroupBox7.Controls.Add(Me.TextBox99)
        Me.GroupBox7.Controls.Add(Me.TextBox106)
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1250, 840)
        Me.Controls.Add(Me.рег)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.TextBox12)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.TextBox11)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.TextBox10)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.DateTimePicker2)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.TextBox13)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.TextBox14)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.ComboBox9)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.TextBox16)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.TextBox17)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.TextBox18)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.TextBox19)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.TextBox25)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.ComboBox10)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.TextBox23)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.TextBox22)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.TextBox21)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.TextBox20)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.CheckBox3)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.TextBox31)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.ComboBox11)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.ComboBox3)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.TextBox29)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.TextBox28)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.TextBox27)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.TextBox26)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.TextBox32)
        Me.Controls.Add(Label44)
        Me.Controls.Add(Me.TextBox33)
        Me.Controls.Add(Label45)
        Me.Controls.Add(Me.TextBox34)
        Me.Controls.Add(Label46)
        Me.Controls.Add(Me.TextBox36)
        Me.Controls.Add(Label47)
        Me.Controls.Add(Me.TextBox35)
        Me.Controls.Add(Label48)
        Me.Controls.Add(Me.ComboBox4)
        Me.Controls.Add(Label49)
        Me.Controls.Add(Me.ComboBox5)
        Me.Controls.Add(Label50)
        Me.Controls.Add(Me.TextBox37)
        Me.Controls.Add(Label51)
        Me.Controls.Add(Me.TextBox38)
        Me.Controls.Add(Label52)
        Me.Controls.Add(Me.ComboBox6)
        Me.Controls.Add(Label53)
        Me.Controls.Add(Me.ComboBox7)
        Me.Controls.Add(Label54)
        Me.Controls.Add(Me.ComboBox8)
        Me.Controls.Add(Label55)
        Me.Controls.Add(Me.TextBox39)
        Me.Controls.Add(Label56)
        Me.Controls.Add(Label57)
        Me.Controls.Add(Label58)
        Me.Controls.Add(Label59)
        Me.Controls.Add(Label60)
        Me.Controls.Add(Label61)
        Me.Controls.Add(Label62)
        Me.Controls.Add(Label63)
        Me.Controls.Add(Label64)
        Me.Controls.Add(Label65)
        Me.Controls.Add(Label66)
        Me.Controls.Add(Label67)
        Me.Controls.Add(Me.TextBox40)
        Me.Controls.Add(Me.TextBox41)
        Me.Controls.Add(Me.TextBox42)
        Me.Controls.Add(Me.TextBox43)
        Me.Controls.Add(Me.TextBox44)
        Me.Controls.Add(Me.TextBox45)
        Me.Controls.Add(Me.TextBox46)
        Me.Controls.Add(Me.TextBox47)
        Me.Controls.Add(Me.TextBox48)
        Me.Controls.Add(Me.TextBox49)
        Me.Controls.Add(Me.TextBox50)
        Me.Controls.Add(Me.TextBox51)
        Me.Controls.Add(Me.TextBox63)
        Me.Controls.Add(Me.TextBox62)
        Me.Controls.Add(Me.TextBox61)
        Me.Controls.Add(Me.TextBox60)
        Me.Controls.Add(Me.TextBox59)
        Me.Controls.Add(Me.TextBox58)
        Me.Controls.Add(Me.TextBox69)
        Me.Controls.Add(Me.TextBox68)
        Me.Controls.Add(Me.TextBox67)
        Me.Controls.Add(Me.TextBox66)
        Me.Controls.Add(Me.TextBox65)
        Me.Controls.Add(Me.TextBox64)
        Me.Controls.Add(Me.TextBox57)
        Me.Controls.Add(Me.TextBox56)
        Me.Controls.Add(Me.TextBox55)
        Me.Controls.Add(Me.TextBox54)
        Me.Controls.Add(Me.TextBox53)
        Me.Controls.Add(Me.TextBox52)
        Me.Controls.Add(Label68)
        Me.Controls.Add(Label69)
        Me.Controls.Add(Label70)
        Me.Controls.Add(Label71)
        Me.Controls.Add(Me.TextBox76)
        Me.Controls.Add(Me.TextBox82)
        Me.Controls.Add(Me.TextBox71)
        Me.Controls.Add(Me.TextBox88)
        Me.Controls.Add(Me.TextBox77)
        Me.Controls.Add(Me.TextBox83)
        Me.Controls.Add(Me.TextBox72)
        Me.Controls.Add(Me.TextBox89)
        Me.Controls.Add(Me.TextBox78)
        Me.Controls.Add(Me.TextBox84)
        Me.Controls.Add(Me.TextBox73)
        Me.Controls.Add(Me.TextBox90)
        Me.Controls.Add(Me.TextBox79)
        Me.Controls.Add(Me.TextBox85)
        Me.Controls.Add(Me.TextBox74)
        Me.Controls.Add(Me.TextBox91)
        Me.Controls.Add(Me.TextBox80)
        Me.Controls.Add(Me.TextBox86)
        Me.Controls.Add(Me.TextBox75)
        Me.Controls.Add(Me.TextBox92)
        Me.Controls.Add(Me.TextBox81)
        Me.Controls.Add(Me.TextBox87)
        Me.Controls.Add(Me.TextBox70)
        Me.Controls.Add(Me.TextBox93)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Label75)
        Me.Controls.Add(Me.TextBox15)
        Me.Controls.Add(Label76)
        Me.Controls.Add(Me.TextBox24)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button5)
        Me.Text = "Воинский учет"
        Me.GroupBox7.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

End Class
