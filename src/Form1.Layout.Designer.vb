Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.c_operation = New System.Windows.Forms.ComboBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.c_diagnosis = New System.Windows.Forms.ComboBox()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.c_referredbydr = New System.Windows.Forms.ComboBox()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.c_underdr = New System.Windows.Forms.ComboBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.t_history = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.t_allergies = New System.Windows.Forms.TextBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.c_dod = New System.Windows.Forms.DateTimePicker()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.c_doa = New System.Windows.Forms.DateTimePicker()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.sex1 = New System.Windows.Forms.RadioButton()
        Me.sex2 = New System.Windows.Forms.RadioButton()
        Me.t_age = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.t_weight = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.c_bgroup = New System.Windows.Forms.ComboBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.t_name = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.t_addr = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.c_date = New System.Windows.Forms.DateTimePicker()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.t_regno = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.t_id = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.t_opdon = New System.Windows.Forms.TextBox()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.btn_add = New System.Windows.Forms.Button()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.btn_refresh = New System.Windows.Forms.Button()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.cmb_dose = New System.Windows.Forms.ComboBox()
        Me.cmb_tablet = New System.Windows.Forms.ComboBox()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.t_fandp = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.t_treatment = New System.Windows.Forms.TextBox()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.c_surgeondr = New System.Windows.Forms.ComboBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.c_anaesthetistdr = New System.Windows.Forms.ComboBox()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.c_anaesthetia = New System.Windows.Forms.ComboBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.type2 = New System.Windows.Forms.RadioButton()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.c_typedate = New System.Windows.Forms.DateTimePicker()
        Me.type1 = New System.Windows.Forms.RadioButton()
        Me.t_f1 = New System.Windows.Forms.GroupBox()
        Me.t_pp = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.t_f = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.t_hiv = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.t_uriner = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.t_screative = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.t_xray = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.t_decho = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.t_ecg = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.t_tc = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.t_esr = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.t_hb = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.DateTimePicker4 = New System.Windows.Forms.DateTimePicker()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.DateTimePicker5 = New System.Windows.Forms.DateTimePicker()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.DateTimePicker6 = New System.Windows.Forms.DateTimePicker()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.g_id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.g_regno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.g_date = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.g_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.g_doa = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.g_dod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.g_diagnosis = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.g_operation = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FillByToolStrip = New System.Windows.Forms.ToolStrip()
        Me.FillByToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DoctorDataSet1 = New casepaper.doctorDataSet1()
        Me.DoctorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DoctorTableAdapter = New casepaper.doctorDataSet1TableAdapters.doctorTableAdapter()
        Me.DoctorDataSet5 = New casepaper.doctorDataSet5()
        Me.DataBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataTableAdapter = New casepaper.doctorDataSet5TableAdapters.dataTableAdapter()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.t_f1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillByToolStrip.SuspendLayout()
        CType(Me.DoctorDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DoctorBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DoctorDataSet5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Panel1)
        Me.Panel2.Controls.Add(Me.TabControl1)
        Me.Panel2.Location = New System.Drawing.Point(2, 2)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1012, 738)
        Me.Panel2.TabIndex = 1
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.RoyalBlue
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(4, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1013, 30)
        Me.Panel1.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(-1, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(1012, 19)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Case Paper Register Managing Software-----Developed By Example Softworks Website:www.softworks.example Email: info@softworks.example Mo. No.00000000000"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(4, 36)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1013, 741)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox9)
        Me.TabPage1.Controls.Add(Me.GroupBox8)
        Me.TabPage1.Controls.Add(Me.GroupBox7)
        Me.TabPage1.Controls.Add(Me.GroupBox6)
        Me.TabPage1.Controls.Add(Me.GroupBox5)
        Me.TabPage1.Controls.Add(Me.GroupBox4)
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Controls.Add(Me.t_id)
        Me.TabPage1.Controls.Add(Me.Label32)
        Me.TabPage1.Location = New System.Drawing.Point(4, 28)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1005, 709)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Patient Personal Details"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label28)
        Me.GroupBox9.Controls.Add(Me.c_operation)
        Me.GroupBox9.Controls.Add(Me.Label29)
        Me.GroupBox9.Controls.Add(Me.c_diagnosis)
        Me.GroupBox9.Controls.Add(Me.Button10)
        Me.GroupBox9.Controls.Add(Me.Button9)
        Me.GroupBox9.Location = New System.Drawing.Point(12, 340)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(462, 125)
        Me.GroupBox9.TabIndex = 51
        Me.GroupBox9.TabStop = False
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(13, 24)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(75, 19)
        Me.Label28.TabIndex = 29
        Me.Label28.Text = "Diagnosis"
        '
        'c_operation
        '
        Me.c_operation.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.c_operation.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.c_operation.FormattingEnabled = True
        Me.c_operation.Location = New System.Drawing.Point(128, 71)
        Me.c_operation.Name = "c_operation"
        Me.c_operation.Size = New System.Drawing.Size(277, 27)
        Me.c_operation.TabIndex = 33
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(11, 69)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(77, 19)
        Me.Label29.TabIndex = 32
        Me.Label29.Text = "Operarion"
        '
        'c_diagnosis
        '
        Me.c_diagnosis.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.c_diagnosis.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.c_diagnosis.FormattingEnabled = True
        Me.c_diagnosis.Location = New System.Drawing.Point(128, 24)
        Me.c_diagnosis.Name = "c_diagnosis"
        Me.c_diagnosis.Size = New System.Drawing.Size(277, 27)
        Me.c_diagnosis.TabIndex = 30
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(418, 71)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(36, 25)
        Me.Button10.TabIndex = 44
        Me.Button10.Text = "....."
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(418, 24)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(36, 25)
        Me.Button9.TabIndex = 43
        Me.Button9.Text = "....."
        Me.Button9.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label26)
        Me.GroupBox8.Controls.Add(Me.Button7)
        Me.GroupBox8.Controls.Add(Me.c_referredbydr)
        Me.GroupBox8.Controls.Add(Me.Button8)
        Me.GroupBox8.Controls.Add(Me.Label27)
        Me.GroupBox8.Controls.Add(Me.c_underdr)
        Me.GroupBox8.Location = New System.Drawing.Point(12, 219)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(462, 115)
        Me.GroupBox8.TabIndex = 50
        Me.GroupBox8.TabStop = False
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(6, 27)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(76, 19)
        Me.Label26.TabIndex = 25
        Me.Label26.Text = "Under Dr."
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(417, 29)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(36, 25)
        Me.Button7.TabIndex = 1
        Me.Button7.Text = "....."
        Me.Button7.UseVisualStyleBackColor = True
        '
        'c_referredbydr
        '
        Me.c_referredbydr.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.c_referredbydr.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.c_referredbydr.FormattingEnabled = True
        Me.c_referredbydr.Location = New System.Drawing.Point(132, 65)
        Me.c_referredbydr.Name = "c_referredbydr"
        Me.c_referredbydr.Size = New System.Drawing.Size(273, 27)
        Me.c_referredbydr.TabIndex = 28
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(417, 65)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(36, 25)
        Me.Button8.TabIndex = 42
        Me.Button8.Text = "....."
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(7, 68)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(116, 19)
        Me.Label27.TabIndex = 27
        Me.Label27.Text = "Referred by Dr."
        '
        'c_underdr
        '
        Me.c_underdr.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.c_underdr.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.c_underdr.FormattingEnabled = True
        Me.c_underdr.Location = New System.Drawing.Point(132, 27)
        Me.c_underdr.Name = "c_underdr"
        Me.c_underdr.Size = New System.Drawing.Size(273, 27)
        Me.c_underdr.TabIndex = 26
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.t_history)
        Me.GroupBox7.Controls.Add(Me.Label30)
        Me.GroupBox7.Controls.Add(Me.t_allergies)
        Me.GroupBox7.Controls.Add(Me.Label53)
        Me.GroupBox7.Location = New System.Drawing.Point(493, 217)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(504, 262)
        Me.GroupBox7.TabIndex = 49
        Me.GroupBox7.TabStop = False
        '
        't_history
        '
        Me.t_history.Location = New System.Drawing.Point(94, 109)
        Me.t_history.Multiline = True
        Me.t_history.Name = "t_history"
        Me.t_history.Size = New System.Drawing.Size(381, 123)
        Me.t_history.TabIndex = 39
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(15, 29)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(69, 19)
        Me.Label30.TabIndex = 35
        Me.Label30.Text = "Allergies"
        '
        't_allergies
        '
        Me.t_allergies.Location = New System.Drawing.Point(94, 27)
        Me.t_allergies.Multiline = True
        Me.t_allergies.Name = "t_allergies"
        Me.t_allergies.Size = New System.Drawing.Size(381, 56)
        Me.t_allergies.TabIndex = 37
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(18, 111)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(59, 19)
        Me.Label53.TabIndex = 38
        Me.Label53.Text = "History"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.c_dod)
        Me.GroupBox6.Controls.Add(Me.Label12)
        Me.GroupBox6.Controls.Add(Me.c_doa)
        Me.GroupBox6.Controls.Add(Me.Label13)
        Me.GroupBox6.Location = New System.Drawing.Point(493, 154)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(504, 45)
        Me.GroupBox6.TabIndex = 48
        Me.GroupBox6.TabStop = False
        '
        'c_dod
        '
        Me.c_dod.CustomFormat = "dd/MM/yyyy"
        Me.c_dod.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.c_dod.Location = New System.Drawing.Point(386, 13)
        Me.c_dod.Name = "c_dod"
        Me.c_dod.Size = New System.Drawing.Size(98, 26)
        Me.c_dod.TabIndex = 24
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(15, 18)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(64, 19)
        Me.Label12.TabIndex = 21
        Me.Label12.Text = "D. O. A."
        '
        'c_doa
        '
        Me.c_doa.CustomFormat = "dd/MM/yyyy"
        Me.c_doa.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.c_doa.Location = New System.Drawing.Point(94, 14)
        Me.c_doa.Name = "c_doa"
        Me.c_doa.Size = New System.Drawing.Size(98, 26)
        Me.c_doa.TabIndex = 22
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(316, 18)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(65, 19)
        Me.Label13.TabIndex = 23
        Me.Label13.Text = "D. O. D."
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label7)
        Me.GroupBox5.Controls.Add(Me.Label6)
        Me.GroupBox5.Controls.Add(Me.sex1)
        Me.GroupBox5.Controls.Add(Me.sex2)
        Me.GroupBox5.Controls.Add(Me.t_age)
        Me.GroupBox5.Controls.Add(Me.Label8)
        Me.GroupBox5.Controls.Add(Me.Label11)
        Me.GroupBox5.Controls.Add(Me.Label10)
        Me.GroupBox5.Controls.Add(Me.t_weight)
        Me.GroupBox5.Controls.Add(Me.Label9)
        Me.GroupBox5.Controls.Add(Me.c_bgroup)
        Me.GroupBox5.Location = New System.Drawing.Point(493, 58)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(504, 94)
        Me.GroupBox5.TabIndex = 47
        Me.GroupBox5.TabStop = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(324, 22)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(36, 19)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "Age"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(28, 16)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(34, 19)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "Sex"
        '
        'sex1
        '
        Me.sex1.AutoSize = True
        Me.sex1.Location = New System.Drawing.Point(122, 16)
        Me.sex1.Name = "sex1"
        Me.sex1.Size = New System.Drawing.Size(43, 23)
        Me.sex1.TabIndex = 9
        Me.sex1.TabStop = True
        Me.sex1.Text = "M"
        Me.sex1.UseVisualStyleBackColor = True
        '
        'sex2
        '
        Me.sex2.AutoSize = True
        Me.sex2.Location = New System.Drawing.Point(171, 16)
        Me.sex2.Name = "sex2"
        Me.sex2.Size = New System.Drawing.Size(36, 23)
        Me.sex2.TabIndex = 10
        Me.sex2.TabStop = True
        Me.sex2.Text = "F"
        Me.sex2.UseVisualStyleBackColor = True
        '
        't_age
        '
        Me.t_age.Location = New System.Drawing.Point(366, 22)
        Me.t_age.Name = "t_age"
        Me.t_age.Size = New System.Drawing.Size(66, 26)
        Me.t_age.TabIndex = 12
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(438, 26)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(48, 19)
        Me.Label8.TabIndex = 13
        Me.Label8.Text = "Years"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(28, 55)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(74, 19)
        Me.Label11.TabIndex = 14
        Me.Label11.Text = "B. Group."
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(324, 63)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(33, 19)
        Me.Label10.TabIndex = 17
        Me.Label10.Text = "Wt."
        '
        't_weight
        '
        Me.t_weight.Location = New System.Drawing.Point(366, 61)
        Me.t_weight.Name = "t_weight"
        Me.t_weight.Size = New System.Drawing.Size(66, 26)
        Me.t_weight.TabIndex = 18
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(438, 65)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(48, 19)
        Me.Label9.TabIndex = 19
        Me.Label9.Text = "Years"
        '
        'c_bgroup
        '
        Me.c_bgroup.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.c_bgroup.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.c_bgroup.FormattingEnabled = True
        Me.c_bgroup.Items.AddRange(New Object() {"O+", "O-", "A+", "A-", "B+", "B-", "AB+", "AB-"})
        Me.c_bgroup.Location = New System.Drawing.Point(137, 55)
        Me.c_bgroup.Name = "c_bgroup"
        Me.c_bgroup.Size = New System.Drawing.Size(66, 27)
        Me.c_bgroup.TabIndex = 20
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.t_name)
        Me.GroupBox4.Controls.Add(Me.Label4)
        Me.GroupBox4.Controls.Add(Me.Label5)
        Me.GroupBox4.Controls.Add(Me.t_addr)
        Me.GroupBox4.Location = New System.Drawing.Point(12, 58)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(462, 141)
        Me.GroupBox4.TabIndex = 46
        Me.GroupBox4.TabStop = False
        '
        't_name
        '
        Me.t_name.Location = New System.Drawing.Point(109, 21)
        Me.t_name.Name = "t_name"
        Me.t_name.Size = New System.Drawing.Size(343, 26)
        Me.t_name.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(13, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(49, 19)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Name"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(14, 68)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(42, 19)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Addr"
        '
        't_addr
        '
        Me.t_addr.Location = New System.Drawing.Point(109, 68)
        Me.t_addr.Multiline = True
        Me.t_addr.Name = "t_addr"
        Me.t_addr.Size = New System.Drawing.Size(343, 59)
        Me.t_addr.TabIndex = 7
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.c_date)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.t_regno)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 2)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(985, 51)
        Me.GroupBox3.TabIndex = 45
        Me.GroupBox3.TabStop = False
        '
        'c_date
        '
        Me.c_date.CustomFormat = "dd/MM/yyyy"
        Me.c_date.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.c_date.Location = New System.Drawing.Point(856, 16)
        Me.c_date.Name = "c_date"
        Me.c_date.Size = New System.Drawing.Size(97, 26)
        Me.c_date.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(797, 20)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(42, 19)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Date"
        '
        't_regno
        '
        Me.t_regno.Location = New System.Drawing.Point(103, 20)
        Me.t_regno.Name = "t_regno"
        Me.t_regno.Size = New System.Drawing.Size(189, 26)
        Me.t_regno.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(20, 21)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(65, 19)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Reg No."
        '
        't_id
        '
        Me.t_id.Enabled = False
        Me.t_id.Location = New System.Drawing.Point(475, 19)
        Me.t_id.Name = "t_id"
        Me.t_id.Size = New System.Drawing.Size(10, 26)
        Me.t_id.TabIndex = 41
        Me.t_id.Visible = False
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(435, 22)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(23, 19)
        Me.Label32.TabIndex = 40
        Me.Label32.Text = "Id"
        Me.Label32.Visible = False
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox14)
        Me.TabPage2.Controls.Add(Me.GroupBox13)
        Me.TabPage2.Controls.Add(Me.GroupBox12)
        Me.TabPage2.Controls.Add(Me.GroupBox11)
        Me.TabPage2.Controls.Add(Me.GroupBox10)
        Me.TabPage2.Controls.Add(Me.t_f1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 28)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1005, 709)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Investigation & Discharge Details"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.RadioButton1)
        Me.GroupBox14.Controls.Add(Me.Button2)
        Me.GroupBox14.Controls.Add(Me.Button5)
        Me.GroupBox14.Controls.Add(Me.Button6)
        Me.GroupBox14.Controls.Add(Me.RadioButton2)
        Me.GroupBox14.Controls.Add(Me.Button4)
        Me.GroupBox14.Controls.Add(Me.GroupBox1)
        Me.GroupBox14.Controls.Add(Me.GroupBox2)
        Me.GroupBox14.Controls.Add(Me.Button3)
        Me.GroupBox14.Controls.Add(Me.Button1)
        Me.GroupBox14.Location = New System.Drawing.Point(440, 365)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(558, 125)
        Me.GroupBox14.TabIndex = 68
        Me.GroupBox14.TabStop = False
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton1.Location = New System.Drawing.Point(13, 15)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(90, 21)
        Me.RadioButton1.TabIndex = 59
        Me.RadioButton1.Text = "DateWise"
        Me.RadioButton1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(388, 82)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 30)
        Me.Button2.TabIndex = 27
        Me.Button2.Text = "&All"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(297, 82)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 30)
        Me.Button5.TabIndex = 24
        Me.Button5.Text = "&Print"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(473, 82)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(75, 30)
        Me.Button6.TabIndex = 28
        Me.Button6.Text = "&Refresh"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton2.Location = New System.Drawing.Point(304, 17)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(99, 21)
        Me.RadioButton2.TabIndex = 61
        Me.RadioButton2.Text = "Monthwise"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(187, 82)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 30)
        Me.Button4.TabIndex = 23
        Me.Button4.Text = "&Clear"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBox1.Controls.Add(Me.Label55)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox1.Enabled = False
        Me.GroupBox1.Location = New System.Drawing.Point(10, 31)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(251, 44)
        Me.GroupBox1.TabIndex = 58
        Me.GroupBox1.TabStop = False
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(4, 16)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(73, 17)
        Me.Label55.TabIndex = 22
        Me.Label55.Text = "Datewise:"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CustomFormat = "dd/MM/yyyy"
        Me.DateTimePicker1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker1.Location = New System.Drawing.Point(77, 14)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(97, 25)
        Me.DateTimePicker1.TabIndex = 10
        '
        'GroupBox2
        '
        Me.GroupBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBox2.Controls.Add(Me.ComboBox1)
        Me.GroupBox2.Controls.Add(Me.Label56)
        Me.GroupBox2.Enabled = False
        Me.GroupBox2.Location = New System.Drawing.Point(297, 34)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(248, 41)
        Me.GroupBox2.TabIndex = 60
        Me.GroupBox2.TabStop = False
        '
        'ComboBox1
        '
        Me.ComboBox1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"January", "February", "March", "April", "May ", "June", "July", "August", "September", "Octomber", "November", "December"})
        Me.ComboBox1.Location = New System.Drawing.Point(65, 13)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(109, 25)
        Me.ComboBox1.TabIndex = 23
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(7, 15)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(61, 17)
        Me.Label56.TabIndex = 22
        Me.Label56.Text = "Month :"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(96, 83)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 30)
        Me.Button3.TabIndex = 22
        Me.Button3.Text = "&Delete"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(7, 82)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 30)
        Me.Button1.TabIndex = 20
        Me.Button1.Text = "&Save"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.Label52)
        Me.GroupBox13.Controls.Add(Me.t_opdon)
        Me.GroupBox13.Location = New System.Drawing.Point(440, 277)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(558, 88)
        Me.GroupBox13.TabIndex = 67
        Me.GroupBox13.TabStop = False
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(5, 13)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(145, 19)
        Me.Label52.TabIndex = 18
        Me.Label52.Text = "To Attend O.P.D On"
        '
        't_opdon
        '
        Me.t_opdon.Location = New System.Drawing.Point(8, 38)
        Me.t_opdon.Multiline = True
        Me.t_opdon.Name = "t_opdon"
        Me.t_opdon.Size = New System.Drawing.Size(545, 44)
        Me.t_opdon.TabIndex = 19
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.btn_add)
        Me.GroupBox12.Controls.Add(Me.ListView1)
        Me.GroupBox12.Controls.Add(Me.btn_refresh)
        Me.GroupBox12.Controls.Add(Me.Label54)
        Me.GroupBox12.Controls.Add(Me.Label31)
        Me.GroupBox12.Controls.Add(Me.cmb_dose)
        Me.GroupBox12.Controls.Add(Me.cmb_tablet)
        Me.GroupBox12.Controls.Add(Me.Button14)
        Me.GroupBox12.Controls.Add(Me.Button13)
        Me.GroupBox12.Controls.Add(Me.Label50)
        Me.GroupBox12.Controls.Add(Me.t_fandp)
        Me.GroupBox12.Controls.Add(Me.Label51)
        Me.GroupBox12.Controls.Add(Me.t_treatment)
        Me.GroupBox12.Location = New System.Drawing.Point(11, 196)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(423, 465)
        Me.GroupBox12.TabIndex = 66
        Me.GroupBox12.TabStop = False
        '
        'btn_add
        '
        Me.btn_add.Location = New System.Drawing.Point(327, 197)
        Me.btn_add.Name = "btn_add"
        Me.btn_add.Size = New System.Drawing.Size(67, 30)
        Me.btn_add.TabIndex = 70
        Me.btn_add.Text = "Add"
        Me.btn_add.UseVisualStyleBackColor = True
        '
        'ListView1
        '
        Me.ListView1.Location = New System.Drawing.Point(9, 233)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(312, 111)
        Me.ListView1.TabIndex = 69
        Me.ListView1.UseCompatibleStateImageBehavior = False
        '
        'btn_refresh
        '
        Me.btn_refresh.Location = New System.Drawing.Point(359, 130)
        Me.btn_refresh.Name = "btn_refresh"
        Me.btn_refresh.Size = New System.Drawing.Size(50, 30)
        Me.btn_refresh.TabIndex = 68
        Me.btn_refresh.UseVisualStyleBackColor = True
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(169, 178)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(89, 19)
        Me.Label54.TabIndex = 67
        Me.Label54.Text = "Select Dose"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(6, 169)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(104, 19)
        Me.Label31.TabIndex = 66
        Me.Label31.Text = "Select Tablets"
        '
        'cmb_dose
        '
        Me.cmb_dose.FormattingEnabled = True
        Me.cmb_dose.Items.AddRange(New Object() {"GA", "SA", "EA", "LA"})
        Me.cmb_dose.Location = New System.Drawing.Point(173, 200)
        Me.cmb_dose.Name = "cmb_dose"
        Me.cmb_dose.Size = New System.Drawing.Size(148, 27)
        Me.cmb_dose.TabIndex = 65
        '
        'cmb_tablet
        '
        Me.cmb_tablet.FormattingEnabled = True
        Me.cmb_tablet.Items.AddRange(New Object() {"GA", "SA", "EA", "LA"})
        Me.cmb_tablet.Location = New System.Drawing.Point(10, 200)
        Me.cmb_tablet.Name = "cmb_tablet"
        Me.cmb_tablet.Size = New System.Drawing.Size(157, 27)
        Me.cmb_tablet.TabIndex = 64
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(278, 130)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(75, 30)
        Me.Button14.TabIndex = 63
        Me.Button14.Text = "&Dose"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(197, 130)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(75, 30)
        Me.Button13.TabIndex = 62
        Me.Button13.Text = "&Tablet"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(5, 24)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(134, 19)
        Me.Label50.TabIndex = 14
        Me.Label50.Text = "Finding & Procedure"
        '
        't_fandp
        '
        Me.t_fandp.Location = New System.Drawing.Point(10, 49)
        Me.t_fandp.Multiline = True
        Me.t_fandp.Name = "t_fandp"
        Me.t_fandp.Size = New System.Drawing.Size(405, 76)
        Me.t_fandp.TabIndex = 15
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(6, 136)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(175, 19)
        Me.Label51.TabIndex = 16
        Me.Label51.Text = "Treatment On Discharge"
        '
        't_treatment
        '
        Me.t_treatment.Location = New System.Drawing.Point(9, 350)
        Me.t_treatment.Multiline = True
        Me.t_treatment.Name = "t_treatment"
        Me.t_treatment.Size = New System.Drawing.Size(405, 43)
        Me.t_treatment.TabIndex = 17
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.c_surgeondr)
        Me.GroupBox11.Controls.Add(Me.Label47)
        Me.GroupBox11.Controls.Add(Me.Label48)
        Me.GroupBox11.Controls.Add(Me.c_anaesthetistdr)
        Me.GroupBox11.Controls.Add(Me.Button12)
        Me.GroupBox11.Controls.Add(Me.Label49)
        Me.GroupBox11.Controls.Add(Me.Button11)
        Me.GroupBox11.Controls.Add(Me.c_anaesthetia)
        Me.GroupBox11.Location = New System.Drawing.Point(11, 65)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(423, 128)
        Me.GroupBox11.TabIndex = 65
        Me.GroupBox11.TabStop = False
        '
        'c_surgeondr
        '
        Me.c_surgeondr.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.c_surgeondr.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.c_surgeondr.FormattingEnabled = True
        Me.c_surgeondr.Location = New System.Drawing.Point(129, 21)
        Me.c_surgeondr.Name = "c_surgeondr"
        Me.c_surgeondr.Size = New System.Drawing.Size(244, 27)
        Me.c_surgeondr.TabIndex = 9
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(5, 21)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(90, 19)
        Me.Label47.TabIndex = 8
        Me.Label47.Text = "Surgeon Dr."
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(5, 61)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(119, 19)
        Me.Label48.TabIndex = 10
        Me.Label48.Text = "Anaesthetist Dr."
        '
        'c_anaesthetistdr
        '
        Me.c_anaesthetistdr.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.c_anaesthetistdr.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.c_anaesthetistdr.FormattingEnabled = True
        Me.c_anaesthetistdr.Location = New System.Drawing.Point(129, 61)
        Me.c_anaesthetistdr.Name = "c_anaesthetistdr"
        Me.c_anaesthetistdr.Size = New System.Drawing.Size(244, 27)
        Me.c_anaesthetistdr.TabIndex = 11
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(379, 62)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(36, 25)
        Me.Button12.TabIndex = 63
        Me.Button12.Text = "....."
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(5, 98)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(89, 19)
        Me.Label49.TabIndex = 12
        Me.Label49.Text = "Anaesthetia"
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(379, 21)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(36, 25)
        Me.Button11.TabIndex = 62
        Me.Button11.Text = "....."
        Me.Button11.UseVisualStyleBackColor = True
        '
        'c_anaesthetia
        '
        Me.c_anaesthetia.FormattingEnabled = True
        Me.c_anaesthetia.Items.AddRange(New Object() {"GA", "SA", "EA", "LA"})
        Me.c_anaesthetia.Location = New System.Drawing.Point(129, 98)
        Me.c_anaesthetia.Name = "c_anaesthetia"
        Me.c_anaesthetia.Size = New System.Drawing.Size(77, 27)
        Me.c_anaesthetia.TabIndex = 13
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.type2)
        Me.GroupBox10.Controls.Add(Me.Label46)
        Me.GroupBox10.Controls.Add(Me.c_typedate)
        Me.GroupBox10.Controls.Add(Me.type1)
        Me.GroupBox10.Location = New System.Drawing.Point(11, 6)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(423, 54)
        Me.GroupBox10.TabIndex = 64
        Me.GroupBox10.TabStop = False
        '
        'type2
        '
        Me.type2.AutoSize = True
        Me.type2.Location = New System.Drawing.Point(148, 22)
        Me.type2.Name = "type2"
        Me.type2.Size = New System.Drawing.Size(94, 23)
        Me.type2.TabIndex = 26
        Me.type2.TabStop = True
        Me.type2.Text = "Operation"
        Me.type2.UseVisualStyleBackColor = True
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(256, 24)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(42, 19)
        Me.Label46.TabIndex = 6
        Me.Label46.Text = "Date"
        '
        'c_typedate
        '
        Me.c_typedate.CustomFormat = "dd/MM/yyyy"
        Me.c_typedate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.c_typedate.Location = New System.Drawing.Point(304, 22)
        Me.c_typedate.Name = "c_typedate"
        Me.c_typedate.Size = New System.Drawing.Size(111, 26)
        Me.c_typedate.TabIndex = 7
        '
        'type1
        '
        Me.type1.AutoSize = True
        Me.type1.Location = New System.Drawing.Point(3, 20)
        Me.type1.Name = "type1"
        Me.type1.Size = New System.Drawing.Size(141, 23)
        Me.type1.TabIndex = 25
        Me.type1.TabStop = True
        Me.type1.Text = "Treatment Given"
        Me.type1.UseVisualStyleBackColor = True
        '
        't_f1
        '
        Me.t_f1.Controls.Add(Me.t_pp)
        Me.t_f1.Controls.Add(Me.Label43)
        Me.t_f1.Controls.Add(Me.t_f)
        Me.t_f1.Controls.Add(Me.Label44)
        Me.t_f1.Controls.Add(Me.Label45)
        Me.t_f1.Controls.Add(Me.t_hiv)
        Me.t_f1.Controls.Add(Me.Label42)
        Me.t_f1.Controls.Add(Me.t_uriner)
        Me.t_f1.Controls.Add(Me.Label41)
        Me.t_f1.Controls.Add(Me.t_screative)
        Me.t_f1.Controls.Add(Me.Label40)
        Me.t_f1.Controls.Add(Me.t_xray)
        Me.t_f1.Controls.Add(Me.Label39)
        Me.t_f1.Controls.Add(Me.t_decho)
        Me.t_f1.Controls.Add(Me.Label38)
        Me.t_f1.Controls.Add(Me.t_ecg)
        Me.t_f1.Controls.Add(Me.Label37)
        Me.t_f1.Controls.Add(Me.t_tc)
        Me.t_f1.Controls.Add(Me.Label36)
        Me.t_f1.Controls.Add(Me.t_esr)
        Me.t_f1.Controls.Add(Me.Label35)
        Me.t_f1.Controls.Add(Me.t_hb)
        Me.t_f1.Controls.Add(Me.Label34)
        Me.t_f1.Controls.Add(Me.Label33)
        Me.t_f1.Location = New System.Drawing.Point(440, 14)
        Me.t_f1.Name = "t_f1"
        Me.t_f1.Size = New System.Drawing.Size(558, 260)
        Me.t_f1.TabIndex = 2
        Me.t_f1.TabStop = False
        Me.t_f1.Text = "Investigation"
        '
        't_pp
        '
        Me.t_pp.Location = New System.Drawing.Point(66, 223)
        Me.t_pp.Name = "t_pp"
        Me.t_pp.Size = New System.Drawing.Size(100, 26)
        Me.t_pp.TabIndex = 23
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(9, 225)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(27, 19)
        Me.Label43.TabIndex = 22
        Me.Label43.Text = "PP"
        '
        't_f
        '
        Me.t_f.Location = New System.Drawing.Point(66, 191)
        Me.t_f.Name = "t_f"
        Me.t_f.Size = New System.Drawing.Size(100, 26)
        Me.t_f.TabIndex = 21
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(9, 193)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(18, 19)
        Me.Label44.TabIndex = 20
        Me.Label44.Text = "F"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(7, 166)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(39, 19)
        Me.Label45.TabIndex = 19
        Me.Label45.Text = "BSL"
        '
        't_hiv
        '
        Me.t_hiv.Location = New System.Drawing.Point(323, 216)
        Me.t_hiv.Name = "t_hiv"
        Me.t_hiv.Size = New System.Drawing.Size(230, 26)
        Me.t_hiv.TabIndex = 18
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(214, 223)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(38, 19)
        Me.Label42.TabIndex = 17
        Me.Label42.Text = "HIV"
        '
        't_uriner
        '
        Me.t_uriner.Location = New System.Drawing.Point(323, 184)
        Me.t_uriner.Name = "t_uriner"
        Me.t_uriner.Size = New System.Drawing.Size(230, 26)
        Me.t_uriner.TabIndex = 16
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(214, 193)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(63, 19)
        Me.Label41.TabIndex = 15
        Me.Label41.Text = "Urine-R"
        '
        't_screative
        '
        Me.t_screative.Location = New System.Drawing.Point(323, 152)
        Me.t_screative.Name = "t_screative"
        Me.t_screative.Size = New System.Drawing.Size(230, 26)
        Me.t_screative.TabIndex = 14
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(214, 157)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(89, 19)
        Me.Label40.TabIndex = 13
        Me.Label40.Text = "S - Creative"
        '
        't_xray
        '
        Me.t_xray.Location = New System.Drawing.Point(324, 110)
        Me.t_xray.Name = "t_xray"
        Me.t_xray.Size = New System.Drawing.Size(230, 26)
        Me.t_xray.TabIndex = 12
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(172, 117)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(146, 19)
        Me.Label39.TabIndex = 11
        Me.Label39.Text = "X-ray CXR PA View"
        '
        't_decho
        '
        Me.t_decho.Location = New System.Drawing.Point(323, 64)
        Me.t_decho.Name = "t_decho"
        Me.t_decho.Size = New System.Drawing.Size(230, 26)
        Me.t_decho.TabIndex = 10
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(214, 71)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(75, 19)
        Me.Label38.TabIndex = 9
        Me.Label38.Text = "2- D Echo"
        '
        't_ecg
        '
        Me.t_ecg.Location = New System.Drawing.Point(323, 18)
        Me.t_ecg.Name = "t_ecg"
        Me.t_ecg.Size = New System.Drawing.Size(229, 26)
        Me.t_ecg.TabIndex = 8
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(214, 21)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(42, 19)
        Me.Label37.TabIndex = 7
        Me.Label37.Text = "ECG"
        '
        't_tc
        '
        Me.t_tc.Location = New System.Drawing.Point(66, 115)
        Me.t_tc.Name = "t_tc"
        Me.t_tc.Size = New System.Drawing.Size(100, 26)
        Me.t_tc.TabIndex = 6
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(9, 117)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(30, 19)
        Me.Label36.TabIndex = 5
        Me.Label36.Text = "TC"
        '
        't_esr
        '
        Me.t_esr.Location = New System.Drawing.Point(66, 83)
        Me.t_esr.Name = "t_esr"
        Me.t_esr.Size = New System.Drawing.Size(100, 26)
        Me.t_esr.TabIndex = 4
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(9, 85)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(40, 19)
        Me.Label35.TabIndex = 3
        Me.Label35.Text = "ESR"
        '
        't_hb
        '
        Me.t_hb.Location = New System.Drawing.Point(66, 51)
        Me.t_hb.Name = "t_hb"
        Me.t_hb.Size = New System.Drawing.Size(100, 26)
        Me.t_hb.TabIndex = 2
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(9, 53)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(32, 19)
        Me.Label34.TabIndex = 1
        Me.Label34.Text = "HB"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(7, 26)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(42, 19)
        Me.Label33.TabIndex = 0
        Me.Label33.Text = "CBC"
        '
        'DateTimePicker4
        '
        Me.DateTimePicker4.Location = New System.Drawing.Point(397, 176)
        Me.DateTimePicker4.Name = "DateTimePicker4"
        Me.DateTimePicker4.Size = New System.Drawing.Size(200, 20)
        Me.DateTimePicker4.TabIndex = 24
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(327, 181)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(46, 13)
        Me.Label14.TabIndex = 23
        Me.Label14.Text = "D. O. D."
        '
        'DateTimePicker5
        '
        Me.DateTimePicker5.Location = New System.Drawing.Point(81, 176)
        Me.DateTimePicker5.Name = "DateTimePicker5"
        Me.DateTimePicker5.Size = New System.Drawing.Size(200, 20)
        Me.DateTimePicker5.TabIndex = 22
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(11, 181)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(45, 13)
        Me.Label15.TabIndex = 21
        Me.Label15.Text = "D. O. A."
        '
        'ComboBox2
        '
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"O+", "A+", "A-", "B+", "B-", "AB"})
        Me.ComboBox2.Location = New System.Drawing.Point(664, 96)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(84, 21)
        Me.ComboBox2.TabIndex = 20
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(924, 96)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(34, 13)
        Me.Label16.TabIndex = 19
        Me.Label16.Text = "Years"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(796, 96)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(100, 20)
        Me.TextBox6.TabIndex = 18
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(754, 96)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(24, 13)
        Me.Label17.TabIndex = 17
        Me.Label17.Text = "Wt."
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(583, 96)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(52, 13)
        Me.Label18.TabIndex = 14
        Me.Label18.Text = "B. Group."
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(924, 46)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(34, 13)
        Me.Label19.TabIndex = 13
        Me.Label19.Text = "Years"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(796, 46)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(100, 20)
        Me.TextBox7.TabIndex = 12
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(754, 46)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(26, 13)
        Me.Label20.TabIndex = 11
        Me.Label20.Text = "Age"
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(701, 46)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(31, 17)
        Me.RadioButton3.TabIndex = 10
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "F"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Location = New System.Drawing.Point(640, 46)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(34, 17)
        Me.RadioButton4.TabIndex = 9
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "M"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(583, 46)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(25, 13)
        Me.Label21.TabIndex = 8
        Me.Label21.Text = "Sex"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(90, 93)
        Me.TextBox8.Multiline = True
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(475, 59)
        Me.TextBox8.TabIndex = 7
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(11, 93)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(29, 13)
        Me.Label22.TabIndex = 6
        Me.Label22.Text = "Addr"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(90, 46)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(475, 20)
        Me.TextBox9.TabIndex = 5
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(11, 46)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(35, 13)
        Me.Label23.TabIndex = 4
        Me.Label23.Text = "Name"
        '
        'DateTimePicker6
        '
        Me.DateTimePicker6.Location = New System.Drawing.Point(365, 5)
        Me.DateTimePicker6.Name = "DateTimePicker6"
        Me.DateTimePicker6.Size = New System.Drawing.Size(200, 20)
        Me.DateTimePicker6.TabIndex = 3
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(306, 9)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(30, 13)
        Me.Label24.TabIndex = 2
        Me.Label24.Text = "Date"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(90, 7)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(189, 20)
        Me.TextBox10.TabIndex = 1
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(7, 7)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(47, 13)
        Me.Label25.TabIndex = 0
        Me.Label25.Text = "Reg No."
        '
        'DataGridView1
        '
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.g_id, Me.g_regno, Me.g_date, Me.g_name, Me.g_doa, Me.g_dod, Me.g_diagnosis, Me.g_operation})
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DataGridView1.Location = New System.Drawing.Point(6, 746)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(1020, 289)
        Me.DataGridView1.TabIndex = 3
        '
        'g_id
        '
        Me.g_id.HeaderText = "Id"
        Me.g_id.Name = "g_id"
        Me.g_id.Visible = False
        Me.g_id.Width = 41
        '
        'g_regno
        '
        Me.g_regno.HeaderText = "Reg No"
        Me.g_regno.Name = "g_regno"
        Me.g_regno.Width = 86
        '
        'g_date
        '
        Me.g_date.HeaderText = "Date"
        Me.g_date.Name = "g_date"
        Me.g_date.Width = 67
        '
        'g_name
        '
        Me.g_name.HeaderText = "Name"
        Me.g_name.Name = "g_name"
        Me.g_name.Width = 74
        '
        'g_doa
        '
        Me.g_doa.HeaderText = "D. O. A."
        Me.g_doa.Name = "g_doa"
        Me.g_doa.Width = 89
        '
        'g_dod
        '
        Me.g_dod.HeaderText = "D. O. D"
        Me.g_dod.Name = "g_dod"
        Me.g_dod.Width = 86
        '
        'g_diagnosis
        '
        Me.g_diagnosis.HeaderText = "Diagnosis"
        Me.g_diagnosis.Name = "g_diagnosis"
        '
        'g_operation
        '
        Me.g_operation.HeaderText = "Operation"
        Me.g_operation.Name = "g_operation"
        Me.g_operation.Width = 101
        '
        'FillByToolStrip
        '
        Me.FillByToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FillByToolStripButton})
        Me.FillByToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByToolStrip.Name = "FillByToolStrip"
        Me.FillByToolStrip.Size = New System.Drawing.Size(1019, 25)
        Me.FillByToolStrip.TabIndex = 4
        Me.FillByToolStrip.Text = "FillByToolStrip"
        Me.FillByToolStrip.Visible = False
        '
        'FillByToolStripButton
        '
        Me.FillByToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByToolStripButton.Name = "FillByToolStripButton"
        Me.FillByToolStripButton.Size = New System.Drawing.Size(35, 22)
        Me.FillByToolStripButton.Text = "FillBy"
        Me.FillByToolStripButton.Visible = False
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "Id"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Visible = False
        Me.DataGridViewTextBoxColumn1.Width = 41
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "Reg No"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 69
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 55
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 60
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.HeaderText = "D. O. A."
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Width = 70
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.HeaderText = "D. O. D"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Width = 68
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.HeaderText = "Diagnosis"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Width = 78
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.HeaderText = "Operation"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Width = 78
        '
        'DoctorDataSet1
        '
        Me.DoctorDataSet1.DataSetName = "doctorDataSet1"
        Me.DoctorDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DoctorBindingSource
        '
        Me.DoctorBindingSource.DataMember = "doctor"
        Me.DoctorBindingSource.DataSource = Me.DoctorDataSet1
        '
        'DoctorTableAdapter
        '
        Me.DoctorTableAdapter.ClearBeforeFill = True
        '
        'DoctorDataSet5
        '
        Me.DoctorDataSet5.DataSetName = "doctorDataSet5"
        Me.DoctorDataSet5.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataBindingSource
        '
        Me.DataBindingSource.DataMember = "data"
        Me.DataBindingSource.DataSource = Me.DoctorDataSet5
        '
        'DataTableAdapter
        '
        Me.DataTableAdapter.ClearBeforeFill = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 19.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1028, 753)
        Me.Controls.Add(Me.FillByToolStrip)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Panel2)
        Me.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Form1"
        Me.Text = "Case Paper Register Managing Software"
        Me.Panel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.t_f1.ResumeLayout(False)
        Me.t_f1.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FillByToolStrip.ResumeLayout(False)
        Me.FillByToolStrip.PerformLayout()
        CType(Me.DoctorDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DoctorBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DoctorDataSet5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
