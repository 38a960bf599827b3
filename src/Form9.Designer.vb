Partial Class Form9
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Puede modificarse utilizando el Diseñador de Windows Forms.
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.TextBox18 = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.TextBox19 = New System.Windows.Forms.TextBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.ComboBox6 = New System.Windows.Forms.ComboBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.ComboBox4 = New System.Windows.Forms.ComboBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.CheckBox5 = New System.Windows.Forms.CheckBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.ComboBox5 = New System.Windows.Forms.ComboBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.CheckBox6 = New System.Windows.Forms.CheckBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.Label16 = New System.Windows.Forms.Label
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.TextBox17 = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.AddRange(New System.Windows.Forms.Control() {Me.TabPage1, Me.TabPage2, Me.TabPage3})
        Me.TabControl1.Location = New System.Drawing.Point(8, 8)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Size = New System.Drawing.Size(464, 344)
        Me.TabControl1.TabIndex = 0
        Me.TabControl1.SelectedIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.AddRange(New System.Windows.Forms.Control() {Me.GroupBox1, Me.Label6, Me.TextBox4, Me.PictureBox1, Me.Label32, Me.Label7, Me.TextBox18, Me.Label8, Me.TextBox19})
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(456, 318)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Nombre"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label2, Me.TextBox1, Me.Label3, Me.TextBox2, Me.Label4, Me.TextBox3, Me.Label5, Me.ComboBox1, Me.Label1})
        Me.GroupBox1.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(440, 128)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.Text = "Nombre"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 16)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Nombre:"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(120, 16)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(304, 20)
        Me.TextBox1.TabIndex = 1
        Me.TextBox1.Text = ""
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(8, 46)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 16)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Apellidos:"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(120, 42)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(304, 20)
        Me.TextBox2.TabIndex = 3
        Me.TextBox2.Text = ""
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(8, 72)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 16)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Mostrar:"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(120, 68)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(304, 20)
        Me.TextBox3.TabIndex = 5
        Me.TextBox3.Text = ""
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(8, 98)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 16)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Formato:"
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Location = New System.Drawing.Point(120, 94)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox1.TabIndex = 7
        Me.ComboBox1.Items.AddRange(New Object() {"Desconocido", "HTML", "Texto sin formato"})
        Me.ComboBox1.SelectedIndex = 0
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(120, 98)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(160, 16)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = ""
        Me.Label1.Visible = False
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(16, 156)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(104, 16)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "Correo-e:"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(128, 152)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(296, 20)
        Me.TextBox4.TabIndex = 2
        Me.TextBox4.Text = ""
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Red
        Me.PictureBox1.Location = New System.Drawing.Point(432, 152)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(8, 20)
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(16, 180)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(424, 16)
        Me.Label32.TabIndex = 3
        Me.Label32.Text = "Los campos con solapa roja deben ser completados."
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(16, 208)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(104, 16)
        Me.Label7.TabIndex = 4
        Me.Label7.Text = "Web:"
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(128, 204)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(296, 20)
        Me.TextBox18.TabIndex = 5
        Me.TextBox18.Text = ""
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(16, 236)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(104, 16)
        Me.Label8.TabIndex = 6
        Me.Label8.Text = "Notas:"
        '
        'TextBox19
        '
        Me.TextBox19.AcceptsReturn = True
        Me.TextBox19.Location = New System.Drawing.Point(128, 232)
        Me.TextBox19.Multiline = True
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox19.Size = New System.Drawing.Size(296, 72)
        Me.TextBox19.TabIndex = 7
        Me.TextBox19.Text = ""
        '
        'TabPage2
        '
        Me.TabPage2.Controls.AddRange(New System.Windows.Forms.Control() {Me.GroupBox2})
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(456, 318)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Teléfonos"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.AddRange(New System.Windows.Forms.Control() {Me.CheckBox1, Me.PictureBox2, Me.Label36, Me.Label15, Me.Label34, Me.Label10, Me.TextBox5, Me.ComboBox6, Me.Label9, Me.CheckBox2, Me.Label27, Me.Label11, Me.TextBox6, Me.ComboBox2, Me.Label18, Me.CheckBox3, Me.Label28, Me.Label12, Me.TextBox7, Me.ComboBox3, Me.Label24, Me.CheckBox4, Me.Label29, Me.Label13, Me.TextBox8, Me.ComboBox4, Me.Label25, Me.CheckBox5, Me.Label30, Me.Label14, Me.TextBox9, Me.ComboBox5, Me.Label26, Me.CheckBox6, Me.Label31})
        Me.GroupBox2.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(440, 300)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.Text = "Teléfonos"
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(8, 16)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(272, 20)
        Me.CheckBox1.TabIndex = 0
        Me.CheckBox1.Text = "El mismo prefijo para todos los teléfonos"
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Blue
        Me.PictureBox2.Location = New System.Drawing.Point(288, 18)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(8, 16)
        Me.PictureBox2.Visible = False
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(300, 18)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(132, 16)
        Me.Label36.TabIndex = 1
        Me.Label36.Text = "Mismo prefijo"
        Me.Label36.Visible = False
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(72, 44)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(112, 16)
        Me.Label15.TabIndex = 2
        Me.Label15.Text = "Teléfono"
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(212, 44)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(156, 16)
        Me.Label34.TabIndex = 3
        Me.Label34.Text = "Prefijo del país"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(8, 72)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(60, 16)
        Me.Label10.TabIndex = 4
        Me.Label10.Text = "Trabajo:"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(72, 68)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(112, 20)
        Me.TextBox5.TabIndex = 5
        Me.TextBox5.Text = ""
        '
        'ComboBox6
        '
        Me.ComboBox6.Location = New System.Drawing.Point(212, 68)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(156, 21)
        Me.ComboBox6.TabIndex = 6
        Me.ComboBox6.Text = "Prefijo del país"
        Me.ComboBox6.Visible = False
        Me.ComboBox6.Items.AddRange(New Object() {"ALASKA", "ALBANIA", "ALEMANIA", "ANDORRA", "ANGOLA", "ANGUILLA", "ANTIGUA Y BARBUDA", "ANTILLAS HOLANDESAS", "ARABIA SAUDÍ", "ARGELIA", "ARGENTINA", "ARMENIA", "ARUBA", "ASCENSIÓN", "AUSTRALIA", "AUSTRALIA (Terr. Ext.)", "AZERBAIYÁN", "BAHAMAS", "BAHREIN", "BANGLADESH", "BARBADOS", "BÉLGICA", "BELIZE", "BENIN", "BERMUDAS", "BHUTAN", "BIELORRUSIA", "BOLIVIA", "BOSNIA", "BOTSWANA", "BRASIL", "BRUNEI", "BULGARIA", "BURKINA FASO", "BURUNDI", "CABO VERDE", "CAIMANES", "CAMBOYA", "CAMERÚN", "CANADÁ", "CETROAFRICANA Rep.", "CHAD", "CHEQUIA", "CHILE", "CHINA", "CHIPRE", "COLOMBIA", "COMORES", "CONGO, Rep.", "CONGO, R.D.", "COOK(ISLAS)", "COREA, R.P.D", "COREA, Rep.", "COSTA DE MARFIL", "COSTA RICA", "CROACIA", "CUBA", "DIEGO GARCÍA", "DINAMARCA", "DOMINICA", "DOMINICANA Rep.", "ECUADOR", "EGIPTO", "EL SALVADOR", "EMIRATOS ÁRABES", "ERITREA", "ESLOVAQUIA", "ESLOVENIA", "ESPAÑA", "EE.UU", "ESTONIA", "ETIOPÍA", "FEROE(ISLAS)", "FIYI", "FILIPINAS", "FINLANDIA", "FRANCIA", "GABÓN", "GAMBIA", "GEORGIA", "GHANA", "GIBRALTAR", "GRANADA", "GRECIA", "GROENLANDIA", "GUADALUPE", "GUAM", "GUATEMALA", "GUYANA", "GUAYANA FRANCESA", "GUINEA BISSAU", "GUINEA ECUATORIAL", "GUINEA Rep.", "HAITÍ", "HAWAI", "HONDURAS", "HONG KONG", "HUNGRÍA", "INDIA", "INDONESIA", "IRÁN", "IRAQ", "IRLANDA", "ISLANDIA", "ISRAEL", "ITALIA", "JAMAICA", "JAPÓN", "JORDANIA", "KAZAJSTÁN", "KENIA", "KIRIBATI", "KIRGUIZISTÁN", "KUWAIT", "LAOS", "LESHOTO", "LETONIA", "LÍBANO", "LIBERIA", "LIBIA", "LIECHTENSTEIN", "LITUANIA", "LUXEMBURGO", "MACAO", "MACEDONIA", "MADAGASCAR", "MALASIA", "MALAWI", "MALDIVAS", "MALI", "MALTA", "MALVINAS", "MARIANAS(ISLAS)", "MARRUECOS", "MARSHAL(ISLAS)", "MARTINICA", "MAURICIO", "MAURITANIA", "MAYOTTE", "MÉXICO", "MICRONESIA", "MOLDAVIA", "MÓNACO", "MONGOLIA", "MONSERRAT", "MOZAMBIQUE", "MYANMAR", "NAMIBIA", "NAURU", "NEPAL", "NICARAGUA", "NIGER", "NIGERIA", "NIUE", "NORUEGA", "NUEVA CALEDONIA", "NUEVA ZELANDA", "OMÁN", "PAÍSES BAJOS", "PALESTINA", "PAKISTÁN", "PALAU", "PANAMÁ", "PAPÚA NUEVA GUINEA", "PARAGUAY", "PERÚ", "POLINESIA FRANCESA", "POLONIA", "PORTUGAL", "PUERTO RICO", "QATAR", "REINO UNIDO", "REUNIÓN", "RUANDA", "RUMANÍA", "RUSIA", "SALOMÓN(ISLAS)", "SAMOA AMERICANA", "SAMOA OCCIDENTAL", "SAN CRISTOBAL Y NEVIS", "SAN MARINO", "SAN PEDRO Y MIQUELÓN", "SAN VICENTE Y GRANADINAS", "SANTA ELENA", "SANTA LUCÍA", "SANTO TOMÉ Y PRÍNCIPE", "SENEGAL", "SEYCHELLES(ISLAS)", "SIERRA LEONA", "SINGAPUR", "SIRIA", "SOMALIA", "SRI-LANKA", "SUDÁFRICA", "SUDÁN", "SUECIA", "SUIZA", "SURINÁM", "SWAZILANDIA", "TADJIKISTAN", "TAILANDIA", "TAIWAN", "TANZANIA", "TIMOR ORIENTAL", "TOGO", "TONGA", "TRINIDAD Y TOBAGO", "TÚNEZ", "TOQUELAU", "TURKMENISTÁN", "TURKS Y CAICOS", "TURQUÍA", "TUVALU", "UCRANIA", "UGANDA", "URUGUAY", "UZBEKISTÁN", "VANUATU", "VATICANO", "VENEZUELA", "VIETNAM", "VÍRGENES (Islas) AMERICANAS", "VÍRGENES (Islas) BRITÁNICAS", "WALLIS Y FUTUNA", "YEMEN", "YIBUTI", "YUGOSLAVIA", "ZAMBIA", "ZIMBABWE"})
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(212, 72)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(156, 16)
        Me.Label9.TabIndex = 7
        Me.Label9.Text = ""
        Me.Label9.Visible = False
        '
        'CheckBox2
        '
        Me.CheckBox2.Location = New System.Drawing.Point(192, 68)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(176, 20)
        Me.CheckBox2.TabIndex = 8
        Me.CheckBox2.Text = "Definir el prefijo del País"
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(376, 72)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(56, 16)
        Me.Label27.TabIndex = 9
        Me.Label27.Text = ""
        Me.Label27.Visible = False
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(8, 116)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(60, 16)
        Me.Label11.TabIndex = 10
        Me.Label11.Text = "Hogar:"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(72, 112)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(112, 20)
        Me.TextBox6.TabIndex = 11
        Me.TextBox6.Text = ""
        '
        'ComboBox2
        '
        Me.ComboBox2.Location = New System.Drawing.Point(212, 112)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(156, 21)
        Me.ComboBox2.TabIndex = 12
        Me.ComboBox2.Text = "Prefijo del país"
        Me.ComboBox2.Visible = False
        Me.ComboBox2.Items.AddRange(New Object() {"ALASKA", "ALBANIA", "ALEMANIA", "ANDORRA", "ANGOLA", "ANGUILLA", "ANTIGUA Y BARBUDA", "ANTILLAS HOLANDESAS", "ARABIA SAUDÍ", "ARGELIA", "ARGENTINA", "ARMENIA", "ARUBA", "ASCENSIÓN", "AUSTRALIA", "AUSTRALIA (Terr. Ext.)", "AZERBAIYÁN", "BAHAMAS", "BAHREIN", "BANGLADESH", "BARBADOS", "BÉLGICA", "BELIZE", "BENIN", "BERMUDAS", "BHUTAN", "BIELORRUSIA", "BOLIVIA", "BOSNIA", "BOTSWANA", "BRASIL", "BRUNEI", "BULGARIA", "BURKINA FASO", "BURUNDI", "CABO VERDE", "CAIMANES", "CAMBOYA", "CAMERÚN", "CANADÁ", "CETROAFRICANA Rep.", "CHAD", "CHEQUIA", "CHILE", "CHINA", "CHIPRE", "COLOMBIA", "COMORES", "CONGO, Rep.", "CONGO, R.D.", "COOK(ISLAS)", "COREA, R.P.D", "COREA, Rep.", "COSTA DE MARFIL", "COSTA RICA", "CROACIA", "CUBA", "DIEGO GARCÍA", "DINAMARCA", "DOMINICA", "DOMINICANA Rep.", "ECUADOR", "EGIPTO", "EL SALVADOR", "EMIRATOS ÁRABES", "ERITREA", "ESLOVAQUIA", "ESLOVENIA", "ESPAÑA", "EE.UU", "ESTONIA", "ETIOPÍA", "FEROE(ISLAS)", "FIYI", "FILIPINAS", "FINLANDIA", "FRANCIA", "GABÓN", "GAMBIA", "GEORGIA", "GHANA", "GIBRALTAR", "GRANADA", "GRECIA", "GROENLANDIA", "GUADALUPE", "GUAM", "GUATEMALA", "GUYANA", "GUAYANA FRANCESA", "GUINEA BISSAU", "GUINEA ECUATORIAL", "GUINEA Rep.", "HAITÍ", "HAWAI", "HONDURAS", "HONG KONG", "HUNGRÍA", "INDIA", "INDONESIA", "IRÁN", "IRAQ", "IRLANDA", "ISLANDIA", "ISRAEL", "ITALIA", "JAMAICA", "JAPÓN", "JORDANIA", "KAZAJSTÁN", "KENIA", "KIRIBATI", "KIRGUIZISTÁN", "KUWAIT", "LAOS", "LESHOTO", "LETONIA", "LÍBANO", "LIBERIA", "LIBIA", "LIECHTENSTEIN", "LITUANIA", "LUXEMBURGO", "MACAO", "MACEDONIA", "MADAGASCAR", "MALASIA", "MALAWI", "MALDIVAS", "MALI", "MALTA", "MALVINAS", "MARIANAS(ISLAS)", "MARRUECOS", "MARSHAL(ISLAS)", "MARTINICA", "MAURICIO", "MAURITANIA", "MAYOTTE", "MÉXICO", "MICRONESIA", "MOLDAVIA", "MÓNACO", "MONGOLIA", "MONSERRAT", "MOZAMBIQUE", "MYANMAR", "NAMIBIA", "NAURU", "NEPAL", "NICARAGUA", "NIGER", "NIGERIA", "NIUE", "NORUEGA", "NUEVA CALEDONIA", "NUEVA ZELANDA", "OMÁN", "PAÍSES BAJOS", "PALESTINA", "PAKISTÁN", "PALAU", "PANAMÁ", "PAPÚA NUEVA GUINEA", "PARAGUAY", "PERÚ", "POLINESIA FRANCESA", "POLONIA", "PORTUGAL", "PUERTO RICO", "QATAR", "REINO UNIDO", "REUNIÓN", "RUANDA", "RUMANÍA", "RUSIA", "SALOMÓN(ISLAS)", "SAMOA AMERICANA", "SAMOA OCCIDENTAL", "SAN CRISTOBAL Y NEVIS", "SAN MARINO", "SAN PEDRO Y MIQUELÓN", "SAN VICENTE Y GRANADINAS", "SANTA ELENA", "SANTA LUCÍA", "SANTO TOMÉ Y PRÍNCIPE", "SENEGAL", "SEYCHELLES(ISLAS)", "SIERRA LEONA", "SINGAPUR", "SIRIA", "SOMALIA", "SRI-LANKA", "SUDÁFRICA", "SUDÁN", "SUECIA", "SUIZA", "SURINÁM", "SWAZILANDIA", "TADJIKISTAN", "TAILANDIA", "TAIWAN", "TANZANIA", "TIMOR ORIENTAL", "TOGO", "TONGA", "TRINIDAD Y TOBAGO", "TÚNEZ", "TOQUELAU", "TURKMENISTÁN", "TURKS Y CAICOS", "TURQUÍA", "TUVALU", "UCRANIA", "UGANDA", "URUGUAY", "UZBEKISTÁN", "VANUATU", "VATICANO", "VENEZUELA", "VIETNAM", "VÍRGENES (Islas) AMERICANAS", "VÍRGENES (Islas) BRITÁNICAS", "WALLIS Y FUTUNA", "YEMEN", "YIBUTI", "YUGOSLAVIA", "ZAMBIA", "ZIMBABWE"})
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(212, 116)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(156, 16)
        Me.Label18.TabIndex = 13
        Me.Label18.Text = ""
        Me.Label18.Visible = False
        '
        'CheckBox3
        '
        Me.CheckBox3.Location = New System.Drawing.Point(192, 112)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(176, 20)
        Me.CheckBox3.TabIndex = 14
        Me.CheckBox3.Text = "Definir el prefijo del País"
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(376, 116)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(56, 16)
        Me.Label28.TabIndex = 15
        Me.Label28.Text = ""
        Me.Label28.Visible = False
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(8, 160)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(60, 16)
        Me.Label12.TabIndex = 16
        Me.Label12.Text = "FAX:"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(72, 156)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(112, 20)
        Me.TextBox7.TabIndex = 17
        Me.TextBox7.Text = ""
        '
        'ComboBox3
        '
        Me.ComboBox3.Location = New System.Drawing.Point(212, 156)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(156, 21)
        Me.ComboBox3.TabIndex = 18
        Me.ComboBox3.Text = "Prefijo del país"
        Me.ComboBox3.Visible = False
        Me.ComboBox3.Items.AddRange(New Object() {"ALASKA", "ALBANIA", "ALEMANIA", "ANDORRA", "ANGOLA", "ANGUILLA", "ANTIGUA Y BARBUDA", "ANTILLAS HOLANDESAS", "ARABIA SAUDÍ", "ARGELIA", "ARGENTINA", "ARMENIA", "ARUBA", "ASCENSIÓN", "AUSTRALIA", "AUSTRALIA (Terr. Ext.)", "AZERBAIYÁN", "BAHAMAS", "BAHREIN", "BANGLADESH", "BARBADOS", "BÉLGICA", "BELIZE", "BENIN", "BERMUDAS", "BHUTAN", "BIELORRUSIA", "BOLIVIA", "BOSNIA", "BOTSWANA", "BRASIL", "BRUNEI", "BULGARIA", "BURKINA FASO", "BURUNDI", "CABO VERDE", "CAIMANES", "CAMBOYA", "CAMERÚN", "CANADÁ", "CETROAFRICANA Rep.", "CHAD", "CHEQUIA", "CHILE", "CHINA", "CHIPRE", "COLOMBIA", "COMORES", "CONGO, Rep.", "CONGO, R.D.", "COOK(ISLAS)", "COREA, R.P.D", "COREA, Rep.", "COSTA DE MARFIL", "COSTA RICA", "CROACIA", "CUBA", "DIEGO GARCÍA", "DINAMARCA", "DOMINICA", "DOMINICANA Rep.", "ECUADOR", "EGIPTO", "EL SALVADOR", "EMIRATOS ÁRABES", "ERITREA", "ESLOVAQUIA", "ESLOVENIA", "ESPAÑA", "EE.UU", "ESTONIA", "ETIOPÍA", "FEROE(ISLAS)", "FIYI", "FILIPINAS", "FINLANDIA", "FRANCIA", "GABÓN", "GAMBIA", "GEORGIA", "GHANA", "GIBRALTAR", "GRANADA", "GRECIA", "GROENLANDIA", "GUADALUPE", "GUAM", "GUATEMALA", "GUYANA", "GUAYANA FRANCESA", "GUINEA BISSAU", "GUINEA ECUATORIAL", "GUINEA Rep.", "HAITÍ", "HAWAI", "HONDURAS", "HONG KONG", "HUNGRÍA", "INDIA", "INDONESIA", "IRÁN", "IRAQ", "IRLANDA", "ISLANDIA", "ISRAEL", "ITALIA", "JAMAICA", "JAPÓN", "JORDANIA", "KAZAJSTÁN", "KENIA", "KIRIBATI", "KIRGUIZISTÁN", "KUWAIT", "LAOS", "LESHOTO", "LETONIA", "LÍBANO", "LIBERIA", "LIBIA", "LIECHTENSTEIN", "LITUANIA", "LUXEMBURGO", "MACAO", "MACEDONIA", "MADAGASCAR", "MALASIA", "MALAWI", "MALDIVAS", "MALI", "MALTA", "MALVINAS", "MARIANAS(ISLAS)", "MARRUECOS", "MARSHAL(ISLAS)", "MARTINICA", "MAURICIO", "MAURITANIA", "MAYOTTE", "MÉXICO", "MICRONESIA", "MOLDAVIA", "MÓNACO", "MONGOLIA", "MONSERRAT", "MOZAMBIQUE", "MYANMAR", "NAMIBIA", "NAURU", "NEPAL", "NICARAGUA", "NIGER", "NIGERIA", "NIUE", "NORUEGA", "NUEVA CALEDONIA", "NUEVA ZELANDA", "OMÁN", "PAÍSES BAJOS", "PALESTINA", "PAKISTÁN", "PALAU", "PANAMÁ", "PAPÚA NUEVA GUINEA", "PARAGUAY", "PERÚ", "POLINESIA FRANCESA", "POLONIA", "PORTUGAL", "PUERTO RICO", "QATAR", "REINO UNIDO", "REUNIÓN", "RUANDA", "RUMANÍA", "RUSIA", "SALOMÓN(ISLAS)", "SAMOA AMERICANA", "SAMOA OCCIDENTAL", "SAN CRISTOBAL Y NEVIS", "SAN MARINO", "SAN PEDRO Y MIQUELÓN", "SAN VICENTE Y GRANADINAS", "SANTA ELENA", "SANTA LUCÍA", "SANTO TOMÉ Y PRÍNCIPE", "SENEGAL", "SEYCHELLES(ISLAS)", "SIERRA LEONA", "SINGAPUR", "SIRIA", "SOMALIA", "SRI-LANKA", "SUDÁFRICA", "SUDÁN", "SUECIA", "SUIZA", "SURINÁM", "SWAZILANDIA", "TADJIKISTAN", "TAILANDIA", "TAIWAN", "TANZANIA", "TIMOR ORIENTAL", "TOGO", "TONGA", "TRINIDAD Y TOBAGO", "TÚNEZ", "TOQUELAU", "TURKMENISTÁN", "TURKS Y CAICOS", "TURQUÍA", "TUVALU", "UCRANIA", "UGANDA", "URUGUAY", "UZBEKISTÁN", "VANUATU", "VATICANO", "VENEZUELA", "VIETNAM", "VÍRGENES (Islas) AMERICANAS", "VÍRGENES (Islas) BRITÁNICAS", "WALLIS Y FUTUNA", "YEMEN", "YIBUTI", "YUGOSLAVIA", "ZAMBIA", "ZIMBABWE"})
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(212, 160)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(156, 16)
        Me.Label24.TabIndex = 19
        Me.Label24.Text = ""
        Me.Label24.Visible = False
        '
        'CheckBox4
        '
        Me.CheckBox4.Location = New System.Drawing.Point(192, 156)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(176, 20)
        Me.CheckBox4.TabIndex = 20
        Me.CheckBox4.Text = "Definir el prefijo del País"
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(376, 160)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(56, 16)
        Me.Label29.TabIndex = 21
        Me.Label29.Text = ""
        Me.Label29.Visible = False
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(8, 204)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(60, 16)
        Me.Label13.TabIndex = 22
        Me.Label13.Text = "Busca:"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(72, 200)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(112, 20)
        Me.TextBox8.TabIndex = 23
        Me.TextBox8.Text = ""
        '
        'ComboBox4
        '
        Me.ComboBox4.Location = New System.Drawing.Point(212, 200)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(156, 21)
        Me.ComboBox4.TabIndex = 24
        Me.ComboBox4.Text = "Prefijo del país"
        Me.ComboBox4.Visible = False
        Me.ComboBox4.Items.AddRange(New Object() {"ALASKA", "ALBANIA", "ALEMANIA", "ANDORRA", "ANGOLA", "ANGUILLA", "ANTIGUA Y BARBUDA", "ANTILLAS HOLANDESAS", "ARABIA SAUDÍ", "ARGELIA", "ARGENTINA", "ARMENIA", "ARUBA", "ASCENSIÓN", "AUSTRALIA", "AUSTRALIA (Terr. Ext.)", "AZERBAIYÁN", "BAHAMAS", "BAHREIN", "BANGLADESH", "BARBADOS", "BÉLGICA", "BELIZE", "BENIN", "BERMUDAS", "BHUTAN", "BIELORRUSIA", "BOLIVIA", "BOSNIA", "BOTSWANA", "BRASIL", "BRUNEI", "BULGARIA", "BURKINA FASO", "BURUNDI", "CABO VERDE", "CAIMANES", "CAMBOYA", "CAMERÚN", "CANADÁ", "CETROAFRICANA Rep.", "CHAD", "CHEQUIA", "CHILE", "CHINA", "CHIPRE", "COLOMBIA", "COMORES", "CONGO, Rep.", "CONGO, R.D.", "COOK(ISLAS)", "COREA, R.P.D", "COREA, Rep.", "COSTA DE MARFIL", "COSTA RICA", "CROACIA", "CUBA", "DIEGO GARCÍA", "DINAMARCA", "DOMINICA", "DOMINICANA Rep.", "ECUADOR", "EGIPTO", "EL SALVADOR", "EMIRATOS ÁRABES", "ERITREA", "ESLOVAQUIA", "ESLOVENIA", "ESPAÑA", "EE.UU", "ESTONIA", "ETIOPÍA", "FEROE(ISLAS)", "FIYI", "FILIPINAS", "FINLANDIA", "FRANCIA", "GABÓN", "GAMBIA", "GEORGIA", "GHANA", "GIBRALTAR", "GRANADA", "GRECIA", "GROENLANDIA", "GUADALUPE", "GUAM", "GUATEMALA", "GUYANA", "GUAYANA FRANCESA", "GUINEA BISSAU", "GUINEA ECUATORIAL", "GUINEA Rep.", "HAITÍ", "HAWAI", "HONDURAS", "HONG KONG", "HUNGRÍA", "INDIA", "INDONESIA", "IRÁN", "IRAQ", "IRLANDA", "ISLANDIA", "ISRAEL", "ITALIA", "JAMAICA", "JAPÓN", "JORDANIA", "KAZAJSTÁN", "KENIA", "KIRIBATI", "KIRGUIZISTÁN", "KUWAIT", "LAOS", "LESHOTO", "LETONIA", "LÍBANO", "LIBERIA", "LIBIA", "LIECHTENSTEIN", "LITUANIA", "LUXEMBURGO", "MACAO", "MACEDONIA", "MADAGASCAR", "MALASIA", "MALAWI", "MALDIVAS", "MALI", "MALTA", "MALVINAS", "MARIANAS(ISLAS)", "MARRUECOS", "MARSHAL(ISLAS)", "MARTINICA", "MAURICIO", "MAURITANIA", "MAYOTTE", "MÉXICO", "MICRONESIA", "MOLDAVIA", "MÓNACO", "MONGOLIA", "MONSERRAT", "MOZAMBIQUE", "MYANMAR", "NAMIBIA", "NAURU", "NEPAL", "NICARAGUA", "NIGER", "NIGERIA", "NIUE", "NORUEGA", "NUEVA CALEDONIA", "NUEVA ZELANDA", "OMÁN", "PAÍSES BAJOS", "PALESTINA", "PAKISTÁN", "PALAU", "PANAMÁ", "PAPÚA NUEVA GUINEA", "PARAGUAY", "PERÚ", "POLINESIA FRANCESA", "POLONIA", "PORTUGAL", "PUERTO RICO", "QATAR", "REINO UNIDO", "REUNIÓN", "RUANDA", "RUMANÍA", "RUSIA", "SALOMÓN(ISLAS)", "SAMOA AMERICANA", "SAMOA OCCIDENTAL", "SAN CRISTOBAL Y NEVIS", "SAN MARINO", "SAN PEDRO Y MIQUELÓN", "SAN VICENTE Y GRANADINAS", "SANTA ELENA", "SANTA LUCÍA", "SANTO TOMÉ Y PRÍNCIPE", "SENEGAL", "SEYCHELLES(ISLAS)", "SIERRA LEONA", "SINGAPUR", "SIRIA", "SOMALIA", "SRI-LANKA", "SUDÁFRICA", "SUDÁN", "SUECIA", "SUIZA", "SURINÁM", "SWAZILANDIA", "TADJIKISTAN", "TAILANDIA", "TAIWAN", "TANZANIA", "TIMOR ORIENTAL", "TOGO", "TONGA", "TRINIDAD Y TOBAGO", "TÚNEZ", "TOQUELAU", "TURKMENISTÁN", "TURKS Y CAICOS", "TURQUÍA", "TUVALU", "UCRANIA", "UGANDA", "URUGUAY", "UZBEKISTÁN", "VANUATU", "VATICANO", "VENEZUELA", "VIETNAM", "VÍRGENES (Islas) AMERICANAS", "VÍRGENES (Islas) BRITÁNICAS", "WALLIS Y FUTUNA", "YEMEN", "YIBUTI", "YUGOSLAVIA", "ZAMBIA", "ZIMBABWE"})
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(212, 204)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(156, 16)
        Me.Label25.TabIndex = 25
        Me.Label25.Text = ""
        Me.Label25.Visible = False
        '
        'CheckBox5
        '
        Me.CheckBox5.Location = New System.Drawing.Point(192, 200)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(176, 20)
        Me.CheckBox5.TabIndex = 26
        Me.CheckBox5.Text = "Definir el prefijo del País"
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(376, 204)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(56, 16)
        Me.Label30.TabIndex = 27
        Me.Label30.Text = ""
        Me.Label30.Visible = False
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(8, 248)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(60, 16)
        Me.Label14.TabIndex = 28
        Me.Label14.Text = "Móvil:"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(72, 244)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(112, 20)
        Me.TextBox9.TabIndex = 29
        Me.TextBox9.Text = ""
        '
        'ComboBox5
        '
        Me.ComboBox5.Location = New System.Drawing.Point(212, 244)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(156, 21)
        Me.ComboBox5.TabIndex = 30
        Me.ComboBox5.Text = "Prefijo del país"
        Me.ComboBox5.Visible = False
        Me.ComboBox5.Items.AddRange(New Object() {"ALASKA", "ALBANIA", "ALEMANIA", "ANDORRA", "ANGOLA", "ANGUILLA", "ANTIGUA Y BARBUDA", "ANTILLAS HOLANDESAS", "ARABIA SAUDÍ", "ARGELIA", "ARGENTINA", "ARMENIA", "ARUBA", "ASCENSIÓN", "AUSTRALIA", "AUSTRALIA (Terr. Ext.)", "AZERBAIYÁN", "BAHAMAS", "BAHREIN", "BANGLADESH", "BARBADOS", "BÉLGICA", "BELIZE", "BENIN", "BERMUDAS", "BHUTAN", "BIELORRUSIA", "BOLIVIA", "BOSNIA", "BOTSWANA", "BRASIL", "BRUNEI", "BULGARIA", "BURKINA FASO", "BURUNDI", "CABO VERDE", "CAIMANES", "CAMBOYA", "CAMERÚN", "CANADÁ", "CETROAFRICANA Rep.", "CHAD", "CHEQUIA", "CHILE", "CHINA", "CHIPRE", "COLOMBIA", "COMORES", "CONGO, Rep.", "CONGO, R.D.", "COOK(ISLAS)", "COREA, R.P.D", "COREA, Rep.", "COSTA DE MARFIL", "COSTA RICA", "CROACIA", "CUBA", "DIEGO GARCÍA", "DINAMARCA", "DOMINICA", "DOMINICANA Rep.", "ECUADOR", "EGIPTO", "EL SALVADOR", "EMIRATOS ÁRABES", "ERITREA", "ESLOVAQUIA", "ESLOVENIA", "ESPAÑA", "EE.UU", "ESTONIA", "ETIOPÍA", "FEROE(ISLAS)", "FIYI", "FILIPINAS", "FINLANDIA", "FRANCIA", "GABÓN", "GAMBIA", "GEORGIA", "GHANA", "GIBRALTAR", "GRANADA", "GRECIA", "GROENLANDIA", "GUADALUPE", "GUAM", "GUATEMALA", "GUYANA", "GUAYANA FRANCESA", "GUINEA BISSAU", "GUINEA ECUATORIAL", "GUINEA Rep.", "HAITÍ", "HAWAI", "HONDURAS", "HONG KONG", "HUNGRÍA", "INDIA", "INDONESIA", "IRÁN", "IRAQ", "IRLANDA", "ISLANDIA", "ISRAEL", "ITALIA", "JAMAICA", "JAPÓN", "JORDANIA", "KAZAJSTÁN", "KENIA", "KIRIBATI", "KIRGUIZISTÁN", "KUWAIT", "LAOS", "LESHOTO", "LETONIA", "LÍBANO", "LIBERIA", "LIBIA", "LIECHTENSTEIN", "LITUANIA", "LUXEMBURGO", "MACAO", "MACEDONIA", "MADAGASCAR", "MALASIA", "MALAWI", "MALDIVAS", "MALI", "MALTA", "MALVINAS", "MARIANAS(ISLAS)", "MARRUECOS", "MARSHAL(ISLAS)", "MARTINICA", "MAURICIO", "MAURITANIA", "MAYOTTE", "MÉXICO", "MICRONESIA", "MOLDAVIA", "MÓNACO", "MONGOLIA", "MONSERRAT", "MOZAMBIQUE", "MYANMAR", "NAMIBIA", "NAURU", "NEPAL", "NICARAGUA", "NIGER", "NIGERIA", "NIUE", "NORUEGA", "NUEVA CALEDONIA", "NUEVA ZELANDA", "OMÁN", "PAÍSES BAJOS", "PALESTINA", "PAKISTÁN", "PALAU", "PANAMÁ", "PAPÚA NUEVA GUINEA", "PARAGUAY", "PERÚ", "POLINESIA FRANCESA", "POLONIA", "PORTUGAL", "PUERTO RICO", "QATAR", "REINO UNIDO", "REUNIÓN", "RUANDA", "RUMANÍA", "RUSIA", "SALOMÓN(ISLAS)", "SAMOA AMERICANA", "SAMOA OCCIDENTAL", "SAN CRISTOBAL Y NEVIS", "SAN MARINO", "SAN PEDRO Y MIQUELÓN", "SAN VICENTE Y GRANADINAS", "SANTA ELENA", "SANTA LUCÍA", "SANTO TOMÉ Y PRÍNCIPE", "SENEGAL", "SEYCHELLES(ISLAS)", "SIERRA LEONA", "SINGAPUR", "SIRIA", "SOMALIA", "SRI-LANKA", "SUDÁFRICA", "SUDÁN", "SUECIA", "SUIZA", "SURINÁM", "SWAZILANDIA", "TADJIKISTAN", "TAILANDIA", "TAIWAN", "TANZANIA", "TIMOR ORIENTAL", "TOGO", "TONGA", "TRINIDAD Y TOBAGO", "TÚNEZ", "TOQUELAU", "TURKMENISTÁN", "TURKS Y CAICOS", "TURQUÍA", "TUVALU", "UCRANIA", "UGANDA", "URUGUAY", "UZBEKISTÁN", "VANUATU", "VATICANO", "VENEZUELA", "VIETNAM", "VÍRGENES (Islas) AMERICANAS", "VÍRGENES (Islas) BRITÁNICAS", "WALLIS Y FUTUNA", "YEMEN", "YIBUTI", "YUGOSLAVIA", "ZAMBIA", "ZIMBABWE"})
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(212, 248)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(156, 16)
        Me.Label26.TabIndex = 31
        Me.Label26.Text = ""
        Me.Label26.Visible = False
        '
        'CheckBox6
        '
        Me.CheckBox6.Location = New System.Drawing.Point(192, 244)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(176, 20)
        Me.CheckBox6.TabIndex = 32
        Me.CheckBox6.Text = "Definir el prefijo del País"
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(376, 248)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(56, 16)
        Me.Label31.TabIndex = 33
        Me.Label31.Text = ""
        Me.Label31.Visible = False
        '
        'TabPage3
        '
        Me.TabPage3.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label16, Me.TextBox10, Me.Label17, Me.TextBox11, Me.Label19, Me.TextBox12, Me.GroupBox3})
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(456, 318)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Trabajo y domicilio"
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(16, 12)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(104, 16)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "Cargo:"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(128, 8)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(296, 20)
        Me.TextBox10.TabIndex = 1
        Me.TextBox10.Text = ""
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(16, 38)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(104, 16)
        Me.Label17.TabIndex = 2
        Me.Label17.Text = "Departamento:"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(128, 34)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(296, 20)
        Me.TextBox11.TabIndex = 3
        Me.TextBox11.Text = ""
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(16, 64)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(104, 16)
        Me.Label19.TabIndex = 4
        Me.Label19.Text = "Organización:"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(128, 60)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(296, 20)
        Me.TextBox12.TabIndex = 5
        Me.TextBox12.Text = ""
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label20, Me.TextBox13, Me.Label21, Me.TextBox14, Me.Label22, Me.TextBox15, Me.Label23, Me.TextBox16, Me.Label33, Me.TextBox17})
        Me.GroupBox3.Location = New System.Drawing.Point(8, 88)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(440, 152)
        Me.GroupBox3.TabIndex = 6
        Me.GroupBox3.Text = "Dirección"
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(8, 24)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(104, 16)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "Dirección:"
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(120, 20)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(304, 20)
        Me.TextBox13.TabIndex = 1
        Me.TextBox13.Text = ""
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(8, 48)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(104, 16)
        Me.Label21.TabIndex = 2
        Me.Label21.Text = "Población:"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(120, 44)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(304, 20)
        Me.TextBox14.TabIndex = 3
        Me.TextBox14.Text = ""
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(8, 72)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(104, 16)
        Me.Label22.TabIndex = 4
        Me.Label22.Text = "Provincia:"
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(120, 68)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(304, 20)
        Me.TextBox15.TabIndex = 5
        Me.TextBox15.Text = ""
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(8, 96)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(104, 16)
        Me.Label23.TabIndex = 6
        Me.Label23.Text = "Código postal:"
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(120, 92)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(304, 20)
        Me.TextBox16.TabIndex = 7
        Me.TextBox16.Text = ""
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(8, 120)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(104, 16)
        Me.Label33.TabIndex = 8
        Me.Label33.Text = "País:"
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(120, 116)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(304, 20)
        Me.TextBox17.TabIndex = 9
        Me.TextBox17.Text = ""
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(304, 360)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(80, 28)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Aceptar"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(392, 360)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(80, 28)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "Cancelar"
        '
        'Form9
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(480, 396)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.TabControl1, Me.Button1, Me.Button2})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form9"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Tarjeta de visita"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
