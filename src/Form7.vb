' Shows one FTP account record from the FTP table of an Access database in a tabbed dialog. The
' modes are add ("a"), modify ("m") and read-only view (any other letter, with "b" also offering
' deletion). A caller creates the form, then calls Form7 with the account name and the mode. Form7
' sets up the controls, calls carga_datos to copy the matching row into them in every mode except
' "a", attaches help strings and shows the dialog modally. Button3 turns the controls back into an
' INSERT or UPDATE, Button7 deletes by the loaded name, and the reveal buttons swap masked fields
' for credentials cached in private fields.
Imports System.Data.OleDb

''' <summary>
''' One dialog for adding, modifying, viewing and deleting an FTP account in the FTP table of
''' AS.mdb. The mode letter passed to Form7 decides which.
''' </summary>
Public Class Form7
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' ID and contraseña hold the stored user ID and password. Nombre_Cuenta holds the loaded
    ''' account name that the delete uses, and modo_2 the mode letter from Form7.
    ''' </summary>
    Private ID, contraseña, Nombre_Cuenta, modo_2 As String
    ''' <summary>
    ''' id_proxy and con_proxy cache the Nombre_usuario_PROXY and Contraseña_PROXY columns, which
    ''' are shown in TextBox25 and TextBox26. id_firewall and con_firewall cache the firewall user
    ''' and password, which are shown in TextBox20 and TextBox19. carga_datos fills all four.
    ''' Button6, Button8, Button9 and Button10 copy them into their text boxes, which in view modes
    ''' otherwise hold only asterisks.
    ''' </summary>
    Private id_proxy, con_proxy, id_firewall, con_firewall, id_usu_ayuda As String
    ''' <summary>
    ''' Each *_ayuda field holds a help text that Form7 passes to HelpProvider1.SetHelpString, so
    ''' asking for help on the linked control shows it. Several of them are used both in the
    ''' view-mode branch and in the common part of Form7 that follows it.
    ''' </summary>
    Private con_ayuda, email_ayuda, fecha_ayuda, anonimo_ayuda, nombre_cuenta_ayuda As String
    Private nombre_servidor_ayuda, IP_ayuda, tipo_ayuda, tema_ayuda, prompt_ayuda As String
    Private minusculas_ayuda, dialogo_ayuda, verificar_ayuda, car_remota_ayuda As String
    Private car_local_ayuda, ordenes_ayuda, mascara_local_ayuda As String
    Private mascara_remota_ayuda, compen_ayuda, usa_corta_ayuda, nombre_host_ayuda As String
    Private id_corta_ayuda, con_corta_ayuda, puerto_corta_ayuda, proxy_ayuda, socks_ayuda As String
    Private nombre_proxy_ayuda, puerto_proxy_ayuda, nombre_socks_ayuda, puerto_socks_ayuda As String
    Private usu_socks_ayuda, con_socks_ayuda, boton_id_ayuda, boton_con_ayuda As String
    Private intentos_ayuda, espera_ayuda, puerto_ayuda, tp_ayuda, buffer_ayuda, NoEnc_ayuda As String

    ''' <summary>
    ''' Builds the controls only. No mode, record or help text exists until Form7 is called, so a
    ''' caller must construct the form first and then call Form7, which also shows it.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        'Add any initialization after the InitializeComponent() call
    End Sub

    ''' <summary>
    ''' Sets up the dialog for the mode letter and shows it. reg is the account name to load; add
    ''' mode never uses it. The call blocks at ShowDialog until the user closes the form, and the
    ''' function returns no value. Letters other than "a" and "m" fall into the read-only branch:
    ''' "b" also shows the delete button, and any other letter turns Button4 into "Cerrar".
    ''' </summary>
    Public Function Form7(ByVal reg As String, ByVal modo As String)
        ' modo_2 keeps the mode for carga_datos and for the click handlers, which run later and
        ' are not passed the mode.
        modo_2 = modo
        ' The help texts used inside the view-mode branch below are assigned here, before the
        ' Select; the rest are assigned after it. Moving any of these below the Select would
        ' register no text for the view-mode pictures that use them.
        id_usu_ayuda = "Identificador o nombre de usuario que elegiste cuando creaste esta cuenta FTP."
        con_ayuda = "Contraseña que elegiste al crear esta cuenta de FTP."
        email_ayuda = "Algunos servidores obligan a introducir una dirección de correo-e cuando se crea una cuenta de FTP."
        fecha_ayuda = "Fecha de cuando creaste esta cuenta de FTP."
        tipo_ayuda = "Sistema operativo del servidor."
        tema_ayuda = "Tema a que están dedicados los archivos del servidor."
        tp_ayuda = "Sólo si configuras un cortafuegos (firewall) o una pasarela (gateway) o se producen errores del tipo: 'failed data channel'. No todos los sitios FTP soportan la Transferencia Pasiva."
        anonimo_ayuda = "Si te vas a conectar como usuario anónimo o no."
        usa_corta_ayuda = "Si usas un cortafuegos o no. Dependiendo del tipo de cortafuegos que uses necesitarás saber los siguientes datos."
        NoEnc_ayuda = "Si no deseas encriptar la información que se transmite."
        proxy_ayuda = "Si esta cuenta utiliza un servidor Proxy puedes guardar los datos del servidor aquí."
        socks_ayuda = "Si esta cuenta utiliza SOCKS puedes guardar los datos de la conexión aquí."
        prompt_ayuda = "Esta opción existe en ciertos clientes de FTP. Sirve para que el programa te pregunte la ruta y el nombre del fichero que vas a descargarte. Esto lo hacen por cada archivo que te descargues. Así, si no quieres que se grabe en la carpeta por defecto, puedes cambiarla, así como el nombre que tendrá el fichero una vez descargado."
        minusculas_ayuda = "Esta opción existe en ciertos clientes de FTP para que el programa pase a minúsculas el nombre de cada fichero al transferirlo al servidor FTP."
        dialogo_ayuda = "Esta opción existe en ciertos clientes de FTP para mostrarte una ventanita con información sobre la transferencia mientras dura este proceso. Además de un botón Cancelar por si deseas abortar la transferencia."
        verificar_ayuda = "Esta opción existe en ciertos clientes de FTP. Sirve para que, cuando ordenes la eliminación de un/os fichero/s el programa te pregunte, obligándote a confirmar la orden, antes de pasar a la acción."
        ' Only "a" and "m" are matched exactly; every other letter, including "p" and "b", gets
        ' the read-only layout. carga_datos tests modo_2 for "p" or "m" in many places, so "b"
        ' gets some of the view-mode label and picture changes but not all of them.
        Select Case modo
            Case "a"
                Label1.Text = "Alta de una cuenta de FTP"
                Me.Text = "Formulario de altas"
                ' Preselects entry 53 of ComboBox1 for a new account. Setting SelectedIndex past
                ' the end of the item list throws ArgumentOutOfRangeException, so the list must
                ' keep at least 54 entries.
                ComboBox1.SelectedIndex = 53
                ' PictureBox13 is the picture that carga_datos and radiobutton13_click show for an
                ' unchecked CheckBox9. In add mode no record is loaded, so it is shown here
                ' directly.
                PictureBox13.Visible = True
            Case "m"
                Label1.Text = "Modificación de una cuenta de FTP"
                Me.Text = "Modificación de un Registro de un cuenta de FTP"
                ' The account name is the key of the UPDATE that Button3 builds (WHERE
                ' Nombre_Cuenta equals TextBox3), so it is locked here. If it were edited, the
                ' UPDATE would miss the loaded row or change a different one.
                TextBox3.ReadOnly = True
                ' In "m" mode carga_datos also copies the stored user and password, plus the
                ' firewall and proxy credentials, into their text boxes. Saving without touching
                ' them therefore writes the same values back.
                Call carga_datos(reg, modo)
            Case Else
                ' The reveal buttons start with the "Ver ..." captions that Button1_Click and the
                ' other reveal handlers match on. The caption is the only state those handlers
                ' keep, so any text changed here must match the strings in those handlers.
                Button1.Text = "Ver ID"
                Button2.Text = "Ver Contraseña"
                Button6.Text = "Ver Nombre"
                Button8.Text = "Ver Contraseña"
                Button9.Text = "Ver ID"
                Button10.Text = "Ver Contraseña"
                Label1.Text = "Propiedades de una cuenta de FTP"
                Me.Text = "Propiedades"
                Button3.Visible = False
                TextBox1.ReadOnly = True
                TextBox2.ReadOnly = True
                ' Placeholder asterisks are written as real text, so the stored user and password
                ' are not in the text boxes until a reveal button copies them from ID and
                ' contraseña. For anonymous accounts, carga_datos (called below) overwrites both
                ' boxes with the stored values.
                TextBox1.Text = "************************************************"
                TextBox2.Text = "************************************************"
                TextBox3.ReadOnly = True
                TextBox4.ReadOnly = True
                TextBox5.ReadOnly = True
                TextBox6.ReadOnly = True
                TextBox7.ReadOnly = True
                TextBox8.ReadOnly = True
                TextBox9.ReadOnly = True
                TextBox10.ReadOnly = True
                TextBox11.ReadOnly = True
                TextBox12.ReadOnly = True
                TextBox13.ReadOnly = True
                TextBox14.ReadOnly = True
                TextBox15.ReadOnly = True
                TextBox16.ReadOnly = True
                TextBox17.ReadOnly = True
                TextBox18.ReadOnly = True
                ' The firewall password (TextBox19) and firewall user (TextBox20) get placeholders
                ' too, as do the proxy user and password boxes (TextBox25, TextBox26). carga_datos
                ' writes their real values into these boxes only in modify mode.
                TextBox19.Text = "**********************************************"
                TextBox20.Text = "**********************************************"
                TextBox23.ReadOnly = True
                TextBox25.Text = "**************************************"
                TextBox26.Text = "**************************************"
                DateTimePicker1.Enabled = False
                ComboBox1.Enabled = False
                RadioButton1.Enabled = False
                RadioButton2.Enabled = False
                RadioButton3.Enabled = False
                RadioButton4.Enabled = False
                RadioButton5.Enabled = False
                RadioButton7.Enabled = False
                RadioButton9.Enabled = False
                RadioButton10.Enabled = False
                RadioButton11.Enabled = False
                RadioButton12.Enabled = False
                RadioButton13.Enabled = False
                RadioButton14.Enabled = False
                RadioButton15.Enabled = False
                RadioButton16.Enabled = False
                CheckBox1.Enabled = False
                CheckBox2.Enabled = False
                CheckBox3.Enabled = False
                CheckBox4.Enabled = False
                CheckBox5.Enabled = False
                CheckBox6.Enabled = False
                CheckBox7.Enabled = False
                CheckBox8.Enabled = False
                ' Disabling CheckBox9 also affects more than input: carga_datos tests
                ' CheckBox9.Enabled to decide which encryption picture stands in for it.
                CheckBox9.Enabled = False
                CheckBox10.Enabled = False
                ' The pictures come in pairs, one per value of a yes/no option. 6 and 7 are
                ' passive transfer, 8 and 9 anonymous access, 10 and 11 the firewall, 14 and 16
                ' the proxy, and 15 and 17 SOCKS. 18 to 25 are the four session options, paired
                ' 18/22, 19/23, 20/24 and 21/25. The help strings set below follow the same
                ' pairing.
                PictureBox6.Visible = True
                PictureBox7.Visible = True
                PictureBox8.Visible = True
                PictureBox9.Visible = True
                PictureBox10.Visible = True
                PictureBox11.Visible = True
                PictureBox14.Visible = True
                PictureBox16.Visible = True
                PictureBox15.Visible = True
                PictureBox17.Visible = True
                PictureBox18.Visible = True
                PictureBox19.Visible = True
                PictureBox20.Visible = True
                PictureBox21.Visible = True
                PictureBox22.Visible = True
                PictureBox23.Visible = True
                PictureBox24.Visible = True
                PictureBox25.Visible = True
                ' Only "b" exposes Button7, which deletes the loaded account. Every other view
                ' letter relabels Button4 as a close button instead.
                If modo = "b" Then
                    Button7.Visible = True
                Else
                    Button4.Text = "Cerrar"
                End If
                ' Loading runs after the pictures are made visible, because carga_datos hides the
                ' picture of each pair that does not match the stored value. If the order were
                ' reversed, both pictures of every pair would end up shown.
                Call carga_datos(reg, modo)
                HelpProvider1.SetHelpString(Label63, fecha_ayuda)
                HelpProvider1.SetHelpString(Label62, tipo_ayuda)
                HelpProvider1.SetHelpString(Label64, tema_ayuda)
                HelpProvider1.SetHelpString(PictureBox6, tp_ayuda)
                HelpProvider1.SetHelpString(PictureBox7, tp_ayuda)
                HelpProvider1.SetHelpString(PictureBox8, anonimo_ayuda)
                HelpProvider1.SetHelpString(PictureBox9, anonimo_ayuda)
                HelpProvider1.SetHelpString(PictureBox10, usa_corta_ayuda)
                HelpProvider1.SetHelpString(PictureBox11, usa_corta_ayuda)
                HelpProvider1.SetHelpString(PictureBox14, proxy_ayuda)
                HelpProvider1.SetHelpString(PictureBox16, proxy_ayuda)
                HelpProvider1.SetHelpString(PictureBox15, socks_ayuda)
                HelpProvider1.SetHelpString(PictureBox17, socks_ayuda)
                HelpProvider1.SetHelpString(PictureBox18, prompt_ayuda)
                HelpProvider1.SetHelpString(PictureBox22, prompt_ayuda)
                HelpProvider1.SetHelpString(PictureBox19, minusculas_ayuda)
                HelpProvider1.SetHelpString(PictureBox23, minusculas_ayuda)
                HelpProvider1.SetHelpString(PictureBox20, dialogo_ayuda)
                HelpProvider1.SetHelpString(PictureBox24, dialogo_ayuda)
                HelpProvider1.SetHelpString(PictureBox21, verificar_ayuda)
                HelpProvider1.SetHelpString(PictureBox25, verificar_ayuda)

        End Select
        ' The rest of Form7 runs in every mode: it attaches help texts to the required-field
        ' markers and to the input controls, then shows the form.
        Dim campos_obligatorios As String
        campos_obligatorios = "Los campos con solapa roja deben ser completados para agregar una nueva cuenta."
        HelpProvider1.SetHelpString(PictureBox1, campos_obligatorios)
        HelpProvider1.SetHelpString(PictureBox2, campos_obligatorios)
        HelpProvider1.SetHelpString(PictureBox3, campos_obligatorios)
        HelpProvider1.SetHelpString(PictureBox4, campos_obligatorios)
        HelpProvider1.SetHelpString(PictureBox5, campos_obligatorios)
        boton_id_ayuda = "Si deseas ver u ocultar con asteriscos el Id de usuario."
        boton_con_ayuda = "Si deseas ver u ocultar con asteriscos la Contraseña."
        nombre_cuenta_ayuda = "Nombre descriptivo para esta cuenta de FTP."
        nombre_servidor_ayuda = "Nombre del servidor de FTP."
        IP_ayuda = "Dirección IP del servidor."
        car_remota_ayuda = "Le sirve al cliente FTP para saber con qué carpeta del servidor quieres trabajar cuando inicies la sesión."
        car_local_ayuda = "Le sirve al cliente FTP para saber con qué carpeta de tu ordenador quieres trabajar cuando inicies la sesión."
        ordenes_ayuda = "Si conoces órdenes de FTP y deseas usar algunas al iniciarse cada sesión, hay clientes de FTP que te permiten hacerlo, y aquí las puedas guardar para esta cuenta."
        mascara_local_ayuda = "La máscara se refiere a un patrón, como cuando quieres listar todos los archivos con extensión .doc y escribes: *.doc. La máscara local se aplicaría a tu carpeta local."
        mascara_remota_ayuda = "La máscara remota se aplica a la carpeta del servidor."
        compen_ayuda = "Cuando la zona horaria de tu ordenador y la del servidor no coinciden, puedes introducir aquí una corrección para la fecha y hora de modificación de tus archivos en el servidor, y así coincida con tu zona horaria. Consulta esta opción con la de tu cliente FTP para asegurarte su formato."
        nombre_host_ayuda = "Nombre o Dirección IP del ordenador donde reside el cortafuegos."
        id_corta_ayuda = "Identificador de usuario del cortafuegos. Déjalo en blanco si no lo usas."
        con_corta_ayuda = "Contraseña del cortafuegos."
        puerto_corta_ayuda = "Puerto utilizado por el sitio FTP para comunicarse contigo. La mayoría usa el 21."
        nombre_proxy_ayuda = "Nombre del servidor PROXY que vas a utilizar con esta cuenta."
        puerto_proxy_ayuda = "Puerto que utiliza el servidor PROXY."
        nombre_socks_ayuda = "Un nombre descriptico para esta conexión."
        puerto_socks_ayuda = "Puerto que va a utilizar esta conexión."
        usu_socks_ayuda = "Nombre o Identificador de usuario para esta conexión."
        con_socks_ayuda = "Contraseña para esta conexión."
        intentos_ayuda = "Número de veces seguidas que intenta conectar si la primera vez falla la conexión."
        espera_ayuda = "Tiempo de espera en segundos que el programa FTP espera a que el servidor responda a una orden dada."
        puerto_ayuda = "Puerto que utiliza el sitio FTP para trabajar."
        buffer_ayuda = "Algunos programas cliente FTP permiten al usuario definir el tamaño del buffer (memoria) usado por el programa para mejorar el rendimiento."
        HelpProvider1.SetHelpString(Label2, id_usu_ayuda)
        HelpProvider1.SetHelpString(TextBox1, id_usu_ayuda)
        HelpProvider1.SetHelpString(Label3, con_ayuda)
        HelpProvider1.SetHelpString(TextBox2, con_ayuda)
        HelpProvider1.SetHelpString(Label6, email_ayuda)
        HelpProvider1.SetHelpString(TextBox5, email_ayuda)
        HelpProvider1.SetHelpString(Label7, fecha_ayuda)
        HelpProvider1.SetHelpString(DateTimePicker1, fecha_ayuda)
        HelpProvider1.SetHelpString(Button1, boton_id_ayuda)
        HelpProvider1.SetHelpString(Button2, boton_con_ayuda)
        HelpProvider1.SetHelpString(CheckBox3, anonimo_ayuda)
        HelpProvider1.SetHelpString(Label68, anonimo_ayuda)
        HelpProvider1.SetHelpString(Label4, nombre_cuenta_ayuda)
        HelpProvider1.SetHelpString(TextBox3, nombre_cuenta_ayuda)
        HelpProvider1.SetHelpString(Label5, nombre_servidor_ayuda)
        HelpProvider1.SetHelpString(TextBox4, nombre_servidor_ayuda)
        HelpProvider1.SetHelpString(Label13, IP_ayuda)
        HelpProvider1.SetHelpString(TextBox6, IP_ayuda)
        HelpProvider1.SetHelpString(Label12, tipo_ayuda)
        HelpProvider1.SetHelpString(ComboBox1, tipo_ayuda)
        HelpProvider1.SetHelpString(Label23, tema_ayuda)
        HelpProvider1.SetHelpString(ComboBox2, tema_ayuda)
        HelpProvider1.SetHelpString(TabControl2, "En estos campos tú Describes, Comentas y Anotas información sobre esta cuenta FTP.")
        HelpProvider1.SetHelpString(Label16, "Es imprescindible contar con la información de uno de estos dos campos.")
        HelpProvider1.SetHelpString(GroupBox4, "¿Cómo quieres que sea la sesión que inicias con esta cuenta?")
        HelpProvider1.SetHelpString(CheckBox2, prompt_ayuda)
        HelpProvider1.SetHelpString(Label15, prompt_ayuda)
        HelpProvider1.SetHelpString(CheckBox1, minusculas_ayuda)
        HelpProvider1.SetHelpString(Label14, minusculas_ayuda)
        HelpProvider1.SetHelpString(CheckBox4, dialogo_ayuda)
        HelpProvider1.SetHelpString(Label25, dialogo_ayuda)
        HelpProvider1.SetHelpString(CheckBox5, verificar_ayuda)
        HelpProvider1.SetHelpString(Label26, verificar_ayuda)
        HelpProvider1.SetHelpString(GroupBox3, "Para transferir ficheros de texto está el modo ASCII; para el resto, Binary; el modo Autodetec detecta el tipo de fichero que se va a transferir y automáticamente elige el modo adecuado para ello. El L8 es propio del programa WS_FTP.")
        HelpProvider1.SetHelpString(Label9, car_remota_ayuda)
        HelpProvider1.SetHelpString(TextBox14, car_remota_ayuda)
        HelpProvider1.SetHelpString(Label11, car_local_ayuda)
        HelpProvider1.SetHelpString(TextBox15, car_local_ayuda)
        HelpProvider1.SetHelpString(Label22, ordenes_ayuda)
        HelpProvider1.SetHelpString(TextBox17, ordenes_ayuda)
        HelpProvider1.SetHelpString(Label17, mascara_local_ayuda)
        HelpProvider1.SetHelpString(TextBox10, mascara_local_ayuda)
        HelpProvider1.SetHelpString(Label18, mascara_remota_ayuda)
        HelpProvider1.SetHelpString(TextBox11, mascara_remota_ayuda)
        HelpProvider1.SetHelpString(Label19, compen_ayuda)
        HelpProvider1.SetHelpString(TextBox12, compen_ayuda)
        HelpProvider1.SetHelpString(Label20, intentos_ayuda)
        HelpProvider1.SetHelpString(TextBox13, intentos_ayuda)
        HelpProvider1.SetHelpString(Label31, intentos_ayuda)
        HelpProvider1.SetHelpString(Label28, espera_ayuda)
        HelpProvider1.SetHelpString(TextBox16, espera_ayuda)
        HelpProvider1.SetHelpString(Label32, espera_ayuda)
        HelpProvider1.SetHelpString(Label29, puerto_ayuda)
        HelpProvider1.SetHelpString(TextBox18, puerto_ayuda)
        HelpProvider1.SetHelpString(Label33, puerto_ayuda)
        HelpProvider1.SetHelpString(Label30, tp_ayuda)
        HelpProvider1.SetHelpString(CheckBox6, tp_ayuda)
        HelpProvider1.SetHelpString(Label34, tp_ayuda)
        HelpProvider1.SetHelpString(Label48, buffer_ayuda)
        HelpProvider1.SetHelpString(TextBox23, buffer_ayuda)
        HelpProvider1.SetHelpString(Label24, buffer_ayuda)
        HelpProvider1.SetHelpString(Label35, usa_corta_ayuda)
        HelpProvider1.SetHelpString(CheckBox7, usa_corta_ayuda)
        HelpProvider1.SetHelpString(Label38, nombre_host_ayuda)
        HelpProvider1.SetHelpString(TextBox21, nombre_host_ayuda)
        HelpProvider1.SetHelpString(Label37, id_corta_ayuda)
        HelpProvider1.SetHelpString(TextBox20, id_corta_ayuda)
        HelpProvider1.SetHelpString(Label36, con_corta_ayuda)
        HelpProvider1.SetHelpString(TextBox19, con_corta_ayuda)
        HelpProvider1.SetHelpString(Label39, puerto_corta_ayuda)
        HelpProvider1.SetHelpString(TextBox22, puerto_corta_ayuda)
        HelpProvider1.SetHelpString(Label49, puerto_corta_ayuda)


        HelpProvider1.SetHelpString(GroupBox2, "Existen diversos tipos de Cortafuegos. Entérate de cuál estás utilizando antes de elegir uno.")
        HelpProvider1.SetHelpString(Button9, boton_id_ayuda)
        HelpProvider1.SetHelpString(Button10, boton_con_ayuda)
        HelpProvider1.SetHelpString(GroupBox5, "Si deseas o no utilizar el protocolo SSL cuando te conectes.")
        HelpProvider1.SetHelpString(CheckBox9, NoEnc_ayuda)
        HelpProvider1.SetHelpString(Label55, NoEnc_ayuda)
        HelpProvider1.SetHelpString(PictureBox12, NoEnc_ayuda)
        HelpProvider1.SetHelpString(PictureBox13, NoEnc_ayuda)
        HelpProvider1.SetHelpString(CheckBox8, proxy_ayuda)
        HelpProvider1.SetHelpString(Label65, proxy_ayuda)
        HelpProvider1.SetHelpString(TextBox28, nombre_proxy_ayuda)
        HelpProvider1.SetHelpString(Label60, nombre_proxy_ayuda)
        HelpProvider1.SetHelpString(Label61, puerto_proxy_ayuda)
        HelpProvider1.SetHelpString(TextBox29, puerto_proxy_ayuda)
        HelpProvider1.SetHelpString(Label69, puerto_proxy_ayuda)
        HelpProvider1.SetHelpString(Label67, socks_ayuda)
        HelpProvider1.SetHelpString(CheckBox10, socks_ayuda)
        HelpProvider1.SetHelpString(TextBox24, nombre_socks_ayuda)
        HelpProvider1.SetHelpString(Label50, nombre_socks_ayuda)
        HelpProvider1.SetHelpString(Label53, puerto_socks_ayuda)
        HelpProvider1.SetHelpString(TextBox27, puerto_socks_ayuda)
        HelpProvider1.SetHelpString(Label66, puerto_socks_ayuda)
        HelpProvider1.SetHelpString(TextBox25, usu_socks_ayuda)
        HelpProvider1.SetHelpString(Label51, usu_socks_ayuda)
        HelpProvider1.SetHelpString(Label52, con_socks_ayuda)
        HelpProvider1.SetHelpString(TextBox26, con_socks_ayuda)
        HelpProvider1.SetHelpString(Button6, boton_id_ayuda)
        HelpProvider1.SetHelpString(Button8, boton_con_ayuda)
        ' ShowDialog keeps control here until the form closes, so the caller's next statement runs
        ' only once the user is done. Button4_Click's Close is one way this wait ends.
        Me.ShowDialog()
    End Function
    ''' <summary>
    ''' Finds the FTP row whose Nombre_Cuenta equals reg and copies each column into its control,
    ''' using modo_2 to adjust labels and pictures for view mode. It reads the whole table with a
    ''' reader, compares names in code and stops at the first match. If no row matches, nothing is
    ''' loaded and no message is shown. Text columns go through Convert.ToString, which turns a
    ''' database null into an empty string.
    ''' </summary>
    Sub carga_datos(ByVal reg As String, ByVal modo As String)
        'ACTUALIZAR y BORRAR necesita carga_datos()
        Dim Comando2 As OleDbCommand
        Dim Cone2 As OleDbConnection
        Dim Lector3 As OleDbDataReader
        Dim nombre As String
        Dim encontrado As Boolean = False
        ' The connection string names AS.mdb by a relative path, so the file is found relative to
        ' the process's current directory. Button3_Click and Button7_Click use the same connection
        ' string.
        Cone2 = New OleDbConnection("PROVIDER=MICROSOFT.JET.OLEDB.4.0;DATA SOURCE=AS.mdb")
        Cone2.Open()
        nombre = reg
        Comando2 = New OleDbCommand("SELECT * FROM FTP", Cone2)
        Lector3 = Comando2.ExecuteReader
        ' And does not short-circuit, so after a match the loop still calls Read once more before
        ' encontrado ends it. Every field is copied inside the body, so that extra advance loses
        ' nothing, but any new column read must also stay inside the body.
        While Lector3.Read And encontrado = False
            ' If more than one row carried this name, only the first one read would be loaded.
            If Lector3("Nombre_Cuenta") = nombre Then
                encontrado = True
                Me.Nombre_Cuenta = Convert.ToString(Lector3("Nombre_Cuenta"))
                TextBox3.Text = Nombre_Cuenta
                TextBox5.Text = Convert.ToString(Lector3("E_mail"))
                ' Anonymous accounts show the stored user and password as plain text, and the
                ' reveal buttons are hidden. Assigning "" to PasswordChar converts to the zero
                ' character, which turns masking off.
                If Lector3("anonimo") = True Then
                    CheckBox3.Checked = True
                    TextBox1.PasswordChar = ""
                    TextBox2.PasswordChar = ""
                    Button1.Visible = False
                    Button2.Visible = False
                    TextBox1.Text = Convert.ToString(Lector3("ID_Usuario"))
                    TextBox2.Text = Convert.ToString(Lector3("Contraseña"))
                    If modo_2 = "p" Then
                        Label68.Visible = True
                    End If
                    ' In view modes, Form7 made both pictures of each yes/no pair visible, and
                    ' this hides the one that does not match. In add and modify modes they
                    ' were never shown, so hiding them changes nothing.
                    PictureBox9.Visible = False
                Else
                    CheckBox3.Checked = False
                    PictureBox8.Visible = False
                    ' For named accounts the credentials go only into ID and contraseña. In view
                    ' modes the text boxes keep their asterisks until Button1 or Button2 copies
                    ' these values in.
                    ID = Convert.ToString(Lector3("ID_Usuario"))
                    contraseña = Convert.ToString(Lector3("Contraseña"))
                    If modo_2 = "m" Then 'si es la ficha Modificar debes cargar estos datos (pero ocultos)
                        TextBox1.Text = ID
                        TextBox2.Text = contraseña
                    End If
                End If
                TextBox4.Text = Convert.ToString(Lector3("Nombre_host"))
                TextBox6.Text = Convert.ToString(Lector3("IP_host"))
                TextBox7.Text = Convert.ToString(Lector3("Descripción"))
                TextBox8.Text = Convert.ToString(Lector3("Comentarios"))
                TextBox9.Text = Convert.ToString(Lector3("Notas"))
                ' The four session options follow the same pattern: the checkbox is set in every
                ' mode, and only in "p" is the option's label shown and the other value's picture
                ' hidden. For example, prompt True in "p" shows Label15 and hides PictureBox22,
                ' leaving PictureBox18 visible.
                If Lector3("prompt") = True Then
                    CheckBox2.Checked = True
                    If modo_2 = "p" Then
                        Label15.Visible = True
                        PictureBox22.Visible = False
                    End If
                Else
                    If modo_2 = "p" Then
                        PictureBox18.Visible = False
                    End If
                    CheckBox2.Checked = False
                End If

                If Lector3("minusculas") = True Then
                    CheckBox1.Checked = True
                    If modo_2 = "p" Then
                        Label14.Visible = True
                        PictureBox23.Visible = False
                    End If
                Else
                    If modo_2 = "p" Then
                        PictureBox19.Visible = False
                    End If
                    CheckBox1.Checked = False

                End If

                If Lector3("diálogo") = True Then
                    CheckBox4.Checked = True
                    If modo_2 = "p" Then
                        Label25.Visible = True
                        PictureBox24.Visible = False
                    End If
                Else
                    If modo_2 = "p" Then
                        PictureBox20.Visible = False
                    End If
                    CheckBox4.Checked = False
                End If

                If Lector3("Verificar_borrados") = True Then
                    CheckBox5.Checked = True
                    If modo_2 = "p" Then
                        Label26.Visible = True
                        PictureBox25.Visible = False
                    End If
                Else
                    If modo_2 = "p" Then
                        PictureBox21.Visible = False
                    End If
                    CheckBox5.Checked = False
                End If


                ' Modos must be one of the four strings Button3 writes ("ASCII", "Binary", "L8",
                ' "Auto"). Any other text leaves all four transfer radio buttons unchanged.
                Select Case Lector3("Modos")
                    Case "ASCII"
                        RadioButton5.Checked = True
                        If modo_2 = "p" Then
                            Label8.Visible = True
                        End If
                    Case "Binary"
                        RadioButton6.Checked = True
                        If modo_2 = "p" Then
                            Label10.Visible = True
                        End If
                    Case "L8"
                        RadioButton7.Checked = True
                        If modo_2 = "p" Then
                            Label21.Visible = True
                        End If
                    Case "Auto"
                        RadioButton8.Checked = True
                        If modo_2 = "p" Then
                            Label27.Visible = True
                        End If
                End Select

                TextBox14.Text = Convert.ToString(Lector3("carpeta_remota"))
                TextBox15.Text = Convert.ToString(Lector3("carpeta_local"))
                TextBox17.Text = Convert.ToString(Lector3("órdenes_al_inicio"))
                TextBox10.Text = Convert.ToString(Lector3("máscara_local"))
                TextBox11.Text = Convert.ToString(Lector3("máscara_remota"))
                TextBox12.Text = Convert.ToString(Lector3("compensación"))
                TextBox13.Text = Convert.ToString(Lector3("Intentos_conexión"))
                TextBox16.Text = Convert.ToString(Lector3("Tiempo_espera"))
                TextBox18.Text = Convert.ToString(Lector3("Puerto"))
                TextBox23.Text = Convert.ToString(Lector3("Buffer"))

                ' Unlike the other yes/no pairs, the passive-transfer pictures are hidden without
                ' checking the mode. Outside view modes they were never made visible, so this
                ' changes nothing there.
                If Lector3("Transferencia_pasiva") = True Then
                    CheckBox6.Checked = True
                    PictureBox6.Visible = False
                Else
                    CheckBox6.Checked = False
                    PictureBox7.Visible = False
                End If

                Dim usa_corta As Boolean
                ' usa_corta is kept in a local because the Tipo_Firewall labels below are shown
                ' only when the firewall is in use. A stored firewall type is therefore not
                ' highlighted in "p" for an account with the firewall off.
                usa_corta = (Lector3("Utiliza_cortafuegos") = True)
                Select Case usa_corta
                    Case True
                        CheckBox7.Checked = True
                        TextBox19.ReadOnly = False
                        TextBox20.ReadOnly = False
                        TextBox21.ReadOnly = False
                        TextBox22.ReadOnly = False
                        ' In modify mode the eight firewall-type radio buttons are enabled so the
                        ' stored type can be changed. In the view modes they stay disabled from
                        ' Form7, and the label and picture are adjusted instead. In "m" with the
                        ' firewall off, they stay as they are until CheckBox7_Click toggles them.
                        If modo_2 = "m" Then
                            RadioButton1.Enabled = True
                            RadioButton2.Enabled = True
                            RadioButton3.Enabled = True
                            RadioButton4.Enabled = True
                            RadioButton9.Enabled = True
                            RadioButton10.Enabled = True
                            RadioButton11.Enabled = True
                            RadioButton12.Enabled = True
                        Else
                            Label35.Visible = True
                            PictureBox10.Visible = False
                        End If
                    Case False
                        CheckBox7.Checked = False
                        If modo_2 = "p" Then
                            PictureBox11.Visible = False
                        End If
                End Select
                TextBox21.Text = Convert.ToString(Lector3("Nombre_Host_Firewall"))
                id_firewall = Convert.ToString(Lector3("ID_usuario_Firewall"))
                con_firewall = Convert.ToString(Lector3("contraseña_Firewall"))
                TextBox22.Text = Convert.ToString(Lector3("Puerto_Firewall"))
                ' Tipo_Firewall is read as text "0" to "7" and mapped to RadioButton1 to 4 and
                ' then 9 to 12. This is the same order Button3 uses to write tipo_corta, so
                ' changing one mapping without the other would load a different type than was
                ' saved. Example: a stored "5" checks RadioButton10.
                Select Case Convert.ToString(Lector3("Tipo_Firewall"))
                    Case "0"
                        RadioButton1.Checked = True
                        If modo_2 = "p" And usa_corta = True Then
                            Label40.Visible = True
                        End If
                    Case "1"
                        RadioButton2.Checked = True
                        If modo_2 = "p" And usa_corta = True Then
                            Label41.Visible = True
                        End If
                    Case "2"
                        RadioButton3.Checked = True
                        If modo_2 = "p" And usa_corta = True Then
                            Label42.Visible = True
                        End If
                    Case "3"
                        RadioButton4.Checked = True
                        If modo_2 = "p" And usa_corta = True Then
                            Label43.Visible = True
                        End If
                    Case "4"
                        RadioButton9.Checked = True
                        If modo_2 = "p" And usa_corta = True Then
                            Label47.Visible = True
                        End If
                    Case "5"
                        RadioButton10.Checked = True
                        If modo_2 = "p" And usa_corta = True Then
                            Label46.Visible = True
                        End If
                    Case "6"
                        RadioButton11.Checked = True
                        If modo_2 = "p" And usa_corta = True Then
                            Label45.Visible = True
                        End If
                    Case "7"
                        RadioButton12.Checked = True
                        If modo_2 = "p" And usa_corta = True Then
                            Label44.Visible = True
                        End If
                End Select


                ' The proxy server and port boxes become editable here only in modify mode. Server
                ' and port are loaded in every mode, while the proxy user and password read below
                ' reach their text boxes only in modify mode.
                If Lector3("Utiliza_PROXY") = True Then
                    CheckBox8.Checked = True
                    If modo_2 = "m" Then
                        TextBox28.ReadOnly = False
                        TextBox29.ReadOnly = False
                    End If
                    If modo_2 = "p" Then
                        Label65.Visible = True
                        PictureBox14.Visible = False
                    End If
                Else
                    CheckBox8.Checked = False
                    If modo_2 = "p" Then
                        PictureBox16.Visible = False
                    End If
                End If
                TextBox28.Text = Convert.ToString(Lector3("Servidor_PROXY"))
                TextBox29.Text = Convert.ToString(Lector3("Puerto_PROXY"))


                ' With SOCKS on, the SOCKS host and port boxes and TextBox25 and TextBox26 are
                ' made editable here whatever the mode.
                If Lector3("Utiliza_SOCKS") = True Then
                    CheckBox10.Checked = True
                    If modo_2 = "p" Then
                        Label67.Visible = True
                        PictureBox15.Visible = False
                    End If
                    TextBox24.ReadOnly = False
                    TextBox27.ReadOnly = False
                    TextBox25.ReadOnly = False
                    TextBox26.ReadOnly = False
                Else
                    CheckBox10.Checked = False
                    If modo_2 = "p" Then
                        PictureBox17.Visible = False
                    End If
                End If
                ' TextBox25 and TextBox26 show Nombre_usuario_PROXY and Contraseña_PROXY, although
                ' they sit with the SOCKS controls. Button3 writes them back to the same two
                ' columns through id_socks and con_socks, so load and save use matching columns.
                TextBox24.Text = Convert.ToString(Lector3("Nombre_Host_Servidor_SOCKS"))
                TextBox27.Text = Convert.ToString(Lector3("Puerto_SOCKS"))
                id_proxy = Convert.ToString(Lector3("Nombre_usuario_PROXY"))
                con_proxy = Convert.ToString(Lector3("Contraseña_PROXY"))

                ' SSL is a number from 0 to 3, mapped to RadioButton13 to 16 in the same order
                ' Button3 uses for usa_ssl. Outside "p", CheckBox9 is enabled only for a nonzero
                ' level, as the radiobutton13 to 16 click handlers also do. In "p" it stays
                ' disabled from Form7.
                Select Case Lector3("SSL")
                    Case 0
                        RadioButton13.Checked = True
                        If modo_2 = "p" Then
                            Label56.Visible = True
                        Else
                            CheckBox9.Enabled = False
                        End If
                    Case 1
                        RadioButton14.Checked = True
                        If modo_2 = "p" Then
                            Label57.Visible = True
                        Else
                            CheckBox9.Enabled = True
                        End If
                    Case 2
                        RadioButton15.Checked = True
                        If modo_2 = "p" Then
                            Label58.Visible = True
                        Else
                            CheckBox9.Enabled = True
                        End If
                    Case 3
                        RadioButton16.Checked = True
                        If modo_2 = "p" Then
                            Label59.Visible = True
                        Else
                            CheckBox9.Enabled = True
                        End If
                End Select
                ' CheckBox9 is inverted: checked means the data channel is not encrypted, so a
                ' True column leaves it unchecked. When CheckBox9 is disabled, a picture stands in
                ' for it: PictureBox12 for checked, PictureBox13 for unchecked. Example: in modify
                ' mode with SSL 0 and encryption True, CheckBox9 is disabled and unchecked, so
                ' PictureBox13 is shown and PictureBox12 hidden.
                If (Lector3("encriptar_canal_de_datos") = True) Then
                    CheckBox9.Checked = False
                    If CheckBox9.Enabled = False Then
                        PictureBox13.Visible = True
                        PictureBox12.Visible = False
                    End If
                Else
                    CheckBox9.Checked = True
                    If modo_2 = "p" Then
                        Label55.Visible = True
                        PictureBox12.Visible = True
                        PictureBox13.Visible = False
                    Else
                        If CheckBox9.Enabled = False Then
                            PictureBox12.Visible = True
                            PictureBox13.Visible = False
                        End If
                    End If
                End If
                ' Uses the parameter modo rather than modo_2; both hold the same letter when
                ' called from Form7. In "p" and "b", the date, server type and theme appear as
                ' labels in place of their editors. Label63 gets the date through the implicit
                ' DateTime-to-String conversion, so its format follows the current culture. A null
                ' Fecha makes Convert.ToDateTime throw, in this branch and the next.
                If modo = "p" Or modo = "b" Then
                    DateTimePicker1.Visible = False
                    Dim fecha As DateTime
                    fecha = Convert.ToDateTime((Lector3("Fecha")))
                    Label63.Visible = True
                    Label63.Text = fecha

                    ComboBox1.Visible = False
                    ComboBox1.Visible = False
                    Label62.Visible = True
                    Label62.Text = Convert.ToString(Lector3("Tipo_servidor"))
                    ComboBox2.Visible = False
                    Label64.Visible = True
                    Label64.Text = Convert.ToString(Lector3("Tema"))

                Else
                    ' Modify mode: SelectedItem selects the list entry equal to the stored text.
                    ' The cached proxy and firewall credentials are written into their boxes only
                    ' here, which is what lets Button3 save them back unchanged.
                    DateTimePicker1.Value = Convert.ToDateTime((Lector3("Fecha")))
                    ComboBox1.SelectedItem = Convert.ToString(Lector3("Tipo_servidor"))
                    ComboBox2.SelectedItem = Convert.ToString(Lector3("Tema"))
                    TextBox25.Text = id_proxy
                    TextBox26.Text = con_proxy
                    TextBox20.Text = id_firewall
                    TextBox19.Text = con_firewall
                End If
            End If
        End While
        Lector3.Close()
        Cone2.Close()
    End Sub
    ''' <summary>
    ''' Makes the four firewall text boxes editable when i is 0; any other value does nothing. It
    ''' changes only ReadOnly, not the firewall-type radio buttons that CheckBox7_Click also
    ''' enables.
    ''' </summary>
    Public Sub cortafuegos(ByVal i As Int16)
        Select Case i
            Case 0
                TextBox19.ReadOnly = False
                TextBox20.ReadOnly = False
                TextBox21.ReadOnly = False
                TextBox22.ReadOnly = False
            Case Else

        End Select
    End Sub
    ''' <summary>
    ''' The caption is the state. In view modes the button cycles "Ver ID" to "Ocultar" and back,
    ''' copying ID into the box when revealing. The "Sin asteriscos"/"Oculta" pair only flips
    ''' PasswordChar over whatever text the box already holds. When hiding, only "p" puts asterisks
    ''' back as text; in "b" the real ID stays in the box, masked by PasswordChar. Any other caption
    ''' does nothing.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim pasa As String
        pasa = Button1.Text
        Select Case pasa
            Case "Ver ID"
                TextBox1.PasswordChar = ""
                TextBox1.Text = ID
                Button1.Text = "Ocultar"
            Case "Ocultar"
                TextBox1.PasswordChar = "*"
                If modo_2 = "p" Then
                    TextBox1.Text = "************************************************"
                End If
                Button1.Text = "Ver ID"
            Case "Sin asteriscos"
                TextBox1.PasswordChar = ""
                Button1.Text = "Oculta"
            Case "Oculta"
                TextBox1.PasswordChar = "*"
                Button1.Text = "Sin asteriscos"
        End Select
    End Sub

    ''' <summary>
    ''' Same caption-driven cycle as Button1_Click, for the stored password in contraseña and
    ''' TextBox2.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim pasa As String
        pasa = Button2.Text
        Select Case pasa
            Case "Ver Contraseña"
                TextBox2.PasswordChar = ""
                TextBox2.Text = contraseña
                Button2.Text = "Ocultar"
            Case "Ocultar"
                TextBox2.PasswordChar = "*"
                If modo_2 = "p" Then
                    TextBox2.Text = "************************************************"
                End If
                Button2.Text = "Ver Contraseña"
            Case "Sin asteriscos"
                TextBox2.PasswordChar = ""
                Button2.Text = "Oculta"
            Case "Oculta"
                TextBox2.PasswordChar = "*"
                Button2.Text = "Sin asteriscos"
        End Select
    End Sub

    ''' <summary>
    ''' Close also ends the ShowDialog call in Form7, returning control to its caller.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Doubles every single quote so a value can sit inside a quoted SQL literal: it's becomes
    ''' it''s, and the caller then wraps it as 'it''s'. It changes nothing else and adds no outer
    ''' quotes, so callers add those themselves, as Button3_Click and Button7_Click do.
    ''' </summary>
    Private Function SinComillas(ByVal texto As String) As String
        Return Replace(texto, "'", "''")
    End Function

    ''' <summary>
    ''' Saves the form as a new row in "a" mode, and otherwise as an update of the loaded row.
    ''' Button3 is hidden in view modes, so the other case is "m". Checks run in a fixed order and
    ''' stop at the first failure with a message: required fields, e-mail for anonymous access, host
    ''' or IP, numeric parsing, then ranges. Each value becomes a quoted SQL literal, and all of
    ''' them are concatenated into one statement.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim Con As OleDbConnection
        Con = New OleDbConnection("PROVIDER=MICROSOFT.JET.OLEDB.4.0;DATA SOURCE=AS.mdb")
        Dim Adapt As OleDbDataAdapter
        Dim DS As New DataSet
        Dim sql, car_local, car_remota, intentos, espera, compen, buffer, usa_corta, usa_proxy As String
        Dim puerto_remoto, puerto_local, modo, masc_ori, masc_dest, ordenes, usa_socks, dialogo As String
        Dim fecha, tipo, tema, id_remoto, pass_remoto, email, verif_borrar, anonimo As String
        Dim notas, comentarios, descripcion, usa_ssl, nombre_host, nombre_host_corta, id_corta As String
        Dim con_corta, tipo_corta, prompt, minusculas, pasiva, encriptar, nombre, ip_host As String
        Dim nombre_c_proxy, pto_c_proxy, id_socks, con_socks, nombre_c_socks, pto_c_socks As String
        Dim Cierto As Boolean = True
        ' SelectedItem is Nothing when nothing is selected, and VB compares Nothing as equal to
        ' "", so an empty selection also fails this check.
        If TextBox3.Text = "" Or ComboBox1.SelectedItem = "" Or _
        ComboBox2.SelectedItem = "" Then
            MsgBox("Los campos con solapa roja son imprescindibles.", MsgBoxStyle.Critical)
        ElseIf CheckBox3.Checked = Cierto And TextBox5.Text = "" Then
            MsgBox("Si el acceso es anónimo se requiere una dirección de Correo electrónico.", MsgBoxStyle.Critical)
        ElseIf TextBox4.Text = "" And TextBox6.Text = "" Then
            MsgBox("Debes introducir el nombre del servidor FTP o su dirección IP", MsgBoxStyle.Critical)
        Else
            ' Text that cannot be parsed falls back to a default instead of failing: 3 attempts,
            ' 65 seconds, port 21 for the site and the firewall, 1080 for SOCKS and 21 for the
            ' proxy. An empty box also takes the default. Convert.ToInt16 fails on values beyond
            ' its range too, so "99999" attempts becomes 3 and then passes the 0 to 40 check.
            Dim intentos_c As Int32
            Try
                intentos_c = Convert.ToInt16(TextBox13.Text)
            Catch ex As Exception
                intentos_c = 3
            End Try
            Dim espera_c As Int32
            Try
                espera_c = Convert.ToInt16(TextBox16.Text)
            Catch ex As Exception
                espera_c = 65
            End Try
            Dim pto_local As Int32
            Try
                pto_local = Convert.ToInt32(TextBox18.Text)
            Catch ex As Exception
                pto_local = 21
            End Try
            Dim pto_remoto As Int32
            Try
                pto_remoto = Convert.ToInt32(TextBox22.Text)
            Catch ex As Exception
                pto_remoto = 21
            End Try
            ' An empty buffer is stored as the empty literal ''. A negative number shows a message
            ' but does not stop the save; the range check on buffer2 then rejects it with a second
            ' message. Text that is not a number stops at Exit Sub, which skips the cleanup at the
            ' end; Con has not been opened at that point.
            If TextBox23.Text = "" Then
                buffer = "''"
            Else
                Dim valor As Int32
                Try
                    valor = Convert.ToInt32(TextBox23.Text)
                    If valor < 0 Then
                        MsgBox("El valor introducido en Tamaño de Buffer es incorrecto.", MsgBoxStyle.Critical)
                    Else
                        buffer = "'" & Convert.ToString(valor) & "'"
                    End If
                Catch ex As Exception
                    MsgBox("El valor introducido en 'Tamaño de Buffer' no es un número.", MsgBoxStyle.Critical)
                    Exit Sub
                End Try

            End If
            ' Parsed a second time for the range check. When the text is empty, this stays 0
            ' and passes the check.
            Dim buffer2 As Int32
            Try
                buffer2 = Convert.ToInt32(TextBox23.Text)
            Catch ex As Exception
            End Try
            Dim pto_socks As Int32
            Try
                pto_socks = Convert.ToInt32(TextBox27.Text)
            Catch ex As Exception
                pto_socks = 1080
            End Try
            Dim pto_proxy As Int32
            Try
                pto_proxy = Convert.ToInt32(TextBox29.Text)
            Catch ex As Exception
                pto_proxy = 21
            End Try

            ' Only the first failing range produces a message, and nothing is saved. The ranges
            ' are ports 0 to 65535, attempts 0 to 40, wait 5 to 120 seconds and buffer 0 to 65536.
            ' Example: a wait of "3" parses to 3, fails the 5 to 120 check and stops the save.
            If pto_local > 65535 Or pto_local < 0 Then
                MsgBox("El número de puerto en la ficha Avanzado debe valer entre 0 y 65535.", MsgBoxStyle.Critical)
            ElseIf pto_remoto > 65535 Or pto_remoto < 0 Then
                MsgBox("El puerto en la ficha Cortafuegos debe valer entre 0 y 65535.", MsgBoxStyle.Critical)
            ElseIf pto_socks > 65535 Or pto_socks < 0 Then
                MsgBox("El puerto remoto del servidor PROXY en la ficha PROXY debe valer entre 0 y 65535", MsgBoxStyle.Critical)
            ElseIf pto_proxy > 65535 Or pto_proxy < 0 Then
                MsgBox("El puerto remoto del servidor SOCKS en la ficha PROXY debe valer entre 0 y 65535", MsgBoxStyle.Critical)
            ElseIf intentos_c > 40 Or intentos_c < 0 Then
                MsgBox("El número de intentos de conexión en la ficha Avanzado está fuera de rango.", MsgBoxStyle.Critical)
            ElseIf espera_c > 120 Or espera_c < 5 Then
                MsgBox("El valor de tiempo de espera en la ficha Avanzado está fuera de rango.", MsgBoxStyle.Critical)
            ElseIf buffer2 > 65536 Or buffer2 < 0 Then
                MsgBox("El valor introducido es Tamaño del Buffer está fuera de rango.", MsgBoxStyle.Critical)
            Else
                ' Numbers are written as quoted literals like every other field. Each free-text
                ' field passes through SinComillas, so an apostrophe in a description or folder
                ' name does not end its literal.
                puerto_local = "'" & Convert.ToString(pto_local) & "'"
                puerto_remoto = "'" & Convert.ToString(pto_remoto) & "'"
                pto_c_socks = "'" & Convert.ToString(pto_socks) & "'"
                pto_c_proxy = "'" & Convert.ToString(pto_proxy) & "'"
                intentos = "'" & Convert.ToString(intentos_c) & "'"
                espera = "'" & Convert.ToString(espera_c) & "'"
                nombre = "'" & SinComillas(TextBox3.Text) & "'"
                tipo = "'" & SinComillas(Convert.ToString(ComboBox1.SelectedItem)) & "'"
                tema = "'" & SinComillas(Convert.ToString(ComboBox2.SelectedItem)) & "'"
                ' Convert.ToString on the picker value formats the date with the current culture.
                fecha = "'" & Convert.ToString(DateTimePicker1.Value) & "'"
                nombre_host = "'" & SinComillas(TextBox4.Text) & "'"
                ip_host = "'" & SinComillas(TextBox6.Text) & "'"
                id_remoto = "'" & SinComillas(TextBox1.Text) & "'"
                pass_remoto = "'" & SinComillas(TextBox2.Text) & "'"
                email = "'" & SinComillas(TextBox5.Text) & "'"
                ' Select Case True picks the first checked radio button in this order; within one
                ' group at most one is checked. The strings must match the ones carga_datos looks
                ' for when it loads Modos.
                Select Case True
                    Case RadioButton5.Checked
                        modo = "'ASCII'"
                    Case RadioButton8.Checked
                        modo = "'Auto'"
                    Case RadioButton6.Checked
                        modo = "'Binary'"
                    Case RadioButton7.Checked
                        modo = "'L8'"
                End Select

                car_local = "'" & SinComillas(TextBox15.Text) & "'"
                car_remota = "'" & SinComillas(TextBox14.Text) & "'"
                ordenes = "'" & SinComillas(TextBox17.Text) & "'"
                masc_ori = "'" & SinComillas(TextBox10.Text) & "'"
                masc_dest = "'" & SinComillas(TextBox11.Text) & "'"
                compen = "'" & SinComillas(TextBox12.Text) & "'"
                nombre_host_corta = "'" & SinComillas(TextBox21.Text) & "'"
                id_corta = "'" & SinComillas(TextBox20.Text) & "'"
                con_corta = "'" & SinComillas(TextBox19.Text) & "'"

                ' Writes the firewall type as text "0" to "7", in the same radio-button order
                ' carga_datos reads back.
                Select Case True
                    Case RadioButton1.Checked
                        tipo_corta = "'0'"
                    Case RadioButton2.Checked
                        tipo_corta = "'1'"
                    Case RadioButton3.Checked
                        tipo_corta = "'2'"
                    Case RadioButton4.Checked
                        tipo_corta = "'3'"
                    Case RadioButton9.Checked
                        tipo_corta = "'4'"
                    Case RadioButton10.Checked
                        tipo_corta = "'5'"
                    Case RadioButton11.Checked
                        tipo_corta = "'6'"
                    Case RadioButton12.Checked
                        tipo_corta = "'7'"
                End Select

                nombre_c_proxy = "'" & SinComillas(TextBox28.Text) & "'"
                ' TextBox25 and TextBox26 are written to Nombre_usuario_PROXY and Contraseña_PROXY
                ' in both statements, the same columns carga_datos reads them from.
                id_socks = "'" & SinComillas(TextBox25.Text) & "'"
                con_socks = "'" & SinComillas(TextBox26.Text) & "'"
                nombre_c_socks = "'" & SinComillas(TextBox24.Text) & "'"
                Select Case True
                    Case RadioButton13.Checked
                        usa_ssl = "'0'"
                    Case RadioButton14.Checked
                        usa_ssl = "'1'"
                    Case RadioButton15.Checked
                        usa_ssl = "'2'"
                    Case RadioButton16.Checked
                        usa_ssl = "'3'"
                End Select
                descripcion = "'" & SinComillas(TextBox7.Text) & "'"
                comentarios = "'" & SinComillas(TextBox8.Text) & "'"
                notas = "'" & SinComillas(TextBox9.Text) & "'"
                ' Each yes/no option is written as '1' or '0'.
                If CheckBox3.Checked = Cierto Then
                    anonimo = "'1'"
                Else
                    anonimo = "'0'"
                End If
                If CheckBox1.Checked = Cierto Then
                    minusculas = "'1'"
                Else
                    minusculas = "'0'"
                End If
                If CheckBox2.Checked = Cierto Then
                    prompt = "'1'"
                Else
                    prompt = "'0'"
                End If
                If CheckBox4.Checked = Cierto Then
                    dialogo = "'1'"
                Else
                    dialogo = "'0'"
                End If
                If CheckBox5.Checked = Cierto Then
                    verif_borrar = "'1'"
                Else
                    verif_borrar = "'0'"
                End If
                If CheckBox6.Checked = Cierto Then
                    pasiva = "'1'"
                Else
                    pasiva = "'0'"
                End If
                If CheckBox7.Checked = Cierto Then
                    usa_corta = "'1'"
                Else
                    usa_corta = "'0'"
                End If
                If CheckBox8.Checked = Cierto Then
                    usa_proxy = "'1'"
                Else
                    usa_proxy = "'0'"
                End If
                ' Inverted to match carga_datos: a checked CheckBox9 stores '0' in
                ' encriptar_canal_de_datos.
                If CheckBox9.Checked = Cierto Then
                    encriptar = "'0'"
                Else
                    encriptar = "'1'"
                End If
                If CheckBox10.Checked = Cierto Then
                    usa_socks = "'1'"
                Else
                    usa_socks = "'0'"
                End If
                fecha = "'" & Convert.ToString(DateTimePicker1.Value) & "'"

                ' The INSERT lists every column, including Nombre_Cuenta. The UPDATE sets every
                ' column except the name and uses the name in its WHERE clause. Columns and values
                ' must stay paired, so a new field has to be added to both statements at matching
                ' positions.
                If modo_2 = "a" Then 'INSERT
                    sql = "INSERT INTO FTP (Nombre_Cuenta, Nombre_host, IP_host, ID_Usuario, anonimo, Contraseña, Tipo_servidor, E_mail, Prompt, minusculas, diálogo, Verificar_borrados, Modos, carpeta_remota, carpeta_local, órdenes_al_inicio, máscara_local, máscara_remota, compensación, Intentos_conexión, Tiempo_espera, Puerto, Transferencia_pasiva, Buffer, Utiliza_cortafuegos, Nombre_Host_Firewall, ID_usuario_Firewall, contraseña_Firewall, Puerto_Firewall, Tipo_Firewall, Utiliza_PROXY, Servidor_PROXY, Puerto_PROXY, Nombre_usuario_PROXY, Contraseña_PROXY, Utiliza_SOCKS, Nombre_Host_Servidor_SOCKS, Puerto_SOCKS, SSL, encriptar_canal_de_datos, Fecha, Descripción, Comentarios, Notas, Tema) VALUES (" & nombre & "," & nombre_host & "," & ip_host & "," & id_remoto & "," & anonimo & "," & pass_remoto & "," & tipo & "," & email & "," & prompt & "," & minusculas & "," & dialogo & "," & verif_borrar & "," & modo & "," & car_remota & "," & car_local & "," & ordenes & "," & masc_ori & "," & masc_dest & "," & compen & "," & intentos & "," & espera & "," & puerto_local & "," & pasiva & "," & buffer & "," & usa_corta & "," & nombre_host_corta & "," & id_corta & "," & con_corta & "," & puerto_remoto & "," & tipo_corta & "," & usa_proxy & "," & nombre_c_proxy & "," & pto_c_proxy & "," & id_socks & "," & con_socks & "," & usa_socks & "," & nombre_c_socks & "," & pto_c_socks & "," & usa_ssl & "," & encriptar & "," & fecha & "," & descripcion & "," & comentarios & "," & notas & "," & tema & ");"
                Else

                    sql = "UPDATE (FTP) SET Nombre_host=" & nombre_host & ",IP_host=" & ip_host & ",ID_Usuario=" & id_remoto & ",anonimo=" & anonimo & ",Contraseña=" & pass_remoto & ",Tipo_servidor=" & tipo & ",E_mail=" & email & ",Prompt=" & prompt & ",minusculas=" & minusculas & ",diálogo=" & dialogo & ",Verificar_borrados=" & verif_borrar & ",Modos=" & modo & ",carpeta_remota=" & car_remota & ",carpeta_local=" & car_local & ",órdenes_al_inicio=" & ordenes & ",máscara_local=" & masc_ori & ",máscara_remota=" & masc_dest & ",compensación=" & compen & ",Intentos_conexión=" & intentos & ",Tiempo_espera=" & espera & ",Puerto=" & puerto_local & ",Transferencia_pasiva=" & pasiva & ",Buffer=" & buffer & ",Utiliza_cortafuegos=" & usa_corta & ",Nombre_Host_Firewall=" & nombre_host_corta & ",ID_usuario_Firewall=" & id_corta & ",contraseña_Firewall=" & con_corta & ",Puerto_Firewall=" & puerto_remoto & ",Tipo_Firewall=" & tipo_corta & ",Utiliza_PROXY=" & usa_proxy & ",Servidor_PROXY=" & nombre_c_proxy & ",Puerto_PROXY=" & pto_c_proxy & ",Nombre_usuario_PROXY=" & id_socks & ",Contraseña_PROXY=" & con_socks & ",Utiliza_SOCKS=" & usa_socks & ",Nombre_Host_Servidor_SOCKS=" & nombre_c_socks & ",Puerto_SOCKS=" & pto_c_socks & ",SSL=" & usa_ssl & ",encriptar_canal_de_datos=" & encriptar & ",Fecha=" & fecha & ",Descripción=" & descripcion & ",Comentarios=" & comentarios & ",Notas=" & notas & ",Tema=" & tema & " WHERE Nombre_Cuenta=" & nombre & ";"

                End If
                ' Fill runs the statement and opens and closes Con itself. An INSERT or UPDATE
                ' returns no rows, so DS stays empty. On success, an added account disables
                ' Button3 so the same name is not inserted twice, while a modified one keeps it
                ' enabled for further saves.
                Adapt = New OleDbDataAdapter(sql, Con)
                Try
                    Adapt.Fill(DS, "FTP")
                    If modo_2 = "m" Then
                        Button3.ForeColor = Color.DarkRed
                        Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                    Else
                        Button3.Enabled = False
                    End If
                    Button4.Text = "Cerrar"
                Catch
                    If modo_2 = "a" Then
                        MsgBox("El nombre de esta cuenta de FTP ya está registrado. Consulta la tabla FTP.", MsgBoxStyle.Critical)
                    Else
                        MsgBox("No se ha podido actualizar este registro. Comprueba si la tabla FTP está siendo usada por otro programa, , por ejemplo ACCESS; y que NO has escrito en algún campo el carácter comilla simple: (').", MsgBoxStyle.Critical)
                    End If
                Finally
                End Try
            End If
        End If
        ' Runs on every path except the Exit Sub above. Con may never have been opened, and Close
        ' on a closed connection does nothing.
        DS.Tables.Clear()
        DS.Clear()
        Con.Close()
    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub

    ''' <summary>
    ''' Click fires after the check state has changed, so Checked already holds the new value.
    ''' Setting Checked in code, as carga_datos does, does not raise Click, so loading an anonymous
    ''' account keeps its stored user and password. Checking fills in fixed anonymous credentials
    ''' shown in clear; unchecking clears both boxes and masks them again.
    ''' </summary>
    Private Sub CheckBox3_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox3.Click
        Const cierto As Boolean = True
        If CheckBox3.Checked = cierto Then
            TextBox1.PasswordChar = ""
            TextBox2.PasswordChar = ""
            Button1.Visible = False
            Button2.Visible = False
            TextBox1.Text = "anonymous"
            TextBox2.Text = "guest"
        Else
            Button1.Visible = True
            Button2.Visible = True
            TextBox1.PasswordChar = "*"
            TextBox2.PasswordChar = "*"
            TextBox1.Text = ""
            TextBox2.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Deletes the loaded account after confirmation.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Dim si As String
        ' Only Yes deletes; the default button is the second one, No. Cancel and No both keep the
        ' record.
        si = MsgBox("¿Desea eliminar este registro?", vbYesNoCancel + vbExclamation + vbDefaultButton2 + vbSystemModal)
        If si = vbYes Then
            Dim Comando As OleDbCommand
            Dim Cone As OleDbConnection
            Dim sql_borrar As String
            Dim Lector As OleDbDataReader
            Cone = New OleDbConnection("PROVIDER=MICROSOFT.JET.OLEDB.4.0;DATA SOURCE=AS.mdb")
            Cone.Open()
            ' Deletes by Me.Nombre_Cuenta, the name carga_datos read from the row, not by the text
            ' box contents.
            sql_borrar = "DELETE * FROM FTP WHERE Nombre_Cuenta='" & SinComillas(Me.Nombre_Cuenta) & "';"
            Try
                Comando = New OleDbCommand(sql_borrar, Cone)
                ' ExecuteReader also runs a DELETE, and a name that matches no row is not an
                ' error. On success the delete and save buttons are hidden, so the removed record
                ' cannot be acted on again from this form.
                Lector = Comando.ExecuteReader
                Button7.Visible = False
                Button4.Text = "Cerrar"
                Button3.Visible = False
            Catch
                MsgBox("No se ha podido borrar este registro. Comprueba que la base de datos no está abierta por otro programa.", MsgBoxStyle.Critical)
            Finally

            End Try
            ' Lector is Nothing when ExecuteReader threw, so it is closed only if it was created.
            If Not Lector Is Nothing Then
                Lector.Close()
            End If
            Cone.Close()
        End If
    End Sub

    ''' <summary>
    ''' Enables or disables the four firewall text boxes and the eight firewall-type radio buttons
    ''' together with the checkbox. carga_datos sets CheckBox7.Checked without raising Click, so it
    ''' sets up this state itself when loading.
    ''' </summary>
    Private Sub CheckBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox7.Click
        Const cierto As Boolean = True
        If CheckBox7.Checked = cierto Then
            TextBox19.ReadOnly = False
            TextBox20.ReadOnly = False
            TextBox21.ReadOnly = False
            TextBox22.ReadOnly = False
            RadioButton1.Enabled = True
            RadioButton2.Enabled = True
            RadioButton3.Enabled = True
            RadioButton4.Enabled = True
            RadioButton9.Enabled = True
            RadioButton10.Enabled = True
            RadioButton11.Enabled = True
            RadioButton12.Enabled = True
        Else
            TextBox19.ReadOnly = True
            TextBox20.ReadOnly = True
            TextBox21.ReadOnly = True
            TextBox22.ReadOnly = True
            RadioButton1.Enabled = False
            RadioButton2.Enabled = False
            RadioButton3.Enabled = False
            RadioButton4.Enabled = False
            RadioButton9.Enabled = False
            RadioButton10.Enabled = False
            RadioButton11.Enabled = False
            RadioButton12.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' The proxy server and port boxes follow CheckBox8. The proxy user and password boxes follow
    ''' CheckBox10 instead.
    ''' </summary>
    Private Sub CheckBox8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox8.Click
        Const cierto As Boolean = True
        If CheckBox8.Checked = cierto Then
            TextBox28.ReadOnly = False
            TextBox29.ReadOnly = False
        Else
            TextBox28.ReadOnly = True
            TextBox29.ReadOnly = True
        End If

    End Sub

    ''' <summary>
    ''' Toggles the SOCKS host and port boxes together with TextBox25 and TextBox26, the boxes that
    ''' hold the proxy user and password columns.
    ''' </summary>
    Private Sub CheckBox10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox10.Click
        Const cierto As Boolean = True
        If CheckBox10.Checked = cierto Then
            TextBox24.ReadOnly = False
            TextBox27.ReadOnly = False
            TextBox25.ReadOnly = False
            TextBox26.ReadOnly = False
        Else
            TextBox24.ReadOnly = True
            TextBox27.ReadOnly = True
            TextBox25.ReadOnly = True
            TextBox26.ReadOnly = True
        End If
    End Sub

    ''' <summary>
    ''' Same caption-driven reveal cycle as Button1_Click, for id_proxy in TextBox25. Only in "p"
    ''' does hiding put asterisks back as text.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim pasa As String
        pasa = Button6.Text
        Select Case pasa
            Case "Ver Nombre"
                TextBox25.PasswordChar = ""
                TextBox25.Text = id_proxy
                Button6.Text = "Ocultar"
            Case "Ocultar"
                TextBox25.PasswordChar = "*"
                If modo_2 = "p" Then
                    TextBox25.Text = "**************************************************"
                End If
                Button6.Text = "Ver Nombre"
            Case "Sin asteriscos"
                TextBox25.PasswordChar = ""
                Button6.Text = "Oculta"
            Case "Oculta"
                TextBox25.PasswordChar = "*"
                Button6.Text = "Sin asteriscos"
        End Select

    End Sub

    ''' <summary>
    ''' Same caption-driven reveal cycle as Button1_Click, for con_proxy in TextBox26.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Dim pasa As String
        pasa = Button8.Text
        Select Case pasa
            Case "Ver Contraseña"
                TextBox26.PasswordChar = ""
                TextBox26.Text = con_proxy
                Button8.Text = "Ocultar"
            Case "Ocultar"
                TextBox26.PasswordChar = "*"
                If modo_2 = "p" Then
                    TextBox26.Text = "**************************************************"
                End If
                Button8.Text = "Ver Contraseña"
            Case "Sin asteriscos"
                TextBox26.PasswordChar = ""
                Button8.Text = "Oculta"
            Case "Oculta"
                TextBox26.PasswordChar = "*"
                Button8.Text = "Sin asteriscos"
        End Select

    End Sub

    ''' <summary>
    ''' Same caption-driven reveal cycle as Button1_Click, for id_firewall in TextBox20.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Dim pasa As String
        pasa = Button9.Text
        Select Case pasa
            Case "Ver ID"
                TextBox20.PasswordChar = ""
                TextBox20.Text = id_firewall
                Button9.Text = "Ocultar"
            Case "Ocultar"
                TextBox20.PasswordChar = "*"
                If modo_2 = "p" Then
                    TextBox20.Text = "********************************************"
                End If
                Button9.Text = "Ver ID"
            Case "Sin asteriscos"
                TextBox20.PasswordChar = ""
                Button9.Text = "Oculta"
            Case "Oculta"
                TextBox20.PasswordChar = "*"
                Button9.Text = "Sin asteriscos"
        End Select

    End Sub

    ''' <summary>
    ''' Same caption-driven reveal cycle as Button1_Click, for con_firewall in TextBox19.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Dim pasa As String
        pasa = Button10.Text
        Select Case pasa
            Case "Ver Contraseña"
                TextBox19.PasswordChar = ""
                TextBox19.Text = con_firewall
                Button10.Text = "Ocultar"
            Case "Ocultar"
                TextBox19.PasswordChar = "*"
                If modo_2 = "p" Then
                    TextBox19.Text = "********************************************"
                End If
                Button10.Text = "Ver Contraseña"
            Case "Sin asteriscos"
                TextBox19.PasswordChar = ""
                Button10.Text = "Oculta"
            Case "Oculta"
                TextBox19.PasswordChar = "*"
                Button10.Text = "Sin asteriscos"
        End Select


    End Sub

    ''' <summary>
    ''' RadioButton13 is SSL level 0 in carga_datos and Button3. It disables CheckBox9 and shows a
    ''' picture for its current value: PictureBox12 when checked (no encryption), PictureBox13
    ''' otherwise. The other picture is not hidden here.
    ''' </summary>
    Private Sub radiobutton13_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton13.Click
        Const cierto As Boolean = True
        CheckBox9.Enabled = False
        If CheckBox9.Checked = cierto Then
            PictureBox12.Visible = True
        Else
            PictureBox13.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' SSL level 1 re-enables CheckBox9 and hides both pictures, since the checkbox shows its value
    ''' directly again.
    ''' </summary>
    Private Sub radiobutton14_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton14.Click
        CheckBox9.Enabled = True
        PictureBox12.Visible = False
        PictureBox13.Visible = False
    End Sub

    ''' <summary>
    ''' Same as radiobutton14_click, for SSL level 2.
    ''' </summary>
    Private Sub radiobutton15_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton15.Click
        CheckBox9.Enabled = True
        PictureBox12.Visible = False
        PictureBox13.Visible = False
    End Sub

    ''' <summary>
    ''' Same as radiobutton14_click, for SSL level 3.
    ''' </summary>
    Private Sub radiobutton16_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton16.Click
        CheckBox9.Enabled = True
        PictureBox12.Visible = False
        PictureBox13.Visible = False
    End Sub
End Class
