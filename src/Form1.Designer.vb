Imports System.Data.OleDb
Imports Microsoft.Win32
Imports Microsoft.VisualBasic.FileIO
Imports System.Datetime
Imports System.IO


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Código generado por el Diseñador de Windows Forms "

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Puede modificarse utilizando el Diseñador de Windows Forms.
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.TabControl8 = New System.Windows.Forms.TabControl
        Me.TabPage26 = New System.Windows.Forms.TabPage
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TabPage27 = New System.Windows.Forms.TabPage
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TabPage28 = New System.Windows.Forms.TabPage
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Label19 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.DataGrid1 = New System.Windows.Forms.DataGrid
        Me.DataGridTableStyle1 = New System.Windows.Forms.DataGridTableStyle
        Me.DataGridTextBoxColumn1 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn2 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn3 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn4 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.TabControl6 = New System.Windows.Forms.TabControl
        Me.TabPage20 = New System.Windows.Forms.TabPage
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.TabPage21 = New System.Windows.Forms.TabPage
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.TabPage22 = New System.Windows.Forms.TabPage
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.DataGrid2 = New System.Windows.Forms.DataGrid
        Me.DataGridTableStyle3 = New System.Windows.Forms.DataGridTableStyle
        Me.DataGridTextBoxColumn12 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn13 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn14 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.Button13 = New System.Windows.Forms.Button
        Me.Button14 = New System.Windows.Forms.Button
        Me.Button15 = New System.Windows.Forms.Button
        Me.TabControl7 = New System.Windows.Forms.TabControl
        Me.TabPage23 = New System.Windows.Forms.TabPage
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.TabPage24 = New System.Windows.Forms.TabPage
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.TabPage25 = New System.Windows.Forms.TabPage
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.ComboBox4 = New System.Windows.Forms.ComboBox
        Me.DataGrid5 = New System.Windows.Forms.DataGrid
        Me.DataGridTableStyle2 = New System.Windows.Forms.DataGridTableStyle
        Me.DataGridTextBoxColumn5 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn6 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn10 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn11 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Button10 = New System.Windows.Forms.Button
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.TabControl5 = New System.Windows.Forms.TabControl
        Me.TabPage17 = New System.Windows.Forms.TabPage
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.TabPage18 = New System.Windows.Forms.TabPage
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TabPage19 = New System.Windows.Forms.TabPage
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.DataGrid3 = New System.Windows.Forms.DataGrid
        Me.DataGridTableStyle4 = New System.Windows.Forms.DataGridTableStyle
        Me.DataGridTextBoxColumn15 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn18 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn16 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn17 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.Button20 = New System.Windows.Forms.Button
        Me.Button21 = New System.Windows.Forms.Button
        Me.TabControl4 = New System.Windows.Forms.TabControl
        Me.TabPage14 = New System.Windows.Forms.TabPage
        Me.TextBox18 = New System.Windows.Forms.TextBox
        Me.TabPage15 = New System.Windows.Forms.TabPage
        Me.TextBox17 = New System.Windows.Forms.TextBox
        Me.TabPage16 = New System.Windows.Forms.TabPage
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.ComboBox5 = New System.Windows.Forms.ComboBox
        Me.DataGrid7 = New System.Windows.Forms.DataGrid
        Me.DataGridTableStyle6 = New System.Windows.Forms.DataGridTableStyle
        Me.DataGridTextBoxColumn19 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn20 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridBoolColumn1 = New System.Windows.Forms.DataGridBoolColumn
        Me.DataGridTextBoxColumn24 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn25 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.TabControl2 = New System.Windows.Forms.TabControl
        Me.TabPage8 = New System.Windows.Forms.TabPage
        Me.TextBox19 = New System.Windows.Forms.TextBox
        Me.TabPage9 = New System.Windows.Forms.TabPage
        Me.TextBox20 = New System.Windows.Forms.TextBox
        Me.TabPage10 = New System.Windows.Forms.TabPage
        Me.TextBox21 = New System.Windows.Forms.TextBox
        Me.DataGrid6 = New System.Windows.Forms.DataGrid
        Me.DataGridTableStyle8 = New System.Windows.Forms.DataGridTableStyle
        Me.DataGridTextBoxColumn28 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn29 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn30 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn31 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button16 = New System.Windows.Forms.Button
        Me.Button17 = New System.Windows.Forms.Button
        Me.Button18 = New System.Windows.Forms.Button
        Me.TabControl3 = New System.Windows.Forms.TabControl
        Me.TabPage11 = New System.Windows.Forms.TabPage
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.TabPage12 = New System.Windows.Forms.TabPage
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.TabPage13 = New System.Windows.Forms.TabPage
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.DataGrid4 = New System.Windows.Forms.DataGrid
        Me.DataGridTableStyle7 = New System.Windows.Forms.DataGridTableStyle
        Me.DataGridTextBoxColumn26 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn27 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
        Me.MenuItem10 = New System.Windows.Forms.MenuItem
        Me.MenuItem11 = New System.Windows.Forms.MenuItem
        Me.MenuItem6 = New System.Windows.Forms.MenuItem
        Me.MenuItem7 = New System.Windows.Forms.MenuItem
        Me.MenuItem8 = New System.Windows.Forms.MenuItem
        Me.MenuItem5 = New System.Windows.Forms.MenuItem
        Me.MenuItem14 = New System.Windows.Forms.MenuItem
        Me.MenuItem13 = New System.Windows.Forms.MenuItem
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.MenuItem9 = New System.Windows.Forms.MenuItem
        Me.MenuItem12 = New System.Windows.Forms.MenuItem
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabControl8.SuspendLayout()
        Me.TabPage26.SuspendLayout()
        Me.TabPage27.SuspendLayout()
        Me.TabPage28.SuspendLayout()
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        Me.TabControl6.SuspendLayout()
        Me.TabPage20.SuspendLayout()
        Me.TabPage21.SuspendLayout()
        Me.TabPage22.SuspendLayout()
        CType(Me.DataGrid2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.TabControl7.SuspendLayout()
        Me.TabPage23.SuspendLayout()
        Me.TabPage24.SuspendLayout()
        Me.TabPage25.SuspendLayout()
        CType(Me.DataGrid5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.TabControl5.SuspendLayout()
        Me.TabPage17.SuspendLayout()
        Me.TabPage18.SuspendLayout()
        Me.TabPage19.SuspendLayout()
        CType(Me.DataGrid3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.TabControl4.SuspendLayout()
        Me.TabPage14.SuspendLayout()
        Me.TabPage15.SuspendLayout()
        Me.TabPage16.SuspendLayout()
        CType(Me.DataGrid7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage7.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        CType(Me.DataGrid6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        Me.TabControl3.SuspendLayout()
        Me.TabPage11.SuspendLayout()
        Me.TabPage12.SuspendLayout()
        Me.TabPage13.SuspendLayout()
        CType(Me.DataGrid4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.AddRange(New System.Windows.Forms.Control() {Me.TabPage1, Me.TabPage5, Me.TabPage3, Me.TabPage2, Me.TabPage4, Me.TabPage7, Me.TabPage6})
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.HotTrack = True
        Me.TabControl1.ItemSize = New System.Drawing.Size(42, 18)
        Me.TabControl1.Location = New System.Drawing.Point(0, 3)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.ShowToolTips = True
        Me.TabControl1.Size = New System.Drawing.Size(418, 320)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.AddRange(New System.Windows.Forms.Control() {Me.TabControl8, Me.Button6, Me.Button5, Me.Button4, Me.Label19, Me.ComboBox1, Me.DataGrid1})
        Me.TabPage1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage1.ForeColor = System.Drawing.Color.Blue
        Me.HelpProvider1.SetHelpKeyword(Me.TabPage1, "Webs")
        Me.HelpProvider1.SetHelpNavigator(Me.TabPage1, System.Windows.Forms.HelpNavigator.KeywordIndex)
        Me.HelpProvider1.SetHelpString(Me.TabPage1, "")
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.HelpProvider1.SetShowHelp(Me.TabPage1, True)
        Me.TabPage1.Size = New System.Drawing.Size(410, 294)
        Me.TabPage1.TabIndex = 14
        Me.TabPage1.Text = "Webs"
        '
        'TabControl8
        '
        Me.TabControl8.Controls.AddRange(New System.Windows.Forms.Control() {Me.TabPage26, Me.TabPage27, Me.TabPage28})
        Me.TabControl8.Location = New System.Drawing.Point(8, 188)
        Me.TabControl8.Name = "TabControl8"
        Me.TabControl8.SelectedIndex = 0
        Me.TabControl8.Size = New System.Drawing.Size(392, 96)
        Me.TabControl8.TabIndex = 36
        '
        'TabPage26
        '
        Me.TabPage26.Controls.AddRange(New System.Windows.Forms.Control() {Me.TextBox1})
        Me.TabPage26.Location = New System.Drawing.Point(4, 22)
        Me.TabPage26.Name = "TabPage26"
        Me.TabPage26.Size = New System.Drawing.Size(384, 70)
        Me.TabPage26.TabIndex = 0
        Me.TabPage26.Text = "Descripción"
        '
        'TextBox1
        '
        Me.TextBox1.AcceptsReturn = True
        Me.TextBox1.AutoSize = False
        Me.TextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.TextBox1.MaxLength = 255
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.Size = New System.Drawing.Size(384, 72)
        Me.TextBox1.TabIndex = 28
        Me.TextBox1.Text = ""
        '
        'TabPage27
        '
        Me.TabPage27.Controls.AddRange(New System.Windows.Forms.Control() {Me.TextBox2})
        Me.TabPage27.Location = New System.Drawing.Point(4, 22)
        Me.TabPage27.Name = "TabPage27"
        Me.TabPage27.Size = New System.Drawing.Size(384, 70)
        Me.TabPage27.TabIndex = 1
        Me.TabPage27.Text = "Comentarios"
        '
        'TextBox2
        '
        Me.TextBox2.AcceptsReturn = True
        Me.TextBox2.AutoSize = False
        Me.TextBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.TextBox2.MaxLength = 255
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox2.Size = New System.Drawing.Size(384, 72)
        Me.TextBox2.TabIndex = 29
        Me.TextBox2.Text = ""
        '
        'TabPage28
        '
        Me.TabPage28.Controls.AddRange(New System.Windows.Forms.Control() {Me.TextBox3})
        Me.TabPage28.Location = New System.Drawing.Point(4, 22)
        Me.TabPage28.Name = "TabPage28"
        Me.TabPage28.Size = New System.Drawing.Size(384, 70)
        Me.TabPage28.TabIndex = 2
        Me.TabPage28.Text = "Notas"
        '
        'TextBox3
        '
        Me.TextBox3.AcceptsReturn = True
        Me.TextBox3.AutoSize = False
        Me.TextBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.TextBox3.MaxLength = 255
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox3.Size = New System.Drawing.Size(384, 72)
        Me.TextBox3.TabIndex = 30
        Me.TextBox3.Text = ""
        '
        'Button6
        '
        Me.Button6.Enabled = False
        Me.Button6.Location = New System.Drawing.Point(184, 8)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(88, 40)
        Me.Button6.TabIndex = 34
        Me.Button6.Text = "Respuesta"
        '
        'Button5
        '
        Me.Button5.Enabled = False
        Me.Button5.Location = New System.Drawing.Point(96, 8)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(88, 40)
        Me.Button5.TabIndex = 33
        Me.Button5.Text = "Contraseña"
        '
        'Button4
        '
        Me.Button4.Enabled = False
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.Blue
        Me.Button4.Location = New System.Drawing.Point(8, 8)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(88, 40)
        Me.Button4.TabIndex = 32
        Me.Button4.Text = "ID de Usuario"
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(304, 8)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(72, 16)
        Me.Label19.TabIndex = 31
        Me.Label19.Text = "Ver por tipo"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.ComboBox1.Items.AddRange(New Object() {"TODAS", "AFICIÓN", "ASOCIACIÓN", "BIBLIOTECA", "CIENTÍFICA", "CORPORATIVA", "DESCARGAS", "EMPLEO", "ENSEÑANZA", "GOBIERNO", "INSTITUCIÓN", "INFORMÁTICA", "INTERNET", "NOTICIAS", "OCIO", "ONG", "PORTAL WEB", "TÉCNICA", "OTRAS"})
        Me.ComboBox1.Location = New System.Drawing.Point(288, 24)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(104, 21)
        Me.ComboBox1.TabIndex = 30
        Me.ComboBox1.Text = "Tipo"
        '
        'DataGrid1
        '
        Me.DataGrid1.AlternatingBackColor = System.Drawing.Color.LightGray
        Me.DataGrid1.BackColor = System.Drawing.Color.Gainsboro
        Me.DataGrid1.BackgroundColor = System.Drawing.Color.Silver
        Me.DataGrid1.CaptionBackColor = System.Drawing.Color.DodgerBlue
        Me.DataGrid1.CaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.DataGrid1.CaptionForeColor = System.Drawing.Color.AliceBlue
        Me.DataGrid1.CaptionText = "Registros en Sitios Web"
        Me.DataGrid1.DataMember = ""
        Me.DataGrid1.FlatMode = True
        Me.DataGrid1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.DataGrid1.ForeColor = System.Drawing.Color.Black
        Me.DataGrid1.GridLineColor = System.Drawing.Color.DimGray
        Me.DataGrid1.GridLineStyle = System.Windows.Forms.DataGridLineStyle.None
        Me.DataGrid1.HeaderBackColor = System.Drawing.Color.MidnightBlue
        Me.DataGrid1.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.DataGrid1.HeaderForeColor = System.Drawing.Color.White
        Me.DataGrid1.LinkColor = System.Drawing.Color.MidnightBlue
        Me.DataGrid1.Location = New System.Drawing.Point(8, 56)
        Me.DataGrid1.Name = "DataGrid1"
        Me.DataGrid1.ParentRowsBackColor = System.Drawing.Color.DarkGray
        Me.DataGrid1.ParentRowsForeColor = System.Drawing.Color.Black
        Me.DataGrid1.ReadOnly = True
        Me.DataGrid1.SelectionBackColor = System.Drawing.Color.CadetBlue
        Me.DataGrid1.SelectionForeColor = System.Drawing.Color.White
        Me.DataGrid1.Size = New System.Drawing.Size(392, 128)
        Me.DataGrid1.TabIndex = 5
        Me.DataGrid1.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle1})
        '
        'DataGridTableStyle1
        '
        Me.DataGridTableStyle1.AlternatingBackColor = System.Drawing.Color.LightGray
        Me.DataGridTableStyle1.BackColor = System.Drawing.Color.Gainsboro
        Me.DataGridTableStyle1.DataGrid = Me.DataGrid1
        Me.DataGridTableStyle1.ForeColor = System.Drawing.Color.Black
        Me.DataGridTableStyle1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridTextBoxColumn1, Me.DataGridTextBoxColumn2, Me.DataGridTextBoxColumn3, Me.DataGridTextBoxColumn4})
        Me.DataGridTableStyle1.GridLineColor = System.Drawing.Color.DimGray
        Me.DataGridTableStyle1.GridLineStyle = System.Windows.Forms.DataGridLineStyle.None
        Me.DataGridTableStyle1.HeaderBackColor = System.Drawing.Color.MidnightBlue
        Me.DataGridTableStyle1.HeaderForeColor = System.Drawing.Color.White
        Me.DataGridTableStyle1.LinkColor = System.Drawing.Color.MidnightBlue
        Me.DataGridTableStyle1.MappingName = "Webs"
        Me.DataGridTableStyle1.ReadOnly = True
        Me.DataGridTableStyle1.SelectionBackColor = System.Drawing.Color.CadetBlue
        Me.DataGridTableStyle1.SelectionForeColor = System.Drawing.Color.White
        '
        'DataGridTextBoxColumn1
        '
        Me.DataGridTextBoxColumn1.Format = ""
        Me.DataGridTextBoxColumn1.FormatInfo = Nothing
        Me.DataGridTextBoxColumn1.HeaderText = "Nombre de Cuenta"
        Me.DataGridTextBoxColumn1.MappingName = "Nombre_Cuenta"
        Me.DataGridTextBoxColumn1.ReadOnly = True
        Me.DataGridTextBoxColumn1.Width = 125
        '
        'DataGridTextBoxColumn2
        '
        Me.DataGridTextBoxColumn2.Format = ""
        Me.DataGridTextBoxColumn2.FormatInfo = Nothing
        Me.DataGridTextBoxColumn2.HeaderText = "Dirección Web"
        Me.DataGridTextBoxColumn2.MappingName = "Nombre_Web"
        Me.DataGridTextBoxColumn2.ReadOnly = True
        Me.DataGridTextBoxColumn2.Width = 125
        '
        'DataGridTextBoxColumn3
        '
        Me.DataGridTextBoxColumn3.Format = ""
        Me.DataGridTextBoxColumn3.FormatInfo = Nothing
        Me.DataGridTextBoxColumn3.HeaderText = "Tipo"
        Me.DataGridTextBoxColumn3.MappingName = "Tipo"
        Me.DataGridTextBoxColumn3.ReadOnly = True
        Me.DataGridTextBoxColumn3.Width = 90
        '
        'DataGridTextBoxColumn4
        '
        Me.DataGridTextBoxColumn4.Format = ""
        Me.DataGridTextBoxColumn4.FormatInfo = Nothing
        Me.DataGridTextBoxColumn4.HeaderText = "Fecha"
        Me.DataGridTextBoxColumn4.MappingName = "Fecha"
        Me.DataGridTextBoxColumn4.ReadOnly = True
        Me.DataGridTextBoxColumn4.Width = 95
        '
        'TabPage5
        '
        Me.TabPage5.Controls.AddRange(New System.Windows.Forms.Control() {Me.Button7, Me.Button8, Me.Button9, Me.TabControl6, Me.DataGrid2})
        Me.TabPage5.ForeColor = System.Drawing.Color.Blue
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(410, 294)
        Me.TabPage5.TabIndex = 29
        Me.TabPage5.Text = "CHAT"
        '
        'Button7
        '
        Me.Button7.Enabled = False
        Me.Button7.ForeColor = System.Drawing.Color.Blue
        Me.Button7.Location = New System.Drawing.Point(248, 8)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(88, 40)
        Me.Button7.TabIndex = 36
        Me.Button7.Text = "Alias"
        '
        'Button8
        '
        Me.Button8.Enabled = False
        Me.Button8.ForeColor = System.Drawing.Color.Blue
        Me.Button8.Location = New System.Drawing.Point(160, 8)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(88, 40)
        Me.Button8.TabIndex = 35
        Me.Button8.Text = "Contraseña"
        '
        'Button9
        '
        Me.Button9.Enabled = False
        Me.Button9.ForeColor = System.Drawing.Color.Blue
        Me.Button9.Location = New System.Drawing.Point(72, 8)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(88, 40)
        Me.Button9.TabIndex = 34
        Me.Button9.Text = "ID de Usuario"
        '
        'TabControl6
        '
        Me.TabControl6.Controls.AddRange(New System.Windows.Forms.Control() {Me.TabPage20, Me.TabPage21, Me.TabPage22})
        Me.TabControl6.Location = New System.Drawing.Point(8, 188)
        Me.TabControl6.Name = "TabControl6"
        Me.TabControl6.SelectedIndex = 0
        Me.TabControl6.Size = New System.Drawing.Size(392, 96)
        Me.TabControl6.TabIndex = 33
        '
        'TabPage20
        '
        Me.TabPage20.Controls.AddRange(New System.Windows.Forms.Control() {Me.TextBox9})
        Me.TabPage20.Location = New System.Drawing.Point(4, 22)
        Me.TabPage20.Name = "TabPage20"
        Me.TabPage20.Size = New System.Drawing.Size(384, 70)
        Me.TabPage20.TabIndex = 0
        Me.TabPage20.Text = "Descripción"
        '
        'TextBox9
        '
        Me.TextBox9.AcceptsReturn = True
        Me.TextBox9.AutoSize = False
        Me.TextBox9.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.TextBox9.MaxLength = 255
        Me.TextBox9.Multiline = True
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.ReadOnly = True
        Me.TextBox9.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox9.Size = New System.Drawing.Size(384, 72)
        Me.TextBox9.TabIndex = 31
        Me.TextBox9.Text = ""
        '
        'TabPage21
        '
        Me.TabPage21.Controls.AddRange(New System.Windows.Forms.Control() {Me.TextBox8})
        Me.TabPage21.Location = New System.Drawing.Point(4, 22)
        Me.TabPage21.Name = "TabPage21"
        Me.TabPage21.Size = New System.Drawing.Size(384, 70)
        Me.TabPage21.TabIndex = 1
        Me.TabPage21.Text = "Comentarios"
        '
        'TextBox8
        '
        Me.TextBox8.AcceptsReturn = True
        Me.TextBox8.AutoSize = False
        Me.TextBox8.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.TextBox8.MaxLength = 255
        Me.TextBox8.Multiline = True
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.ReadOnly = True
        Me.TextBox8.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox8.Size = New System.Drawing.Size(384, 72)
        Me.TextBox8.TabIndex = 32
        Me.TextBox8.Text = ""
        '
        'TabPage22
        '
        Me.TabPage22.Controls.AddRange(New System.Windows.Forms.Control() {Me.TextBox7})
        Me.TabPage22.Location = New System.Drawing.Point(4, 22)
        Me.TabPage22.Name = "TabPage22"
        Me.TabPage22.Size = New System.Drawing.Size(384, 70)
        Me.TabPage22.TabIndex = 2
        Me.TabPage22.Text = "Notas"
        '
        'TextBox7
        '
        Me.TextBox7.AcceptsReturn = True
        Me.TextBox7.AutoSize = False
        Me.TextBox7.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.TextBox7.MaxLength = 255
        Me.TextBox7.Multiline = True
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ReadOnly = True
        Me.TextBox7.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox7.Size = New System.Drawing.Size(384, 72)
        Me.TextBox7.TabIndex = 33
        Me.TextBox7.Text = ""
        '
        'DataGrid2
        '
        Me.DataGrid2.AlternatingBackColor = System.Drawing.Color.Lavender
        Me.DataGrid2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DataGrid2.BackgroundColor = System.Drawing.Color.LightGray
        Me.DataGrid2.CaptionBackColor = System.Drawing.Color.LightSteelBlue
        Me.DataGrid2.CaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.DataGrid2.CaptionForeColor = System.Drawing.Color.MidnightBlue
        Me.DataGrid2.CaptionText = "Cuentas CHAT"
        Me.DataGrid2.DataMember = ""
        Me.DataGrid2.FlatMode = True
        Me.DataGrid2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.DataGrid2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.DataGrid2.GridLineColor = System.Drawing.Color.Gainsboro
        Me.DataGrid2.GridLineStyle = System.Windows.Forms.DataGridLineStyle.None
        Me.DataGrid2.HeaderBackColor = System.Drawing.Color.MidnightBlue
        Me.DataGrid2.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.DataGrid2.HeaderForeColor = System.Drawing.Color.WhiteSmoke
        Me.DataGrid2.LinkColor = System.Drawing.Color.Teal
        Me.DataGrid2.Location = New System.Drawing.Point(8, 56)
        Me.DataGrid2.Name = "DataGrid2"
        Me.DataGrid2.ParentRowsBackColor = System.Drawing.Color.Gainsboro
        Me.DataGrid2.ParentRowsForeColor = System.Drawing.Color.MidnightBlue
        Me.DataGrid2.ReadOnly = True
        Me.DataGrid2.SelectionBackColor = System.Drawing.Color.CadetBlue
        Me.DataGrid2.SelectionForeColor = System.Drawing.Color.WhiteSmoke
        Me.DataGrid2.Size = New System.Drawing.Size(392, 128)
        Me.DataGrid2.TabIndex = 0
        Me.DataGrid2.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle3})
        '
        'DataGridTableStyle3
        '
        Me.DataGridTableStyle3.AlternatingBackColor = System.Drawing.Color.Lavender
        Me.DataGridTableStyle3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DataGridTableStyle3.DataGrid = Me.DataGrid2
        Me.DataGridTableStyle3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.DataGridTableStyle3.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridTextBoxColumn12, Me.DataGridTextBoxColumn13, Me.DataGridTextBoxColumn14})
        Me.DataGridTableStyle3.GridLineColor = System.Drawing.Color.Gainsboro
        Me.DataGridTableStyle3.HeaderBackColor = System.Drawing.Color.MidnightBlue
        Me.DataGridTableStyle3.HeaderForeColor = System.Drawing.Color.WhiteSmoke
        Me.DataGridTableStyle3.LinkColor = System.Drawing.Color.Teal
        Me.DataGridTableStyle3.MappingName = "CHAT"
        Me.DataGridTableStyle3.ReadOnly = True
        Me.DataGridTableStyle3.SelectionBackColor = System.Drawing.Color.CadetBlue
        Me.DataGridTableStyle3.SelectionForeColor = System.Drawing.Color.WhiteSmoke
        '
        'DataGridTextBoxColumn12
        '
        Me.DataGridTextBoxColumn12.Format = ""
        Me.DataGridTextBoxColumn12.FormatInfo = Nothing
        Me.DataGridTextBoxColumn12.HeaderText = "Cuenta de CHAT"
        Me.DataGridTextBoxColumn12.MappingName = "Nombre_Chat"
        Me.DataGridTextBoxColumn12.ReadOnly = True
        Me.DataGridTextBoxColumn12.Width = 125
        '
        'DataGridTextBoxColumn13
        '
        Me.DataGridTextBoxColumn13.Format = ""
        Me.DataGridTextBoxColumn13.FormatInfo = Nothing
        Me.DataGridTextBoxColumn13.HeaderText = "Dirección web"
        Me.DataGridTextBoxColumn13.MappingName = "web"
        Me.DataGridTextBoxColumn13.ReadOnly = True
        Me.DataGridTextBoxColumn13.Width = 125
        '
        'DataGridTextBoxColumn14
        '
        Me.DataGridTextBoxColumn14.Format = ""
        Me.DataGridTextBoxColumn14.FormatInfo = Nothing
        Me.DataGridTextBoxColumn14.HeaderText = "Fecha"
        Me.DataGridTextBoxColumn14.MappingName = "Fecha"
        Me.DataGridTextBoxColumn14.ReadOnly = True
        Me.DataGridTextBoxColumn14.Width = 95
        '
        'TabPage3
        '
        Me.TabPage3.Controls.AddRange(New System.Windows.Forms.Control() {Me.Button13, Me.Button14, Me.Button15, Me.TabControl7, Me.Label22, Me.ComboBox4, Me.DataGrid5})
        Me.TabPage3.ForeColor = System.Drawing.Color.Blue
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(410, 294)
        Me.TabPage3.TabIndex = 28
        Me.TabPage3.Text = "Listas-e"
        '
        'Button13
        '
        Me.Button13.Enabled = False
        Me.Button13.ForeColor = System.Drawing.Color.Blue
        Me.Button13.Location = New System.Drawing.Point(184, 8)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(88, 40)
        Me.Button13.TabIndex = 40
        Me.Button13.Text = "Respuesta"
        '
        'Button14
        '
        Me.Button14.Enabled = False
        Me.Button14.ForeColor = System.Drawing.Color.Blue
        Me.Button14.Location = New System.Drawing.Point(96, 8)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(88, 40)
        Me.Button14.TabIndex = 39
        Me.Button14.Text = "Contraseña"
        '
        'Button15
        '
        Me.Button15.Enabled = False
        Me.Button15.ForeColor = System.Drawing.Color.Blue
        Me.Button15.Location = New System.Drawing.Point(8, 8)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(88, 40)
        Me.Button15.TabIndex = 38
        Me.Button15.Text = "ID de Usuario"
        '
        'TabControl7
        '
        Me.TabControl7.Controls.AddRange(New System.Windows.Forms.Control() {Me.TabPage23, Me.TabPage24, Me.TabPage25})
        Me.TabControl7.Location = New System.Drawing.Point(8, 188)
        Me.TabControl7.Name = "TabControl7"
        Me.TabControl7.SelectedIndex = 0
        Me.TabControl7.Size = New System.Drawing.Size(392, 96)
        Me.TabControl7.TabIndex = 37
        '
        'TabPage23
        '
        Me.TabPage23.Controls.AddRange(New System.Windows.Forms.Control() {Me.TextBox12})
        Me.TabPage23.Location = New System.Drawing.Point(4, 22)
        Me.TabPage23.Name = "TabPage23"
        Me.TabPage23.Size = New System.Drawing.Size(384, 70)
        Me.TabPage23.TabIndex = 0
        Me.TabPage23.Text = "Descripción"
        '
        'TextBox12
        '
        Me.TextBox12.AcceptsReturn = True
        Me.TextBox12.AutoSize = False
        Me.TextBox12.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.TextBox12.MaxLength = 255
        Me.TextBox12.Multiline = True
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.ReadOnly = True
        Me.TextBox12.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox12.Size = New System.Drawing.Size(384, 72)
        Me.TextBox12.TabIndex = 31
        Me.TextBox12.Text = ""
        '
        'TabPage24
        '
        Me.TabPage24.Controls.AddRange(New System.Windows.Forms.Control() {Me.TextBox11})
        Me.TabPage24.Location = New System.Drawing.Point(4, 22)
        Me.TabPage24.Name = "TabPage24"
        Me.TabPage24.Size = New System.Drawing.Size(384, 70)
        Me.TabPage24.TabIndex = 1
        Me.TabPage24.Text = "Comentarios"
        '
        'TextBox11
        '
        Me.TextBox11.AcceptsReturn = True
        Me.TextBox11.AutoSize = False
        Me.TextBox11.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.TextBox11.MaxLength = 255
        Me.TextBox11.Multiline = True
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.ReadOnly = True
        Me.TextBox11.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox11.Size = New System.Drawing.Size(384, 72)
        Me.TextBox11.TabIndex = 32
        Me.TextBox11.Text = ""
        '
        'TabPage25
        '
        Me.TabPage25.Controls.AddRange(New System.Windows.Forms.Control() {Me.TextBox10})
        Me.TabPage25.Location = New System.Drawing.Point(4, 22)
        Me.TabPage25.Name = "TabPage25"
        Me.TabPage25.Size = New System.Drawing.Size(384, 70)
        Me.TabPage25.TabIndex = 2
        Me.TabPage25.Text = "Notas"
        '
        'TextBox10
        '
        Me.TextBox10.AcceptsReturn = True
        Me.TextBox10.AutoSize = False
        Me.TextBox10.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.TextBox10.MaxLength = 255
        Me.TextBox10.Multiline = True
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.ReadOnly = True
        Me.TextBox10.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox10.Size = New System.Drawing.Size(384, 72)
        Me.TextBox10.TabIndex = 33
        Me.TextBox10.Text = ""
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(304, 8)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(72, 16)
        Me.Label22.TabIndex = 36
        Me.Label22.Text = "Ver por tipo"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ComboBox4
        '
        Me.ComboBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.ComboBox4.Items.AddRange(New Object() {"TODAS", "AFICIÓN", "AMIGOS", "ASOCIACIÓN", "CIENTÍFICA", "CULTURAL", "CORPORATIVA", "DESCARGAS", "EMPLEO", "EDUCACIÓN", "FAMILIAR", "HOSTING", "INSTITUCIÓN", "INFORMÁTICA", "INTERNET", "NOTICIAS", "OCIO", "ONG", "PORTAL WEB", "TÉCNICA", "OTRAS"})
        Me.ComboBox4.Location = New System.Drawing.Point(288, 24)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(104, 21)
        Me.ComboBox4.TabIndex = 35
        Me.ComboBox4.Text = "Tipo"
        '
        'DataGrid5
        '
        Me.DataGrid5.AlternatingBackColor = System.Drawing.Color.Silver
        Me.DataGrid5.BackColor = System.Drawing.Color.White
        Me.DataGrid5.BackgroundColor = System.Drawing.Color.Goldenrod
        Me.DataGrid5.CaptionBackColor = System.Drawing.Color.Maroon
        Me.DataGrid5.CaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.DataGrid5.CaptionForeColor = System.Drawing.Color.White
        Me.DataGrid5.CaptionText = "Listas de Distribución"
        Me.DataGrid5.DataMember = ""
        Me.DataGrid5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.DataGrid5.ForeColor = System.Drawing.Color.Black
        Me.DataGrid5.GridLineColor = System.Drawing.Color.Silver
        Me.DataGrid5.HeaderBackColor = System.Drawing.Color.Silver
        Me.DataGrid5.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.DataGrid5.HeaderForeColor = System.Drawing.Color.Black
        Me.DataGrid5.LinkColor = System.Drawing.Color.Maroon
        Me.DataGrid5.Location = New System.Drawing.Point(8, 56)
        Me.DataGrid5.Name = "DataGrid5"
        Me.DataGrid5.ParentRowsBackColor = System.Drawing.Color.Silver
        Me.DataGrid5.ParentRowsForeColor = System.Drawing.Color.Black
        Me.DataGrid5.ReadOnly = True
        Me.DataGrid5.SelectionBackColor = System.Drawing.Color.Maroon
        Me.DataGrid5.SelectionForeColor = System.Drawing.Color.White
        Me.DataGrid5.Size = New System.Drawing.Size(392, 128)
        Me.DataGrid5.TabIndex = 0
        Me.DataGrid5.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle2})
        '
        'DataGridTableStyle2
        '
        Me.DataGridTableStyle2.AlternatingBackColor = System.Drawing.Color.Silver
        Me.DataGridTableStyle2.BackColor = System.Drawing.Color.White
        Me.DataGridTableStyle2.DataGrid = Me.DataGrid5
        Me.DataGridTableStyle2.ForeColor = System.Drawing.Color.Black
        Me.DataGridTableStyle2.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridTextBoxColumn5, Me.DataGridTextBoxColumn6, Me.DataGridTextBoxColumn10, Me.DataGridTextBoxColumn11})
        Me.DataGridTableStyle2.GridLineColor = System.Drawing.Color.Silver
        Me.DataGridTableStyle2.HeaderBackColor = System.Drawing.Color.Silver
        Me.DataGridTableStyle2.HeaderForeColor = System.Drawing.Color.Black
        Me.DataGridTableStyle2.LinkColor = System.Drawing.Color.Maroon
        Me.DataGridTableStyle2.MappingName = "listas"
        Me.DataGridTableStyle2.ReadOnly = True
        Me.DataGridTableStyle2.SelectionBackColor = System.Drawing.Color.Maroon
        Me.DataGridTableStyle2.SelectionForeColor = System.Drawing.Color.White
        '
        'DataGridTextBoxColumn5
        '
        Me.DataGridTextBoxColumn5.Format = ""
        Me.DataGridTextBoxColumn5.FormatInfo = Nothing
        Me.DataGridTextBoxColumn5.HeaderText = "Nombre de la Lista"
        Me.DataGridTextBoxColumn5.MappingName = "Nombre_elista"
        Me.DataGridTextBoxColumn5.ReadOnly = True
        Me.DataGridTextBoxColumn5.Width = 125
        '
        'DataGridTextBoxColumn6
        '
        Me.DataGridTextBoxColumn6.Format = ""
        Me.DataGridTextBoxColumn6.FormatInfo = Nothing
        Me.DataGridTextBoxColumn6.HeaderText = "Dirección Web"
        Me.DataGridTextBoxColumn6.MappingName = "Dirección_web"
        Me.DataGridTextBoxColumn6.ReadOnly = True
        Me.DataGridTextBoxColumn6.Width = 125
        '
        'DataGridTextBoxColumn10
        '
        Me.DataGridTextBoxColumn10.Format = ""
        Me.DataGridTextBoxColumn10.FormatInfo = Nothing
        Me.DataGridTextBoxColumn10.HeaderText = "Tipo"
        Me.DataGridTextBoxColumn10.MappingName = "Tipo"
        Me.DataGridTextBoxColumn10.ReadOnly = True
        Me.DataGridTextBoxColumn10.Width = 90
        '
        'DataGridTextBoxColumn11
        '
        Me.DataGridTextBoxColumn11.Format = ""
        Me.DataGridTextBoxColumn11.FormatInfo = Nothing
        Me.DataGridTextBoxColumn11.HeaderText = "Fecha"
        Me.DataGridTextBoxColumn11.MappingName = "Fecha"
        Me.DataGridTextBoxColumn11.ReadOnly = True
        Me.DataGridTextBoxColumn11.Width = 95
        '
        'TabPage2
        '
        Me.TabPage2.Controls.AddRange(New System.Windows.Forms.Control() {Me.Button10, Me.Button11, Me.Button12, Me.TabControl5, Me.Label20, Me.ComboBox2, Me.DataGrid3})
        Me.TabPage2.ForeColor = System.Drawing.Color.Blue
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(410, 294)
        Me.TabPage2.TabIndex = 30
        Me.TabPage2.Text = "Correo-e"
        '
        'Button10
        '
        Me.Button10.Enabled = False
        Me.Button10.ForeColor = System.Drawing.Color.Blue
        Me.Button10.Location = New System.Drawing.Point(184, 8)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(88, 40)
        Me.Button10.TabIndex = 41
        Me.Button10.Text = "Respuesta"
        '
        'Button11
        '
        Me.Button11.Enabled = False
        Me.Button11.ForeColor = System.Drawing.Color.Blue
        Me.Button11.Location = New System.Drawing.Point(96, 8)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(88, 40)
        Me.Button11.TabIndex = 40
        Me.Button11.Text = "Contraseña"
        '
        'Button12
        '
        Me.Button12.Enabled = False
        Me.Button12.ForeColor = System.Drawing.Color.Blue
        Me.Button12.Location = New System.Drawing.Point(8, 8)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(88, 40)
        Me.Button12.TabIndex = 39
        Me.Button12.Text = "ID de Usuario"
        '
        'TabControl5
        '
        Me.TabControl5.Controls.AddRange(New System.Windows.Forms.Control() {Me.TabPage17, Me.TabPage18, Me.TabPage19})
        Me.TabControl5.Location = New System.Drawing.Point(8, 188)
        Me.TabControl5.Name = "TabControl5"
        Me.TabControl5.SelectedIndex = 0
        Me.TabControl5.Size = New System.Drawing.Size(392, 96)
        Me.TabControl5.TabIndex = 38
        '
        'TabPage17
        '
        Me.TabPage17.Controls.AddRange(New System.Windows.Forms.Control() {Me.TextBox6})
        Me.TabPage17.Location = New System.Drawing.Point(4, 22)
        Me.TabPage17.Name = "TabPage17"
        Me.TabPage17.Size = New System.Drawing.Size(384, 70)
        Me.TabPage17.TabIndex = 0
        Me.TabPage17.Text = "Descripción"
        '
        'TextBox6
        '
        Me.TextBox6.AcceptsReturn = True
        Me.TextBox6.AutoSize = False
        Me.TextBox6.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.TextBox6.MaxLength = 255
        Me.TextBox6.Multiline = True
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox6.Size = New System.Drawing.Size(384, 72)
        Me.TextBox6.TabIndex = 36
        Me.TextBox6.Text = ""
        '
        'TabPage18
        '
        Me.TabPage18.Controls.AddRange(New System.Windows.Forms.Control() {Me.TextBox5})
        Me.TabPage18.Location = New System.Drawing.Point(4, 22)
        Me.TabPage18.Name = "TabPage18"
        Me.TabPage18.Size = New System.Drawing.Size(384, 70)
        Me.TabPage18.TabIndex = 1
        Me.TabPage18.Text = "Comentarios"
        '
        'TextBox5
        '
        Me.TextBox5.AcceptsReturn = True
        Me.TextBox5.AutoSize = False
        Me.TextBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.TextBox5.MaxLength = 255
        Me.TextBox5.Multiline = True
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox5.Size = New System.Drawing.Size(384, 72)
        Me.TextBox5.TabIndex = 37
        Me.TextBox5.Text = ""
        '
        'TabPage19
        '
        Me.TabPage19.Controls.AddRange(New System.Windows.Forms.Control() {Me.TextBox4})
        Me.TabPage19.Location = New System.Drawing.Point(4, 22)
        Me.TabPage19.Name = "TabPage19"
        Me.TabPage19.Size = New System.Drawing.Size(384, 70)
        Me.TabPage19.TabIndex = 2
        Me.TabPage19.Text = "Notas"
        '
        'TextBox4
        '
        Me.TextBox4.AcceptsReturn = True
        Me.TextBox4.AutoSize = False
        Me.TextBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.TextBox4.MaxLength = 255
        Me.TextBox4.Multiline = True
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox4.Size = New System.Drawing.Size(384, 72)
        Me.TextBox4.TabIndex = 38
        Me.TextBox4.Text = ""
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(304, 8)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(72, 16)
        Me.Label20.TabIndex = 34
        Me.Label20.Text = "Ver por tipo"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ComboBox2
        '
        Me.ComboBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.ComboBox2.Items.AddRange(New Object() {"TODAS", "PERSONAL", "FAMILIAR", "PRIVADO", "TRABAJO", "EMPLEO", "HOSTING", "OTROS"})
        Me.ComboBox2.Location = New System.Drawing.Point(288, 24)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(104, 21)
        Me.ComboBox2.TabIndex = 33
        Me.ComboBox2.Text = "Tipo"
        '
        'DataGrid3
        '
        Me.DataGrid3.AlternatingBackColor = System.Drawing.Color.White
        Me.DataGrid3.BackColor = System.Drawing.Color.White
        Me.DataGrid3.CaptionBackColor = System.Drawing.Color.DarkSlateBlue
        Me.DataGrid3.CaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.DataGrid3.CaptionForeColor = System.Drawing.Color.Lavender
        Me.DataGrid3.CaptionText = "Cuentas de Correo-e"
        Me.DataGrid3.DataMember = ""
        Me.DataGrid3.FlatMode = True
        Me.DataGrid3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.DataGrid3.ForeColor = System.Drawing.Color.Black
        Me.DataGrid3.GridLineColor = System.Drawing.Color.Wheat
        Me.DataGrid3.HeaderBackColor = System.Drawing.Color.CadetBlue
        Me.DataGrid3.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.DataGrid3.HeaderForeColor = System.Drawing.Color.Black
        Me.DataGrid3.LinkColor = System.Drawing.Color.DarkSlateBlue
        Me.DataGrid3.Location = New System.Drawing.Point(8, 56)
        Me.DataGrid3.Name = "DataGrid3"
        Me.DataGrid3.ParentRowsBackColor = System.Drawing.Color.Ivory
        Me.DataGrid3.ParentRowsForeColor = System.Drawing.Color.Black
        Me.DataGrid3.ReadOnly = True
        Me.DataGrid3.SelectionBackColor = System.Drawing.Color.Wheat
        Me.DataGrid3.SelectionForeColor = System.Drawing.Color.DarkSlateBlue
        Me.DataGrid3.Size = New System.Drawing.Size(392, 128)
        Me.DataGrid3.TabIndex = 0
        Me.DataGrid3.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle4})
        '
        'DataGridTableStyle4
        '
        Me.DataGridTableStyle4.AlternatingBackColor = System.Drawing.Color.Gainsboro
        Me.DataGridTableStyle4.BackColor = System.Drawing.Color.White
        Me.DataGridTableStyle4.DataGrid = Me.DataGrid3
        Me.DataGridTableStyle4.ForeColor = System.Drawing.Color.Black
        Me.DataGridTableStyle4.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridTextBoxColumn15, Me.DataGridTextBoxColumn18, Me.DataGridTextBoxColumn16, Me.DataGridTextBoxColumn17})
        Me.DataGridTableStyle4.GridLineColor = System.Drawing.Color.Wheat
        Me.DataGridTableStyle4.HeaderBackColor = System.Drawing.Color.Teal
        Me.DataGridTableStyle4.HeaderForeColor = System.Drawing.Color.White
        Me.DataGridTableStyle4.LinkColor = System.Drawing.Color.DarkSlateBlue
        Me.DataGridTableStyle4.MappingName = "correoe"
        Me.DataGridTableStyle4.ReadOnly = True
        Me.DataGridTableStyle4.SelectionBackColor = System.Drawing.Color.CadetBlue
        Me.DataGridTableStyle4.SelectionForeColor = System.Drawing.Color.White
        '
        'DataGridTextBoxColumn15
        '
        Me.DataGridTextBoxColumn15.Format = ""
        Me.DataGridTextBoxColumn15.FormatInfo = Nothing
        Me.DataGridTextBoxColumn15.HeaderText = "Nombre de la Cuenta"
        Me.DataGridTextBoxColumn15.MappingName = "Nombre_Cuenta"
        Me.DataGridTextBoxColumn15.ReadOnly = True
        Me.DataGridTextBoxColumn15.Width = 125
        '
        'DataGridTextBoxColumn18
        '
        Me.DataGridTextBoxColumn18.Format = ""
        Me.DataGridTextBoxColumn18.FormatInfo = Nothing
        Me.DataGridTextBoxColumn18.HeaderText = "E-mail"
        Me.DataGridTextBoxColumn18.MappingName = "email"
        Me.DataGridTextBoxColumn18.ReadOnly = True
        Me.DataGridTextBoxColumn18.Width = 125
        '
        'DataGridTextBoxColumn16
        '
        Me.DataGridTextBoxColumn16.Format = ""
        Me.DataGridTextBoxColumn16.FormatInfo = Nothing
        Me.DataGridTextBoxColumn16.HeaderText = "Uso"
        Me.DataGridTextBoxColumn16.MappingName = "Uso"
        Me.DataGridTextBoxColumn16.ReadOnly = True
        Me.DataGridTextBoxColumn16.Width = 75
        '
        'DataGridTextBoxColumn17
        '
        Me.DataGridTextBoxColumn17.Format = ""
        Me.DataGridTextBoxColumn17.FormatInfo = Nothing
        Me.DataGridTextBoxColumn17.HeaderText = "Fecha"
        Me.DataGridTextBoxColumn17.MappingName = "Fecha"
        Me.DataGridTextBoxColumn17.ReadOnly = True
        Me.DataGridTextBoxColumn17.Width = 95
        '
        'TabPage4
        '
        Me.TabPage4.AutoScroll = True
        Me.TabPage4.Controls.AddRange(New System.Windows.Forms.Control() {Me.Button20, Me.Button21, Me.TabControl4, Me.Label23, Me.ComboBox5, Me.DataGrid7})
        Me.TabPage4.ForeColor = System.Drawing.Color.Blue
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(410, 294)
        Me.TabPage4.TabIndex = 31
        Me.TabPage4.Text = "Sitios FTP"
        '
        'Button20
        '
        Me.Button20.Enabled = False
        Me.Button20.ForeColor = System.Drawing.Color.Blue
        Me.Button20.Location = New System.Drawing.Point(104, 8)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(88, 40)
        Me.Button20.TabIndex = 39
        Me.Button20.Text = "Contraseña"
        '
        'Button21
        '
        Me.Button21.Enabled = False
        Me.Button21.ForeColor = System.Drawing.Color.Blue
        Me.Button21.Location = New System.Drawing.Point(16, 8)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(88, 40)
        Me.Button21.TabIndex = 38
        Me.Button21.Text = "ID de Usuario"
        '
        'TabControl4
        '
        Me.TabControl4.Controls.AddRange(New System.Windows.Forms.Control() {Me.TabPage14, Me.TabPage15, Me.TabPage16})
        Me.TabControl4.Location = New System.Drawing.Point(8, 188)
        Me.TabControl4.Name = "TabControl4"
        Me.TabControl4.SelectedIndex = 0
        Me.TabControl4.Size = New System.Drawing.Size(392, 96)
        Me.TabControl4.TabIndex = 37
        '
        'TabPage14
        '
        Me.TabPage14.Controls.AddRange(New System.Windows.Forms.Control() {Me.TextBox18})
        Me.TabPage14.Location = New System.Drawing.Point(4, 22)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Size = New System.Drawing.Size(384, 70)
        Me.TabPage14.TabIndex = 0
        Me.TabPage14.Text = "Descripción"
        '
        'TextBox18
        '
        Me.TextBox18.AcceptsReturn = True
        Me.TextBox18.AutoSize = False
        Me.TextBox18.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.TextBox18.MaxLength = 255
        Me.TextBox18.Multiline = True
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.ReadOnly = True
        Me.TextBox18.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox18.Size = New System.Drawing.Size(384, 72)
        Me.TextBox18.TabIndex = 31
        Me.TextBox18.Text = ""
        '
        'TabPage15
        '
        Me.TabPage15.Controls.AddRange(New System.Windows.Forms.Control() {Me.TextBox17})
        Me.TabPage15.Location = New System.Drawing.Point(4, 22)
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.Size = New System.Drawing.Size(384, 70)
        Me.TabPage15.TabIndex = 1
        Me.TabPage15.Text = "Comentarios"
        '
        'TextBox17
        '
        Me.TextBox17.AcceptsReturn = True
        Me.TextBox17.AutoSize = False
        Me.TextBox17.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.TextBox17.MaxLength = 255
        Me.TextBox17.Multiline = True
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.ReadOnly = True
        Me.TextBox17.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox17.Size = New System.Drawing.Size(384, 72)
        Me.TextBox17.TabIndex = 32
        Me.TextBox17.Text = ""
        '
        'TabPage16
        '
        Me.TabPage16.Controls.AddRange(New System.Windows.Forms.Control() {Me.TextBox16})
        Me.TabPage16.Location = New System.Drawing.Point(4, 22)
        Me.TabPage16.Name = "TabPage16"
        Me.TabPage16.Size = New System.Drawing.Size(384, 70)
        Me.TabPage16.TabIndex = 2
        Me.TabPage16.Text = "Notas"
        '
        'TextBox16
        '
        Me.TextBox16.AcceptsReturn = True
        Me.TextBox16.AutoSize = False
        Me.TextBox16.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.TextBox16.MaxLength = 255
        Me.TextBox16.Multiline = True
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.ReadOnly = True
        Me.TextBox16.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox16.Size = New System.Drawing.Size(384, 72)
        Me.TextBox16.TabIndex = 33
        Me.TextBox16.Text = ""
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(280, 8)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(80, 16)
        Me.Label23.TabIndex = 36
        Me.Label23.Text = "Ver por Tema"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ComboBox5
        '
        Me.ComboBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.ComboBox5.Items.AddRange(New Object() {"TODOS", "ANTIVIRUS", "ARCHIVOS Y ESPEJOS", "CORPORATIVA", "GUBERNAMENTAL", "HARDWARE", "JUEGOS", "MIS SITIOS", "OCIO ", "ORGANIZACIONES", "SERVICIOS On-Line", "SOFTWARE", "TRABAJO", "OTROS"})
        Me.ComboBox5.Location = New System.Drawing.Point(248, 24)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(144, 21)
        Me.ComboBox5.TabIndex = 35
        Me.ComboBox5.Text = "Tema"
        '
        'DataGrid7
        '
        Me.DataGrid7.AlternatingBackColor = System.Drawing.Color.Lavender
        Me.DataGrid7.BackColor = System.Drawing.Color.White
        Me.DataGrid7.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.DataGrid7.CaptionBackColor = System.Drawing.Color.Silver
        Me.DataGrid7.CaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.DataGrid7.CaptionForeColor = System.Drawing.Color.Black
        Me.DataGrid7.CaptionText = "Cuentas FTP"
        Me.DataGrid7.DataMember = ""
        Me.DataGrid7.FlatMode = True
        Me.DataGrid7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.DataGrid7.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.DataGrid7.GridLineColor = System.Drawing.Color.DarkGray
        Me.DataGrid7.HeaderBackColor = System.Drawing.Color.DarkGreen
        Me.DataGrid7.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.DataGrid7.HeaderForeColor = System.Drawing.Color.White
        Me.DataGrid7.LinkColor = System.Drawing.Color.DarkGreen
        Me.DataGrid7.Location = New System.Drawing.Point(8, 56)
        Me.DataGrid7.Name = "DataGrid7"
        Me.DataGrid7.ParentRowsBackColor = System.Drawing.Color.Gainsboro
        Me.DataGrid7.ParentRowsForeColor = System.Drawing.Color.Black
        Me.DataGrid7.ReadOnly = True
        Me.DataGrid7.SelectionBackColor = System.Drawing.Color.DarkSeaGreen
        Me.DataGrid7.SelectionForeColor = System.Drawing.Color.Black
        Me.DataGrid7.Size = New System.Drawing.Size(392, 128)
        Me.DataGrid7.TabIndex = 0
        Me.DataGrid7.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle6})
        '
        'DataGridTableStyle6
        '
        Me.DataGridTableStyle6.AlternatingBackColor = System.Drawing.Color.Lavender
        Me.DataGridTableStyle6.BackColor = System.Drawing.Color.White
        Me.DataGridTableStyle6.DataGrid = Me.DataGrid7
        Me.DataGridTableStyle6.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.DataGridTableStyle6.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridTextBoxColumn19, Me.DataGridTextBoxColumn20, Me.DataGridBoolColumn1, Me.DataGridTextBoxColumn24, Me.DataGridTextBoxColumn25})
        Me.DataGridTableStyle6.GridLineColor = System.Drawing.Color.DarkGray
        Me.DataGridTableStyle6.HeaderBackColor = System.Drawing.Color.DarkGreen
        Me.DataGridTableStyle6.HeaderForeColor = System.Drawing.Color.White
        Me.DataGridTableStyle6.LinkColor = System.Drawing.Color.DarkGreen
        Me.DataGridTableStyle6.MappingName = "FTP"
        Me.DataGridTableStyle6.ReadOnly = True
        Me.DataGridTableStyle6.SelectionBackColor = System.Drawing.Color.DarkSeaGreen
        Me.DataGridTableStyle6.SelectionForeColor = System.Drawing.Color.Black
        '
        'DataGridTextBoxColumn19
        '
        Me.DataGridTextBoxColumn19.Format = ""
        Me.DataGridTextBoxColumn19.FormatInfo = Nothing
        Me.DataGridTextBoxColumn19.HeaderText = "Nombre de la Cuenta"
        Me.DataGridTextBoxColumn19.MappingName = "Nombre_Cuenta"
        Me.DataGridTextBoxColumn19.ReadOnly = True
        Me.DataGridTextBoxColumn19.Width = 125
        '
        'DataGridTextBoxColumn20
        '
        Me.DataGridTextBoxColumn20.Format = ""
        Me.DataGridTextBoxColumn20.FormatInfo = Nothing
        Me.DataGridTextBoxColumn20.HeaderText = "Nombre del Host"
        Me.DataGridTextBoxColumn20.MappingName = "Nombre_host"
        Me.DataGridTextBoxColumn20.ReadOnly = True
        Me.DataGridTextBoxColumn20.Width = 125
        '
        'DataGridBoolColumn1
        '
        Me.DataGridBoolColumn1.FalseValue = False
        Me.DataGridBoolColumn1.HeaderText = "Anónimo"
        Me.DataGridBoolColumn1.MappingName = "Anonimo"
        Me.DataGridBoolColumn1.NullValue = "No"
        Me.DataGridBoolColumn1.ReadOnly = True
        Me.DataGridBoolColumn1.TrueValue = True
        Me.DataGridBoolColumn1.Width = 50
        '
        'DataGridTextBoxColumn24
        '
        Me.DataGridTextBoxColumn24.Format = ""
        Me.DataGridTextBoxColumn24.FormatInfo = Nothing
        Me.DataGridTextBoxColumn24.HeaderText = "Tema"
        Me.DataGridTextBoxColumn24.MappingName = "Tema"
        Me.DataGridTextBoxColumn24.ReadOnly = True
        Me.DataGridTextBoxColumn24.Width = 130
        '
        'DataGridTextBoxColumn25
        '
        Me.DataGridTextBoxColumn25.Format = ""
        Me.DataGridTextBoxColumn25.FormatInfo = Nothing
        Me.DataGridTextBoxColumn25.HeaderText = "Fecha"
        Me.DataGridTextBoxColumn25.MappingName = "Fecha"
        Me.DataGridTextBoxColumn25.ReadOnly = True
        Me.DataGridTextBoxColumn25.Width = 95
        '
        'TabPage7
        '
        Me.TabPage7.Controls.AddRange(New System.Windows.Forms.Control() {Me.Button1, Me.Button2, Me.ComboBox3, Me.Label21, Me.TabControl2, Me.DataGrid6})
        Me.TabPage7.ForeColor = System.Drawing.Color.Blue
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(410, 294)
        Me.TabPage7.TabIndex = 33
        Me.TabPage7.Text = "Noticias"
        '
        'Button1
        '
        Me.Button1.Enabled = False
        Me.Button1.Location = New System.Drawing.Point(104, 8)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(88, 40)
        Me.Button1.TabIndex = 40
        Me.Button1.Text = "Contraseña"
        '
        'Button2
        '
        Me.Button2.Enabled = False
        Me.Button2.Location = New System.Drawing.Point(16, 8)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(88, 40)
        Me.Button2.TabIndex = 39
        Me.Button2.Text = "ID de Usuario"
        '
        'ComboBox3
        '
        Me.ComboBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.ComboBox3.Items.AddRange(New Object() {"TODOS", "AFICIÓN", "ASOCIACIÓN", "CIENCIAS", "CULTURA", "EMPRESA", "ECONOMÍA", "EMPLEO", "EDUCACIÓN", "GENERAL", "HOSTING", "INSTITUCIÓN", "INFORMÁTICA", "INTERNET", "OCIO", "ONG", "POLÍTICA", "TECNOLOGÍA", "OTRAS"})
        Me.ComboBox3.Location = New System.Drawing.Point(288, 24)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(104, 21)
        Me.ComboBox3.TabIndex = 38
        Me.ComboBox3.Text = "Temas"
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(296, 8)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(80, 16)
        Me.Label21.TabIndex = 37
        Me.Label21.Text = "Ver por Tema"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabControl2
        '
        Me.TabControl2.Controls.AddRange(New System.Windows.Forms.Control() {Me.TabPage8, Me.TabPage9, Me.TabPage10})
        Me.TabControl2.HotTrack = True
        Me.TabControl2.Location = New System.Drawing.Point(8, 188)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(392, 96)
        Me.TabControl2.TabIndex = 1
        '
        'TabPage8
        '
        Me.TabPage8.Controls.AddRange(New System.Windows.Forms.Control() {Me.TextBox19})
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(384, 70)
        Me.TabPage8.TabIndex = 0
        Me.TabPage8.Text = "Descripción"
        Me.TabPage8.Visible = False
        '
        'TextBox19
        '
        Me.TextBox19.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.TextBox19.MaxLength = 255
        Me.TextBox19.Multiline = True
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.ReadOnly = True
        Me.TextBox19.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox19.Size = New System.Drawing.Size(384, 72)
        Me.TextBox19.TabIndex = 1
        Me.TextBox19.Text = ""
        '
        'TabPage9
        '
        Me.TabPage9.Controls.AddRange(New System.Windows.Forms.Control() {Me.TextBox20})
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(384, 70)
        Me.TabPage9.TabIndex = 1
        Me.TabPage9.Text = "Comentarios"
        Me.TabPage9.Visible = False
        '
        'TextBox20
        '
        Me.TextBox20.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.TextBox20.MaxLength = 255
        Me.TextBox20.Multiline = True
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.ReadOnly = True
        Me.TextBox20.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox20.Size = New System.Drawing.Size(384, 72)
        Me.TextBox20.TabIndex = 1
        Me.TextBox20.Text = ""
        '
        'TabPage10
        '
        Me.TabPage10.Controls.AddRange(New System.Windows.Forms.Control() {Me.TextBox21})
        Me.TabPage10.Location = New System.Drawing.Point(4, 22)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Size = New System.Drawing.Size(384, 70)
        Me.TabPage10.TabIndex = 3
        Me.TabPage10.Text = "Notas"
        Me.TabPage10.Visible = False
        '
        'TextBox21
        '
        Me.TextBox21.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.TextBox21.MaxLength = 255
        Me.TextBox21.Multiline = True
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.ReadOnly = True
        Me.TextBox21.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox21.Size = New System.Drawing.Size(384, 72)
        Me.TextBox21.TabIndex = 1
        Me.TextBox21.Text = ""
        '
        'DataGrid6
        '
        Me.DataGrid6.AlternatingBackColor = System.Drawing.Color.WhiteSmoke
        Me.DataGrid6.BackColor = System.Drawing.Color.Gainsboro
        Me.DataGrid6.BackgroundColor = System.Drawing.Color.DarkGray
        Me.DataGrid6.CaptionBackColor = System.Drawing.Color.DarkKhaki
        Me.DataGrid6.CaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.DataGrid6.CaptionForeColor = System.Drawing.Color.Black
        Me.DataGrid6.CaptionText = "Cuentas de Noticias"
        Me.DataGrid6.DataMember = ""
        Me.DataGrid6.FlatMode = True
        Me.DataGrid6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.DataGrid6.ForeColor = System.Drawing.Color.Black
        Me.DataGrid6.GridLineColor = System.Drawing.Color.Silver
        Me.DataGrid6.HeaderBackColor = System.Drawing.Color.Black
        Me.DataGrid6.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.DataGrid6.HeaderForeColor = System.Drawing.Color.White
        Me.DataGrid6.LinkColor = System.Drawing.Color.DarkSlateBlue
        Me.DataGrid6.Location = New System.Drawing.Point(8, 56)
        Me.DataGrid6.Name = "DataGrid6"
        Me.DataGrid6.ParentRowsBackColor = System.Drawing.Color.LightGray
        Me.DataGrid6.ParentRowsForeColor = System.Drawing.Color.Black
        Me.DataGrid6.ReadOnly = True
        Me.DataGrid6.SelectionBackColor = System.Drawing.Color.Firebrick
        Me.DataGrid6.SelectionForeColor = System.Drawing.Color.White
        Me.DataGrid6.Size = New System.Drawing.Size(392, 128)
        Me.DataGrid6.TabIndex = 0
        Me.DataGrid6.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle8})
        '
        'DataGridTableStyle8
        '
        Me.DataGridTableStyle8.AlternatingBackColor = System.Drawing.Color.WhiteSmoke
        Me.DataGridTableStyle8.BackColor = System.Drawing.Color.Gainsboro
        Me.DataGridTableStyle8.DataGrid = Me.DataGrid6
        Me.DataGridTableStyle8.ForeColor = System.Drawing.Color.Black
        Me.DataGridTableStyle8.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridTextBoxColumn28, Me.DataGridTextBoxColumn29, Me.DataGridTextBoxColumn30, Me.DataGridTextBoxColumn31})
        Me.DataGridTableStyle8.GridLineColor = System.Drawing.Color.Silver
        Me.DataGridTableStyle8.HeaderBackColor = System.Drawing.Color.Black
        Me.DataGridTableStyle8.HeaderForeColor = System.Drawing.Color.White
        Me.DataGridTableStyle8.LinkColor = System.Drawing.Color.DarkSlateBlue
        Me.DataGridTableStyle8.MappingName = "Noticias"
        Me.DataGridTableStyle8.ReadOnly = True
        Me.DataGridTableStyle8.SelectionBackColor = System.Drawing.Color.Firebrick
        Me.DataGridTableStyle8.SelectionForeColor = System.Drawing.Color.White
        '
        'DataGridTextBoxColumn28
        '
        Me.DataGridTextBoxColumn28.Format = ""
        Me.DataGridTextBoxColumn28.FormatInfo = Nothing
        Me.DataGridTextBoxColumn28.HeaderText = "Nombre de Cuenta"
        Me.DataGridTextBoxColumn28.MappingName = "Nombre_cuenta"
        Me.DataGridTextBoxColumn28.ReadOnly = True
        Me.DataGridTextBoxColumn28.Width = 125
        '
        'DataGridTextBoxColumn29
        '
        Me.DataGridTextBoxColumn29.Format = ""
        Me.DataGridTextBoxColumn29.FormatInfo = Nothing
        Me.DataGridTextBoxColumn29.HeaderText = "E-mail"
        Me.DataGridTextBoxColumn29.MappingName = "email"
        Me.DataGridTextBoxColumn29.ReadOnly = True
        Me.DataGridTextBoxColumn29.Width = 125
        '
        'DataGridTextBoxColumn30
        '
        Me.DataGridTextBoxColumn30.Format = ""
        Me.DataGridTextBoxColumn30.FormatInfo = Nothing
        Me.DataGridTextBoxColumn30.HeaderText = "Tema"
        Me.DataGridTextBoxColumn30.MappingName = "Tema"
        Me.DataGridTextBoxColumn30.ReadOnly = True
        Me.DataGridTextBoxColumn30.Width = 85
        '
        'DataGridTextBoxColumn31
        '
        Me.DataGridTextBoxColumn31.Format = ""
        Me.DataGridTextBoxColumn31.FormatInfo = Nothing
        Me.DataGridTextBoxColumn31.HeaderText = "Fecha"
        Me.DataGridTextBoxColumn31.MappingName = "Fecha"
        Me.DataGridTextBoxColumn31.ReadOnly = True
        Me.DataGridTextBoxColumn31.Width = 95
        '
        'TabPage6
        '
        Me.TabPage6.Controls.AddRange(New System.Windows.Forms.Control() {Me.Button3, Me.Button16, Me.Button17, Me.Button18, Me.TabControl3, Me.DataGrid4})
        Me.TabPage6.ForeColor = System.Drawing.Color.Blue
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(410, 294)
        Me.TabPage6.TabIndex = 32
        Me.TabPage6.Text = "Programas"
        '
        'Button3
        '
        Me.Button3.Enabled = False
        Me.Button3.ForeColor = System.Drawing.Color.Blue
        Me.Button3.Location = New System.Drawing.Point(104, 8)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(104, 40)
        Me.Button3.TabIndex = 43
        Me.Button3.Text = "Contraseña de entrada"
        '
        'Button16
        '
        Me.Button16.Enabled = False
        Me.Button16.ForeColor = System.Drawing.Color.Blue
        Me.Button16.Location = New System.Drawing.Point(208, 8)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(96, 40)
        Me.Button16.TabIndex = 42
        Me.Button16.Text = "Contraseña de Opciones"
        '
        'Button17
        '
        Me.Button17.Enabled = False
        Me.Button17.ForeColor = System.Drawing.Color.Blue
        Me.Button17.Location = New System.Drawing.Point(304, 8)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(96, 40)
        Me.Button17.TabIndex = 41
        Me.Button17.Text = "Contraseña de Registro"
        '
        'Button18
        '
        Me.Button18.Enabled = False
        Me.Button18.ForeColor = System.Drawing.Color.Blue
        Me.Button18.Location = New System.Drawing.Point(8, 8)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(96, 40)
        Me.Button18.TabIndex = 40
        Me.Button18.Text = "ID de Usuario"
        '
        'TabControl3
        '
        Me.TabControl3.Controls.AddRange(New System.Windows.Forms.Control() {Me.TabPage11, Me.TabPage12, Me.TabPage13})
        Me.TabControl3.Location = New System.Drawing.Point(8, 188)
        Me.TabControl3.Name = "TabControl3"
        Me.TabControl3.SelectedIndex = 0
        Me.TabControl3.Size = New System.Drawing.Size(392, 96)
        Me.TabControl3.TabIndex = 39
        '
        'TabPage11
        '
        Me.TabPage11.Controls.AddRange(New System.Windows.Forms.Control() {Me.TextBox15})
        Me.TabPage11.Location = New System.Drawing.Point(4, 22)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Size = New System.Drawing.Size(384, 70)
        Me.TabPage11.TabIndex = 0
        Me.TabPage11.Text = "Descripción"
        '
        'TextBox15
        '
        Me.TextBox15.AcceptsReturn = True
        Me.TextBox15.AutoSize = False
        Me.TextBox15.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.TextBox15.MaxLength = 255
        Me.TextBox15.Multiline = True
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.ReadOnly = True
        Me.TextBox15.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox15.Size = New System.Drawing.Size(384, 72)
        Me.TextBox15.TabIndex = 37
        Me.TextBox15.Text = ""
        '
        'TabPage12
        '
        Me.TabPage12.Controls.AddRange(New System.Windows.Forms.Control() {Me.TextBox14})
        Me.TabPage12.Location = New System.Drawing.Point(4, 22)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Size = New System.Drawing.Size(384, 70)
        Me.TabPage12.TabIndex = 1
        Me.TabPage12.Text = "Comentarios"
        '
        'TextBox14
        '
        Me.TextBox14.AcceptsReturn = True
        Me.TextBox14.AutoSize = False
        Me.TextBox14.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.TextBox14.MaxLength = 255
        Me.TextBox14.Multiline = True
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.ReadOnly = True
        Me.TextBox14.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox14.Size = New System.Drawing.Size(384, 72)
        Me.TextBox14.TabIndex = 38
        Me.TextBox14.Text = ""
        '
        'TabPage13
        '
        Me.TabPage13.Controls.AddRange(New System.Windows.Forms.Control() {Me.TextBox13})
        Me.TabPage13.Location = New System.Drawing.Point(4, 22)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Size = New System.Drawing.Size(384, 70)
        Me.TabPage13.TabIndex = 2
        Me.TabPage13.Text = "Notas"
        '
        'TextBox13
        '
        Me.TextBox13.AcceptsReturn = True
        Me.TextBox13.AutoSize = False
        Me.TextBox13.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.TextBox13.MaxLength = 255
        Me.TextBox13.Multiline = True
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.ReadOnly = True
        Me.TextBox13.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox13.Size = New System.Drawing.Size(384, 72)
        Me.TextBox13.TabIndex = 39
        Me.TextBox13.Text = ""
        '
        'DataGrid4
        '
        Me.DataGrid4.AlternatingBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGrid4.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.DataGrid4.CaptionText = "Información de Programas"
        Me.DataGrid4.DataMember = ""
        Me.DataGrid4.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGrid4.Location = New System.Drawing.Point(8, 56)
        Me.DataGrid4.Name = "DataGrid4"
        Me.DataGrid4.ReadOnly = True
        Me.DataGrid4.Size = New System.Drawing.Size(392, 128)
        Me.DataGrid4.TabIndex = 0
        Me.DataGrid4.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle7})
        '
        'DataGridTableStyle7
        '
        Me.DataGridTableStyle7.AlternatingBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridTableStyle7.DataGrid = Me.DataGrid4
        Me.DataGridTableStyle7.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridTextBoxColumn26, Me.DataGridTextBoxColumn27})
        Me.DataGridTableStyle7.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridTableStyle7.MappingName = "Programas"
        Me.DataGridTableStyle7.ReadOnly = True
        '
        'DataGridTextBoxColumn26
        '
        Me.DataGridTextBoxColumn26.Format = ""
        Me.DataGridTextBoxColumn26.FormatInfo = Nothing
        Me.DataGridTextBoxColumn26.HeaderText = "Nombre del Programa"
        Me.DataGridTextBoxColumn26.MappingName = "Nombre_programa"
        Me.DataGridTextBoxColumn26.ReadOnly = True
        Me.DataGridTextBoxColumn26.Width = 125
        '
        'DataGridTextBoxColumn27
        '
        Me.DataGridTextBoxColumn27.Format = ""
        Me.DataGridTextBoxColumn27.FormatInfo = Nothing
        Me.DataGridTextBoxColumn27.HeaderText = "Fecha de Registro"
        Me.DataGridTextBoxColumn27.MappingName = "Fecha_Registro"
        Me.DataGridTextBoxColumn27.ReadOnly = True
        Me.DataGridTextBoxColumn27.Width = 110
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 0
        Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem2, Me.MenuItem3, Me.MenuItem4, Me.MenuItem10, Me.MenuItem11})
        Me.MenuItem1.Text = "Registro"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 0
        Me.MenuItem2.Text = "Agregar"
        '
        'MenuItem3
        '
        Me.MenuItem3.Index = 1
        Me.MenuItem3.Text = "Modificar"
        '
        'MenuItem4
        '
        Me.MenuItem4.Index = 2
        Me.MenuItem4.Text = "Propiedades"
        '
        'MenuItem10
        '
        Me.MenuItem10.Index = 3
        Me.MenuItem10.Text = "-"
        '
        'MenuItem11
        '
        Me.MenuItem11.Index = 4
        Me.MenuItem11.Text = "Borrar"
        '
        'MenuItem6
        '
        Me.MenuItem6.Index = 2
        Me.MenuItem6.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem7, Me.MenuItem8})
        Me.MenuItem6.Text = "Programa"
        '
        'MenuItem7
        '
        Me.MenuItem7.Index = 0
        Me.MenuItem7.Text = "Configuración"
        '
        'MenuItem8
        '
        Me.MenuItem8.Index = 1
        Me.MenuItem8.Text = "Salir"
        '
        'MenuItem5
        '
        Me.MenuItem5.Index = 3
        Me.MenuItem5.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem14, Me.MenuItem13})
        Me.MenuItem5.Text = "Ayuda"
        '
        'MenuItem14
        '
        Me.MenuItem14.Index = 0
        Me.MenuItem14.Shortcut = System.Windows.Forms.Shortcut.F1
        Me.MenuItem14.Text = "Funcionamiento"
        '
        'MenuItem13
        '
        Me.MenuItem13.Index = 1
        Me.MenuItem13.Text = "Acerca de..."
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1, Me.MenuItem9, Me.MenuItem6, Me.MenuItem5})
        '
        'MenuItem9
        '
        Me.MenuItem9.Index = 1
        Me.MenuItem9.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem12})
        Me.MenuItem9.Text = "Tablas"
        '
        'MenuItem12
        '
        Me.MenuItem12.Index = 0
        Me.MenuItem12.Text = "Refrescar"
        '
        'OleDbConnection1
        '
        Me.OleDbConnection1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Password=""""" & _
        ";User ID=Admin;Data Source=D:\Valrito_Mis documentos\Proyectos de Visual Studio\A" & _
        "gendaSecreta\AgendaSecreta\AS.mdb;Mode=ReadWrite|Share Deny None;Extended Proper" & _
        "ties="""";Jet OLEDB:System database="""";Jet OLEDB:Registry Path="""";Jet OLEDB:D" & _
        "atabase Password="""";Jet OLEDB:Engine Type=5;Jet OLEDB:Database Locking Mode=1;" & _
        "Jet OLEDB:Global Partial Bulk Ops=2;Jet OLEDB:Global Bulk Transactions=1;Jet OLE" & _
        "DB:New Database Password="""";Jet OLEDB:Create System Database=False;Jet OLEDB:En" & _
        "crypt Database=False;Jet OLEDB:Don't Copy Locale on Compact=False;Jet OLEDB:Comp" & _
        "act Without Replica Repair=False;Jet OLEDB:SFP=False"
        '
        'HelpProvider1
        '
        Me.HelpProvider1.HelpNamespace = "./index.html"
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(418, 323)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.TabControl1})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.HelpProvider1.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.Index)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Menu = Me.MainMenu1
        Me.Name = "Form1"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.Text = "Agenda Secreta"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabControl8.ResumeLayout(False)
        Me.TabPage26.ResumeLayout(False)
        Me.TabPage27.ResumeLayout(False)
        Me.TabPage28.ResumeLayout(False)
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.TabControl6.ResumeLayout(False)
        Me.TabPage20.ResumeLayout(False)
        Me.TabPage21.ResumeLayout(False)
        Me.TabPage22.ResumeLayout(False)
        CType(Me.DataGrid2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabControl7.ResumeLayout(False)
        Me.TabPage23.ResumeLayout(False)
        Me.TabPage24.ResumeLayout(False)
        Me.TabPage25.ResumeLayout(False)
        CType(Me.DataGrid5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabControl5.ResumeLayout(False)
        Me.TabPage17.ResumeLayout(False)
        Me.TabPage18.ResumeLayout(False)
        Me.TabPage19.ResumeLayout(False)
        CType(Me.DataGrid3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabControl4.ResumeLayout(False)
        Me.TabPage14.ResumeLayout(False)
        Me.TabPage15.ResumeLayout(False)
        Me.TabPage16.ResumeLayout(False)
        CType(Me.DataGrid7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage7.ResumeLayout(False)
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage10.ResumeLayout(False)
        CType(Me.DataGrid6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.TabControl3.ResumeLayout(False)
        Me.TabPage11.ResumeLayout(False)
        Me.TabPage12.ResumeLayout(False)
        Me.TabPage13.ResumeLayout(False)
        CType(Me.DataGrid4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
