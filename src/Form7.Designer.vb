Partial Class Form7
	Inherits System.Windows.Forms.Form
#Region " Código generado por el Diseñador de Windows Forms "

	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing Then
			If Not (components Is Nothing) Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(disposing)
	End Sub

	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer

	Friend WithEvents Button6 As System.Windows.Forms.Button
	Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
	Friend WithEvents Button4 As System.Windows.Forms.Button
	Friend WithEvents Label19 As System.Windows.Forms.Label
	Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
	Friend WithEvents PictureBox24 As System.Windows.Forms.PictureBox
	Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
	Friend WithEvents Label22 As System.Windows.Forms.Label
	Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
	Friend WithEvents PictureBox23 As System.Windows.Forms.PictureBox
	Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
	Friend WithEvents Label20 As System.Windows.Forms.Label
	Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
	Friend WithEvents PictureBox22 As System.Windows.Forms.PictureBox
	Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
	Friend WithEvents Label23 As System.Windows.Forms.Label
	Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
	Friend WithEvents PictureBox21 As System.Windows.Forms.PictureBox
	Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
	Friend WithEvents Label21 As System.Windows.Forms.Label
	Friend WithEvents PictureBox20 As System.Windows.Forms.PictureBox
	Friend WithEvents TabControl2 As System.Windows.Forms.TabControl
	Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
	Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
	Friend WithEvents PictureBox19 As System.Windows.Forms.PictureBox
	Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
	Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
	Friend WithEvents TabPage10 As System.Windows.Forms.TabPage
	Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox
	Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
	Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
	Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
	Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
	Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
	Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
	Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
	Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
	Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
	Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
	Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
	Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
	Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
	Friend WithEvents Button7 As System.Windows.Forms.Button
	Friend WithEvents Label45 As System.Windows.Forms.Label
	Friend WithEvents Button8 As System.Windows.Forms.Button
	Friend WithEvents Button9 As System.Windows.Forms.Button
	Friend WithEvents Button10 As System.Windows.Forms.Button
	Friend WithEvents Label44 As System.Windows.Forms.Label
	Friend WithEvents Button3 As System.Windows.Forms.Button
	Friend WithEvents Button1 As System.Windows.Forms.Button
	Friend WithEvents Button2 As System.Windows.Forms.Button
	Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
	Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
	Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
	Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
	Friend WithEvents Label3 As System.Windows.Forms.Label
	Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
	Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
	Friend WithEvents Label43 As System.Windows.Forms.Label
	Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
	Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
	Friend WithEvents Label42 As System.Windows.Forms.Label
	Friend WithEvents Label4 As System.Windows.Forms.Label
	Friend WithEvents Label41 As System.Windows.Forms.Label
	Friend WithEvents Label40 As System.Windows.Forms.Label
	Friend WithEvents Label39 As System.Windows.Forms.Label
	Friend WithEvents Label38 As System.Windows.Forms.Label
	Friend WithEvents Label30 As System.Windows.Forms.Label
	Friend WithEvents Label29 As System.Windows.Forms.Label
	Friend WithEvents Label25 As System.Windows.Forms.Label
	Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
	Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
	Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
	Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
	Friend WithEvents Label5 As System.Windows.Forms.Label
	Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
	Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
	Friend WithEvents Label6 As System.Windows.Forms.Label
	Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
	Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
	Friend WithEvents Panel1 As System.Windows.Forms.Panel
	Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
	Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
	Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
	Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
	Friend WithEvents Label37 As System.Windows.Forms.Label
	Friend WithEvents Label62 As System.Windows.Forms.Label
	Friend WithEvents Label54 As System.Windows.Forms.Label
	Friend WithEvents Label48 As System.Windows.Forms.Label
	Friend WithEvents Label36 As System.Windows.Forms.Label
	Friend WithEvents Label24 As System.Windows.Forms.Label
	Friend WithEvents Label63 As System.Windows.Forms.Label
	Friend WithEvents Label64 As System.Windows.Forms.Label
	Friend WithEvents Label15 As System.Windows.Forms.Label
	Friend WithEvents Label35 As System.Windows.Forms.Label
	Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
	Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
	Friend WithEvents Label34 As System.Windows.Forms.Label
	Friend WithEvents RadioButton16 As System.Windows.Forms.RadioButton
	Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
	Friend WithEvents RadioButton15 As System.Windows.Forms.RadioButton
	Friend WithEvents Label28 As System.Windows.Forms.Label
	Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
	Friend WithEvents RadioButton14 As System.Windows.Forms.RadioButton
	Friend WithEvents Label26 As System.Windows.Forms.Label
	Friend WithEvents Label33 As System.Windows.Forms.Label
	Friend WithEvents RadioButton13 As System.Windows.Forms.RadioButton
	Friend WithEvents Label27 As System.Windows.Forms.Label
	Friend WithEvents Label59 As System.Windows.Forms.Label
	Friend WithEvents Label57 As System.Windows.Forms.Label
	Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
	Friend WithEvents Label56 As System.Windows.Forms.Label
	Friend WithEvents Label55 As System.Windows.Forms.Label
	Friend WithEvents Label58 As System.Windows.Forms.Label
	Friend WithEvents Label32 As System.Windows.Forms.Label
	Friend WithEvents Label49 As System.Windows.Forms.Label
	Friend WithEvents Label46 As System.Windows.Forms.Label
	Friend WithEvents Label47 As System.Windows.Forms.Label
	Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
	Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
	Friend WithEvents RadioButton9 As System.Windows.Forms.RadioButton
	Friend WithEvents RadioButton10 As System.Windows.Forms.RadioButton
	Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
	Friend WithEvents RadioButton11 As System.Windows.Forms.RadioButton
	Friend WithEvents RadioButton12 As System.Windows.Forms.RadioButton
	Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
	Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
	Friend WithEvents Label67 As System.Windows.Forms.Label
	Friend WithEvents Label65 As System.Windows.Forms.Label
	Friend WithEvents Label53 As System.Windows.Forms.Label
	Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
	Friend WithEvents Label60 As System.Windows.Forms.Label
	Friend WithEvents Label51 As System.Windows.Forms.Label
	Friend WithEvents Label50 As System.Windows.Forms.Label
	Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
	Friend WithEvents Label52 As System.Windows.Forms.Label
	Friend WithEvents Label61 As System.Windows.Forms.Label
	Friend WithEvents Label66 As System.Windows.Forms.Label
	Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
	Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
	Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
	Friend WithEvents Label68 As System.Windows.Forms.Label
	Friend WithEvents Label31 As System.Windows.Forms.Label
	Friend WithEvents Label69 As System.Windows.Forms.Label
	Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
	Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
	Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
	Friend WithEvents PictureBox25 As System.Windows.Forms.PictureBox
	Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
	Friend WithEvents Label7 As System.Windows.Forms.Label
	Friend WithEvents Label11 As System.Windows.Forms.Label
	Friend WithEvents Label9 As System.Windows.Forms.Label
	Friend WithEvents Label12 As System.Windows.Forms.Label
	Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
	Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
	Friend WithEvents Label10 As System.Windows.Forms.Label
	Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
	Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
	Friend WithEvents Label8 As System.Windows.Forms.Label
	Friend WithEvents Label18 As System.Windows.Forms.Label
	Friend WithEvents Label17 As System.Windows.Forms.Label
	Friend WithEvents Label16 As System.Windows.Forms.Label
	Friend WithEvents Label14 As System.Windows.Forms.Label
	Friend WithEvents Label13 As System.Windows.Forms.Label

	'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
	'Puede modificarse utilizando el Diseñador de Windows Forms.
	'No lo modifique con el editor de código.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.Panel1 = New System.Windows.Forms.Panel
		Me.Label1 = New System.Windows.Forms.Label
		Me.TabControl1 = New System.Windows.Forms.TabControl
		Me.TabPage1 = New System.Windows.Forms.TabPage
		Me.Label4 = New System.Windows.Forms.Label
		Me.TextBox3 = New System.Windows.Forms.TextBox
		Me.PictureBox1 = New System.Windows.Forms.PictureBox
		Me.Label5 = New System.Windows.Forms.Label
		Me.TextBox4 = New System.Windows.Forms.TextBox
		Me.PictureBox2 = New System.Windows.Forms.PictureBox
		Me.Label13 = New System.Windows.Forms.Label
		Me.TextBox6 = New System.Windows.Forms.TextBox
		Me.PictureBox3 = New System.Windows.Forms.PictureBox
		Me.Label16 = New System.Windows.Forms.Label
		Me.Label62 = New System.Windows.Forms.Label
		Me.Label12 = New System.Windows.Forms.Label
		Me.ComboBox1 = New System.Windows.Forms.ComboBox
		Me.PictureBox4 = New System.Windows.Forms.PictureBox
		Me.Label64 = New System.Windows.Forms.Label
		Me.Label23 = New System.Windows.Forms.Label
		Me.ComboBox2 = New System.Windows.Forms.ComboBox
		Me.PictureBox5 = New System.Windows.Forms.PictureBox
		Me.Label63 = New System.Windows.Forms.Label
		Me.Label7 = New System.Windows.Forms.Label
		Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
		Me.GroupBox1 = New System.Windows.Forms.GroupBox
		Me.Label2 = New System.Windows.Forms.Label
		Me.TextBox1 = New System.Windows.Forms.TextBox
		Me.Button1 = New System.Windows.Forms.Button
		Me.Label3 = New System.Windows.Forms.Label
		Me.TextBox2 = New System.Windows.Forms.TextBox
		Me.Button2 = New System.Windows.Forms.Button
		Me.Label68 = New System.Windows.Forms.Label
		Me.CheckBox3 = New System.Windows.Forms.CheckBox
		Me.PictureBox8 = New System.Windows.Forms.PictureBox
		Me.PictureBox9 = New System.Windows.Forms.PictureBox
		Me.Label6 = New System.Windows.Forms.Label
		Me.TextBox5 = New System.Windows.Forms.TextBox
		Me.TabPage2 = New System.Windows.Forms.TabPage
		Me.Label9 = New System.Windows.Forms.Label
		Me.TextBox14 = New System.Windows.Forms.TextBox
		Me.Label11 = New System.Windows.Forms.Label
		Me.TextBox15 = New System.Windows.Forms.TextBox
		Me.Label22 = New System.Windows.Forms.Label
		Me.TextBox17 = New System.Windows.Forms.TextBox
		Me.Label17 = New System.Windows.Forms.Label
		Me.TextBox10 = New System.Windows.Forms.TextBox
		Me.Label18 = New System.Windows.Forms.Label
		Me.TextBox11 = New System.Windows.Forms.TextBox
		Me.Label19 = New System.Windows.Forms.Label
		Me.TextBox12 = New System.Windows.Forms.TextBox
		Me.GroupBox4 = New System.Windows.Forms.GroupBox
		Me.Label15 = New System.Windows.Forms.Label
		Me.CheckBox2 = New System.Windows.Forms.CheckBox
		Me.PictureBox18 = New System.Windows.Forms.PictureBox
		Me.PictureBox22 = New System.Windows.Forms.PictureBox
		Me.Label14 = New System.Windows.Forms.Label
		Me.CheckBox1 = New System.Windows.Forms.CheckBox
		Me.PictureBox19 = New System.Windows.Forms.PictureBox
		Me.PictureBox23 = New System.Windows.Forms.PictureBox
		Me.Label25 = New System.Windows.Forms.Label
		Me.CheckBox4 = New System.Windows.Forms.CheckBox
		Me.PictureBox20 = New System.Windows.Forms.PictureBox
		Me.PictureBox24 = New System.Windows.Forms.PictureBox
		Me.Label26 = New System.Windows.Forms.Label
		Me.CheckBox5 = New System.Windows.Forms.CheckBox
		Me.PictureBox21 = New System.Windows.Forms.PictureBox
		Me.PictureBox25 = New System.Windows.Forms.PictureBox
		Me.GroupBox3 = New System.Windows.Forms.GroupBox
		Me.Label8 = New System.Windows.Forms.Label
		Me.RadioButton5 = New System.Windows.Forms.RadioButton
		Me.Label10 = New System.Windows.Forms.Label
		Me.RadioButton6 = New System.Windows.Forms.RadioButton
		Me.Label21 = New System.Windows.Forms.Label
		Me.RadioButton7 = New System.Windows.Forms.RadioButton
		Me.Label27 = New System.Windows.Forms.Label
		Me.RadioButton8 = New System.Windows.Forms.RadioButton
		Me.TabPage3 = New System.Windows.Forms.TabPage
		Me.Label20 = New System.Windows.Forms.Label
		Me.TextBox13 = New System.Windows.Forms.TextBox
		Me.Label31 = New System.Windows.Forms.Label
		Me.Label28 = New System.Windows.Forms.Label
		Me.TextBox16 = New System.Windows.Forms.TextBox
		Me.Label32 = New System.Windows.Forms.Label
		Me.Label29 = New System.Windows.Forms.Label
		Me.TextBox18 = New System.Windows.Forms.TextBox
		Me.Label33 = New System.Windows.Forms.Label
		Me.Label30 = New System.Windows.Forms.Label
		Me.CheckBox6 = New System.Windows.Forms.CheckBox
		Me.PictureBox7 = New System.Windows.Forms.PictureBox
		Me.PictureBox6 = New System.Windows.Forms.PictureBox
		Me.Label34 = New System.Windows.Forms.Label
		Me.Label48 = New System.Windows.Forms.Label
		Me.TextBox23 = New System.Windows.Forms.TextBox
		Me.Label24 = New System.Windows.Forms.Label
		Me.TabPage4 = New System.Windows.Forms.TabPage
		Me.Label35 = New System.Windows.Forms.Label
		Me.CheckBox7 = New System.Windows.Forms.CheckBox
		Me.PictureBox11 = New System.Windows.Forms.PictureBox
		Me.PictureBox10 = New System.Windows.Forms.PictureBox
		Me.Label38 = New System.Windows.Forms.Label
		Me.TextBox21 = New System.Windows.Forms.TextBox
		Me.Label37 = New System.Windows.Forms.Label
		Me.TextBox20 = New System.Windows.Forms.TextBox
		Me.Button9 = New System.Windows.Forms.Button
		Me.Label36 = New System.Windows.Forms.Label
		Me.TextBox19 = New System.Windows.Forms.TextBox
		Me.Button10 = New System.Windows.Forms.Button
		Me.Label39 = New System.Windows.Forms.Label
		Me.TextBox22 = New System.Windows.Forms.TextBox
		Me.Label49 = New System.Windows.Forms.Label
		Me.GroupBox2 = New System.Windows.Forms.GroupBox
		Me.Label40 = New System.Windows.Forms.Label
		Me.RadioButton1 = New System.Windows.Forms.RadioButton
		Me.Label41 = New System.Windows.Forms.Label
		Me.RadioButton2 = New System.Windows.Forms.RadioButton
		Me.Label42 = New System.Windows.Forms.Label
		Me.RadioButton3 = New System.Windows.Forms.RadioButton
		Me.Label43 = New System.Windows.Forms.Label
		Me.RadioButton4 = New System.Windows.Forms.RadioButton
		Me.Label47 = New System.Windows.Forms.Label
		Me.RadioButton9 = New System.Windows.Forms.RadioButton
		Me.Label46 = New System.Windows.Forms.Label
		Me.RadioButton10 = New System.Windows.Forms.RadioButton
		Me.Label45 = New System.Windows.Forms.Label
		Me.RadioButton11 = New System.Windows.Forms.RadioButton
		Me.Label44 = New System.Windows.Forms.Label
		Me.RadioButton12 = New System.Windows.Forms.RadioButton
		Me.TabPage5 = New System.Windows.Forms.TabPage
		Me.Label65 = New System.Windows.Forms.Label
		Me.CheckBox8 = New System.Windows.Forms.CheckBox
		Me.PictureBox16 = New System.Windows.Forms.PictureBox
		Me.PictureBox14 = New System.Windows.Forms.PictureBox
		Me.Label60 = New System.Windows.Forms.Label
		Me.TextBox28 = New System.Windows.Forms.TextBox
		Me.Label61 = New System.Windows.Forms.Label
		Me.TextBox29 = New System.Windows.Forms.TextBox
		Me.Label69 = New System.Windows.Forms.Label
		Me.Label67 = New System.Windows.Forms.Label
		Me.CheckBox10 = New System.Windows.Forms.CheckBox
		Me.PictureBox17 = New System.Windows.Forms.PictureBox
		Me.PictureBox15 = New System.Windows.Forms.PictureBox
		Me.Label50 = New System.Windows.Forms.Label
		Me.TextBox24 = New System.Windows.Forms.TextBox
		Me.Label53 = New System.Windows.Forms.Label
		Me.TextBox27 = New System.Windows.Forms.TextBox
		Me.Label66 = New System.Windows.Forms.Label
		Me.Label51 = New System.Windows.Forms.Label
		Me.TextBox25 = New System.Windows.Forms.TextBox
		Me.Button6 = New System.Windows.Forms.Button
		Me.Label52 = New System.Windows.Forms.Label
		Me.TextBox26 = New System.Windows.Forms.TextBox
		Me.Button8 = New System.Windows.Forms.Button
		Me.TabPage6 = New System.Windows.Forms.TabPage
		Me.Label54 = New System.Windows.Forms.Label
		Me.GroupBox5 = New System.Windows.Forms.GroupBox
		Me.Label56 = New System.Windows.Forms.Label
		Me.RadioButton13 = New System.Windows.Forms.RadioButton
		Me.Label57 = New System.Windows.Forms.Label
		Me.RadioButton14 = New System.Windows.Forms.RadioButton
		Me.Label58 = New System.Windows.Forms.Label
		Me.RadioButton15 = New System.Windows.Forms.RadioButton
		Me.Label59 = New System.Windows.Forms.Label
		Me.RadioButton16 = New System.Windows.Forms.RadioButton
		Me.Label55 = New System.Windows.Forms.Label
		Me.CheckBox9 = New System.Windows.Forms.CheckBox
		Me.PictureBox12 = New System.Windows.Forms.PictureBox
		Me.PictureBox13 = New System.Windows.Forms.PictureBox
		Me.TabPage7 = New System.Windows.Forms.TabPage
		Me.TabControl2 = New System.Windows.Forms.TabControl
		Me.TabPage8 = New System.Windows.Forms.TabPage
		Me.TextBox7 = New System.Windows.Forms.TextBox
		Me.TabPage9 = New System.Windows.Forms.TabPage
		Me.TextBox8 = New System.Windows.Forms.TextBox
		Me.TabPage10 = New System.Windows.Forms.TabPage
		Me.TextBox9 = New System.Windows.Forms.TextBox
		Me.Button3 = New System.Windows.Forms.Button
		Me.Button4 = New System.Windows.Forms.Button
		Me.Button7 = New System.Windows.Forms.Button
		Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
		Me.Panel1.SuspendLayout()
		Me.TabControl1.SuspendLayout()
		Me.TabPage1.SuspendLayout()
		Me.GroupBox1.SuspendLayout()
		Me.TabPage2.SuspendLayout()
		Me.GroupBox4.SuspendLayout()
		Me.GroupBox3.SuspendLayout()
		Me.TabPage3.SuspendLayout()
		Me.TabPage4.SuspendLayout()
		Me.GroupBox2.SuspendLayout()
		Me.TabPage5.SuspendLayout()
		Me.TabPage6.SuspendLayout()
		Me.GroupBox5.SuspendLayout()
		Me.TabPage7.SuspendLayout()
		Me.TabControl2.SuspendLayout()
		Me.TabPage8.SuspendLayout()
		Me.TabPage9.SuspendLayout()
		Me.TabPage10.SuspendLayout()
		Me.SuspendLayout()
		'
		'Panel1
		'
		Me.Panel1.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1})
		Me.Panel1.BackColor = System.Drawing.Color.SteelBlue
		Me.Panel1.Location = New System.Drawing.Point(0, 0)
		Me.Panel1.Name = "Panel1"
		Me.Panel1.Size = New System.Drawing.Size(520, 40)
		Me.Panel1.TabIndex = 0
		'
		'Label1
		'
		Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.ForeColor = System.Drawing.Color.White
		Me.Label1.Location = New System.Drawing.Point(8, 8)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(504, 24)
		Me.Label1.TabIndex = 0
		Me.Label1.Text = "Cuenta de FTP"
		Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'TabControl1
		'
		Me.TabControl1.Controls.AddRange(New System.Windows.Forms.Control() {Me.TabPage1, Me.TabPage2, Me.TabPage3, Me.TabPage4, Me.TabPage5, Me.TabPage6, Me.TabPage7})
		Me.TabControl1.Location = New System.Drawing.Point(8, 48)
		Me.TabControl1.Name = "TabControl1"
		Me.TabControl1.SelectedIndex = 0
		Me.TabControl1.Size = New System.Drawing.Size(504, 344)
		Me.TabControl1.TabIndex = 1
		'
		'TabPage1
		'
		Me.TabPage1.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label4, Me.TextBox3, Me.PictureBox1, Me.Label5, Me.TextBox4, Me.PictureBox2, Me.Label13, Me.TextBox6, Me.PictureBox3, Me.Label16, Me.Label62, Me.Label12, Me.ComboBox1, Me.PictureBox4, Me.Label64, Me.Label23, Me.ComboBox2, Me.PictureBox5, Me.Label63, Me.Label7, Me.DateTimePicker1, Me.GroupBox1})
		Me.TabPage1.Location = New System.Drawing.Point(4, 22)
		Me.TabPage1.Name = "TabPage1"
		Me.TabPage1.Size = New System.Drawing.Size(496, 318)
		Me.TabPage1.TabIndex = 0
		Me.TabPage1.Text = "General"
		'
		'Label4
		'
		Me.Label4.Location = New System.Drawing.Point(8, 12)
		Me.Label4.Name = "Label4"
		Me.Label4.Size = New System.Drawing.Size(120, 20)
		Me.Label4.TabIndex = 0
		Me.Label4.Text = "Nombre de la cuenta"
		Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'TextBox3
		'
		Me.TextBox3.Location = New System.Drawing.Point(136, 12)
		Me.TextBox3.Name = "TextBox3"
		Me.TextBox3.Size = New System.Drawing.Size(200, 20)
		Me.TextBox3.TabIndex = 1
		Me.TextBox3.Text = ""
		'
		'PictureBox1
		'
		Me.PictureBox1.BackColor = System.Drawing.Color.Red
		Me.PictureBox1.Location = New System.Drawing.Point(344, 12)
		Me.PictureBox1.Name = "PictureBox1"
		Me.PictureBox1.Size = New System.Drawing.Size(6, 20)
		Me.PictureBox1.TabIndex = 2
		'
		'Label5
		'
		Me.Label5.Location = New System.Drawing.Point(8, 38)
		Me.Label5.Name = "Label5"
		Me.Label5.Size = New System.Drawing.Size(120, 20)
		Me.Label5.TabIndex = 3
		Me.Label5.Text = "Nombre del servidor"
		Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'TextBox4
		'
		Me.TextBox4.Location = New System.Drawing.Point(136, 38)
		Me.TextBox4.Name = "TextBox4"
		Me.TextBox4.Size = New System.Drawing.Size(200, 20)
		Me.TextBox4.TabIndex = 4
		Me.TextBox4.Text = ""
		'
		'PictureBox2
		'
		Me.PictureBox2.BackColor = System.Drawing.Color.Red
		Me.PictureBox2.Location = New System.Drawing.Point(344, 38)
		Me.PictureBox2.Name = "PictureBox2"
		Me.PictureBox2.Size = New System.Drawing.Size(6, 20)
		Me.PictureBox2.TabIndex = 5
		'
		'Label13
		'
		Me.Label13.Location = New System.Drawing.Point(8, 64)
		Me.Label13.Name = "Label13"
		Me.Label13.Size = New System.Drawing.Size(120, 20)
		Me.Label13.TabIndex = 6
		Me.Label13.Text = "Dirección IP"
		Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'TextBox6
		'
		Me.TextBox6.Location = New System.Drawing.Point(136, 64)
		Me.TextBox6.Name = "TextBox6"
		Me.TextBox6.Size = New System.Drawing.Size(200, 20)
		Me.TextBox6.TabIndex = 7
		Me.TextBox6.Text = ""
		'
		'PictureBox3
		'
		Me.PictureBox3.BackColor = System.Drawing.Color.Red
		Me.PictureBox3.Location = New System.Drawing.Point(344, 64)
		Me.PictureBox3.Name = "PictureBox3"
		Me.PictureBox3.Size = New System.Drawing.Size(6, 20)
		Me.PictureBox3.TabIndex = 8
		'
		'Label16
		'
		Me.Label16.ForeColor = System.Drawing.Color.DarkRed
		Me.Label16.Location = New System.Drawing.Point(356, 38)
		Me.Label16.Name = "Label16"
		Me.Label16.Size = New System.Drawing.Size(130, 20)
		Me.Label16.TabIndex = 9
		Me.Label16.Text = "(basta con uno de los dos)"
		Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label62
		'
		Me.Label62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label62.ForeColor = System.Drawing.Color.Blue
		Me.Label62.Location = New System.Drawing.Point(136, 90)
		Me.Label62.Name = "Label62"
		Me.Label62.Size = New System.Drawing.Size(200, 21)
		Me.Label62.TabIndex = 10
		Me.Label62.Text = ""
		Me.Label62.Visible = False
		'
		'Label12
		'
		Me.Label12.Location = New System.Drawing.Point(8, 90)
		Me.Label12.Name = "Label12"
		Me.Label12.Size = New System.Drawing.Size(120, 20)
		Me.Label12.TabIndex = 11
		Me.Label12.Text = "Tipo de servidor"
		Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'ComboBox1
		'
		Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBox1.Items.AddRange(New Object() {"A/UX", "AIX", "Alpha VMS", "AS/400", "BeOS", "BS2000", "BSD/OS", "Chameleon", "CMS", "Cray UNICOS", "DG/UX", "Digital UNIX", "DOS", "FreeBSD", "GCOS", "HP NonStop", "HP-UX", "HP3000 MPE", "Hummingbird", "IBM MVS", "IBM OS/390", "IBM VM", "IRIX", "Linux", "Mac OS", "Mac OS X", "Microsoft IIS", "MPE/iX", "MultiNet", "NCSA Telnet", "NetBSD", "NetPresenz", "NetWare", "NetWare 4.x", "NetWare 5.x", "OpenBSD", "OpenVMS", "OS/2", "OS/400", "Plan 9", "QNX", "SCO UNIX", "Serv-U", "Solaris", "Stratus VOS", "SunOS", "Super TCP", "Tandem", "TCP/IP para VMS", "TOPS-20", "Tru64 UNIX", "ULTRIX", "Unisys", "UNIX", "UNIX System V", "UnixWare", "VM/CMS", "VMS", "VxWorks", "Windows 2000", "Windows 95/98", "Windows NT", "Windows XP", "Otro"})
		Me.ComboBox1.Location = New System.Drawing.Point(136, 90)
		Me.ComboBox1.Name = "ComboBox1"
		Me.ComboBox1.Size = New System.Drawing.Size(200, 21)
		Me.ComboBox1.TabIndex = 12
		'
		'PictureBox4
		'
		Me.PictureBox4.BackColor = System.Drawing.Color.Red
		Me.PictureBox4.Location = New System.Drawing.Point(344, 90)
		Me.PictureBox4.Name = "PictureBox4"
		Me.PictureBox4.Size = New System.Drawing.Size(6, 20)
		Me.PictureBox4.TabIndex = 13
		'
		'Label64
		'
		Me.Label64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label64.ForeColor = System.Drawing.Color.Blue
		Me.Label64.Location = New System.Drawing.Point(136, 116)
		Me.Label64.Name = "Label64"
		Me.Label64.Size = New System.Drawing.Size(200, 21)
		Me.Label64.TabIndex = 14
		Me.Label64.Text = ""
		Me.Label64.Visible = False
		'
		'Label23
		'
		Me.Label23.Location = New System.Drawing.Point(8, 116)
		Me.Label23.Name = "Label23"
		Me.Label23.Size = New System.Drawing.Size(120, 20)
		Me.Label23.TabIndex = 15
		Me.Label23.Text = "Tema"
		Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'ComboBox2
		'
		Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBox2.Items.AddRange(New Object() {"ANTIVIRUS", "ARCHIVOS Y ESPEJOS", "CORPORATIVA", "GUBERNAMENTAL", "HARDWARE", "JUEGOS", "MIS SITIOS", "OCIO", "ORGANIZACIONES", "SERVICIOS On-Line", "SOFTWARE", "TRABAJO", "OTROS"})
		Me.ComboBox2.Location = New System.Drawing.Point(136, 116)
		Me.ComboBox2.Name = "ComboBox2"
		Me.ComboBox2.Size = New System.Drawing.Size(200, 21)
		Me.ComboBox2.TabIndex = 16
		'
		'PictureBox5
		'
		Me.PictureBox5.BackColor = System.Drawing.Color.Red
		Me.PictureBox5.Location = New System.Drawing.Point(344, 116)
		Me.PictureBox5.Name = "PictureBox5"
		Me.PictureBox5.Size = New System.Drawing.Size(6, 20)
		Me.PictureBox5.TabIndex = 17
		'
		'Label63
		'
		Me.Label63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label63.ForeColor = System.Drawing.Color.Blue
		Me.Label63.Location = New System.Drawing.Point(136, 142)
		Me.Label63.Name = "Label63"
		Me.Label63.Size = New System.Drawing.Size(200, 21)
		Me.Label63.TabIndex = 18
		Me.Label63.Text = ""
		Me.Label63.Visible = False
		'
		'Label7
		'
		Me.Label7.Location = New System.Drawing.Point(8, 142)
		Me.Label7.Name = "Label7"
		Me.Label7.Size = New System.Drawing.Size(120, 20)
		Me.Label7.TabIndex = 19
		Me.Label7.Text = "Fecha"
		Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'DateTimePicker1
		'
		Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Short
		Me.DateTimePicker1.Location = New System.Drawing.Point(136, 142)
		Me.DateTimePicker1.Name = "DateTimePicker1"
		Me.DateTimePicker1.Size = New System.Drawing.Size(200, 20)
		Me.DateTimePicker1.TabIndex = 20
		'
		'GroupBox1
		'
		Me.GroupBox1.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label2, Me.TextBox1, Me.Button1, Me.Label3, Me.TextBox2, Me.Button2, Me.Label68, Me.CheckBox3, Me.PictureBox8, Me.PictureBox9, Me.Label6, Me.TextBox5})
		Me.GroupBox1.Location = New System.Drawing.Point(8, 172)
		Me.GroupBox1.Name = "GroupBox1"
		Me.GroupBox1.Size = New System.Drawing.Size(480, 136)
		Me.GroupBox1.TabIndex = 21
		Me.GroupBox1.Text = "Acceso"
		'
		'Label2
		'
		Me.Label2.Location = New System.Drawing.Point(8, 20)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(112, 20)
		Me.Label2.TabIndex = 0
		Me.Label2.Text = "ID de usuario"
		Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'TextBox1
		'
		Me.TextBox1.Location = New System.Drawing.Point(128, 20)
		Me.TextBox1.Name = "TextBox1"
		Me.TextBox1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
		Me.TextBox1.Size = New System.Drawing.Size(200, 20)
		Me.TextBox1.TabIndex = 1
		Me.TextBox1.Text = ""
		'
		'Button1
		'
		Me.Button1.Location = New System.Drawing.Point(336, 19)
		Me.Button1.Name = "Button1"
		Me.Button1.Size = New System.Drawing.Size(100, 22)
		Me.Button1.TabIndex = 2
		Me.Button1.Text = "Sin asteriscos"
		'
		'Label3
		'
		Me.Label3.Location = New System.Drawing.Point(8, 46)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(112, 20)
		Me.Label3.TabIndex = 3
		Me.Label3.Text = "Contraseña"
		Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'TextBox2
		'
		Me.TextBox2.Location = New System.Drawing.Point(128, 46)
		Me.TextBox2.Name = "TextBox2"
		Me.TextBox2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
		Me.TextBox2.Size = New System.Drawing.Size(200, 20)
		Me.TextBox2.TabIndex = 4
		Me.TextBox2.Text = ""
		'
		'Button2
		'
		Me.Button2.Location = New System.Drawing.Point(336, 45)
		Me.Button2.Name = "Button2"
		Me.Button2.Size = New System.Drawing.Size(100, 22)
		Me.Button2.TabIndex = 5
		Me.Button2.Text = "Sin asteriscos"
		'
		'Label68
		'
		Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label68.ForeColor = System.Drawing.Color.Blue
		Me.Label68.Location = New System.Drawing.Point(144, 72)
		Me.Label68.Name = "Label68"
		Me.Label68.Size = New System.Drawing.Size(184, 20)
		Me.Label68.TabIndex = 6
		Me.Label68.Text = "Acceso anónimo"
		Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label68.Visible = False
		'
		'CheckBox3
		'
		Me.CheckBox3.Location = New System.Drawing.Point(128, 72)
		Me.CheckBox3.Name = "CheckBox3"
		Me.CheckBox3.Size = New System.Drawing.Size(200, 20)
		Me.CheckBox3.TabIndex = 7
		Me.CheckBox3.Text = "Acceso anónimo"
		'
		'PictureBox8
		'
		Me.PictureBox8.BackColor = System.Drawing.Color.Green
		Me.PictureBox8.Location = New System.Drawing.Point(336, 74)
		Me.PictureBox8.Name = "PictureBox8"
		Me.PictureBox8.Size = New System.Drawing.Size(16, 16)
		Me.PictureBox8.TabIndex = 8
		Me.PictureBox8.Visible = False
		'
		'PictureBox9
		'
		Me.PictureBox9.BackColor = System.Drawing.Color.Firebrick
		Me.PictureBox9.Location = New System.Drawing.Point(356, 74)
		Me.PictureBox9.Name = "PictureBox9"
		Me.PictureBox9.Size = New System.Drawing.Size(16, 16)
		Me.PictureBox9.TabIndex = 9
		Me.PictureBox9.Visible = False
		'
		'Label6
		'
		Me.Label6.Location = New System.Drawing.Point(8, 100)
		Me.Label6.Name = "Label6"
		Me.Label6.Size = New System.Drawing.Size(112, 20)
		Me.Label6.TabIndex = 10
		Me.Label6.Text = "Correo-e"
		Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'TextBox5
		'
		Me.TextBox5.Location = New System.Drawing.Point(128, 100)
		Me.TextBox5.Name = "TextBox5"
		Me.TextBox5.Size = New System.Drawing.Size(200, 20)
		Me.TextBox5.TabIndex = 11
		Me.TextBox5.Text = ""
		'
		'TabPage2
		'
		Me.TabPage2.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label9, Me.TextBox14, Me.Label11, Me.TextBox15, Me.Label22, Me.TextBox17, Me.Label17, Me.TextBox10, Me.Label18, Me.TextBox11, Me.Label19, Me.TextBox12, Me.GroupBox4, Me.GroupBox3})
		Me.TabPage2.Location = New System.Drawing.Point(4, 22)
		Me.TabPage2.Name = "TabPage2"
		Me.TabPage2.Size = New System.Drawing.Size(496, 318)
		Me.TabPage2.TabIndex = 1
		Me.TabPage2.Text = "Transferencia"
		'
		'Label9
		'
		Me.Label9.Location = New System.Drawing.Point(8, 12)
		Me.Label9.Name = "Label9"
		Me.Label9.Size = New System.Drawing.Size(120, 20)
		Me.Label9.TabIndex = 0
		Me.Label9.Text = "Carpeta remota"
		Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'TextBox14
		'
		Me.TextBox14.Location = New System.Drawing.Point(136, 12)
		Me.TextBox14.Name = "TextBox14"
		Me.TextBox14.Size = New System.Drawing.Size(300, 20)
		Me.TextBox14.TabIndex = 1
		Me.TextBox14.Text = ""
		'
		'Label11
		'
		Me.Label11.Location = New System.Drawing.Point(8, 38)
		Me.Label11.Name = "Label11"
		Me.Label11.Size = New System.Drawing.Size(120, 20)
		Me.Label11.TabIndex = 2
		Me.Label11.Text = "Carpeta local"
		Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'TextBox15
		'
		Me.TextBox15.Location = New System.Drawing.Point(136, 38)
		Me.TextBox15.Name = "TextBox15"
		Me.TextBox15.Size = New System.Drawing.Size(300, 20)
		Me.TextBox15.TabIndex = 3
		Me.TextBox15.Text = ""
		'
		'Label22
		'
		Me.Label22.Location = New System.Drawing.Point(8, 64)
		Me.Label22.Name = "Label22"
		Me.Label22.Size = New System.Drawing.Size(120, 20)
		Me.Label22.TabIndex = 4
		Me.Label22.Text = "Órdenes al inicio"
		Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'TextBox17
		'
		Me.TextBox17.Location = New System.Drawing.Point(136, 64)
		Me.TextBox17.Name = "TextBox17"
		Me.TextBox17.Size = New System.Drawing.Size(300, 20)
		Me.TextBox17.TabIndex = 5
		Me.TextBox17.Text = ""
		'
		'Label17
		'
		Me.Label17.Location = New System.Drawing.Point(8, 90)
		Me.Label17.Name = "Label17"
		Me.Label17.Size = New System.Drawing.Size(120, 20)
		Me.Label17.TabIndex = 6
		Me.Label17.Text = "Máscara local"
		Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'TextBox10
		'
		Me.TextBox10.Location = New System.Drawing.Point(136, 90)
		Me.TextBox10.Name = "TextBox10"
		Me.TextBox10.Size = New System.Drawing.Size(300, 20)
		Me.TextBox10.TabIndex = 7
		Me.TextBox10.Text = ""
		'
		'Label18
		'
		Me.Label18.Location = New System.Drawing.Point(8, 116)
		Me.Label18.Name = "Label18"
		Me.Label18.Size = New System.Drawing.Size(120, 20)
		Me.Label18.TabIndex = 8
		Me.Label18.Text = "Máscara remota"
		Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'TextBox11
		'
		Me.TextBox11.Location = New System.Drawing.Point(136, 116)
		Me.TextBox11.Name = "TextBox11"
		Me.TextBox11.Size = New System.Drawing.Size(300, 20)
		Me.TextBox11.TabIndex = 9
		Me.TextBox11.Text = ""
		'
		'Label19
		'
		Me.Label19.Location = New System.Drawing.Point(8, 142)
		Me.Label19.Name = "Label19"
		Me.Label19.Size = New System.Drawing.Size(120, 20)
		Me.Label19.TabIndex = 10
		Me.Label19.Text = "Compensación horaria"
		Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'TextBox12
		'
		Me.TextBox12.Location = New System.Drawing.Point(136, 142)
		Me.TextBox12.Name = "TextBox12"
		Me.TextBox12.Size = New System.Drawing.Size(300, 20)
		Me.TextBox12.TabIndex = 11
		Me.TextBox12.Text = ""
		'
		'GroupBox4
		'
		Me.GroupBox4.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label15, Me.CheckBox2, Me.PictureBox18, Me.PictureBox22, Me.Label14, Me.CheckBox1, Me.PictureBox19, Me.PictureBox23, Me.Label25, Me.CheckBox4, Me.PictureBox20, Me.PictureBox24, Me.Label26, Me.CheckBox5, Me.PictureBox21, Me.PictureBox25})
		Me.GroupBox4.Location = New System.Drawing.Point(8, 168)
		Me.GroupBox4.Name = "GroupBox4"
		Me.GroupBox4.Size = New System.Drawing.Size(260, 140)
		Me.GroupBox4.TabIndex = 12
		Me.GroupBox4.Text = "Sesión"
		'
		'Label15
		'
		Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label15.ForeColor = System.Drawing.Color.Blue
		Me.Label15.Location = New System.Drawing.Point(24, 20)
		Me.Label15.Name = "Label15"
		Me.Label15.Size = New System.Drawing.Size(192, 20)
		Me.Label15.TabIndex = 0
		Me.Label15.Text = "Preguntar destino (prompt)"
		Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label15.Visible = False
		'
		'CheckBox2
		'
		Me.CheckBox2.Location = New System.Drawing.Point(8, 20)
		Me.CheckBox2.Name = "CheckBox2"
		Me.CheckBox2.Size = New System.Drawing.Size(208, 20)
		Me.CheckBox2.TabIndex = 1
		Me.CheckBox2.Text = "Preguntar destino (prompt)"
		'
		'PictureBox18
		'
		Me.PictureBox18.BackColor = System.Drawing.Color.Green
		Me.PictureBox18.Location = New System.Drawing.Point(220, 22)
		Me.PictureBox18.Name = "PictureBox18"
		Me.PictureBox18.Size = New System.Drawing.Size(16, 16)
		Me.PictureBox18.TabIndex = 2
		Me.PictureBox18.Visible = False
		'
		'PictureBox22
		'
		Me.PictureBox22.BackColor = System.Drawing.Color.Firebrick
		Me.PictureBox22.Location = New System.Drawing.Point(238, 22)
		Me.PictureBox22.Name = "PictureBox22"
		Me.PictureBox22.Size = New System.Drawing.Size(16, 16)
		Me.PictureBox22.TabIndex = 3
		Me.PictureBox22.Visible = False
		'
		'Label14
		'
		Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label14.ForeColor = System.Drawing.Color.Blue
		Me.Label14.Location = New System.Drawing.Point(24, 48)
		Me.Label14.Name = "Label14"
		Me.Label14.Size = New System.Drawing.Size(192, 20)
		Me.Label14.TabIndex = 4
		Me.Label14.Text = "Nombres en minúsculas"
		Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label14.Visible = False
		'
		'CheckBox1
		'
		Me.CheckBox1.Location = New System.Drawing.Point(8, 48)
		Me.CheckBox1.Name = "CheckBox1"
		Me.CheckBox1.Size = New System.Drawing.Size(208, 20)
		Me.CheckBox1.TabIndex = 5
		Me.CheckBox1.Text = "Nombres en minúsculas"
		'
		'PictureBox19
		'
		Me.PictureBox19.BackColor = System.Drawing.Color.Green
		Me.PictureBox19.Location = New System.Drawing.Point(220, 50)
		Me.PictureBox19.Name = "PictureBox19"
		Me.PictureBox19.Size = New System.Drawing.Size(16, 16)
		Me.PictureBox19.TabIndex = 6
		Me.PictureBox19.Visible = False
		'
		'PictureBox23
		'
		Me.PictureBox23.BackColor = System.Drawing.Color.Firebrick
		Me.PictureBox23.Location = New System.Drawing.Point(238, 50)
		Me.PictureBox23.Name = "PictureBox23"
		Me.PictureBox23.Size = New System.Drawing.Size(16, 16)
		Me.PictureBox23.TabIndex = 7
		Me.PictureBox23.Visible = False
		'
		'Label25
		'
		Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label25.ForeColor = System.Drawing.Color.Blue
		Me.Label25.Location = New System.Drawing.Point(24, 76)
		Me.Label25.Name = "Label25"
		Me.Label25.Size = New System.Drawing.Size(192, 20)
		Me.Label25.TabIndex = 8
		Me.Label25.Text = "Diálogo de transferencia"
		Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label25.Visible = False
		'
		'CheckBox4
		'
		Me.CheckBox4.Location = New System.Drawing.Point(8, 76)
		Me.CheckBox4.Name = "CheckBox4"
		Me.CheckBox4.Size = New System.Drawing.Size(208, 20)
		Me.CheckBox4.TabIndex = 9
		Me.CheckBox4.Text = "Diálogo de transferencia"
		'
		'PictureBox20
		'
		Me.PictureBox20.BackColor = System.Drawing.Color.Green
		Me.PictureBox20.Location = New System.Drawing.Point(220, 78)
		Me.PictureBox20.Name = "PictureBox20"
		Me.PictureBox20.Size = New System.Drawing.Size(16, 16)
		Me.PictureBox20.TabIndex = 10
		Me.PictureBox20.Visible = False
		'
		'PictureBox24
		'
		Me.PictureBox24.BackColor = System.Drawing.Color.Firebrick
		Me.PictureBox24.Location = New System.Drawing.Point(238, 78)
		Me.PictureBox24.Name = "PictureBox24"
		Me.PictureBox24.Size = New System.Drawing.Size(16, 16)
		Me.PictureBox24.TabIndex = 11
		Me.PictureBox24.Visible = False
		'
		'Label26
		'
		Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label26.ForeColor = System.Drawing.Color.Blue
		Me.Label26.Location = New System.Drawing.Point(24, 104)
		Me.Label26.Name = "Label26"
		Me.Label26.Size = New System.Drawing.Size(192, 20)
		Me.Label26.TabIndex = 12
		Me.Label26.Text = "Verificar borrados"
		Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label26.Visible = False
		'
		'CheckBox5
		'
		Me.CheckBox5.Location = New System.Drawing.Point(8, 104)
		Me.CheckBox5.Name = "CheckBox5"
		Me.CheckBox5.Size = New System.Drawing.Size(208, 20)
		Me.CheckBox5.TabIndex = 13
		Me.CheckBox5.Text = "Verificar borrados"
		'
		'PictureBox21
		'
		Me.PictureBox21.BackColor = System.Drawing.Color.Green
		Me.PictureBox21.Location = New System.Drawing.Point(220, 106)
		Me.PictureBox21.Name = "PictureBox21"
		Me.PictureBox21.Size = New System.Drawing.Size(16, 16)
		Me.PictureBox21.TabIndex = 14
		Me.PictureBox21.Visible = False
		'
		'PictureBox25
		'
		Me.PictureBox25.BackColor = System.Drawing.Color.Firebrick
		Me.PictureBox25.Location = New System.Drawing.Point(238, 106)
		Me.PictureBox25.Name = "PictureBox25"
		Me.PictureBox25.Size = New System.Drawing.Size(16, 16)
		Me.PictureBox25.TabIndex = 15
		Me.PictureBox25.Visible = False
		'
		'GroupBox3
		'
		Me.GroupBox3.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label8, Me.RadioButton5, Me.Label10, Me.RadioButton6, Me.Label21, Me.RadioButton7, Me.Label27, Me.RadioButton8})
		Me.GroupBox3.Location = New System.Drawing.Point(276, 168)
		Me.GroupBox3.Name = "GroupBox3"
		Me.GroupBox3.Size = New System.Drawing.Size(212, 140)
		Me.GroupBox3.TabIndex = 13
		Me.GroupBox3.Text = "Modo de transferencia"
		'
		'Label8
		'
		Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label8.ForeColor = System.Drawing.Color.Blue
		Me.Label8.Location = New System.Drawing.Point(24, 20)
		Me.Label8.Name = "Label8"
		Me.Label8.Size = New System.Drawing.Size(172, 20)
		Me.Label8.TabIndex = 0
		Me.Label8.Text = "ASCII"
		Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label8.Visible = False
		'
		'RadioButton5
		'
		Me.RadioButton5.Location = New System.Drawing.Point(8, 20)
		Me.RadioButton5.Name = "RadioButton5"
		Me.RadioButton5.Size = New System.Drawing.Size(188, 20)
		Me.RadioButton5.TabIndex = 1
		Me.RadioButton5.Text = "ASCII"
		'
		'Label10
		'
		Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label10.ForeColor = System.Drawing.Color.Blue
		Me.Label10.Location = New System.Drawing.Point(24, 48)
		Me.Label10.Name = "Label10"
		Me.Label10.Size = New System.Drawing.Size(172, 20)
		Me.Label10.TabIndex = 2
		Me.Label10.Text = "Binary"
		Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label10.Visible = False
		'
		'RadioButton6
		'
		Me.RadioButton6.Location = New System.Drawing.Point(8, 48)
		Me.RadioButton6.Name = "RadioButton6"
		Me.RadioButton6.Size = New System.Drawing.Size(188, 20)
		Me.RadioButton6.TabIndex = 3
		Me.RadioButton6.Text = "Binary"
		'
		'Label21
		'
		Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label21.ForeColor = System.Drawing.Color.Blue
		Me.Label21.Location = New System.Drawing.Point(24, 76)
		Me.Label21.Name = "Label21"
		Me.Label21.Size = New System.Drawing.Size(172, 20)
		Me.Label21.TabIndex = 4
		Me.Label21.Text = "L8"
		Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label21.Visible = False
		'
		'RadioButton7
		'
		Me.RadioButton7.Location = New System.Drawing.Point(8, 76)
		Me.RadioButton7.Name = "RadioButton7"
		Me.RadioButton7.Size = New System.Drawing.Size(188, 20)
		Me.RadioButton7.TabIndex = 5
		Me.RadioButton7.Text = "L8"
		'
		'Label27
		'
		Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label27.ForeColor = System.Drawing.Color.Blue
		Me.Label27.Location = New System.Drawing.Point(24, 104)
		Me.Label27.Name = "Label27"
		Me.Label27.Size = New System.Drawing.Size(172, 20)
		Me.Label27.TabIndex = 6
		Me.Label27.Text = "Autodetec"
		Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label27.Visible = False
		'
		'RadioButton8
		'
		Me.RadioButton8.Checked = True
		Me.RadioButton8.Location = New System.Drawing.Point(8, 104)
		Me.RadioButton8.Name = "RadioButton8"
		Me.RadioButton8.Size = New System.Drawing.Size(188, 20)
		Me.RadioButton8.TabIndex = 7
		Me.RadioButton8.Text = "Autodetec"
		'
		'TabPage3
		'
		Me.TabPage3.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label20, Me.TextBox13, Me.Label31, Me.Label28, Me.TextBox16, Me.Label32, Me.Label29, Me.TextBox18, Me.Label33, Me.Label30, Me.CheckBox6, Me.PictureBox7, Me.PictureBox6, Me.Label34, Me.Label48, Me.TextBox23, Me.Label24})
		Me.TabPage3.Location = New System.Drawing.Point(4, 22)
		Me.TabPage3.Name = "TabPage3"
		Me.TabPage3.Size = New System.Drawing.Size(496, 318)
		Me.TabPage3.TabIndex = 2
		Me.TabPage3.Text = "Avanzado"
		'
		'Label20
		'
		Me.Label20.Location = New System.Drawing.Point(8, 12)
		Me.Label20.Name = "Label20"
		Me.Label20.Size = New System.Drawing.Size(120, 20)
		Me.Label20.TabIndex = 0
		Me.Label20.Text = "Intentos de conexión"
		Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'TextBox13
		'
		Me.TextBox13.Location = New System.Drawing.Point(136, 12)
		Me.TextBox13.Name = "TextBox13"
		Me.TextBox13.Size = New System.Drawing.Size(80, 20)
		Me.TextBox13.TabIndex = 1
		Me.TextBox13.Text = ""
		'
		'Label31
		'
		Me.Label31.Location = New System.Drawing.Point(224, 12)
		Me.Label31.Name = "Label31"
		Me.Label31.Size = New System.Drawing.Size(200, 20)
		Me.Label31.TabIndex = 2
		Me.Label31.Text = "(de 0 a 40)"
		Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label28
		'
		Me.Label28.Location = New System.Drawing.Point(8, 38)
		Me.Label28.Name = "Label28"
		Me.Label28.Size = New System.Drawing.Size(120, 20)
		Me.Label28.TabIndex = 3
		Me.Label28.Text = "Tiempo de espera"
		Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'TextBox16
		'
		Me.TextBox16.Location = New System.Drawing.Point(136, 38)
		Me.TextBox16.Name = "TextBox16"
		Me.TextBox16.Size = New System.Drawing.Size(80, 20)
		Me.TextBox16.TabIndex = 4
		Me.TextBox16.Text = ""
		'
		'Label32
		'
		Me.Label32.Location = New System.Drawing.Point(224, 38)
		Me.Label32.Name = "Label32"
		Me.Label32.Size = New System.Drawing.Size(200, 20)
		Me.Label32.TabIndex = 5
		Me.Label32.Text = "(de 5 a 120 segundos)"
		Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label29
		'
		Me.Label29.Location = New System.Drawing.Point(8, 64)
		Me.Label29.Name = "Label29"
		Me.Label29.Size = New System.Drawing.Size(120, 20)
		Me.Label29.TabIndex = 6
		Me.Label29.Text = "Puerto"
		Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'TextBox18
		'
		Me.TextBox18.Location = New System.Drawing.Point(136, 64)
		Me.TextBox18.Name = "TextBox18"
		Me.TextBox18.Size = New System.Drawing.Size(80, 20)
		Me.TextBox18.TabIndex = 7
		Me.TextBox18.Text = ""
		'
		'Label33
		'
		Me.Label33.Location = New System.Drawing.Point(224, 64)
		Me.Label33.Name = "Label33"
		Me.Label33.Size = New System.Drawing.Size(200, 20)
		Me.Label33.TabIndex = 8
		Me.Label33.Text = "(de 0 a 65535)"
		Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label30
		'
		Me.Label30.Location = New System.Drawing.Point(8, 90)
		Me.Label30.Name = "Label30"
		Me.Label30.Size = New System.Drawing.Size(120, 20)
		Me.Label30.TabIndex = 9
		Me.Label30.Text = "Transferencia pasiva"
		Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'CheckBox6
		'
		Me.CheckBox6.Location = New System.Drawing.Point(136, 90)
		Me.CheckBox6.Name = "CheckBox6"
		Me.CheckBox6.Size = New System.Drawing.Size(50, 20)
		Me.CheckBox6.TabIndex = 10
		Me.CheckBox6.Text = "Usar"
		'
		'PictureBox7
		'
		Me.PictureBox7.BackColor = System.Drawing.Color.Green
		Me.PictureBox7.Location = New System.Drawing.Point(188, 92)
		Me.PictureBox7.Name = "PictureBox7"
		Me.PictureBox7.Size = New System.Drawing.Size(16, 16)
		Me.PictureBox7.TabIndex = 11
		Me.PictureBox7.Visible = False
		'
		'PictureBox6
		'
		Me.PictureBox6.BackColor = System.Drawing.Color.Firebrick
		Me.PictureBox6.Location = New System.Drawing.Point(206, 92)
		Me.PictureBox6.Name = "PictureBox6"
		Me.PictureBox6.Size = New System.Drawing.Size(16, 16)
		Me.PictureBox6.TabIndex = 12
		Me.PictureBox6.Visible = False
		'
		'Label34
		'
		Me.Label34.Location = New System.Drawing.Point(224, 90)
		Me.Label34.Name = "Label34"
		Me.Label34.Size = New System.Drawing.Size(200, 20)
		Me.Label34.TabIndex = 13
		Me.Label34.Text = "(no todos los sitios la admiten)"
		Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label48
		'
		Me.Label48.Location = New System.Drawing.Point(8, 116)
		Me.Label48.Name = "Label48"
		Me.Label48.Size = New System.Drawing.Size(120, 20)
		Me.Label48.TabIndex = 14
		Me.Label48.Text = "Tamaño de Buffer"
		Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'TextBox23
		'
		Me.TextBox23.Location = New System.Drawing.Point(136, 116)
		Me.TextBox23.Name = "TextBox23"
		Me.TextBox23.Size = New System.Drawing.Size(80, 20)
		Me.TextBox23.TabIndex = 15
		Me.TextBox23.Text = ""
		'
		'Label24
		'
		Me.Label24.Location = New System.Drawing.Point(224, 116)
		Me.Label24.Name = "Label24"
		Me.Label24.Size = New System.Drawing.Size(200, 20)
		Me.Label24.TabIndex = 16
		Me.Label24.Text = "(de 0 a 65536 bytes)"
		Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'TabPage4
		'
		Me.TabPage4.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label35, Me.CheckBox7, Me.PictureBox11, Me.PictureBox10, Me.Label38, Me.TextBox21, Me.Label37, Me.TextBox20, Me.Button9, Me.Label36, Me.TextBox19, Me.Button10, Me.Label39, Me.TextBox22, Me.Label49, Me.GroupBox2})
		Me.TabPage4.Location = New System.Drawing.Point(4, 22)
		Me.TabPage4.Name = "TabPage4"
		Me.TabPage4.Size = New System.Drawing.Size(496, 318)
		Me.TabPage4.TabIndex = 3
		Me.TabPage4.Text = "Cortafuegos"
		'
		'Label35
		'
		Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label35.ForeColor = System.Drawing.Color.Blue
		Me.Label35.Location = New System.Drawing.Point(24, 8)
		Me.Label35.Name = "Label35"
		Me.Label35.Size = New System.Drawing.Size(184, 20)
		Me.Label35.TabIndex = 0
		Me.Label35.Text = "Usar cortafuegos"
		Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label35.Visible = False
		'
		'CheckBox7
		'
		Me.CheckBox7.Location = New System.Drawing.Point(8, 8)
		Me.CheckBox7.Name = "CheckBox7"
		Me.CheckBox7.Size = New System.Drawing.Size(200, 20)
		Me.CheckBox7.TabIndex = 1
		Me.CheckBox7.Text = "Usar cortafuegos"
		'
		'PictureBox11
		'
		Me.PictureBox11.BackColor = System.Drawing.Color.Green
		Me.PictureBox11.Location = New System.Drawing.Point(216, 10)
		Me.PictureBox11.Name = "PictureBox11"
		Me.PictureBox11.Size = New System.Drawing.Size(16, 16)
		Me.PictureBox11.TabIndex = 2
		Me.PictureBox11.Visible = False
		'
		'PictureBox10
		'
		Me.PictureBox10.BackColor = System.Drawing.Color.Firebrick
		Me.PictureBox10.Location = New System.Drawing.Point(236, 10)
		Me.PictureBox10.Name = "PictureBox10"
		Me.PictureBox10.Size = New System.Drawing.Size(16, 16)
		Me.PictureBox10.TabIndex = 3
		Me.PictureBox10.Visible = False
		'
		'Label38
		'
		Me.Label38.Location = New System.Drawing.Point(8, 34)
		Me.Label38.Name = "Label38"
		Me.Label38.Size = New System.Drawing.Size(120, 20)
		Me.Label38.TabIndex = 4
		Me.Label38.Text = "Nombre del host"
		Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'TextBox21
		'
		Me.TextBox21.Location = New System.Drawing.Point(136, 34)
		Me.TextBox21.Name = "TextBox21"
		Me.TextBox21.ReadOnly = True
		Me.TextBox21.Size = New System.Drawing.Size(200, 20)
		Me.TextBox21.TabIndex = 5
		Me.TextBox21.Text = ""
		'
		'Label37
		'
		Me.Label37.Location = New System.Drawing.Point(8, 60)
		Me.Label37.Name = "Label37"
		Me.Label37.Size = New System.Drawing.Size(120, 20)
		Me.Label37.TabIndex = 6
		Me.Label37.Text = "ID de usuario"
		Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'TextBox20
		'
		Me.TextBox20.Location = New System.Drawing.Point(136, 60)
		Me.TextBox20.Name = "TextBox20"
		Me.TextBox20.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
		Me.TextBox20.ReadOnly = True
		Me.TextBox20.Size = New System.Drawing.Size(200, 20)
		Me.TextBox20.TabIndex = 7
		Me.TextBox20.Text = ""
		'
		'Button9
		'
		Me.Button9.Location = New System.Drawing.Point(344, 59)
		Me.Button9.Name = "Button9"
		Me.Button9.Size = New System.Drawing.Size(100, 22)
		Me.Button9.TabIndex = 8
		Me.Button9.Text = "Sin asteriscos"
		'
		'Label36
		'
		Me.Label36.Location = New System.Drawing.Point(8, 86)
		Me.Label36.Name = "Label36"
		Me.Label36.Size = New System.Drawing.Size(120, 20)
		Me.Label36.TabIndex = 9
		Me.Label36.Text = "Contraseña"
		Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'TextBox19
		'
		Me.TextBox19.Location = New System.Drawing.Point(136, 86)
		Me.TextBox19.Name = "TextBox19"
		Me.TextBox19.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
		Me.TextBox19.ReadOnly = True
		Me.TextBox19.Size = New System.Drawing.Size(200, 20)
		Me.TextBox19.TabIndex = 10
		Me.TextBox19.Text = ""
		'
		'Button10
		'
		Me.Button10.Location = New System.Drawing.Point(344, 85)
		Me.Button10.Name = "Button10"
		Me.Button10.Size = New System.Drawing.Size(100, 22)
		Me.Button10.TabIndex = 11
		Me.Button10.Text = "Sin asteriscos"
		'
		'Label39
		'
		Me.Label39.Location = New System.Drawing.Point(8, 112)
		Me.Label39.Name = "Label39"
		Me.Label39.Size = New System.Drawing.Size(120, 20)
		Me.Label39.TabIndex = 12
		Me.Label39.Text = "Puerto"
		Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'TextBox22
		'
		Me.TextBox22.Location = New System.Drawing.Point(136, 112)
		Me.TextBox22.Name = "TextBox22"
		Me.TextBox22.ReadOnly = True
		Me.TextBox22.Size = New System.Drawing.Size(80, 20)
		Me.TextBox22.TabIndex = 13
		Me.TextBox22.Text = ""
		'
		'Label49
		'
		Me.Label49.Location = New System.Drawing.Point(224, 112)
		Me.Label49.Name = "Label49"
		Me.Label49.Size = New System.Drawing.Size(200, 20)
		Me.Label49.TabIndex = 14
		Me.Label49.Text = "(de 0 a 65535)"
		Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'GroupBox2
		'
		Me.GroupBox2.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label40, Me.RadioButton1, Me.Label41, Me.RadioButton2, Me.Label42, Me.RadioButton3, Me.Label43, Me.RadioButton4, Me.Label47, Me.RadioButton9, Me.Label46, Me.RadioButton10, Me.Label45, Me.RadioButton11, Me.Label44, Me.RadioButton12})
		Me.GroupBox2.Location = New System.Drawing.Point(8, 140)
		Me.GroupBox2.Name = "GroupBox2"
		Me.GroupBox2.Size = New System.Drawing.Size(480, 168)
		Me.GroupBox2.TabIndex = 15
		Me.GroupBox2.Text = "Tipo de cortafuegos"
		'
		'Label40
		'
		Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label40.ForeColor = System.Drawing.Color.Blue
		Me.Label40.Location = New System.Drawing.Point(24, 20)
		Me.Label40.Name = "Label40"
		Me.Label40.Size = New System.Drawing.Size(212, 20)
		Me.Label40.TabIndex = 0
		Me.Label40.Text = "SITE nombre_host"
		Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label40.Visible = False
		'
		'RadioButton1
		'
		Me.RadioButton1.Checked = True
		Me.RadioButton1.Enabled = False
		Me.RadioButton1.Location = New System.Drawing.Point(8, 20)
		Me.RadioButton1.Name = "RadioButton1"
		Me.RadioButton1.Size = New System.Drawing.Size(228, 20)
		Me.RadioButton1.TabIndex = 1
		Me.RadioButton1.Text = "SITE nombre_host"
		'
		'Label41
		'
		Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label41.ForeColor = System.Drawing.Color.Blue
		Me.Label41.Location = New System.Drawing.Point(24, 54)
		Me.Label41.Name = "Label41"
		Me.Label41.Size = New System.Drawing.Size(212, 20)
		Me.Label41.TabIndex = 2
		Me.Label41.Text = "USER tras la conexión"
		Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label41.Visible = False
		'
		'RadioButton2
		'
		Me.RadioButton2.Enabled = False
		Me.RadioButton2.Location = New System.Drawing.Point(8, 54)
		Me.RadioButton2.Name = "RadioButton2"
		Me.RadioButton2.Size = New System.Drawing.Size(228, 20)
		Me.RadioButton2.TabIndex = 3
		Me.RadioButton2.Text = "USER tras la conexión"
		'
		'Label42
		'
		Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label42.ForeColor = System.Drawing.Color.Blue
		Me.Label42.Location = New System.Drawing.Point(24, 88)
		Me.Label42.Name = "Label42"
		Me.Label42.Size = New System.Drawing.Size(212, 20)
		Me.Label42.TabIndex = 4
		Me.Label42.Text = "USER sin conexión"
		Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label42.Visible = False
		'
		'RadioButton3
		'
		Me.RadioButton3.Enabled = False
		Me.RadioButton3.Location = New System.Drawing.Point(8, 88)
		Me.RadioButton3.Name = "RadioButton3"
		Me.RadioButton3.Size = New System.Drawing.Size(228, 20)
		Me.RadioButton3.TabIndex = 5
		Me.RadioButton3.Text = "USER sin conexión"
		'
		'Label43
		'
		Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label43.ForeColor = System.Drawing.Color.Blue
		Me.Label43.Location = New System.Drawing.Point(24, 122)
		Me.Label43.Name = "Label43"
		Me.Label43.Size = New System.Drawing.Size(212, 20)
		Me.Label43.TabIndex = 6
		Me.Label43.Text = "Proxy OPEN"
		Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label43.Visible = False
		'
		'RadioButton4
		'
		Me.RadioButton4.Enabled = False
		Me.RadioButton4.Location = New System.Drawing.Point(8, 122)
		Me.RadioButton4.Name = "RadioButton4"
		Me.RadioButton4.Size = New System.Drawing.Size(228, 20)
		Me.RadioButton4.TabIndex = 7
		Me.RadioButton4.Text = "Proxy OPEN"
		'
		'Label47
		'
		Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label47.ForeColor = System.Drawing.Color.Blue
		Me.Label47.Location = New System.Drawing.Point(260, 20)
		Me.Label47.Name = "Label47"
		Me.Label47.Size = New System.Drawing.Size(212, 20)
		Me.Label47.TabIndex = 8
		Me.Label47.Text = "Transparente"
		Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label47.Visible = False
		'
		'RadioButton9
		'
		Me.RadioButton9.Enabled = False
		Me.RadioButton9.Location = New System.Drawing.Point(244, 20)
		Me.RadioButton9.Name = "RadioButton9"
		Me.RadioButton9.Size = New System.Drawing.Size(228, 20)
		Me.RadioButton9.TabIndex = 9
		Me.RadioButton9.Text = "Transparente"
		'
		'Label46
		'
		Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label46.ForeColor = System.Drawing.Color.Blue
		Me.Label46.Location = New System.Drawing.Point(260, 54)
		Me.Label46.Name = "Label46"
		Me.Label46.Size = New System.Drawing.Size(212, 20)
		Me.Label46.TabIndex = 10
		Me.Label46.Text = "USER usuario@host ID"
		Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label46.Visible = False
		'
		'RadioButton10
		'
		Me.RadioButton10.Enabled = False
		Me.RadioButton10.Location = New System.Drawing.Point(244, 54)
		Me.RadioButton10.Name = "RadioButton10"
		Me.RadioButton10.Size = New System.Drawing.Size(228, 20)
		Me.RadioButton10.TabIndex = 11
		Me.RadioButton10.Text = "USER usuario@host ID"
		'
		'Label45
		'
		Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label45.ForeColor = System.Drawing.Color.Blue
		Me.Label45.Location = New System.Drawing.Point(260, 88)
		Me.Label45.Name = "Label45"
		Me.Label45.Size = New System.Drawing.Size(212, 20)
		Me.Label45.TabIndex = 12
		Me.Label45.Text = "USER ID@host"
		Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label45.Visible = False
		'
		'RadioButton11
		'
		Me.RadioButton11.Enabled = False
		Me.RadioButton11.Location = New System.Drawing.Point(244, 88)
		Me.RadioButton11.Name = "RadioButton11"
		Me.RadioButton11.Size = New System.Drawing.Size(228, 20)
		Me.RadioButton11.TabIndex = 13
		Me.RadioButton11.Text = "USER ID@host"
		'
		'Label44
		'
		Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label44.ForeColor = System.Drawing.Color.Blue
		Me.Label44.Location = New System.Drawing.Point(260, 122)
		Me.Label44.Name = "Label44"
		Me.Label44.Size = New System.Drawing.Size(212, 20)
		Me.Label44.TabIndex = 14
		Me.Label44.Text = "USER usuario@ID@host"
		Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label44.Visible = False
		'
		'RadioButton12
		'
		Me.RadioButton12.Enabled = False
		Me.RadioButton12.Location = New System.Drawing.Point(244, 122)
		Me.RadioButton12.Name = "RadioButton12"
		Me.RadioButton12.Size = New System.Drawing.Size(228, 20)
		Me.RadioButton12.TabIndex = 15
		Me.RadioButton12.Text = "USER usuario@ID@host"
		'
		'TabPage5
		'
		Me.TabPage5.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label65, Me.CheckBox8, Me.PictureBox16, Me.PictureBox14, Me.Label60, Me.TextBox28, Me.Label61, Me.TextBox29, Me.Label69, Me.Label67, Me.CheckBox10, Me.PictureBox17, Me.PictureBox15, Me.Label50, Me.TextBox24, Me.Label53, Me.TextBox27, Me.Label66, Me.Label51, Me.TextBox25, Me.Button6, Me.Label52, Me.TextBox26, Me.Button8})
		Me.TabPage5.Location = New System.Drawing.Point(4, 22)
		Me.TabPage5.Name = "TabPage5"
		Me.TabPage5.Size = New System.Drawing.Size(496, 318)
		Me.TabPage5.TabIndex = 4
		Me.TabPage5.Text = "PROXY"
		'
		'Label65
		'
		Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label65.ForeColor = System.Drawing.Color.Blue
		Me.Label65.Location = New System.Drawing.Point(24, 8)
		Me.Label65.Name = "Label65"
		Me.Label65.Size = New System.Drawing.Size(184, 20)
		Me.Label65.TabIndex = 0
		Me.Label65.Text = "Usar servidor PROXY"
		Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label65.Visible = False
		'
		'CheckBox8
		'
		Me.CheckBox8.Location = New System.Drawing.Point(8, 8)
		Me.CheckBox8.Name = "CheckBox8"
		Me.CheckBox8.Size = New System.Drawing.Size(200, 20)
		Me.CheckBox8.TabIndex = 1
		Me.CheckBox8.Text = "Usar servidor PROXY"
		'
		'PictureBox16
		'
		Me.PictureBox16.BackColor = System.Drawing.Color.Green
		Me.PictureBox16.Location = New System.Drawing.Point(216, 10)
		Me.PictureBox16.Name = "PictureBox16"
		Me.PictureBox16.Size = New System.Drawing.Size(16, 16)
		Me.PictureBox16.TabIndex = 2
		Me.PictureBox16.Visible = False
		'
		'PictureBox14
		'
		Me.PictureBox14.BackColor = System.Drawing.Color.Firebrick
		Me.PictureBox14.Location = New System.Drawing.Point(236, 10)
		Me.PictureBox14.Name = "PictureBox14"
		Me.PictureBox14.Size = New System.Drawing.Size(16, 16)
		Me.PictureBox14.TabIndex = 3
		Me.PictureBox14.Visible = False
		'
		'Label60
		'
		Me.Label60.Location = New System.Drawing.Point(8, 34)
		Me.Label60.Name = "Label60"
		Me.Label60.Size = New System.Drawing.Size(120, 20)
		Me.Label60.TabIndex = 4
		Me.Label60.Text = "Servidor PROXY"
		Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'TextBox28
		'
		Me.TextBox28.Location = New System.Drawing.Point(136, 34)
		Me.TextBox28.Name = "TextBox28"
		Me.TextBox28.ReadOnly = True
		Me.TextBox28.Size = New System.Drawing.Size(200, 20)
		Me.TextBox28.TabIndex = 5
		Me.TextBox28.Text = ""
		'
		'Label61
		'
		Me.Label61.Location = New System.Drawing.Point(8, 60)
		Me.Label61.Name = "Label61"
		Me.Label61.Size = New System.Drawing.Size(120, 20)
		Me.Label61.TabIndex = 6
		Me.Label61.Text = "Puerto"
		Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'TextBox29
		'
		Me.TextBox29.Location = New System.Drawing.Point(136, 60)
		Me.TextBox29.Name = "TextBox29"
		Me.TextBox29.ReadOnly = True
		Me.TextBox29.Size = New System.Drawing.Size(80, 20)
		Me.TextBox29.TabIndex = 7
		Me.TextBox29.Text = ""
		'
		'Label69
		'
		Me.Label69.Location = New System.Drawing.Point(224, 60)
		Me.Label69.Name = "Label69"
		Me.Label69.Size = New System.Drawing.Size(200, 20)
		Me.Label69.TabIndex = 8
		Me.Label69.Text = "(de 0 a 65535)"
		Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label67
		'
		Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label67.ForeColor = System.Drawing.Color.Blue
		Me.Label67.Location = New System.Drawing.Point(24, 100)
		Me.Label67.Name = "Label67"
		Me.Label67.Size = New System.Drawing.Size(184, 20)
		Me.Label67.TabIndex = 9
		Me.Label67.Text = "Usar SOCKS"
		Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label67.Visible = False
		'
		'CheckBox10
		'
		Me.CheckBox10.Location = New System.Drawing.Point(8, 100)
		Me.CheckBox10.Name = "CheckBox10"
		Me.CheckBox10.Size = New System.Drawing.Size(200, 20)
		Me.CheckBox10.TabIndex = 10
		Me.CheckBox10.Text = "Usar SOCKS"
		'
		'PictureBox17
		'
		Me.PictureBox17.BackColor = System.Drawing.Color.Green
		Me.PictureBox17.Location = New System.Drawing.Point(216, 102)
		Me.PictureBox17.Name = "PictureBox17"
		Me.PictureBox17.Size = New System.Drawing.Size(16, 16)
		Me.PictureBox17.TabIndex = 11
		Me.PictureBox17.Visible = False
		'
		'PictureBox15
		'
		Me.PictureBox15.BackColor = System.Drawing.Color.Firebrick
		Me.PictureBox15.Location = New System.Drawing.Point(236, 102)
		Me.PictureBox15.Name = "PictureBox15"
		Me.PictureBox15.Size = New System.Drawing.Size(16, 16)
		Me.PictureBox15.TabIndex = 12
		Me.PictureBox15.Visible = False
		'
		'Label50
		'
		Me.Label50.Location = New System.Drawing.Point(8, 126)
		Me.Label50.Name = "Label50"
		Me.Label50.Size = New System.Drawing.Size(120, 20)
		Me.Label50.TabIndex = 13
		Me.Label50.Text = "Nombre del host"
		Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'TextBox24
		'
		Me.TextBox24.Location = New System.Drawing.Point(136, 126)
		Me.TextBox24.Name = "TextBox24"
		Me.TextBox24.ReadOnly = True
		Me.TextBox24.Size = New System.Drawing.Size(200, 20)
		Me.TextBox24.TabIndex = 14
		Me.TextBox24.Text = ""
		'
		'Label53
		'
		Me.Label53.Location = New System.Drawing.Point(8, 152)
		Me.Label53.Name = "Label53"
		Me.Label53.Size = New System.Drawing.Size(120, 20)
		Me.Label53.TabIndex = 15
		Me.Label53.Text = "Puerto"
		Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'TextBox27
		'
		Me.TextBox27.Location = New System.Drawing.Point(136, 152)
		Me.TextBox27.Name = "TextBox27"
		Me.TextBox27.ReadOnly = True
		Me.TextBox27.Size = New System.Drawing.Size(80, 20)
		Me.TextBox27.TabIndex = 16
		Me.TextBox27.Text = ""
		'
		'Label66
		'
		Me.Label66.Location = New System.Drawing.Point(224, 152)
		Me.Label66.Name = "Label66"
		Me.Label66.Size = New System.Drawing.Size(200, 20)
		Me.Label66.TabIndex = 17
		Me.Label66.Text = "(de 0 a 65535)"
		Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label51
		'
		Me.Label51.Location = New System.Drawing.Point(8, 178)
		Me.Label51.Name = "Label51"
		Me.Label51.Size = New System.Drawing.Size(120, 20)
		Me.Label51.TabIndex = 18
		Me.Label51.Text = "Usuario"
		Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'TextBox25
		'
		Me.TextBox25.Location = New System.Drawing.Point(136, 178)
		Me.TextBox25.Name = "TextBox25"
		Me.TextBox25.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
		Me.TextBox25.ReadOnly = True
		Me.TextBox25.Size = New System.Drawing.Size(200, 20)
		Me.TextBox25.TabIndex = 19
		Me.TextBox25.Text = ""
		'
		'Button6
		'
		Me.Button6.Location = New System.Drawing.Point(344, 177)
		Me.Button6.Name = "Button6"
		Me.Button6.Size = New System.Drawing.Size(100, 22)
		Me.Button6.TabIndex = 20
		Me.Button6.Text = "Sin asteriscos"
		'
		'Label52
		'
		Me.Label52.Location = New System.Drawing.Point(8, 204)
		Me.Label52.Name = "Label52"
		Me.Label52.Size = New System.Drawing.Size(120, 20)
		Me.Label52.TabIndex = 21
		Me.Label52.Text = "Contraseña"
		Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'TextBox26
		'
		Me.TextBox26.Location = New System.Drawing.Point(136, 204)
		Me.TextBox26.Name = "TextBox26"
		Me.TextBox26.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
		Me.TextBox26.ReadOnly = True
		Me.TextBox26.Size = New System.Drawing.Size(200, 20)
		Me.TextBox26.TabIndex = 22
		Me.TextBox26.Text = ""
		'
		'Button8
		'
		Me.Button8.Location = New System.Drawing.Point(344, 203)
		Me.Button8.Name = "Button8"
		Me.Button8.Size = New System.Drawing.Size(100, 22)
		Me.Button8.TabIndex = 23
		Me.Button8.Text = "Sin asteriscos"
		'
		'TabPage6
		'
		Me.TabPage6.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label54, Me.GroupBox5, Me.Label55, Me.CheckBox9, Me.PictureBox12, Me.PictureBox13})
		Me.TabPage6.Location = New System.Drawing.Point(4, 22)
		Me.TabPage6.Name = "TabPage6"
		Me.TabPage6.Size = New System.Drawing.Size(496, 318)
		Me.TabPage6.TabIndex = 5
		Me.TabPage6.Text = "SSL"
		'
		'Label54
		'
		Me.Label54.Location = New System.Drawing.Point(8, 8)
		Me.Label54.Name = "Label54"
		Me.Label54.Size = New System.Drawing.Size(480, 20)
		Me.Label54.TabIndex = 0
		Me.Label54.Text = "Protocolo de seguridad de la conexión"
		Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'GroupBox5
		'
		Me.GroupBox5.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label56, Me.RadioButton13, Me.Label57, Me.RadioButton14, Me.Label58, Me.RadioButton15, Me.Label59, Me.RadioButton16})
		Me.GroupBox5.Location = New System.Drawing.Point(8, 32)
		Me.GroupBox5.Name = "GroupBox5"
		Me.GroupBox5.Size = New System.Drawing.Size(300, 140)
		Me.GroupBox5.TabIndex = 1
		Me.GroupBox5.Text = "SSL"
		'
		'Label56
		'
		Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label56.ForeColor = System.Drawing.Color.Blue
		Me.Label56.Location = New System.Drawing.Point(24, 20)
		Me.Label56.Name = "Label56"
		Me.Label56.Size = New System.Drawing.Size(260, 20)
		Me.Label56.TabIndex = 0
		Me.Label56.Text = "No usar SSL"
		Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label56.Visible = False
		'
		'RadioButton13
		'
		Me.RadioButton13.Checked = True
		Me.RadioButton13.Location = New System.Drawing.Point(8, 20)
		Me.RadioButton13.Name = "RadioButton13"
		Me.RadioButton13.Size = New System.Drawing.Size(276, 20)
		Me.RadioButton13.TabIndex = 1
		Me.RadioButton13.Text = "No usar SSL"
		'
		'Label57
		'
		Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label57.ForeColor = System.Drawing.Color.Blue
		Me.Label57.Location = New System.Drawing.Point(24, 48)
		Me.Label57.Name = "Label57"
		Me.Label57.Size = New System.Drawing.Size(260, 20)
		Me.Label57.TabIndex = 2
		Me.Label57.Text = "SSL implícito"
		Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label57.Visible = False
		'
		'RadioButton14
		'
		Me.RadioButton14.Location = New System.Drawing.Point(8, 48)
		Me.RadioButton14.Name = "RadioButton14"
		Me.RadioButton14.Size = New System.Drawing.Size(276, 20)
		Me.RadioButton14.TabIndex = 3
		Me.RadioButton14.Text = "SSL implícito"
		'
		'Label58
		'
		Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label58.ForeColor = System.Drawing.Color.Blue
		Me.Label58.Location = New System.Drawing.Point(24, 76)
		Me.Label58.Name = "Label58"
		Me.Label58.Size = New System.Drawing.Size(260, 20)
		Me.Label58.TabIndex = 4
		Me.Label58.Text = "SSL explícito (AUTH SSL)"
		Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label58.Visible = False
		'
		'RadioButton15
		'
		Me.RadioButton15.Location = New System.Drawing.Point(8, 76)
		Me.RadioButton15.Name = "RadioButton15"
		Me.RadioButton15.Size = New System.Drawing.Size(276, 20)
		Me.RadioButton15.TabIndex = 5
		Me.RadioButton15.Text = "SSL explícito (AUTH SSL)"
		'
		'Label59
		'
		Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label59.ForeColor = System.Drawing.Color.Blue
		Me.Label59.Location = New System.Drawing.Point(24, 104)
		Me.Label59.Name = "Label59"
		Me.Label59.Size = New System.Drawing.Size(260, 20)
		Me.Label59.TabIndex = 6
		Me.Label59.Text = "TLS explícito (AUTH TLS)"
		Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label59.Visible = False
		'
		'RadioButton16
		'
		Me.RadioButton16.Location = New System.Drawing.Point(8, 104)
		Me.RadioButton16.Name = "RadioButton16"
		Me.RadioButton16.Size = New System.Drawing.Size(276, 20)
		Me.RadioButton16.TabIndex = 7
		Me.RadioButton16.Text = "TLS explícito (AUTH TLS)"
		'
		'Label55
		'
		Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label55.ForeColor = System.Drawing.Color.Blue
		Me.Label55.Location = New System.Drawing.Point(24, 184)
		Me.Label55.Name = "Label55"
		Me.Label55.Size = New System.Drawing.Size(264, 20)
		Me.Label55.TabIndex = 2
		Me.Label55.Text = "No encriptar el canal de datos"
		Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label55.Visible = False
		'
		'CheckBox9
		'
		Me.CheckBox9.Enabled = False
		Me.CheckBox9.Location = New System.Drawing.Point(8, 184)
		Me.CheckBox9.Name = "CheckBox9"
		Me.CheckBox9.Size = New System.Drawing.Size(280, 20)
		Me.CheckBox9.TabIndex = 3
		Me.CheckBox9.Text = "No encriptar el canal de datos"
		'
		'PictureBox12
		'
		Me.PictureBox12.BackColor = System.Drawing.Color.Green
		Me.PictureBox12.Location = New System.Drawing.Point(296, 186)
		Me.PictureBox12.Name = "PictureBox12"
		Me.PictureBox12.Size = New System.Drawing.Size(16, 16)
		Me.PictureBox12.TabIndex = 4
		Me.PictureBox12.Visible = False
		'
		'PictureBox13
		'
		Me.PictureBox13.BackColor = System.Drawing.Color.Firebrick
		Me.PictureBox13.Location = New System.Drawing.Point(316, 186)
		Me.PictureBox13.Name = "PictureBox13"
		Me.PictureBox13.Size = New System.Drawing.Size(16, 16)
		Me.PictureBox13.TabIndex = 5
		Me.PictureBox13.Visible = False
		'
		'TabPage7
		'
		Me.TabPage7.Controls.AddRange(New System.Windows.Forms.Control() {Me.TabControl2})
		Me.TabPage7.Location = New System.Drawing.Point(4, 22)
		Me.TabPage7.Name = "TabPage7"
		Me.TabPage7.Size = New System.Drawing.Size(496, 318)
		Me.TabPage7.TabIndex = 6
		Me.TabPage7.Text = "Notas"
		'
		'TabControl2
		'
		Me.TabControl2.Controls.AddRange(New System.Windows.Forms.Control() {Me.TabPage8, Me.TabPage9, Me.TabPage10})
		Me.TabControl2.Location = New System.Drawing.Point(8, 8)
		Me.TabControl2.Name = "TabControl2"
		Me.TabControl2.SelectedIndex = 0
		Me.TabControl2.Size = New System.Drawing.Size(480, 300)
		Me.TabControl2.TabIndex = 0
		'
		'TabPage8
		'
		Me.TabPage8.Controls.AddRange(New System.Windows.Forms.Control() {Me.TextBox7})
		Me.TabPage8.Location = New System.Drawing.Point(4, 22)
		Me.TabPage8.Name = "TabPage8"
		Me.TabPage8.Size = New System.Drawing.Size(472, 274)
		Me.TabPage8.TabIndex = 0
		Me.TabPage8.Text = "Descripción"
		'
		'TextBox7
		'
		Me.TextBox7.AcceptsReturn = True
		Me.TextBox7.Location = New System.Drawing.Point(0, 0)
		Me.TextBox7.MaxLength = 255
		Me.TextBox7.Multiline = True
		Me.TextBox7.Name = "TextBox7"
		Me.TextBox7.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
		Me.TextBox7.Size = New System.Drawing.Size(472, 274)
		Me.TextBox7.TabIndex = 0
		Me.TextBox7.Text = ""
		'
		'TabPage9
		'
		Me.TabPage9.Controls.AddRange(New System.Windows.Forms.Control() {Me.TextBox8})
		Me.TabPage9.Location = New System.Drawing.Point(4, 22)
		Me.TabPage9.Name = "TabPage9"
		Me.TabPage9.Size = New System.Drawing.Size(472, 274)
		Me.TabPage9.TabIndex = 1
		Me.TabPage9.Text = "Comentarios"
		'
		'TextBox8
		'
		Me.TextBox8.AcceptsReturn = True
		Me.TextBox8.Location = New System.Drawing.Point(0, 0)
		Me.TextBox8.MaxLength = 255
		Me.TextBox8.Multiline = True
		Me.TextBox8.Name = "TextBox8"
		Me.TextBox8.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
		Me.TextBox8.Size = New System.Drawing.Size(472, 274)
		Me.TextBox8.TabIndex = 0
		Me.TextBox8.Text = ""
		'
		'TabPage10
		'
		Me.TabPage10.Controls.AddRange(New System.Windows.Forms.Control() {Me.TextBox9})
		Me.TabPage10.Location = New System.Drawing.Point(4, 22)
		Me.TabPage10.Name = "TabPage10"
		Me.TabPage10.Size = New System.Drawing.Size(472, 274)
		Me.TabPage10.TabIndex = 2
		Me.TabPage10.Text = "Notas"
		'
		'TextBox9
		'
		Me.TextBox9.AcceptsReturn = True
		Me.TextBox9.Location = New System.Drawing.Point(0, 0)
		Me.TextBox9.MaxLength = 255
		Me.TextBox9.Multiline = True
		Me.TextBox9.Name = "TextBox9"
		Me.TextBox9.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
		Me.TextBox9.Size = New System.Drawing.Size(472, 274)
		Me.TextBox9.TabIndex = 0
		Me.TextBox9.Text = ""
		'
		'Button3
		'
		Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Button3.Location = New System.Drawing.Point(184, 400)
		Me.Button3.Name = "Button3"
		Me.Button3.Size = New System.Drawing.Size(104, 22)
		Me.Button3.TabIndex = 2
		Me.Button3.Text = "Guardar"
		'
		'Button4
		'
		Me.Button4.Location = New System.Drawing.Point(296, 400)
		Me.Button4.Name = "Button4"
		Me.Button4.Size = New System.Drawing.Size(104, 22)
		Me.Button4.TabIndex = 3
		Me.Button4.Text = "Cancelar"
		'
		'Button7
		'
		Me.Button7.Location = New System.Drawing.Point(408, 400)
		Me.Button7.Name = "Button7"
		Me.Button7.Size = New System.Drawing.Size(104, 22)
		Me.Button7.TabIndex = 4
		Me.Button7.Text = "Borrar"
		Me.Button7.Visible = False
		'
		'Form7
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.ClientSize = New System.Drawing.Size(520, 432)
		Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Panel1, Me.TabControl1, Me.Button3, Me.Button4, Me.Button7})
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "Form7"
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Cuenta de FTP"
		Me.Panel1.ResumeLayout(False)
		Me.TabControl1.ResumeLayout(False)
		Me.TabPage1.ResumeLayout(False)
		Me.GroupBox1.ResumeLayout(False)
		Me.TabPage2.ResumeLayout(False)
		Me.GroupBox4.ResumeLayout(False)
		Me.GroupBox3.ResumeLayout(False)
		Me.TabPage3.ResumeLayout(False)
		Me.TabPage4.ResumeLayout(False)
		Me.GroupBox2.ResumeLayout(False)
		Me.TabPage5.ResumeLayout(False)
		Me.TabPage6.ResumeLayout(False)
		Me.GroupBox5.ResumeLayout(False)
		Me.TabPage7.ResumeLayout(False)
		Me.TabControl2.ResumeLayout(False)
		Me.TabPage8.ResumeLayout(False)
		Me.TabPage9.ResumeLayout(False)
		Me.TabPage10.ResumeLayout(False)
		Me.ResumeLayout(False)
	End Sub

#End Region
End Class
