Partial Public Class Form5
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox19 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox20 As System.Windows.Forms.PictureBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox23 As System.Windows.Forms.PictureBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox21 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox22 As System.Windows.Forms.PictureBox
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Puede modificarse utilizando el Diseñador de Windows Forms.
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Me.Label1 = New System.Windows.Forms.Label
        Me.TabControl2 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.TextBox18 = New System.Windows.Forms.TextBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.TextBox25 = New System.Windows.Forms.TextBox
        Me.Button15 = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.PictureBox17 = New System.Windows.Forms.PictureBox
        Me.PictureBox18 = New System.Windows.Forms.PictureBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Button13 = New System.Windows.Forms.Button
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.PictureBox19 = New System.Windows.Forms.PictureBox
        Me.PictureBox20 = New System.Windows.Forms.PictureBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.CheckBox6 = New System.Windows.Forms.CheckBox
        Me.PictureBox23 = New System.Windows.Forms.PictureBox
        Me.PictureBox24 = New System.Windows.Forms.PictureBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.Label39 = New System.Windows.Forms.Label
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.Label40 = New System.Windows.Forms.Label
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.Label41 = New System.Windows.Forms.Label
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.PictureBox21 = New System.Windows.Forms.PictureBox
        Me.PictureBox22 = New System.Windows.Forms.PictureBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.RadioButton5 = New System.Windows.Forms.RadioButton
        Me.Label42 = New System.Windows.Forms.Label
        Me.RadioButton6 = New System.Windows.Forms.RadioButton
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.TextBox17 = New System.Windows.Forms.TextBox
        Me.Button9 = New System.Windows.Forms.Button
        Me.Label32 = New System.Windows.Forms.Label
        Me.TextBox26 = New System.Windows.Forms.TextBox
        Me.Button14 = New System.Windows.Forms.Button
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.Label26 = New System.Windows.Forms.Label
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.TextBox19 = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.TextBox20 = New System.Windows.Forms.TextBox
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.PictureBox13 = New System.Windows.Forms.PictureBox
        Me.PictureBox14 = New System.Windows.Forms.PictureBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.TextBox21 = New System.Windows.Forms.TextBox
        Me.CheckBox5 = New System.Windows.Forms.CheckBox
        Me.PictureBox15 = New System.Windows.Forms.PictureBox
        Me.PictureBox16 = New System.Windows.Forms.PictureBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.Button10 = New System.Windows.Forms.Button
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.TextBox27 = New System.Windows.Forms.TextBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.PictureBox10 = New System.Windows.Forms.PictureBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.Label44 = New System.Windows.Forms.Label
        Me.DataGrid11 = New System.Windows.Forms.DataGrid
        Me.DataGridTableStyle2 = New System.Windows.Forms.DataGridTableStyle
        Me.DataGridBoolColumn3 = New System.Windows.Forms.DataGridBoolColumn
        Me.DataGridTextBoxColumn6 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn7 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.PictureBox11 = New System.Windows.Forms.PictureBox
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.TabControl3 = New System.Windows.Forms.TabControl
        Me.TabPage11 = New System.Windows.Forms.TabPage
        Me.TextBox22 = New System.Windows.Forms.TextBox
        Me.TabPage13 = New System.Windows.Forms.TabPage
        Me.TextBox23 = New System.Windows.Forms.TextBox
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.TextBox24 = New System.Windows.Forms.TextBox
        Me.TabPage12 = New System.Windows.Forms.TabPage
        Me.Label45 = New System.Windows.Forms.Label
        Me.DataGrid2 = New System.Windows.Forms.DataGrid
        Me.DataGridTableStyle1 = New System.Windows.Forms.DataGridTableStyle
        Me.DataGridTextBoxColumn1 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn2 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn3 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn4 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridBoolColumn1 = New System.Windows.Forms.DataGridBoolColumn
        Me.DataGridBoolColumn2 = New System.Windows.Forms.DataGridBoolColumn
        Me.DataGridTextBoxColumn5 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.PictureBox12 = New System.Windows.Forms.PictureBox
        Me.Button18 = New System.Windows.Forms.Button
        Me.Button17 = New System.Windows.Forms.Button
        Me.Button16 = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.TabControl4 = New System.Windows.Forms.TabControl
        Me.TabPage14 = New System.Windows.Forms.TabPage
        Me.TextBox28 = New System.Windows.Forms.TextBox
        Me.TabPage15 = New System.Windows.Forms.TabPage
        Me.TextBox29 = New System.Windows.Forms.TextBox
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.TextBox30 = New System.Windows.Forms.TextBox
        Me.TabPage8 = New System.Windows.Forms.TabPage
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.TabPage9 = New System.Windows.Forms.TabPage
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.TabPage10 = New System.Windows.Forms.TabPage
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.TabControl2.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabControl3.SuspendLayout()
        Me.TabPage11.SuspendLayout()
        Me.TabPage13.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabPage12.SuspendLayout()
        Me.TabControl4.SuspendLayout()
        Me.TabPage14.SuspendLayout()
        Me.TabPage15.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        CType(Me.DataGrid11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGrid2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(504, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Cuenta de Correo-e"
        '
        'TabControl2
        '
        Me.TabControl2.Controls.AddRange(New System.Windows.Forms.Control() {Me.TabPage1, Me.TabPage2, Me.TabPage3, Me.TabPage4, Me.TabPage5, Me.TabPage12, Me.TabPage8, Me.TabPage9, Me.TabPage10})
        Me.TabControl2.Location = New System.Drawing.Point(8, 32)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(504, 410)
        Me.TabControl2.TabIndex = 1
        '
        'TabPage1
        '
        Me.TabPage1.Controls.AddRange(New System.Windows.Forms.Control() {Me.PictureBox1, Me.Label5, Me.TextBox18, Me.PictureBox2, Me.Label13, Me.ComboBox2, Me.Label36, Me.Label7, Me.DateTimePicker1, Me.Label35, Me.Label31, Me.TextBox25, Me.Button15, Me.Label4, Me.TextBox3, Me.Button2, Me.TextBox6, Me.TextBox7, Me.TextBox8})
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(496, 384)
        Me.TabPage1.Text = "Cuenta"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Red
        Me.PictureBox1.Location = New System.Drawing.Point(8, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(4, 20)
        Me.PictureBox1.TabIndex = 0
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(16, 14)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(130, 16)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "Nombre de la cuenta:"
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(152, 12)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(272, 20)
        Me.TextBox18.TabIndex = 2
        Me.TextBox18.Text = ""
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Red
        Me.PictureBox2.Location = New System.Drawing.Point(8, 40)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(4, 20)
        Me.PictureBox2.TabIndex = 3
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(16, 42)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(130, 16)
        Me.Label13.TabIndex = 4
        Me.Label13.Text = "Uso:"
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.Items.AddRange(New Object() {"PERSONAL", "FAMILIAR", "PRIVADO", "TRABAJO", "EMPLEO", "HOSTING", "OTROS"})
        Me.ComboBox2.Location = New System.Drawing.Point(152, 40)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox2.TabIndex = 5
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(152, 42)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(160, 16)
        Me.Label36.TabIndex = 6
        Me.Label36.Text = ""
        Me.Label36.Visible = False
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(16, 70)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(130, 16)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "Fecha de creación:"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(152, 68)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(200, 20)
        Me.DateTimePicker1.TabIndex = 8
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(152, 70)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(200, 16)
        Me.Label35.TabIndex = 9
        Me.Label35.Text = ""
        Me.Label35.Visible = False
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(16, 98)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(130, 16)
        Me.Label31.TabIndex = 10
        Me.Label31.Text = "Pregunta secreta:"
        '
        'TextBox25
        '
        Me.TextBox25.Location = New System.Drawing.Point(152, 96)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.PasswordChar = Microsoft.VisualBasic.ChrW(42)
        Me.TextBox25.Size = New System.Drawing.Size(176, 20)
        Me.TextBox25.TabIndex = 11
        Me.TextBox25.Text = ""
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(336, 95)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(88, 22)
        Me.Button15.TabIndex = 12
        Me.Button15.Text = "Sin asteriscos"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(16, 126)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(130, 16)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "Respuesta:"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(152, 124)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.PasswordChar = Microsoft.VisualBasic.ChrW(42)
        Me.TextBox3.Size = New System.Drawing.Size(176, 20)
        Me.TextBox3.TabIndex = 14
        Me.TextBox3.Text = ""
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(336, 123)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(88, 22)
        Me.Button2.TabIndex = 15
        Me.Button2.Text = "Sin asteriscos"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(8, 156)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(20, 20)
        Me.TextBox6.TabIndex = 16
        Me.TextBox6.Text = ""
        Me.TextBox6.Visible = False
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(8, 156)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(20, 20)
        Me.TextBox7.TabIndex = 17
        Me.TextBox7.Text = ""
        Me.TextBox7.Visible = False
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(8, 156)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(20, 20)
        Me.TextBox8.TabIndex = 18
        Me.TextBox8.Text = ""
        Me.TextBox8.Visible = False
        '
        'TabPage2
        '
        Me.TabPage2.Controls.AddRange(New System.Windows.Forms.Control() {Me.PictureBox3, Me.Label12, Me.ComboBox1, Me.Label37, Me.PictureBox9, Me.Label8, Me.TextBox12, Me.PictureBox4, Me.Label10, Me.TextBox13, Me.Label16, Me.CheckBox1, Me.PictureBox17, Me.PictureBox18, Me.Label30, Me.PictureBox5, Me.Label2, Me.TextBox1, Me.Button13, Me.PictureBox6, Me.Label3, Me.TextBox2, Me.Button1, Me.CheckBox2, Me.PictureBox19, Me.PictureBox20, Me.Label38, Me.Label9, Me.TextBox15, Me.PictureBox7, Me.Label11, Me.TextBox14, Me.Label23, Me.CheckBox6, Me.PictureBox23, Me.PictureBox24, Me.Label25, Me.Panel2, Me.CheckBox3, Me.PictureBox21, Me.PictureBox22, Me.Label29, Me.Panel1, Me.Label22, Me.TextBox17, Me.Button9, Me.Label32, Me.TextBox26, Me.Button14})
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(496, 384)
        Me.TabPage2.Text = "Servidores"
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Red
        Me.PictureBox3.Location = New System.Drawing.Point(8, 8)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(4, 20)
        Me.PictureBox3.TabIndex = 0
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(16, 10)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(130, 16)
        Me.Label12.TabIndex = 1
        Me.Label12.Text = "Servidor entrante:"
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Items.AddRange(New Object() {"POP3", "IMAP", "HTTP"})
        Me.ComboBox1.Location = New System.Drawing.Point(152, 8)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(100, 21)
        Me.ComboBox1.TabIndex = 2
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(152, 10)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(100, 16)
        Me.Label37.TabIndex = 3
        Me.Label37.Text = ""
        Me.Label37.Visible = False
        '
        'PictureBox9
        '
        Me.PictureBox9.BackColor = System.Drawing.Color.Red
        Me.PictureBox9.Location = New System.Drawing.Point(8, 34)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(4, 20)
        Me.PictureBox9.TabIndex = 4
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(16, 36)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(130, 16)
        Me.Label8.TabIndex = 5
        Me.Label8.Text = "Nombre del servidor:"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(152, 34)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(272, 20)
        Me.TextBox12.TabIndex = 6
        Me.TextBox12.Text = ""
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.Red
        Me.PictureBox4.Location = New System.Drawing.Point(8, 60)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(4, 20)
        Me.PictureBox4.TabIndex = 7
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(16, 62)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(130, 16)
        Me.Label10.TabIndex = 8
        Me.Label10.Text = "Puerto:"
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(152, 60)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(56, 20)
        Me.TextBox13.TabIndex = 9
        Me.TextBox13.Text = ""
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(212, 62)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(76, 16)
        Me.Label16.TabIndex = 10
        Me.Label16.Text = "(0...65535)"
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(296, 60)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(20, 20)
        Me.CheckBox1.TabIndex = 11
        Me.CheckBox1.Text = ""
        '
        'PictureBox17
        '
        Me.PictureBox17.BackColor = System.Drawing.Color.LimeGreen
        Me.PictureBox17.Location = New System.Drawing.Point(440, 62)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox17.TabIndex = 12
        Me.PictureBox17.Visible = False
        '
        'PictureBox18
        '
        Me.PictureBox18.BackColor = System.Drawing.Color.Red
        Me.PictureBox18.Location = New System.Drawing.Point(440, 62)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox18.TabIndex = 13
        Me.PictureBox18.Visible = False
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(318, 62)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(106, 16)
        Me.Label30.TabIndex = 14
        Me.Label30.Text = "Conexión segura (SSL)"
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.Red
        Me.PictureBox5.Location = New System.Drawing.Point(8, 86)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(4, 20)
        Me.PictureBox5.TabIndex = 15
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(16, 88)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(130, 16)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "ID de usuario:"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(152, 86)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.PasswordChar = Microsoft.VisualBasic.ChrW(42)
        Me.TextBox1.Size = New System.Drawing.Size(176, 20)
        Me.TextBox1.TabIndex = 17
        Me.TextBox1.Text = ""
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(336, 85)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(88, 22)
        Me.Button13.TabIndex = 18
        Me.Button13.Text = "Sin asteriscos"
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.Red
        Me.PictureBox6.Location = New System.Drawing.Point(8, 112)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(4, 20)
        Me.PictureBox6.TabIndex = 19
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(16, 114)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(130, 16)
        Me.Label3.TabIndex = 20
        Me.Label3.Text = "Contraseña:"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(152, 112)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.PasswordChar = Microsoft.VisualBasic.ChrW(42)
        Me.TextBox2.Size = New System.Drawing.Size(176, 20)
        Me.TextBox2.TabIndex = 21
        Me.TextBox2.Text = ""
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(336, 111)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(88, 22)
        Me.Button1.TabIndex = 22
        Me.Button1.Text = "Sin asteriscos"
        '
        'CheckBox2
        '
        Me.CheckBox2.Location = New System.Drawing.Point(16, 138)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(20, 20)
        Me.CheckBox2.TabIndex = 23
        Me.CheckBox2.Text = ""
        '
        'PictureBox19
        '
        Me.PictureBox19.BackColor = System.Drawing.Color.LimeGreen
        Me.PictureBox19.Location = New System.Drawing.Point(440, 140)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox19.TabIndex = 24
        Me.PictureBox19.Visible = False
        '
        'PictureBox20
        '
        Me.PictureBox20.BackColor = System.Drawing.Color.Red
        Me.PictureBox20.Location = New System.Drawing.Point(440, 140)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox20.TabIndex = 25
        Me.PictureBox20.Visible = False
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(40, 140)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(384, 16)
        Me.Label38.TabIndex = 26
        Me.Label38.Text = "Iniciar sesión con autenticación de contraseña segura (ACS)"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(16, 174)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(130, 16)
        Me.Label9.TabIndex = 27
        Me.Label9.Text = "Servidor saliente:"
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(152, 172)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(272, 20)
        Me.TextBox15.TabIndex = 28
        Me.TextBox15.Text = ""
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.Color.Red
        Me.PictureBox7.Location = New System.Drawing.Point(8, 198)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(4, 20)
        Me.PictureBox7.TabIndex = 29
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(16, 200)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(130, 16)
        Me.Label11.TabIndex = 30
        Me.Label11.Text = "Puerto:"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(152, 198)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(56, 20)
        Me.TextBox14.TabIndex = 31
        Me.TextBox14.Text = ""
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(212, 200)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(76, 16)
        Me.Label23.TabIndex = 32
        Me.Label23.Text = "(0...65535)"
        '
        'CheckBox6
        '
        Me.CheckBox6.Location = New System.Drawing.Point(16, 224)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(20, 20)
        Me.CheckBox6.TabIndex = 34
        Me.CheckBox6.Text = ""
        '
        'PictureBox23
        '
        Me.PictureBox23.BackColor = System.Drawing.Color.LimeGreen
        Me.PictureBox23.Location = New System.Drawing.Point(440, 226)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox23.TabIndex = 35
        Me.PictureBox23.Visible = False
        '
        'PictureBox24
        '
        Me.PictureBox24.BackColor = System.Drawing.Color.Red
        Me.PictureBox24.Location = New System.Drawing.Point(440, 226)
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox24.TabIndex = 36
        Me.PictureBox24.Visible = False
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(40, 226)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(150, 16)
        Me.Label25.TabIndex = 37
        Me.Label25.Text = "Conexión segura:"
        '
        'Panel2
        '
        Me.Panel2.Controls.AddRange(New System.Windows.Forms.Control() {Me.RadioButton1, Me.Label39, Me.RadioButton2, Me.Label40, Me.RadioButton3, Me.Label41})
        Me.Panel2.Location = New System.Drawing.Point(192, 222)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(232, 24)
        Me.Panel2.TabIndex = 33
        '
        'RadioButton1
        '
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Enabled = False
        Me.RadioButton1.Location = New System.Drawing.Point(0, 2)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(16, 20)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.Text = ""
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(18, 4)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(50, 16)
        Me.Label39.TabIndex = 1
        Me.Label39.Text = "SSL"
        '
        'RadioButton2
        '
        Me.RadioButton2.Enabled = False
        Me.RadioButton2.Location = New System.Drawing.Point(72, 2)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(16, 20)
        Me.RadioButton2.TabIndex = 2
        Me.RadioButton2.Text = ""
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(90, 4)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(50, 16)
        Me.Label40.TabIndex = 3
        Me.Label40.Text = "TLS"
        '
        'RadioButton3
        '
        Me.RadioButton3.Enabled = False
        Me.RadioButton3.Location = New System.Drawing.Point(144, 2)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(16, 20)
        Me.RadioButton3.TabIndex = 4
        Me.RadioButton3.Text = ""
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(162, 4)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(66, 16)
        Me.Label41.TabIndex = 5
        Me.Label41.Text = "STARTTLS"
        '
        'CheckBox3
        '
        Me.CheckBox3.Location = New System.Drawing.Point(16, 252)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(20, 20)
        Me.CheckBox3.TabIndex = 38
        Me.CheckBox3.Text = ""
        '
        'PictureBox21
        '
        Me.PictureBox21.BackColor = System.Drawing.Color.LimeGreen
        Me.PictureBox21.Location = New System.Drawing.Point(440, 254)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox21.TabIndex = 39
        Me.PictureBox21.Visible = False
        '
        'PictureBox22
        '
        Me.PictureBox22.BackColor = System.Drawing.Color.Red
        Me.PictureBox22.Location = New System.Drawing.Point(440, 254)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox22.TabIndex = 40
        Me.PictureBox22.Visible = False
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(40, 254)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(384, 16)
        Me.Label29.TabIndex = 41
        Me.Label29.Text = "El servidor saliente requiere autenticación"
        '
        'Panel1
        '
        Me.Panel1.Controls.AddRange(New System.Windows.Forms.Control() {Me.RadioButton5, Me.Label42, Me.RadioButton6, Me.Label43})
        Me.Panel1.Location = New System.Drawing.Point(16, 274)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(408, 44)
        Me.Panel1.TabIndex = 42
        '
        'RadioButton5
        '
        Me.RadioButton5.Checked = True
        Me.RadioButton5.Enabled = False
        Me.RadioButton5.Location = New System.Drawing.Point(8, 2)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(16, 20)
        Me.RadioButton5.TabIndex = 0
        Me.RadioButton5.Text = ""
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(26, 4)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(370, 16)
        Me.Label42.TabIndex = 1
        Me.Label42.Text = "Usar la misma configuración que el servidor entrante"
        '
        'RadioButton6
        '
        Me.RadioButton6.Enabled = False
        Me.RadioButton6.Location = New System.Drawing.Point(8, 22)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(16, 20)
        Me.RadioButton6.TabIndex = 2
        Me.RadioButton6.Text = ""
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(26, 24)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(370, 16)
        Me.Label43.TabIndex = 3
        Me.Label43.Text = "Iniciar sesión con:"
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(40, 326)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(106, 16)
        Me.Label22.TabIndex = 43
        Me.Label22.Text = "Nombre:"
        '
        'TextBox17
        '
        Me.TextBox17.Enabled = False
        Me.TextBox17.Location = New System.Drawing.Point(152, 324)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.PasswordChar = Microsoft.VisualBasic.ChrW(42)
        Me.TextBox17.Size = New System.Drawing.Size(176, 20)
        Me.TextBox17.TabIndex = 44
        Me.TextBox17.Text = ""
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(336, 323)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(88, 22)
        Me.Button9.TabIndex = 45
        Me.Button9.Text = "Sin *"
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(40, 352)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(106, 16)
        Me.Label32.TabIndex = 46
        Me.Label32.Text = "Contraseña:"
        '
        'TextBox26
        '
        Me.TextBox26.Enabled = False
        Me.TextBox26.Location = New System.Drawing.Point(152, 350)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.PasswordChar = Microsoft.VisualBasic.ChrW(42)
        Me.TextBox26.Size = New System.Drawing.Size(176, 20)
        Me.TextBox26.TabIndex = 47
        Me.TextBox26.Text = ""
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(336, 349)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(88, 22)
        Me.Button14.TabIndex = 48
        Me.Button14.Text = "Sin *"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label26, Me.TextBox4, Me.PictureBox8, Me.Label6, Me.TextBox5, Me.Label27, Me.TextBox19, Me.Label28, Me.TextBox20, Me.CheckBox4, Me.PictureBox13, Me.PictureBox14, Me.Label15, Me.TextBox21, Me.CheckBox5, Me.PictureBox15, Me.PictureBox16, Me.Label24, Me.Button10})
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(496, 384)
        Me.TabPage3.Text = "Remitente"
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(16, 14)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(130, 16)
        Me.Label26.TabIndex = 0
        Me.Label26.Text = "Tu nombre:"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(152, 12)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(272, 20)
        Me.TextBox4.TabIndex = 1
        Me.TextBox4.Text = ""
        '
        'PictureBox8
        '
        Me.PictureBox8.BackColor = System.Drawing.Color.Red
        Me.PictureBox8.Location = New System.Drawing.Point(8, 38)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(4, 20)
        Me.PictureBox8.TabIndex = 2
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(16, 40)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(130, 16)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "Correo electrónico:"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(152, 38)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(272, 20)
        Me.TextBox5.TabIndex = 4
        Me.TextBox5.Text = ""
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(16, 66)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(130, 16)
        Me.Label27.TabIndex = 5
        Me.Label27.Text = "Responder a:"
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(152, 64)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(272, 20)
        Me.TextBox19.TabIndex = 6
        Me.TextBox19.Text = ""
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(16, 92)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(130, 16)
        Me.Label28.TabIndex = 7
        Me.Label28.Text = "Organización:"
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(152, 90)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(272, 20)
        Me.TextBox20.TabIndex = 8
        Me.TextBox20.Text = ""
        '
        'CheckBox4
        '
        Me.CheckBox4.Location = New System.Drawing.Point(16, 118)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(110, 20)
        Me.CheckBox4.TabIndex = 9
        Me.CheckBox4.Text = "Firma"
        '
        'PictureBox13
        '
        Me.PictureBox13.BackColor = System.Drawing.Color.LimeGreen
        Me.PictureBox13.Location = New System.Drawing.Point(130, 120)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox13.TabIndex = 10
        Me.PictureBox13.Visible = False
        '
        'PictureBox14
        '
        Me.PictureBox14.BackColor = System.Drawing.Color.Red
        Me.PictureBox14.Location = New System.Drawing.Point(130, 120)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox14.TabIndex = 11
        Me.PictureBox14.Visible = False
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(152, 120)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(200, 16)
        Me.Label15.TabIndex = 12
        Me.Label15.Text = "Con firma"
        Me.Label15.Visible = False
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(16, 142)
        Me.TextBox21.Multiline = True
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.ReadOnly = True
        Me.TextBox21.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox21.Size = New System.Drawing.Size(408, 80)
        Me.TextBox21.TabIndex = 13
        Me.TextBox21.Text = ""
        '
        'CheckBox5
        '
        Me.CheckBox5.Enabled = False
        Me.CheckBox5.Location = New System.Drawing.Point(16, 232)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(110, 20)
        Me.CheckBox5.TabIndex = 14
        Me.CheckBox5.Text = "Tarjeta de visita"
        '
        'PictureBox15
        '
        Me.PictureBox15.BackColor = System.Drawing.Color.LimeGreen
        Me.PictureBox15.Location = New System.Drawing.Point(130, 234)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox15.TabIndex = 15
        Me.PictureBox15.Visible = False
        '
        'PictureBox16
        '
        Me.PictureBox16.BackColor = System.Drawing.Color.Red
        Me.PictureBox16.Location = New System.Drawing.Point(130, 234)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox16.TabIndex = 16
        Me.PictureBox16.Visible = False
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(152, 234)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(130, 16)
        Me.Label24.TabIndex = 17
        Me.Label24.Text = "Con tarjeta de visita"
        Me.Label24.Visible = False
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(296, 230)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(128, 24)
        Me.Button10.TabIndex = 18
        Me.Button10.Text = "Tarjeta de visita..."
        '
        'TabPage4
        '
        Me.TabPage4.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label20, Me.Label17, Me.TextBox16, Me.Label18, Me.Label19, Me.Label33, Me.TextBox27, Me.Label34, Me.ComboBox3, Me.PictureBox10, Me.Label14})
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(496, 384)
        Me.TabPage4.Text = "Seguridad"
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(16, 12)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(408, 16)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "Certificado digital para firmar los mensajes"
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(16, 38)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(130, 16)
        Me.Label17.TabIndex = 1
        Me.Label17.Text = "Certificado:"
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(152, 36)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(272, 20)
        Me.TextBox16.TabIndex = 2
        Me.TextBox16.Text = ""
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(152, 60)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(272, 16)
        Me.Label18.TabIndex = 3
        Me.Label18.Text = "(Nombre del certificado de firma)"
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(16, 92)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(408, 16)
        Me.Label19.TabIndex = 4
        Me.Label19.Text = "Preferencias de cifrado"
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(16, 118)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(130, 16)
        Me.Label33.TabIndex = 5
        Me.Label33.Text = "Certificado de cifrado:"
        '
        'TextBox27
        '
        Me.TextBox27.Location = New System.Drawing.Point(152, 116)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(272, 20)
        Me.TextBox27.TabIndex = 6
        Me.TextBox27.Text = ""
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(16, 144)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(130, 16)
        Me.Label34.TabIndex = 7
        Me.Label34.Text = "Algoritmo:"
        '
        'ComboBox3
        '
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.Items.AddRange(New Object() {"3DES", "RC2 (128 bits)", "RC2 (64 bits)", "DES", "RC2 (40 bits)"})
        Me.ComboBox3.Location = New System.Drawing.Point(152, 142)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox3.TabIndex = 8
        '
        'PictureBox10
        '
        Me.PictureBox10.Location = New System.Drawing.Point(320, 144)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox10.TabIndex = 9
        Me.PictureBox10.Visible = False
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(152, 168)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(272, 16)
        Me.Label14.TabIndex = 10
        Me.Label14.Text = "(Algoritmo de cifrado)"
        '
        'TabPage5
        '
        Me.TabPage5.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label44, Me.PictureBox11, Me.DataGrid11, Me.Button6, Me.Button7, Me.Button8, Me.TabControl3})
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(496, 384)
        Me.TabPage5.Text = "Alias"
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(8, 8)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(416, 32)
        Me.Label44.TabIndex = 0
        Me.Label44.Text = "Podrás crearlos una vez guardada la cuenta."
        Me.Label44.Visible = False
        '
        'DataGrid11
        '
        Me.DataGrid11.CaptionVisible = False
        Me.DataGrid11.DataMember = ""
        Me.DataGrid11.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGrid11.Location = New System.Drawing.Point(8, 8)
        Me.DataGrid11.Name = "DataGrid11"
        Me.DataGrid11.ReadOnly = True
        Me.DataGrid11.Size = New System.Drawing.Size(320, 156)
        Me.DataGrid11.TabIndex = 1
        Me.DataGrid11.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle2})
        '
        'DataGridTableStyle2
        '
        Me.DataGridTableStyle2.DataGrid = Me.DataGrid11
        Me.DataGridTableStyle2.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridBoolColumn3, Me.DataGridTextBoxColumn6, Me.DataGridTextBoxColumn7})
        Me.DataGridTableStyle2.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridTableStyle2.MappingName = "Alias"
        Me.DataGridTableStyle2.ReadOnly = True
        '
        'DataGridBoolColumn3
        '
        Me.DataGridBoolColumn3.AllowNull = False
        Me.DataGridBoolColumn3.HeaderText = "En uso"
        Me.DataGridBoolColumn3.MappingName = "en_uso"
        Me.DataGridBoolColumn3.ReadOnly = True
        Me.DataGridBoolColumn3.Width = 45
        '
        'DataGridTextBoxColumn6
        '
        Me.DataGridTextBoxColumn6.Format = ""
        Me.DataGridTextBoxColumn6.FormatInfo = Nothing
        Me.DataGridTextBoxColumn6.NullText = ""
        Me.DataGridTextBoxColumn6.HeaderText = "Alias"
        Me.DataGridTextBoxColumn6.MappingName = "alias"
        Me.DataGridTextBoxColumn6.ReadOnly = True
        Me.DataGridTextBoxColumn6.Width = 180
        '
        'DataGridTextBoxColumn7
        '
        Me.DataGridTextBoxColumn7.Format = ""
        Me.DataGridTextBoxColumn7.FormatInfo = Nothing
        Me.DataGridTextBoxColumn7.NullText = ""
        Me.DataGridTextBoxColumn7.HeaderText = "Fecha"
        Me.DataGridTextBoxColumn7.MappingName = "Fecha"
        Me.DataGridTextBoxColumn7.ReadOnly = True
        Me.DataGridTextBoxColumn7.Width = 90
        '
        'PictureBox11
        '
        Me.PictureBox11.BackColor = System.Drawing.SystemColors.ControlLight
        Me.PictureBox11.Location = New System.Drawing.Point(8, 8)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(320, 156)
        Me.PictureBox11.TabIndex = 2
        Me.PictureBox11.Visible = False
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(336, 8)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(88, 24)
        Me.Button6.TabIndex = 3
        Me.Button6.Text = "Nuevo"
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(336, 40)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(88, 24)
        Me.Button7.TabIndex = 4
        Me.Button7.Text = "Modificar"
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(336, 72)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(88, 24)
        Me.Button8.TabIndex = 5
        Me.Button8.Text = "Borrar"
        '
        'TabControl3
        '
        Me.TabControl3.Controls.AddRange(New System.Windows.Forms.Control() {Me.TabPage11, Me.TabPage13, Me.TabPage6})
        Me.TabControl3.Location = New System.Drawing.Point(8, 172)
        Me.TabControl3.Name = "TabControl3"
        Me.TabControl3.SelectedIndex = 0
        Me.TabControl3.Size = New System.Drawing.Size(416, 200)
        Me.TabControl3.TabIndex = 6
        '
        'TabPage11
        '
        Me.TabPage11.Controls.AddRange(New System.Windows.Forms.Control() {Me.TextBox22})
        Me.TabPage11.Location = New System.Drawing.Point(4, 22)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Size = New System.Drawing.Size(408, 174)
        Me.TabPage11.Text = "Descripción"
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(0, 0)
        Me.TextBox22.Multiline = True
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox22.Size = New System.Drawing.Size(408, 174)
        Me.TextBox22.TabIndex = 0
        Me.TextBox22.Text = ""
        '
        'TabPage13
        '
        Me.TabPage13.Controls.AddRange(New System.Windows.Forms.Control() {Me.TextBox23})
        Me.TabPage13.Location = New System.Drawing.Point(4, 22)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Size = New System.Drawing.Size(408, 174)
        Me.TabPage13.Text = "Comentarios"
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(0, 0)
        Me.TextBox23.Multiline = True
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox23.Size = New System.Drawing.Size(408, 174)
        Me.TextBox23.TabIndex = 0
        Me.TextBox23.Text = ""
        '
        'TabPage6
        '
        Me.TabPage6.Controls.AddRange(New System.Windows.Forms.Control() {Me.TextBox24})
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(408, 174)
        Me.TabPage6.Text = "Notas"
        '
        'TextBox24
        '
        Me.TextBox24.Location = New System.Drawing.Point(0, 0)
        Me.TextBox24.Multiline = True
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox24.Size = New System.Drawing.Size(408, 174)
        Me.TextBox24.TabIndex = 0
        Me.TextBox24.Text = ""
        '
        'TabPage12
        '
        Me.TabPage12.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label45, Me.PictureBox12, Me.DataGrid2, Me.Button18, Me.Button17, Me.Button16, Me.Button12, Me.TabControl4})
        Me.TabPage12.Location = New System.Drawing.Point(4, 22)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Size = New System.Drawing.Size(496, 384)
        Me.TabPage12.Text = "Remitentes"
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(8, 8)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(416, 32)
        Me.Label45.TabIndex = 0
        Me.Label45.Text = "Podrás crearlos una vez guardada la cuenta."
        Me.Label45.Visible = False
        '
        'DataGrid2
        '
        Me.DataGrid2.CaptionVisible = False
        Me.DataGrid2.DataMember = ""
        Me.DataGrid2.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGrid2.Location = New System.Drawing.Point(8, 8)
        Me.DataGrid2.Name = "DataGrid2"
        Me.DataGrid2.ReadOnly = True
        Me.DataGrid2.Size = New System.Drawing.Size(320, 156)
        Me.DataGrid2.TabIndex = 1
        Me.DataGrid2.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle1})
        '
        'DataGridTableStyle1
        '
        Me.DataGridTableStyle1.DataGrid = Me.DataGrid2
        Me.DataGridTableStyle1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridTextBoxColumn1, Me.DataGridTextBoxColumn2, Me.DataGridTextBoxColumn3, Me.DataGridTextBoxColumn4, Me.DataGridBoolColumn1, Me.DataGridBoolColumn2, Me.DataGridTextBoxColumn5})
        Me.DataGridTableStyle1.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridTableStyle1.MappingName = "Remites"
        Me.DataGridTableStyle1.ReadOnly = True
        '
        'DataGridTextBoxColumn1
        '
        Me.DataGridTextBoxColumn1.Format = ""
        Me.DataGridTextBoxColumn1.FormatInfo = Nothing
        Me.DataGridTextBoxColumn1.NullText = ""
        Me.DataGridTextBoxColumn1.HeaderText = "Nombre"
        Me.DataGridTextBoxColumn1.MappingName = "Nombre_Usuario"
        Me.DataGridTextBoxColumn1.ReadOnly = True
        Me.DataGridTextBoxColumn1.Width = 100
        '
        'DataGridTextBoxColumn2
        '
        Me.DataGridTextBoxColumn2.Format = ""
        Me.DataGridTextBoxColumn2.FormatInfo = Nothing
        Me.DataGridTextBoxColumn2.NullText = ""
        Me.DataGridTextBoxColumn2.HeaderText = "Correo-e"
        Me.DataGridTextBoxColumn2.MappingName = "email"
        Me.DataGridTextBoxColumn2.ReadOnly = True
        Me.DataGridTextBoxColumn2.Width = 120
        '
        'DataGridTextBoxColumn3
        '
        Me.DataGridTextBoxColumn3.Format = ""
        Me.DataGridTextBoxColumn3.FormatInfo = Nothing
        Me.DataGridTextBoxColumn3.NullText = ""
        Me.DataGridTextBoxColumn3.HeaderText = "Responder a"
        Me.DataGridTextBoxColumn3.MappingName = "Dirección_respuesta"
        Me.DataGridTextBoxColumn3.ReadOnly = True
        Me.DataGridTextBoxColumn3.Width = 100
        '
        'DataGridTextBoxColumn4
        '
        Me.DataGridTextBoxColumn4.Format = ""
        Me.DataGridTextBoxColumn4.FormatInfo = Nothing
        Me.DataGridTextBoxColumn4.NullText = ""
        Me.DataGridTextBoxColumn4.HeaderText = "Organización"
        Me.DataGridTextBoxColumn4.MappingName = "Organización"
        Me.DataGridTextBoxColumn4.ReadOnly = True
        Me.DataGridTextBoxColumn4.Width = 80
        '
        'DataGridBoolColumn1
        '
        Me.DataGridBoolColumn1.AllowNull = False
        Me.DataGridBoolColumn1.HeaderText = "Firma"
        Me.DataGridBoolColumn1.MappingName = "FirmaSN"
        Me.DataGridBoolColumn1.ReadOnly = True
        Me.DataGridBoolColumn1.Width = 40
        '
        'DataGridBoolColumn2
        '
        Me.DataGridBoolColumn2.AllowNull = False
        Me.DataGridBoolColumn2.HeaderText = "Tarjeta"
        Me.DataGridBoolColumn2.MappingName = "Tarjeta"
        Me.DataGridBoolColumn2.ReadOnly = True
        Me.DataGridBoolColumn2.Width = 45
        '
        'DataGridTextBoxColumn5
        '
        Me.DataGridTextBoxColumn5.Format = ""
        Me.DataGridTextBoxColumn5.FormatInfo = Nothing
        Me.DataGridTextBoxColumn5.NullText = ""
        Me.DataGridTextBoxColumn5.HeaderText = "Id"
        Me.DataGridTextBoxColumn5.MappingName = "Id_remite"
        Me.DataGridTextBoxColumn5.ReadOnly = True
        Me.DataGridTextBoxColumn5.Width = 30
        '
        'PictureBox12
        '
        Me.PictureBox12.BackColor = System.Drawing.SystemColors.ControlLight
        Me.PictureBox12.Location = New System.Drawing.Point(8, 8)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(320, 156)
        Me.PictureBox12.TabIndex = 2
        Me.PictureBox12.Visible = False
        '
        'Button18
        '
        Me.Button18.Location = New System.Drawing.Point(336, 8)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(88, 24)
        Me.Button18.TabIndex = 3
        Me.Button18.Text = "Nuevo"
        '
        'Button17
        '
        Me.Button17.Location = New System.Drawing.Point(336, 40)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(88, 24)
        Me.Button17.TabIndex = 4
        Me.Button17.Text = "Modificar"
        '
        'Button16
        '
        Me.Button16.Location = New System.Drawing.Point(336, 72)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(88, 24)
        Me.Button16.TabIndex = 5
        Me.Button16.Text = "Borrar"
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(336, 104)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(88, 24)
        Me.Button12.TabIndex = 6
        Me.Button12.Text = "Ver"
        '
        'TabControl4
        '
        Me.TabControl4.Controls.AddRange(New System.Windows.Forms.Control() {Me.TabPage14, Me.TabPage15, Me.TabPage7})
        Me.TabControl4.Location = New System.Drawing.Point(8, 172)
        Me.TabControl4.Name = "TabControl4"
        Me.TabControl4.SelectedIndex = 0
        Me.TabControl4.Size = New System.Drawing.Size(416, 200)
        Me.TabControl4.TabIndex = 7
        '
        'TabPage14
        '
        Me.TabPage14.Controls.AddRange(New System.Windows.Forms.Control() {Me.TextBox28})
        Me.TabPage14.Location = New System.Drawing.Point(4, 22)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Size = New System.Drawing.Size(408, 174)
        Me.TabPage14.Text = "Descripción"
        '
        'TextBox28
        '
        Me.TextBox28.Location = New System.Drawing.Point(0, 0)
        Me.TextBox28.Multiline = True
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox28.Size = New System.Drawing.Size(408, 174)
        Me.TextBox28.TabIndex = 0
        Me.TextBox28.Text = ""
        '
        'TabPage15
        '
        Me.TabPage15.Controls.AddRange(New System.Windows.Forms.Control() {Me.TextBox29})
        Me.TabPage15.Location = New System.Drawing.Point(4, 22)
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.Size = New System.Drawing.Size(408, 174)
        Me.TabPage15.Text = "Comentarios"
        '
        'TextBox29
        '
        Me.TextBox29.Location = New System.Drawing.Point(0, 0)
        Me.TextBox29.Multiline = True
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox29.Size = New System.Drawing.Size(408, 174)
        Me.TextBox29.TabIndex = 0
        Me.TextBox29.Text = ""
        '
        'TabPage7
        '
        Me.TabPage7.Controls.AddRange(New System.Windows.Forms.Control() {Me.TextBox30})
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(408, 174)
        Me.TabPage7.Text = "Notas"
        '
        'TextBox30
        '
        Me.TextBox30.Location = New System.Drawing.Point(0, 0)
        Me.TextBox30.Multiline = True
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox30.Size = New System.Drawing.Size(408, 174)
        Me.TextBox30.TabIndex = 0
        Me.TextBox30.Text = ""
        '
        'TabPage8
        '
        Me.TabPage8.Controls.AddRange(New System.Windows.Forms.Control() {Me.TextBox9})
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(496, 384)
        Me.TabPage8.Text = "Descripción"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(8, 8)
        Me.TextBox9.Multiline = True
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox9.Size = New System.Drawing.Size(480, 368)
        Me.TextBox9.TabIndex = 0
        Me.TextBox9.Text = ""
        '
        'TabPage9
        '
        Me.TabPage9.Controls.AddRange(New System.Windows.Forms.Control() {Me.TextBox10})
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(496, 384)
        Me.TabPage9.Text = "Comentarios"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(8, 8)
        Me.TextBox10.Multiline = True
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox10.Size = New System.Drawing.Size(480, 368)
        Me.TextBox10.TabIndex = 0
        Me.TextBox10.Text = ""
        '
        'TabPage10
        '
        Me.TabPage10.Controls.AddRange(New System.Windows.Forms.Control() {Me.TextBox11})
        Me.TabPage10.Location = New System.Drawing.Point(4, 22)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Size = New System.Drawing.Size(496, 384)
        Me.TabPage10.Text = "Notas"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(8, 8)
        Me.TextBox11.Multiline = True
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox11.Size = New System.Drawing.Size(480, 368)
        Me.TextBox11.TabIndex = 0
        Me.TextBox11.Text = ""
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(256, 452)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(80, 24)
        Me.Button11.TabIndex = 2
        Me.Button11.Text = "Borrar"
        Me.Button11.Visible = False
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(344, 452)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(80, 24)
        Me.Button3.TabIndex = 3
        Me.Button3.Text = "Guardar"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(432, 452)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(80, 24)
        Me.Button4.TabIndex = 4
        Me.Button4.Text = "Cancelar"
        '
        'Form5
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(520, 484)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.TabControl2, Me.Button11, Me.Button3, Me.Button4})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form5"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cuenta de Correo-e"
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.TabControl3.ResumeLayout(False)
        Me.TabPage11.ResumeLayout(False)
        Me.TabPage13.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage12.ResumeLayout(False)
        Me.TabControl4.ResumeLayout(False)
        Me.TabPage14.ResumeLayout(False)
        Me.TabPage15.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage10.ResumeLayout(False)
        CType(Me.DataGrid11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGrid2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
