Partial Class fnhap2
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lfdonvi = New System.Windows.Forms.Label()
        Me.dv = New System.Windows.Forms.TextBox()
        Me.Ltendv = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.TextBox29 = New System.Windows.Forms.TextBox()
        Me.TextBox30 = New System.Windows.Forms.TextBox()
        Me.TextBox31 = New System.Windows.Forms.TextBox()
        Me.TextBox32 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.TextBox33 = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.TextBox34 = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.TextBox35 = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.TextBox36 = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.TextBox37 = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.TextBox38 = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.TextBox39 = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.TextBox40 = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.TextBox41 = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.TextBox42 = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.TextBox43 = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.TextBox44 = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.TextBox45 = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.TextBox46 = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.TextBox47 = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.TextBox48 = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.TextBox49 = New System.Windows.Forms.TextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.TextBox50 = New System.Windows.Forms.TextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.TextBox51 = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.TextBox52 = New System.Windows.Forms.TextBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.TextBox53 = New System.Windows.Forms.TextBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.TextBox54 = New System.Windows.Forms.TextBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.TextBox55 = New System.Windows.Forms.TextBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.TextBox56 = New System.Windows.Forms.TextBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.TextBox57 = New System.Windows.Forms.TextBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.TextBox58 = New System.Windows.Forms.TextBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.TextBox59 = New System.Windows.Forms.TextBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.TextBox60 = New System.Windows.Forms.TextBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.TextBox61 = New System.Windows.Forms.TextBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.TextBox62 = New System.Windows.Forms.TextBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.TextBox63 = New System.Windows.Forms.TextBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.TextBox64 = New System.Windows.Forms.TextBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.TextBox65 = New System.Windows.Forms.TextBox()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.TextBox66 = New System.Windows.Forms.TextBox()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.TextBox67 = New System.Windows.Forms.TextBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.TextBox68 = New System.Windows.Forms.TextBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.TextBox69 = New System.Windows.Forms.TextBox()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.TextBox70 = New System.Windows.Forms.TextBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.TextBox71 = New System.Windows.Forms.TextBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.TextBox72 = New System.Windows.Forms.TextBox()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.TextBox73 = New System.Windows.Forms.TextBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.TextBox74 = New System.Windows.Forms.TextBox()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.TextBox75 = New System.Windows.Forms.TextBox()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.TextBox76 = New System.Windows.Forms.TextBox()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.TextBox77 = New System.Windows.Forms.TextBox()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.TextBox78 = New System.Windows.Forms.TextBox()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.TextBox79 = New System.Windows.Forms.TextBox()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.TextBox80 = New System.Windows.Forms.TextBox()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.TextBox81 = New System.Windows.Forms.TextBox()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.TextBox82 = New System.Windows.Forms.TextBox()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.TextBox83 = New System.Windows.Forms.TextBox()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.TextBox84 = New System.Windows.Forms.TextBox()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.TextBox85 = New System.Windows.Forms.TextBox()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.TextBox86 = New System.Windows.Forms.TextBox()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.TextBox87 = New System.Windows.Forms.TextBox()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.TextBox88 = New System.Windows.Forms.TextBox()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.TextBox89 = New System.Windows.Forms.TextBox()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.TextBox90 = New System.Windows.Forms.TextBox()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.TextBox91 = New System.Windows.Forms.TextBox()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.TextBox92 = New System.Windows.Forms.TextBox()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.TextBox93 = New System.Windows.Forms.TextBox()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.TextBox94 = New System.Windows.Forms.TextBox()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.TextBox95 = New System.Windows.Forms.TextBox()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.TextBox96 = New System.Windows.Forms.TextBox()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.TextBox97 = New System.Windows.Forms.TextBox()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.TextBox98 = New System.Windows.Forms.TextBox()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.TextBox99 = New System.Windows.Forms.TextBox()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.TextBox100 = New System.Windows.Forms.TextBox()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.TextBox101 = New System.Windows.Forms.TextBox()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.TextBox102 = New System.Windows.Forms.TextBox()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.TextBox103 = New System.Windows.Forms.TextBox()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.TextBox104 = New System.Windows.Forms.TextBox()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.TextBox105 = New System.Windows.Forms.TextBox()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.TextBox106 = New System.Windows.Forms.TextBox()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.TextBox107 = New System.Windows.Forms.TextBox()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.TextBox108 = New System.Windows.Forms.TextBox()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.TextBox109 = New System.Windows.Forms.TextBox()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.TextBox110 = New System.Windows.Forms.TextBox()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.TextBox111 = New System.Windows.Forms.TextBox()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.TextBox112 = New System.Windows.Forms.TextBox()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.TextBox113 = New System.Windows.Forms.TextBox()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.TextBox114 = New System.Windows.Forms.TextBox()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.TextBox115 = New System.Windows.Forms.TextBox()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.TextBox116 = New System.Windows.Forms.TextBox()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.TextBox117 = New System.Windows.Forms.TextBox()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.TextBox118 = New System.Windows.Forms.TextBox()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.Bxoa = New System.Windows.Forms.Button()
        Me.ExitNow = New System.Windows.Forms.Button()
        Me.Bghi = New System.Windows.Forms.Button()
        Me.Last = New System.Windows.Forms.Button()
        Me.Forward = New System.Windows.Forms.Button()
        Me.Previous = New System.Windows.Forms.Button()
        Me.first = New System.Windows.Forms.Button()
        Me.Bthem = New System.Windows.Forms.Button()
        Me.Bshowdata = New System.Windows.Forms.Button()
        Me.Tid = New System.Windows.Forms.TextBox()
        Me.thung = New System.Windows.Forms.Panel()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TextBox119 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ldv = New System.Windows.Forms.TextBox()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.bthungt = New System.Windows.Forms.Button()
        Me.dluoi = New System.Windows.Forms.DataGridView()
        Me.thung.SuspendLayout()
        CType(Me.dluoi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lfdonvi
        '
        Me.lfdonvi.AutoSize = True
        Me.lfdonvi.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lfdonvi.Location = New System.Drawing.Point(26, 6)
        Me.lfdonvi.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lfdonvi.Name = "lfdonvi"
        Me.lfdonvi.Size = New System.Drawing.Size(44, 13)
        Me.lfdonvi.TabIndex = 0
        Me.lfdonvi.Text = "Đơn vị"
        '
        'dv
        '
        Me.dv.Location = New System.Drawing.Point(69, 4)
        Me.dv.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.dv.Name = "dv"
        Me.dv.Size = New System.Drawing.Size(64, 20)
        Me.dv.TabIndex = 1
        '
        'Ltendv
        '
        Me.Ltendv.AutoSize = True
        Me.Ltendv.Location = New System.Drawing.Point(143, 6)
        Me.Ltendv.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Ltendv.Name = "Ltendv"
        Me.Ltendv.Size = New System.Drawing.Size(40, 13)
        Me.Ltendv.TabIndex = 22
        Me.Ltendv.Text = "Ltendv"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(23, 31)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 13)
        Me.Label1.TabIndex = 26
        Me.Label1.Text = "Label1"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(57, 31)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(55, 20)
        Me.TextBox1.TabIndex = 27
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(57, 49)
        Me.TextBox2.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(55, 20)
        Me.TextBox2.TabIndex = 29
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(23, 49)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(39, 13)
        Me.Label2.TabIndex = 28
        Me.Label2.Text = "Label2"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(57, 66)
        Me.TextBox3.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(55, 20)
        Me.TextBox3.TabIndex = 31
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(23, 66)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(39, 13)
        Me.Label3.TabIndex = 30
        Me.Label3.Text = "Label3"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(57, 84)
        Me.TextBox4.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(55, 20)
        Me.TextBox4.TabIndex = 33
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(23, 84)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(39, 13)
        Me.Label4.TabIndex = 32
        Me.Label4.Text = "Label4"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(57, 101)
        Me.TextBox5.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(55, 20)
        Me.TextBox5.TabIndex = 35
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(23, 101)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(39, 13)
        Me.Label5.TabIndex = 34
        Me.Label5.Text = "Label5"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(57, 119)
        Me.TextBox6.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(55, 20)
        Me.TextBox6.TabIndex = 37
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(23, 119)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(39, 13)
        Me.Label6.TabIndex = 36
        Me.Label6.Text = "Label6"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(57, 136)
        Me.TextBox7.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(55, 20)
        Me.TextBox7.TabIndex = 39
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(23, 136)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(39, 13)
        Me.Label7.TabIndex = 38
        Me.Label7.Text = "Label7"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(57, 154)
        Me.TextBox8.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(55, 20)
        Me.TextBox8.TabIndex = 41
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(23, 156)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(39, 13)
        Me.Label8.TabIndex = 40
        Me.Label8.Text = "Label8"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(57, 172)
        Me.TextBox9.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(55, 20)
        Me.TextBox9.TabIndex = 43
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(23, 175)
        Me.Label9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(39, 13)
        Me.Label9.TabIndex = 42
        Me.Label9.Text = "Label9"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(57, 189)
        Me.TextBox10.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(55, 20)
        Me.TextBox10.TabIndex = 45
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(23, 190)
        Me.Label10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(45, 13)
        Me.Label10.TabIndex = 44
        Me.Label10.Text = "Label10"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(57, 207)
        Me.TextBox11.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(55, 20)
        Me.TextBox11.TabIndex = 47
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(23, 209)
        Me.Label11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(45, 13)
        Me.Label11.TabIndex = 46
        Me.Label11.Text = "Label11"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(57, 224)
        Me.TextBox12.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(55, 20)
        Me.TextBox12.TabIndex = 49
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(23, 227)
        Me.Label12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(45, 13)
        Me.Label12.TabIndex = 48
        Me.Label12.Text = "Label12"
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(57, 242)
        Me.TextBox13.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(55, 20)
        Me.TextBox13.TabIndex = 51
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(23, 244)
        Me.Label13.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(45, 13)
        Me.Label13.TabIndex = 50
        Me.Label13.Text = "Label13"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(57, 259)
        Me.TextBox14.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(55, 20)
        Me.TextBox14.TabIndex = 53
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(23, 261)
        Me.Label14.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(45, 13)
        Me.Label14.TabIndex = 52
        Me.Label14.Text = "Label14"
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(57, 277)
        Me.TextBox15.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(55, 20)
        Me.TextBox15.TabIndex = 55
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(23, 277)
        Me.Label15.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(45, 13)
        Me.Label15.TabIndex = 54
        Me.Label15.Text = "Label15"
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(57, 294)
        Me.TextBox16.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(55, 20)
        Me.TextBox16.TabIndex = 57
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(23, 295)
        Me.Label16.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(45, 13)
        Me.Label16.TabIndex = 56
        Me.Label16.Text = "Label16"
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(57, 312)
        Me.TextBox17.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(55, 20)
        Me.TextBox17.TabIndex = 59
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(23, 315)
        Me.Label17.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(45, 13)
        Me.Label17.TabIndex = 58
        Me.Label17.Text = "Label17"
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(57, 330)
        Me.TextBox18.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(55, 20)
        Me.TextBox18.TabIndex = 61
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(23, 331)
        Me.Label18.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(45, 13)
        Me.Label18.TabIndex = 60
        Me.Label18.Text = "Label18"
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(57, 347)
        Me.TextBox19.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(55, 20)
        Me.TextBox19.TabIndex = 63
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(57, 365)
        Me.TextBox20.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(55, 20)
        Me.TextBox20.TabIndex = 65
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(57, 382)
        Me.TextBox21.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(55, 20)
        Me.TextBox21.TabIndex = 67
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(57, 400)
        Me.TextBox22.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(55, 20)
        Me.TextBox22.TabIndex = 69
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(57, 417)
        Me.TextBox23.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(55, 20)
        Me.TextBox23.TabIndex = 71
        '
        'TextBox24
        '
        Me.TextBox24.Location = New System.Drawing.Point(174, 31)
        Me.TextBox24.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(55, 20)
        Me.TextBox24.TabIndex = 73
        '
        'TextBox25
        '
        Me.TextBox25.Location = New System.Drawing.Point(174, 49)
        Me.TextBox25.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(55, 20)
        Me.TextBox25.TabIndex = 75
        '
        'TextBox26
        '
        Me.TextBox26.Location = New System.Drawing.Point(174, 66)
        Me.TextBox26.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(55, 20)
        Me.TextBox26.TabIndex = 77
        '
        'TextBox27
        '
        Me.TextBox27.Location = New System.Drawing.Point(174, 84)
        Me.TextBox27.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(55, 20)
        Me.TextBox27.TabIndex = 79
        '
        'TextBox28
        '
        Me.TextBox28.Location = New System.Drawing.Point(174, 101)
        Me.TextBox28.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(55, 20)
        Me.TextBox28.TabIndex = 81
        '
        'TextBox29
        '
        Me.TextBox29.Location = New System.Drawing.Point(174, 119)
        Me.TextBox29.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(55, 20)
        Me.TextBox29.TabIndex = 83
        '
        'TextBox30
        '
        Me.TextBox30.Location = New System.Drawing.Point(174, 136)
        Me.TextBox30.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(55, 20)
        Me.TextBox30.TabIndex = 85
        '
        'TextBox31
        '
        Me.TextBox31.Location = New System.Drawing.Point(174, 154)
        Me.TextBox31.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(55, 20)
        Me.TextBox31.TabIndex = 87
        '
        'TextBox32
        '
        Me.TextBox32.Location = New System.Drawing.Point(174, 172)
        Me.TextBox32.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(55, 20)
        Me.TextBox32.TabIndex = 89
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(22, 347)
        Me.Label19.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(45, 13)
        Me.Label19.TabIndex = 62
        Me.Label19.Text = "Label19"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(22, 365)
        Me.Label20.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(45, 13)
        Me.Label20.TabIndex = 64
        Me.Label20.Text = "Label20"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(22, 383)
        Me.Label21.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(45, 13)
        Me.Label21.TabIndex = 66
        Me.Label21.Text = "Label21"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(22, 401)
        Me.Label22.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(45, 13)
        Me.Label22.TabIndex = 68
        Me.Label22.Text = "Label22"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(22, 419)
        Me.Label23.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(45, 13)
        Me.Label23.TabIndex = 70
        Me.Label23.Text = "Label23"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(139, 31)
        Me.Label24.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(45, 13)
        Me.Label24.TabIndex = 72
        Me.Label24.Text = "Label24"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(139, 49)
        Me.Label25.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(45, 13)
        Me.Label25.TabIndex = 74
        Me.Label25.Text = "Label25"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(139, 68)
        Me.Label26.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(45, 13)
        Me.Label26.TabIndex = 76
        Me.Label26.Text = "Label26"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(139, 86)
        Me.Label27.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(45, 13)
        Me.Label27.TabIndex = 78
        Me.Label27.Text = "Label27"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(139, 103)
        Me.Label28.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(45, 13)
        Me.Label28.TabIndex = 80
        Me.Label28.Text = "Label28"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(139, 121)
        Me.Label29.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(45, 13)
        Me.Label29.TabIndex = 82
        Me.Label29.Text = "Label29"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(139, 137)
        Me.Label30.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(45, 13)
        Me.Label30.TabIndex = 84
        Me.Label30.Text = "Label30"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(139, 155)
        Me.Label31.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(45, 13)
        Me.Label31.TabIndex = 86
        Me.Label31.Text = "Label31"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(139, 174)
        Me.Label32.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(45, 13)
        Me.Label32.TabIndex = 88
        Me.Label32.Text = "Label32"
        '
        'TextBox33
        '
        Me.TextBox33.Location = New System.Drawing.Point(174, 189)
        Me.TextBox33.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(55, 20)
        Me.TextBox33.TabIndex = 91
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(139, 191)
        Me.Label33.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(45, 13)
        Me.Label33.TabIndex = 90
        Me.Label33.Text = "Label33"
        '
        'TextBox34
        '
        Me.TextBox34.Location = New System.Drawing.Point(174, 207)
        Me.TextBox34.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(55, 20)
        Me.TextBox34.TabIndex = 93
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(139, 209)
        Me.Label34.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(45, 13)
        Me.Label34.TabIndex = 92
        Me.Label34.Text = "Label34"
        '
        'TextBox35
        '
        Me.TextBox35.Location = New System.Drawing.Point(174, 224)
        Me.TextBox35.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(55, 20)
        Me.TextBox35.TabIndex = 95
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(139, 226)
        Me.Label35.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(45, 13)
        Me.Label35.TabIndex = 94
        Me.Label35.Text = "Label35"
        '
        'TextBox36
        '
        Me.TextBox36.Location = New System.Drawing.Point(174, 242)
        Me.TextBox36.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(55, 20)
        Me.TextBox36.TabIndex = 97
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(139, 244)
        Me.Label36.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(45, 13)
        Me.Label36.TabIndex = 96
        Me.Label36.Text = "Label36"
        '
        'TextBox37
        '
        Me.TextBox37.Location = New System.Drawing.Point(174, 260)
        Me.TextBox37.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(55, 20)
        Me.TextBox37.TabIndex = 99
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(139, 260)
        Me.Label37.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(45, 13)
        Me.Label37.TabIndex = 98
        Me.Label37.Text = "Label37"
        '
        'TextBox38
        '
        Me.TextBox38.Location = New System.Drawing.Point(174, 278)
        Me.TextBox38.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(55, 20)
        Me.TextBox38.TabIndex = 101
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(139, 278)
        Me.Label38.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(45, 13)
        Me.Label38.TabIndex = 100
        Me.Label38.Text = "Label38"
        '
        'TextBox39
        '
        Me.TextBox39.Location = New System.Drawing.Point(174, 295)
        Me.TextBox39.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(55, 20)
        Me.TextBox39.TabIndex = 103
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(139, 295)
        Me.Label39.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(45, 13)
        Me.Label39.TabIndex = 102
        Me.Label39.Text = "Label39"
        '
        'TextBox40
        '
        Me.TextBox40.Location = New System.Drawing.Point(174, 313)
        Me.TextBox40.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(55, 20)
        Me.TextBox40.TabIndex = 105
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(139, 313)
        Me.Label40.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(45, 13)
        Me.Label40.TabIndex = 104
        Me.Label40.Text = "Label40"
        '
        'TextBox41
        '
        Me.TextBox41.Location = New System.Drawing.Point(174, 330)
        Me.TextBox41.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New System.Drawing.Size(55, 20)
        Me.TextBox41.TabIndex = 107
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(139, 330)
        Me.Label41.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(45, 13)
        Me.Label41.TabIndex = 106
        Me.Label41.Text = "Label41"
        '
        'TextBox42
        '
        Me.TextBox42.Location = New System.Drawing.Point(174, 348)
        Me.TextBox42.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(55, 20)
        Me.TextBox42.TabIndex = 109
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(139, 348)
        Me.Label42.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(45, 13)
        Me.Label42.TabIndex = 108
        Me.Label42.Text = "Label42"
        '
        'TextBox43
        '
        Me.TextBox43.Location = New System.Drawing.Point(174, 365)
        Me.TextBox43.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(55, 20)
        Me.TextBox43.TabIndex = 111
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(139, 365)
        Me.Label43.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(45, 13)
        Me.Label43.TabIndex = 110
        Me.Label43.Text = "Label43"
        '
        'TextBox44
        '
        Me.TextBox44.Location = New System.Drawing.Point(174, 383)
        Me.TextBox44.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(55, 20)
        Me.TextBox44.TabIndex = 113
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(139, 383)
        Me.Label44.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(45, 13)
        Me.Label44.TabIndex = 112
        Me.Label44.Text = "Label44"
        '
        'TextBox45
        '
        Me.TextBox45.Location = New System.Drawing.Point(174, 400)
        Me.TextBox45.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New System.Drawing.Size(55, 20)
        Me.TextBox45.TabIndex = 115
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(139, 400)
        Me.Label45.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(45, 13)
        Me.Label45.TabIndex = 114
        Me.Label45.Text = "Label45"
        '
        'TextBox46
        '
        Me.TextBox46.Location = New System.Drawing.Point(175, 418)
        Me.TextBox46.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New System.Drawing.Size(55, 20)
        Me.TextBox46.TabIndex = 117
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(138, 418)
        Me.Label46.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(45, 13)
        Me.Label46.TabIndex = 116
        Me.Label46.Text = "Label46"
        '
        'TextBox47
        '
        Me.TextBox47.Location = New System.Drawing.Point(301, 36)
        Me.TextBox47.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New System.Drawing.Size(55, 20)
        Me.TextBox47.TabIndex = 119
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(265, 36)
        Me.Label47.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(45, 13)
        Me.Label47.TabIndex = 118
        Me.Label47.Text = "Label47"
        '
        'TextBox48
        '
        Me.TextBox48.Location = New System.Drawing.Point(301, 54)
        Me.TextBox48.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New System.Drawing.Size(55, 20)
        Me.TextBox48.TabIndex = 121
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(265, 54)
        Me.Label48.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(45, 13)
        Me.Label48.TabIndex = 120
        Me.Label48.Text = "Label48"
        '
        'TextBox49
        '
        Me.TextBox49.Location = New System.Drawing.Point(301, 71)
        Me.TextBox49.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New System.Drawing.Size(55, 20)
        Me.TextBox49.TabIndex = 123
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(265, 71)
        Me.Label49.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(45, 13)
        Me.Label49.TabIndex = 122
        Me.Label49.Text = "Label49"
        '
        'TextBox50
        '
        Me.TextBox50.Location = New System.Drawing.Point(301, 89)
        Me.TextBox50.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New System.Drawing.Size(55, 20)
        Me.TextBox50.TabIndex = 125
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(265, 89)
        Me.Label50.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(45, 13)
        Me.Label50.TabIndex = 124
        Me.Label50.Text = "Label50"
        '
        'TextBox51
        '
        Me.TextBox51.Location = New System.Drawing.Point(301, 107)
        Me.TextBox51.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New System.Drawing.Size(55, 20)
        Me.TextBox51.TabIndex = 127
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(265, 107)
        Me.Label51.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(45, 13)
        Me.Label51.TabIndex = 126
        Me.Label51.Text = "Label51"
        '
        'TextBox52
        '
        Me.TextBox52.Location = New System.Drawing.Point(301, 124)
        Me.TextBox52.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New System.Drawing.Size(55, 20)
        Me.TextBox52.TabIndex = 129
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(265, 124)
        Me.Label52.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(45, 13)
        Me.Label52.TabIndex = 128
        Me.Label52.Text = "Label52"
        '
        'TextBox53
        '
        Me.TextBox53.Location = New System.Drawing.Point(301, 142)
        Me.TextBox53.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New System.Drawing.Size(55, 20)
        Me.TextBox53.TabIndex = 131
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(265, 142)
        Me.Label53.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(45, 13)
        Me.Label53.TabIndex = 130
        Me.Label53.Text = "Label53"
        '
        'TextBox54
        '
        Me.TextBox54.Location = New System.Drawing.Point(301, 159)
        Me.TextBox54.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New System.Drawing.Size(55, 20)
        Me.TextBox54.TabIndex = 133
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(265, 161)
        Me.Label54.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(45, 13)
        Me.Label54.TabIndex = 132
        Me.Label54.Text = "Label54"
        '
        'TextBox55
        '
        Me.TextBox55.Location = New System.Drawing.Point(301, 177)
        Me.TextBox55.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New System.Drawing.Size(55, 20)
        Me.TextBox55.TabIndex = 135
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(265, 177)
        Me.Label55.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(45, 13)
        Me.Label55.TabIndex = 134
        Me.Label55.Text = "Label55"
        '
        'TextBox56
        '
        Me.TextBox56.Location = New System.Drawing.Point(301, 194)
        Me.TextBox56.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New System.Drawing.Size(55, 20)
        Me.TextBox56.TabIndex = 137
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(265, 194)
        Me.Label56.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(45, 13)
        Me.Label56.TabIndex = 136
        Me.Label56.Text = "Label56"
        '
        'TextBox57
        '
        Me.TextBox57.Location = New System.Drawing.Point(301, 212)
        Me.TextBox57.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New System.Drawing.Size(55, 20)
        Me.TextBox57.TabIndex = 139
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(265, 212)
        Me.Label57.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(45, 13)
        Me.Label57.TabIndex = 138
        Me.Label57.Text = "Label57"
        '
        'TextBox58
        '
        Me.TextBox58.Location = New System.Drawing.Point(301, 229)
        Me.TextBox58.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New System.Drawing.Size(55, 20)
        Me.TextBox58.TabIndex = 141
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(265, 229)
        Me.Label58.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(45, 13)
        Me.Label58.TabIndex = 140
        Me.Label58.Text = "Label58"
        '
        'TextBox59
        '
        Me.TextBox59.Location = New System.Drawing.Point(301, 247)
        Me.TextBox59.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New System.Drawing.Size(55, 20)
        Me.TextBox59.TabIndex = 143
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(265, 247)
        Me.Label59.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(45, 13)
        Me.Label59.TabIndex = 142
        Me.Label59.Text = "Label59"
        '
        'TextBox60
        '
        Me.TextBox60.Location = New System.Drawing.Point(301, 265)
        Me.TextBox60.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New System.Drawing.Size(55, 20)
        Me.TextBox60.TabIndex = 145
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(265, 265)
        Me.Label60.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(45, 13)
        Me.Label60.TabIndex = 144
        Me.Label60.Text = "Label60"
        '
        'TextBox61
        '
        Me.TextBox61.Location = New System.Drawing.Point(301, 282)
        Me.TextBox61.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New System.Drawing.Size(55, 20)
        Me.TextBox61.TabIndex = 147
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(265, 282)
        Me.Label61.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(45, 13)
        Me.Label61.TabIndex = 146
        Me.Label61.Text = "Label61"
        '
        'TextBox62
        '
        Me.TextBox62.Location = New System.Drawing.Point(301, 300)
        Me.TextBox62.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New System.Drawing.Size(55, 20)
        Me.TextBox62.TabIndex = 149
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(265, 300)
        Me.Label62.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(45, 13)
        Me.Label62.TabIndex = 148
        Me.Label62.Text = "Label62"
        '
        'TextBox63
        '
        Me.TextBox63.Location = New System.Drawing.Point(301, 317)
        Me.TextBox63.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New System.Drawing.Size(55, 20)
        Me.TextBox63.TabIndex = 151
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(265, 317)
        Me.Label63.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(45, 13)
        Me.Label63.TabIndex = 150
        Me.Label63.Text = "Label63"
        '
        'TextBox64
        '
        Me.TextBox64.Location = New System.Drawing.Point(301, 335)
        Me.TextBox64.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New System.Drawing.Size(55, 20)
        Me.TextBox64.TabIndex = 153
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(265, 335)
        Me.Label64.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(45, 13)
        Me.Label64.TabIndex = 152
        Me.Label64.Text = "Label64"
        '
        'TextBox65
        '
        Me.TextBox65.Location = New System.Drawing.Point(301, 352)
        Me.TextBox65.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New System.Drawing.Size(55, 20)
        Me.TextBox65.TabIndex = 155
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(265, 352)
        Me.Label65.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(45, 13)
        Me.Label65.TabIndex = 154
        Me.Label65.Text = "Label65"
        '
        'TextBox66
        '
        Me.TextBox66.Location = New System.Drawing.Point(301, 370)
        Me.TextBox66.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New System.Drawing.Size(55, 20)
        Me.TextBox66.TabIndex = 157
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(265, 370)
        Me.Label66.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(45, 13)
        Me.Label66.TabIndex = 156
        Me.Label66.Text = "Label66"
        '
        'TextBox67
        '
        Me.TextBox67.Location = New System.Drawing.Point(301, 387)
        Me.TextBox67.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New System.Drawing.Size(55, 20)
        Me.TextBox67.TabIndex = 159
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(265, 387)
        Me.Label67.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(45, 13)
        Me.Label67.TabIndex = 158
        Me.Label67.Text = "Label67"
        '
        'TextBox68
        '
        Me.TextBox68.Location = New System.Drawing.Point(301, 405)
        Me.TextBox68.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New System.Drawing.Size(55, 20)
        Me.TextBox68.TabIndex = 161
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(265, 405)
        Me.Label68.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(45, 13)
        Me.Label68.TabIndex = 160
        Me.Label68.Text = "Label68"
        '
        'TextBox69
        '
        Me.TextBox69.Location = New System.Drawing.Point(301, 422)
        Me.TextBox69.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New System.Drawing.Size(55, 20)
        Me.TextBox69.TabIndex = 163
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(265, 422)
        Me.Label69.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(45, 13)
        Me.Label69.TabIndex = 162
        Me.Label69.Text = "Label69"
        '
        'TextBox70
        '
        Me.TextBox70.Location = New System.Drawing.Point(415, 36)
        Me.TextBox70.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Size = New System.Drawing.Size(55, 20)
        Me.TextBox70.TabIndex = 165
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(379, 36)
        Me.Label70.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(45, 13)
        Me.Label70.TabIndex = 164
        Me.Label70.Text = "Label70"
        '
        'TextBox71
        '
        Me.TextBox71.Location = New System.Drawing.Point(415, 54)
        Me.TextBox71.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New System.Drawing.Size(55, 20)
        Me.TextBox71.TabIndex = 167
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(379, 54)
        Me.Label71.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(45, 13)
        Me.Label71.TabIndex = 166
        Me.Label71.Text = "Label71"
        '
        'TextBox72
        '
        Me.TextBox72.Location = New System.Drawing.Point(415, 71)
        Me.TextBox72.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.Size = New System.Drawing.Size(55, 20)
        Me.TextBox72.TabIndex = 169
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(379, 73)
        Me.Label72.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(45, 13)
        Me.Label72.TabIndex = 168
        Me.Label72.Text = "Label72"
        '
        'TextBox73
        '
        Me.TextBox73.Location = New System.Drawing.Point(415, 89)
        Me.TextBox73.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New System.Drawing.Size(55, 20)
        Me.TextBox73.TabIndex = 171
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(379, 90)
        Me.Label73.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(45, 13)
        Me.Label73.TabIndex = 170
        Me.Label73.Text = "Label73"
        '
        'TextBox74
        '
        Me.TextBox74.Location = New System.Drawing.Point(415, 107)
        Me.TextBox74.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Size = New System.Drawing.Size(55, 20)
        Me.TextBox74.TabIndex = 173
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(379, 108)
        Me.Label74.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(45, 13)
        Me.Label74.TabIndex = 172
        Me.Label74.Text = "Label74"
        '
        'TextBox75
        '
        Me.TextBox75.Location = New System.Drawing.Point(415, 124)
        Me.TextBox75.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.Size = New System.Drawing.Size(55, 20)
        Me.TextBox75.TabIndex = 175
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(379, 125)
        Me.Label75.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(45, 13)
        Me.Label75.TabIndex = 174
        Me.Label75.Text = "Label75"
        '
        'TextBox76
        '
        Me.TextBox76.Location = New System.Drawing.Point(415, 142)
        Me.TextBox76.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Size = New System.Drawing.Size(55, 20)
        Me.TextBox76.TabIndex = 177
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(379, 143)
        Me.Label76.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(45, 13)
        Me.Label76.TabIndex = 176
        Me.Label76.Text = "Label76"
        '
        'TextBox77
        '
        Me.TextBox77.Location = New System.Drawing.Point(415, 159)
        Me.TextBox77.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.Size = New System.Drawing.Size(55, 20)
        Me.TextBox77.TabIndex = 179
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(379, 161)
        Me.Label77.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(45, 13)
        Me.Label77.TabIndex = 178
        Me.Label77.Text = "Label77"
        '
        'TextBox78
        '
        Me.TextBox78.Location = New System.Drawing.Point(415, 177)
        Me.TextBox78.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Size = New System.Drawing.Size(55, 20)
        Me.TextBox78.TabIndex = 181
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(379, 178)
        Me.Label78.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(45, 13)
        Me.Label78.TabIndex = 180
        Me.Label78.Text = "Label78"
        '
        'TextBox79
        '
        Me.TextBox79.Location = New System.Drawing.Point(415, 194)
        Me.TextBox79.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Size = New System.Drawing.Size(55, 20)
        Me.TextBox79.TabIndex = 183
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(379, 196)
        Me.Label79.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(45, 13)
        Me.Label79.TabIndex = 182
        Me.Label79.Text = "Label79"
        '
        'TextBox80
        '
        Me.TextBox80.Location = New System.Drawing.Point(415, 212)
        Me.TextBox80.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Size = New System.Drawing.Size(55, 20)
        Me.TextBox80.TabIndex = 185
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(379, 213)
        Me.Label80.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(45, 13)
        Me.Label80.TabIndex = 184
        Me.Label80.Text = "Label80"
        '
        'TextBox81
        '
        Me.TextBox81.Location = New System.Drawing.Point(415, 229)
        Me.TextBox81.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.Size = New System.Drawing.Size(55, 20)
        Me.TextBox81.TabIndex = 187
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(379, 231)
        Me.Label81.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(45, 13)
        Me.Label81.TabIndex = 186
        Me.Label81.Text = "Label81"
        '
        'TextBox82
        '
        Me.TextBox82.Location = New System.Drawing.Point(415, 247)
        Me.TextBox82.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.Size = New System.Drawing.Size(55, 20)
        Me.TextBox82.TabIndex = 189
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(379, 248)
        Me.Label82.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(45, 13)
        Me.Label82.TabIndex = 188
        Me.Label82.Text = "Label82"
        '
        'TextBox83
        '
        Me.TextBox83.Location = New System.Drawing.Point(415, 265)
        Me.TextBox83.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.Size = New System.Drawing.Size(55, 20)
        Me.TextBox83.TabIndex = 191
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(379, 266)
        Me.Label83.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(45, 13)
        Me.Label83.TabIndex = 190
        Me.Label83.Text = "Label83"
        '
        'TextBox84
        '
        Me.TextBox84.Location = New System.Drawing.Point(415, 282)
        Me.TextBox84.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox84.Size = New System.Drawing.Size(55, 20)
        Me.TextBox84.TabIndex = 193
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(379, 283)
        Me.Label84.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(45, 13)
        Me.Label84.TabIndex = 192
        Me.Label84.Text = "Label84"
        '
        'TextBox85
        '
        Me.TextBox85.Location = New System.Drawing.Point(415, 300)
        Me.TextBox85.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.Size = New System.Drawing.Size(55, 20)
        Me.TextBox85.TabIndex = 195
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Location = New System.Drawing.Point(379, 301)
        Me.Label85.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(45, 13)
        Me.Label85.TabIndex = 194
        Me.Label85.Text = "Label85"
        '
        'TextBox86
        '
        Me.TextBox86.Location = New System.Drawing.Point(415, 317)
        Me.TextBox86.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.Size = New System.Drawing.Size(55, 20)
        Me.TextBox86.TabIndex = 197
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(379, 318)
        Me.Label86.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(45, 13)
        Me.Label86.TabIndex = 196
        Me.Label86.Text = "Label86"
        '
        'TextBox87
        '
        Me.TextBox87.Location = New System.Drawing.Point(415, 335)
        Me.TextBox87.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox87.Name = "TextBox87"
        Me.TextBox87.Size = New System.Drawing.Size(55, 20)
        Me.TextBox87.TabIndex = 199
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(379, 336)
        Me.Label87.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(45, 13)
        Me.Label87.TabIndex = 198
        Me.Label87.Text = "Label87"
        '
        'TextBox88
        '
        Me.TextBox88.Location = New System.Drawing.Point(415, 352)
        Me.TextBox88.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.Size = New System.Drawing.Size(55, 20)
        Me.TextBox88.TabIndex = 201
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Location = New System.Drawing.Point(379, 354)
        Me.Label88.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(45, 13)
        Me.Label88.TabIndex = 200
        Me.Label88.Text = "Label88"
        '
        'TextBox89
        '
        Me.TextBox89.Location = New System.Drawing.Point(415, 370)
        Me.TextBox89.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox89.Name = "TextBox89"
        Me.TextBox89.Size = New System.Drawing.Size(55, 20)
        Me.TextBox89.TabIndex = 203
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Location = New System.Drawing.Point(379, 371)
        Me.Label89.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(45, 13)
        Me.Label89.TabIndex = 202
        Me.Label89.Text = "Label89"
        '
        'TextBox90
        '
        Me.TextBox90.Location = New System.Drawing.Point(415, 387)
        Me.TextBox90.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.Size = New System.Drawing.Size(55, 20)
        Me.TextBox90.TabIndex = 205
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(379, 389)
        Me.Label90.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(45, 13)
        Me.Label90.TabIndex = 204
        Me.Label90.Text = "Label90"
        '
        'TextBox91
        '
        Me.TextBox91.Location = New System.Drawing.Point(415, 405)
        Me.TextBox91.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.Size = New System.Drawing.Size(55, 20)
        Me.TextBox91.TabIndex = 207
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Location = New System.Drawing.Point(379, 406)
        Me.Label91.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(45, 13)
        Me.Label91.TabIndex = 206
        Me.Label91.Text = "Label91"
        '
        'TextBox92
        '
        Me.TextBox92.Location = New System.Drawing.Point(415, 422)
        Me.TextBox92.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox92.Name = "TextBox92"
        Me.TextBox92.Size = New System.Drawing.Size(55, 20)
        Me.TextBox92.TabIndex = 209
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Location = New System.Drawing.Point(379, 424)
        Me.Label92.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(45, 13)
        Me.Label92.TabIndex = 208
        Me.Label92.Text = "Label92"
        '
        'TextBox93
        '
        Me.TextBox93.Location = New System.Drawing.Point(550, 35)
        Me.TextBox93.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox93.Name = "TextBox93"
        Me.TextBox93.Size = New System.Drawing.Size(55, 20)
        Me.TextBox93.TabIndex = 211
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Location = New System.Drawing.Point(510, 36)
        Me.Label93.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(45, 13)
        Me.Label93.TabIndex = 210
        Me.Label93.Text = "Label93"
        '
        'TextBox94
        '
        Me.TextBox94.Location = New System.Drawing.Point(550, 53)
        Me.TextBox94.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.Size = New System.Drawing.Size(55, 20)
        Me.TextBox94.TabIndex = 213
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Location = New System.Drawing.Point(510, 54)
        Me.Label94.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(45, 13)
        Me.Label94.TabIndex = 212
        Me.Label94.Text = "Label94"
        '
        'TextBox95
        '
        Me.TextBox95.Location = New System.Drawing.Point(550, 70)
        Me.TextBox95.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox95.Size = New System.Drawing.Size(55, 20)
        Me.TextBox95.TabIndex = 215
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Location = New System.Drawing.Point(510, 71)
        Me.Label95.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(45, 13)
        Me.Label95.TabIndex = 214
        Me.Label95.Text = "Label95"
        '
        'TextBox96
        '
        Me.TextBox96.Location = New System.Drawing.Point(550, 88)
        Me.TextBox96.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox96.Name = "TextBox96"
        Me.TextBox96.Size = New System.Drawing.Size(55, 20)
        Me.TextBox96.TabIndex = 217
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Location = New System.Drawing.Point(510, 89)
        Me.Label96.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(45, 13)
        Me.Label96.TabIndex = 216
        Me.Label96.Text = "Label96"
        '
        'TextBox97
        '
        Me.TextBox97.Location = New System.Drawing.Point(550, 105)
        Me.TextBox97.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox97.Name = "TextBox97"
        Me.TextBox97.Size = New System.Drawing.Size(55, 20)
        Me.TextBox97.TabIndex = 219
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Location = New System.Drawing.Point(510, 107)
        Me.Label97.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(45, 13)
        Me.Label97.TabIndex = 218
        Me.Label97.Text = "Label97"
        '
        'TextBox98
        '
        Me.TextBox98.Location = New System.Drawing.Point(550, 123)
        Me.TextBox98.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox98.Name = "TextBox98"
        Me.TextBox98.Size = New System.Drawing.Size(55, 20)
        Me.TextBox98.TabIndex = 221
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Location = New System.Drawing.Point(510, 124)
        Me.Label98.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(45, 13)
        Me.Label98.TabIndex = 220
        Me.Label98.Text = "Label98"
        '
        'TextBox99
        '
        Me.TextBox99.Location = New System.Drawing.Point(550, 140)
        Me.TextBox99.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox99.Name = "TextBox99"
        Me.TextBox99.Size = New System.Drawing.Size(55, 20)
        Me.TextBox99.TabIndex = 223
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Location = New System.Drawing.Point(510, 142)
        Me.Label99.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(45, 13)
        Me.Label99.TabIndex = 222
        Me.Label99.Text = "Label99"
        '
        'TextBox100
        '
        Me.TextBox100.Location = New System.Drawing.Point(550, 158)
        Me.TextBox100.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.Size = New System.Drawing.Size(55, 20)
        Me.TextBox100.TabIndex = 225
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Location = New System.Drawing.Point(510, 159)
        Me.Label100.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(51, 13)
        Me.Label100.TabIndex = 224
        Me.Label100.Text = "Label100"
        '
        'TextBox101
        '
        Me.TextBox101.Location = New System.Drawing.Point(550, 175)
        Me.TextBox101.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox101.Size = New System.Drawing.Size(55, 20)
        Me.TextBox101.TabIndex = 227
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Location = New System.Drawing.Point(510, 177)
        Me.Label101.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(51, 13)
        Me.Label101.TabIndex = 226
        Me.Label101.Text = "Label101"
        '
        'TextBox102
        '
        Me.TextBox102.Location = New System.Drawing.Point(550, 193)
        Me.TextBox102.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox102.Name = "TextBox102"
        Me.TextBox102.Size = New System.Drawing.Size(55, 20)
        Me.TextBox102.TabIndex = 229
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Location = New System.Drawing.Point(510, 194)
        Me.Label102.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(51, 13)
        Me.Label102.TabIndex = 228
        Me.Label102.Text = "Label102"
        '
        'TextBox103
        '
        Me.TextBox103.Location = New System.Drawing.Point(550, 211)
        Me.TextBox103.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox103.Name = "TextBox103"
        Me.TextBox103.Size = New System.Drawing.Size(55, 20)
        Me.TextBox103.TabIndex = 231
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Location = New System.Drawing.Point(510, 212)
        Me.Label103.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(51, 13)
        Me.Label103.TabIndex = 230
        Me.Label103.Text = "Label103"
        '
        'TextBox104
        '
        Me.TextBox104.Location = New System.Drawing.Point(550, 228)
        Me.TextBox104.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox104.Name = "TextBox104"
        Me.TextBox104.Size = New System.Drawing.Size(55, 20)
        Me.TextBox104.TabIndex = 233
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Location = New System.Drawing.Point(510, 229)
        Me.Label104.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(51, 13)
        Me.Label104.TabIndex = 232
        Me.Label104.Text = "Label104"
        '
        'TextBox105
        '
        Me.TextBox105.Location = New System.Drawing.Point(550, 246)
        Me.TextBox105.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox105.Name = "TextBox105"
        Me.TextBox105.Size = New System.Drawing.Size(55, 20)
        Me.TextBox105.TabIndex = 235
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Location = New System.Drawing.Point(510, 247)
        Me.Label105.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(51, 13)
        Me.Label105.TabIndex = 234
        Me.Label105.Text = "Label105"
        '
        'TextBox106
        '
        Me.TextBox106.Location = New System.Drawing.Point(550, 263)
        Me.TextBox106.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox106.Name = "TextBox106"
        Me.TextBox106.Size = New System.Drawing.Size(55, 20)
        Me.TextBox106.TabIndex = 237
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Location = New System.Drawing.Point(510, 265)
        Me.Label106.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(51, 13)
        Me.Label106.TabIndex = 236
        Me.Label106.Text = "Label106"
        '
        'TextBox107
        '
        Me.TextBox107.Location = New System.Drawing.Point(550, 281)
        Me.TextBox107.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox107.Name = "TextBox107"
        Me.TextBox107.Size = New System.Drawing.Size(55, 20)
        Me.TextBox107.TabIndex = 239
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Location = New System.Drawing.Point(510, 282)
        Me.Label107.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(51, 13)
        Me.Label107.TabIndex = 238
        Me.Label107.Text = "Label107"
        '
        'TextBox108
        '
        Me.TextBox108.Location = New System.Drawing.Point(550, 298)
        Me.TextBox108.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox108.Name = "TextBox108"
        Me.TextBox108.Size = New System.Drawing.Size(55, 20)
        Me.TextBox108.TabIndex = 241
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Location = New System.Drawing.Point(510, 300)
        Me.Label108.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(51, 13)
        Me.Label108.TabIndex = 240
        Me.Label108.Text = "Label108"
        '
        'TextBox109
        '
        Me.TextBox109.Location = New System.Drawing.Point(550, 316)
        Me.TextBox109.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox109.Name = "TextBox109"
        Me.TextBox109.Size = New System.Drawing.Size(55, 20)
        Me.TextBox109.TabIndex = 243
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Location = New System.Drawing.Point(510, 317)
        Me.Label109.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(51, 13)
        Me.Label109.TabIndex = 242
        Me.Label109.Text = "Label109"
        '
        'TextBox110
        '
        Me.TextBox110.Location = New System.Drawing.Point(550, 333)
        Me.TextBox110.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox110.Name = "TextBox110"
        Me.TextBox110.Size = New System.Drawing.Size(55, 20)
        Me.TextBox110.TabIndex = 245
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Location = New System.Drawing.Point(510, 335)
        Me.Label110.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(51, 13)
        Me.Label110.TabIndex = 244
        Me.Label110.Text = "Label110"
        '
        'TextBox111
        '
        Me.TextBox111.Location = New System.Drawing.Point(550, 351)
        Me.TextBox111.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox111.Name = "TextBox111"
        Me.TextBox111.Size = New System.Drawing.Size(55, 20)
        Me.TextBox111.TabIndex = 247
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Location = New System.Drawing.Point(510, 352)
        Me.Label111.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(51, 13)
        Me.Label111.TabIndex = 246
        Me.Label111.Text = "Label111"
        '
        'TextBox112
        '
        Me.TextBox112.Location = New System.Drawing.Point(550, 369)
        Me.TextBox112.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox112.Name = "TextBox112"
        Me.TextBox112.Size = New System.Drawing.Size(55, 20)
        Me.TextBox112.TabIndex = 249
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Location = New System.Drawing.Point(510, 370)
        Me.Label112.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(51, 13)
        Me.Label112.TabIndex = 248
        Me.Label112.Text = "Label112"
        '
        'TextBox113
        '
        Me.TextBox113.Location = New System.Drawing.Point(550, 386)
        Me.TextBox113.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox113.Name = "TextBox113"
        Me.TextBox113.Size = New System.Drawing.Size(55, 20)
        Me.TextBox113.TabIndex = 251
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Location = New System.Drawing.Point(510, 387)
        Me.Label113.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(51, 13)
        Me.Label113.TabIndex = 250
        Me.Label113.Text = "Label113"
        '
        'TextBox114
        '
        Me.TextBox114.Location = New System.Drawing.Point(550, 404)
        Me.TextBox114.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox114.Name = "TextBox114"
        Me.TextBox114.Size = New System.Drawing.Size(55, 20)
        Me.TextBox114.TabIndex = 253
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Location = New System.Drawing.Point(510, 405)
        Me.Label114.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(51, 13)
        Me.Label114.TabIndex = 252
        Me.Label114.Text = "Label114"
        '
        'TextBox115
        '
        Me.TextBox115.Location = New System.Drawing.Point(550, 421)
        Me.TextBox115.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox115.Name = "TextBox115"
        Me.TextBox115.Size = New System.Drawing.Size(55, 20)
        Me.TextBox115.TabIndex = 255
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Location = New System.Drawing.Point(510, 422)
        Me.Label115.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(51, 13)
        Me.Label115.TabIndex = 254
        Me.Label115.Text = "Label115"
        '
        'TextBox116
        '
        Me.TextBox116.Location = New System.Drawing.Point(674, 34)
        Me.TextBox116.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox116.Name = "TextBox116"
        Me.TextBox116.Size = New System.Drawing.Size(66, 20)
        Me.TextBox116.TabIndex = 257
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Location = New System.Drawing.Point(636, 35)
        Me.Label116.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(51, 13)
        Me.Label116.TabIndex = 256
        Me.Label116.Text = "Label116"
        '
        'TextBox117
        '
        Me.TextBox117.Location = New System.Drawing.Point(674, 51)
        Me.TextBox117.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox117.Name = "TextBox117"
        Me.TextBox117.Size = New System.Drawing.Size(66, 20)
        Me.TextBox117.TabIndex = 259
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Location = New System.Drawing.Point(636, 53)
        Me.Label117.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(51, 13)
        Me.Label117.TabIndex = 258
        Me.Label117.Text = "Label117"
        '
        'TextBox118
        '
        Me.TextBox118.Location = New System.Drawing.Point(674, 69)
        Me.TextBox118.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextBox118.Name = "TextBox118"
        Me.TextBox118.Size = New System.Drawing.Size(66, 20)
        Me.TextBox118.TabIndex = 261
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Location = New System.Drawing.Point(636, 70)
        Me.Label118.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(51, 13)
        Me.Label118.TabIndex = 260
        Me.Label118.Text = "Label118"
        '
        'Bxoa
        '
        Me.Bxoa.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bxoa.Location = New System.Drawing.Point(488, 3)
        Me.Bxoa.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Bxoa.Name = "Bxoa"
        Me.Bxoa.Size = New System.Drawing.Size(49, 19)
        Me.Bxoa.TabIndex = 525
        Me.Bxoa.Text = "Xóa"
        Me.Bxoa.UseVisualStyleBackColor = True
        '
        'ExitNow
        '
        Me.ExitNow.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitNow.Location = New System.Drawing.Point(652, 277)
        Me.ExitNow.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.ExitNow.Name = "ExitNow"
        Me.ExitNow.Size = New System.Drawing.Size(92, 30)
        Me.ExitNow.TabIndex = 524
        Me.ExitNow.Text = "Thoát"
        Me.ExitNow.UseVisualStyleBackColor = True
        '
        'Bghi
        '
        Me.Bghi.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bghi.Location = New System.Drawing.Point(435, 3)
        Me.Bghi.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Bghi.Name = "Bghi"
        Me.Bghi.Size = New System.Drawing.Size(49, 19)
        Me.Bghi.TabIndex = 523
        Me.Bghi.Text = "Ghi"
        Me.Bghi.UseVisualStyleBackColor = True
        '
        'Last
        '
        Me.Last.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Last.Location = New System.Drawing.Point(712, 3)
        Me.Last.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Last.Name = "Last"
        Me.Last.Size = New System.Drawing.Size(33, 19)
        Me.Last.TabIndex = 522
        Me.Last.Text = ">|"
        Me.Last.UseVisualStyleBackColor = True
        '
        'Forward
        '
        Me.Forward.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Forward.Location = New System.Drawing.Point(673, 3)
        Me.Forward.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Forward.Name = "Forward"
        Me.Forward.Size = New System.Drawing.Size(33, 19)
        Me.Forward.TabIndex = 521
        Me.Forward.Text = ">"
        Me.Forward.UseVisualStyleBackColor = True
        '
        'Previous
        '
        Me.Previous.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Previous.Location = New System.Drawing.Point(635, 3)
        Me.Previous.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Previous.Name = "Previous"
        Me.Previous.Size = New System.Drawing.Size(33, 19)
        Me.Previous.TabIndex = 520
        Me.Previous.Text = "<"
        Me.Previous.UseVisualStyleBackColor = True
        '
        'first
        '
        Me.first.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.first.Location = New System.Drawing.Point(596, 3)
        Me.first.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.first.Name = "first"
        Me.first.Size = New System.Drawing.Size(33, 19)
        Me.first.TabIndex = 519
        Me.first.Text = "|<"
        Me.first.UseVisualStyleBackColor = True
        '
        'Bthem
        '
        Me.Bthem.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bthem.Location = New System.Drawing.Point(383, 3)
        Me.Bthem.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Bthem.Name = "Bthem"
        Me.Bthem.Size = New System.Drawing.Size(49, 19)
        Me.Bthem.TabIndex = 518
        Me.Bthem.Text = "Thêm"
        Me.Bthem.UseVisualStyleBackColor = True
        '
        'Bshowdata
        '
        Me.Bshowdata.Location = New System.Drawing.Point(652, 178)
        Me.Bshowdata.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Bshowdata.Name = "Bshowdata"
        Me.Bshowdata.Size = New System.Drawing.Size(92, 30)
        Me.Bshowdata.TabIndex = 527
        Me.Bshowdata.Text = "Hiện danh sách"
        Me.Bshowdata.UseVisualStyleBackColor = True
        '
        'Tid
        '
        Me.Tid.Location = New System.Drawing.Point(663, 119)
        Me.Tid.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Tid.Name = "Tid"
        Me.Tid.Size = New System.Drawing.Size(68, 20)
        Me.Tid.TabIndex = 529
        Me.Tid.Visible = False
        '
        'thung
        '
        Me.thung.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.thung.Controls.Add(Me.Button3)
        Me.thung.Controls.Add(Me.Button2)
        Me.thung.Controls.Add(Me.TextBox119)
        Me.thung.Controls.Add(Me.Button1)
        Me.thung.Controls.Add(Me.ldv)
        Me.thung.Controls.Add(Me.Label119)
        Me.thung.Controls.Add(Me.bthungt)
        Me.thung.Controls.Add(Me.dluoi)
        Me.thung.Location = New System.Drawing.Point(4, 1)
        Me.thung.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.thung.Name = "thung"
        Me.thung.Size = New System.Drawing.Size(760, 441)
        Me.thung.TabIndex = 530
        Me.thung.Visible = False
        '
        'Button3
        '
        Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3.Location = New System.Drawing.Point(385, 406)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 193
        Me.Button3.Text = "Xóa"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.Location = New System.Drawing.Point(520, 406)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 192
        Me.Button2.Text = "Ghi lại"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'TextBox119
        '
        Me.TextBox119.Location = New System.Drawing.Point(461, 144)
        Me.TextBox119.Name = "TextBox119"
        Me.TextBox119.Size = New System.Drawing.Size(100, 20)
        Me.TextBox119.TabIndex = 191
        Me.TextBox119.Visible = False
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.Location = New System.Drawing.Point(268, 406)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(57, 23)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "Lọc"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ldv
        '
        Me.ldv.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ldv.Location = New System.Drawing.Point(181, 409)
        Me.ldv.Name = "ldv"
        Me.ldv.Size = New System.Drawing.Size(62, 20)
        Me.ldv.TabIndex = 3
        '
        'Label119
        '
        Me.Label119.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label119.AutoSize = True
        Me.Label119.Location = New System.Drawing.Point(124, 409)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(55, 13)
        Me.Label119.TabIndex = 2
        Me.Label119.Text = "Mã đơn vị"
        '
        'bthungt
        '
        Me.bthungt.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bthungt.Location = New System.Drawing.Point(644, 398)
        Me.bthungt.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.bthungt.Name = "bthungt"
        Me.bthungt.Size = New System.Drawing.Size(77, 31)
        Me.bthungt.TabIndex = 1
        Me.bthungt.Text = "Quay lại"
        Me.bthungt.UseVisualStyleBackColor = True
        '
        'dluoi
        '
        Me.dluoi.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dluoi.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dluoi.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dluoi.EnableHeadersVisualStyles = False
        Me.dluoi.Location = New System.Drawing.Point(9, 9)
        Me.dluoi.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.dluoi.Name = "dluoi"
        Me.dluoi.RowTemplate.Height = 28
        Me.dluoi.Size = New System.Drawing.Size(742, 376)
        Me.dluoi.TabIndex = 0
        '
        'fnhap2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(766, 443)
        Me.ControlBox = False
        Me.Controls.Add(Me.thung)
        Me.Controls.Add(Me.Tid)
        Me.Controls.Add(Me.Bshowdata)
        Me.Controls.Add(Me.Bxoa)
        Me.Controls.Add(Me.ExitNow)
        Me.Controls.Add(Me.Bghi)
        Me.Controls.Add(Me.Last)
        Me.Controls.Add(Me.Forward)
        Me.Controls.Add(Me.Previous)
        Me.Controls.Add(Me.first)
        Me.Controls.Add(Me.Bthem)
        Me.Controls.Add(Me.TextBox118)
        Me.Controls.Add(Me.Label118)
        Me.Controls.Add(Me.TextBox117)
        Me.Controls.Add(Me.Label117)
        Me.Controls.Add(Me.TextBox116)
        Me.Controls.Add(Me.Label116)
        Me.Controls.Add(Me.TextBox115)
        Me.Controls.Add(Me.Label115)
        Me.Controls.Add(Me.TextBox114)
        Me.Controls.Add(Me.Label114)
        Me.Controls.Add(Me.TextBox113)
        Me.Controls.Add(Me.Label113)
        Me.Controls.Add(Me.TextBox112)
        Me.Controls.Add(Me.Label112)
        Me.Controls.Add(Me.TextBox111)
        Me.Controls.Add(Me.Label111)
        Me.Controls.Add(Me.TextBox110)
        Me.Controls.Add(Me.Label110)
        Me.Controls.Add(Me.TextBox109)
        Me.Controls.Add(Me.Label109)
        Me.Controls.Add(Me.TextBox108)
        Me.Controls.Add(Me.Label108)
        Me.Controls.Add(Me.TextBox107)
        Me.Controls.Add(Me.Label107)
        Me.Controls.Add(Me.TextBox106)
        Me.Controls.Add(Me.Label106)
        Me.Controls.Add(Me.TextBox105)
        Me.Controls.Add(Me.Label105)
        Me.Controls.Add(Me.TextBox104)
        Me.Controls.Add(Me.Label104)
        Me.Controls.Add(Me.TextBox103)
        Me.Controls.Add(Me.Label103)
        Me.Controls.Add(Me.TextBox102)
        Me.Controls.Add(Me.Label102)
        Me.Controls.Add(Me.TextBox101)
        Me.Controls.Add(Me.Label101)
        Me.Controls.Add(Me.TextBox100)
        Me.Controls.Add(Me.Label100)
        Me.Controls.Add(Me.TextBox99)
        Me.Controls.Add(Me.Label99)
        Me.Controls.Add(Me.TextBox98)
        Me.Controls.Add(Me.Label98)
        Me.Controls.Add(Me.TextBox97)
        Me.Controls.Add(Me.Label97)
        Me.Controls.Add(Me.TextBox96)
        Me.Controls.Add(Me.Label96)
        Me.Controls.Add(Me.TextBox95)
        Me.Controls.Add(Me.Label95)
        Me.Controls.Add(Me.TextBox94)
        Me.Controls.Add(Me.Label94)
        Me.Controls.Add(Me.TextBox93)
        Me.Controls.Add(Me.Label93)
        Me.Controls.Add(Me.TextBox92)
        Me.Controls.Add(Me.Label92)
        Me.Controls.Add(Me.TextBox91)
        Me.Controls.Add(Me.Label91)
        Me.Controls.Add(Me.TextBox90)
        Me.Controls.Add(Me.Label90)
        Me.Controls.Add(Me.TextBox89)
        Me.Controls.Add(Me.Label89)
        Me.Controls.Add(Me.TextBox88)
        Me.Controls.Add(Me.Label88)
        Me.Controls.Add(Me.TextBox87)
        Me.Controls.Add(Me.Label87)
        Me.Controls.Add(Me.TextBox86)
        Me.Controls.Add(Me.Label86)
        Me.Controls.Add(Me.TextBox85)
        Me.Controls.Add(Me.Label85)
        Me.Controls.Add(Me.TextBox84)
        Me.Controls.Add(Me.Label84)
        Me.Controls.Add(Me.TextBox83)
        Me.Controls.Add(Me.Label83)
        Me.Controls.Add(Me.TextBox82)
        Me.Controls.Add(Me.Label82)
        Me.Controls.Add(Me.TextBox81)
        Me.Controls.Add(Me.Label81)
        Me.Controls.Add(Me.TextBox80)
        Me.Controls.Add(Me.Label80)
        Me.Controls.Add(Me.TextBox79)
        Me.Controls.Add(Me.Label79)
        Me.Controls.Add(Me.TextBox78)
        Me.Controls.Add(Me.Label78)
        Me.Controls.Add(Me.TextBox77)
        Me.Controls.Add(Me.Label77)
        Me.Controls.Add(Me.TextBox76)
        Me.Controls.Add(Me.Label76)
        Me.Controls.Add(Me.TextBox75)
        Me.Controls.Add(Me.Label75)
        Me.Controls.Add(Me.TextBox74)
        Me.Controls.Add(Me.Label74)
        Me.Controls.Add(Me.TextBox73)
        Me.Controls.Add(Me.Label73)
        Me.Controls.Add(Me.TextBox72)
        Me.Controls.Add(Me.Label72)
        Me.Controls.Add(Me.TextBox71)
        Me.Controls.Add(Me.Label71)
        Me.Controls.Add(Me.TextBox70)
        Me.Controls.Add(Me.Label70)
        Me.Controls.Add(Me.TextBox69)
        Me.Controls.Add(Me.Label69)
        Me.Controls.Add(Me.TextBox68)
        Me.Controls.Add(Me.Label68)
        Me.Controls.Add(Me.TextBox67)
        Me.Controls.Add(Me.Label67)
        Me.Controls.Add(Me.TextBox66)
        Me.Controls.Add(Me.Label66)
        Me.Controls.Add(Me.TextBox65)
        Me.Controls.Add(Me.Label65)
        Me.Controls.Add(Me.TextBox64)
        Me.Controls.Add(Me.Label64)
        Me.Controls.Add(Me.TextBox63)
        Me.Controls.Add(Me.Label63)
        Me.Controls.Add(Me.TextBox62)
        Me.Controls.Add(Me.Label62)
        Me.Controls.Add(Me.TextBox61)
        Me.Controls.Add(Me.Label61)
        Me.Controls.Add(Me.TextBox60)
        Me.Controls.Add(Me.Label60)
        Me.Controls.Add(Me.TextBox59)
        Me.Controls.Add(Me.Label59)
        Me.Controls.Add(Me.TextBox58)
        Me.Controls.Add(Me.Label58)
        Me.Controls.Add(Me.TextBox57)
        Me.Controls.Add(Me.Label57)
        Me.Controls.Add(Me.TextBox56)
        Me.Controls.Add(Me.Label56)
        Me.Controls.Add(Me.TextBox55)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.TextBox54)
        Me.Controls.Add(Me.Label54)
        Me.Controls.Add(Me.TextBox53)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.TextBox52)
        Me.Controls.Add(Me.Label52)
        Me.Controls.Add(Me.TextBox51)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.TextBox50)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.TextBox49)
        Me.Controls.Add(Me.Label49)
        Me.Controls.Add(Me.TextBox48)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.TextBox47)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.TextBox46)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.TextBox45)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.TextBox44)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.TextBox43)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.TextBox42)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.TextBox41)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.TextBox40)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.TextBox39)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.TextBox38)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.TextBox37)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.TextBox36)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.TextBox35)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.TextBox34)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.TextBox33)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.TextBox32)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.TextBox31)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.TextBox30)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.TextBox29)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.TextBox28)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.TextBox27)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.TextBox26)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.TextBox25)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.TextBox24)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.TextBox23)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.TextBox22)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.TextBox21)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.TextBox20)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.TextBox19)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.TextBox18)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.TextBox17)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.TextBox16)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.TextBox15)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.TextBox14)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.TextBox13)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.TextBox12)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.TextBox11)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.TextBox10)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Ltendv)
        Me.Controls.Add(Me.dv)
        Me.Controls.Add(Me.lfdonvi)
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Name = "fnhap2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "nhap"
        Me.thung.ResumeLayout(False)
        Me.thung.PerformLayout()
        CType(Me.dluoi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
