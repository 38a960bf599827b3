Imports System.Data.OleDb
Partial Public Class Form8
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' ID and contraseña hold the ID_Usuario and Contraseña values that carga_datos read for the
    ''' matching record; the show-only modes keep them here and copy them into TextBox1 and TextBox2
    ''' only when Button1 or Button2 reveals them.
    ''' </summary>
    Private ID As String
    Private contraseña As String
    ''' <summary>
    ''' Set by carga_datos from the matching row, and used by Button7_Click as the key of the
    ''' DELETE, so deletion targets the loaded record regardless of what TextBox18 shows.
    ''' </summary>
    Private Nombre_cuenta As String
    ''' <summary>
    ''' Copy of the mode passed to Form8, read later by carga_datos, Button1/Button2 and Button3:
    ''' "a" inserts, "m" edits, and any other value opens a read-only view, where "p" turns date,
    ''' theme and checkbox fields into labels and pictures and "b" shows the delete button.
    ''' </summary>
    Private modo_2 As String
    ''' <summary>
    ''' The *_ayuda fields are help texts filled at the start of Form8; correo_ayuda and
    ''' nombre_cuenta_ayuda are then replaced per mode, and all are attached to controls through
    ''' HelpProvider1 only after the mode branch, so the final text is the one shown.
    ''' </summary>
    Private nombre_cuenta_ayuda As String
    Private tema_ayuda As String
    Private nombre_usu_ayuda As String
    Private correo_ayuda As String
    Private responder_ayuda As String
    Private org_ayuda As String
    Private fecha_ayuda As String
    Private nntp_ayuda As String
    Private puerto_ayuda As String
    Private id_ayuda As String
    Private con_ayuda As String
    Private ssl_ayuda As String
    Private aut_ayuda As String

#Region " Código generado por el Diseñador de Windows Forms "

    Public Sub New()
        MyBase.New()

        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()

        'Agregar cualquier inicialización después de la llamada a InitializeComponent()

    End Sub

#End Region

    ''' <summary>
    ''' Entry point used instead of the constructor: it sets help texts, configures controls for the
    ''' mode, loads the record named by reg when not adding, attaches help strings and then opens
    ''' the form modally, so the call only returns once the user closes it.
    ''' </summary>
    Public Function Form8(ByVal reg As String, ByVal modo As String)
        modo_2 = modo
        tema_ayuda = "Temática del servidor de Noticias"
        nombre_usu_ayuda = "Nombre de usuario que elegiste al registrarte en el servidor de Noticias."
        correo_ayuda = "Dirección de correo al que van dirigidos los mensajes del servidor de Noticias."
        responder_ayuda = "Si quieres que las respuestas a tus mensajes salientes de esta cuenta se envíen a una Dirección de correo distinta."
        org_ayuda = "Organización al que pertenece el usuario."
        fecha_ayuda = "Fecha en la que creaste esta cuenta de noticias."
        nntp_ayuda = "Nombre del servidor de noticias. Su formato es: nntp.nombre_del_servidor.[com/org/es]"
        puerto_ayuda = "El número de puerto que utiliza el servidor cuando se conecta. Generalmente es el 119."
        id_ayuda = "Id o nombre de usuario que eligió al crear la cuenta de noticias."
        con_ayuda = "Contraseña que elegió al crear la cuenta de noticias."
        ssl_ayuda = "Si el servidor utiliza esta opción de seguridad, actívala."

        ' Add mode starts from blank fields and an enabled date picker; nothing is read from the
        ' database, and nombre_cuenta_ayuda is set here because ayuda_p is not called in this
        ' branch.
        If modo = "a" Then
            'modo alta
            Me.Label1.Text = "Alta de una cuenta de Noticias"
            Me.Text = "Formulario de altas"
            Me.TextBox18.Text = ""
            Me.DateTimePicker1.Enabled = True
            Me.TextBox12.Text = ""
            Me.TextBox13.Text = ""
            Me.TextBox4.Text = ""
            Me.TextBox5.Text = ""
            Me.TextBox19.Text = ""
            Me.TextBox20.Text = ""
            Me.TextBox9.Text = ""
            Me.TextBox10.Text = ""
            Me.TextBox11.Text = ""
            correo_ayuda = "Escribe aquí la cuenta de correo-e que elegiste a la hora de crear la cuenta web."
            nombre_cuenta_ayuda = "Escribe aquí un Nombre Descriptivo para esta cuenta."
        ElseIf modo = "m" Then
            'modo modificación
            Me.Label1.Text = "Modificación de una cuenta de Noticias"
            Me.Text = "Modificación de un Registro de un cuenta de Correo-e"
            'no se puede modificar el nombre de cuenta
            Me.TextBox18.ReadOnly = True
            ' Loads the record while TextBox18 is read-only, so the account name that Button3
            ' later uses in the UPDATE WHERE clause stays the loaded one.
            carga_datos(reg, modo)

            ayuda_p()

        Else
            'mostrar sólo
            Me.Button1.Text = "Ver ID"
            Me.Button2.Text = "Ver Contraseña"
            Me.Label1.Text = "Propiedades de una cuenta de Noticias"
            Me.Text = "Propiedades"
            'esconde y muestra objetos
            Me.Button3.Visible = False
            ' All four pictures are shown first; when modo_2 is "p", carga_datos then hides one of
            ' each pair (8/9 and 10/11) according to the stored checkbox values.
            Me.PictureBox8.Visible = True
            Me.PictureBox9.Visible = True
            Me.PictureBox10.Visible = True
            Me.PictureBox11.Visible = True
            ' carga_datos runs before the masking below; outside "p" it writes the real ID and
            ' password into TextBox1 and TextBox2, which the next lines then overwrite with
            ' asterisks.
            carga_datos(reg, modo)

            'modifica y agrega texto a la ayuda contextual
            ayuda_p()

            'Agrega texto a la Fecha ayuda_extendida
            Me.HelpProvider1.SetHelpString(Me.Label4, fecha_ayuda)
            'Agrega texto al Tema ayuda_extendida
            Me.HelpProvider1.SetHelpString(Me.Label9, tema_ayuda)
            'Agrega texto a los checkbox
            Me.HelpProvider1.SetHelpString(Me.Label14, ssl_ayuda)
            Me.HelpProvider1.SetHelpString(Me.Label15, ssl_ayuda)
            Me.HelpProvider1.SetHelpString(Me.PictureBox8, ssl_ayuda)
            Me.HelpProvider1.SetHelpString(Me.PictureBox9, ssl_ayuda)
            Me.HelpProvider1.SetHelpString(Me.PictureBox10, ssl_ayuda)
            Me.HelpProvider1.SetHelpString(Me.PictureBox11, ssl_ayuda)

            'Sólo lectura
            Me.TextBox1.ReadOnly = True
            Me.TextBox2.ReadOnly = True
            ' Only the asterisk text stays in the boxes; the real values remain in ID and
            ' contraseña until a "Ver" button puts them back.
            Me.TextBox1.Text = "************************************"
            Me.TextBox2.Text = "************************************"
            Me.TextBox12.ReadOnly = True
            Me.TextBox13.ReadOnly = True
            Me.TextBox4.ReadOnly = True
            Me.TextBox5.ReadOnly = True
            Me.TextBox18.ReadOnly = True
            Me.TextBox19.ReadOnly = True
            Me.TextBox20.ReadOnly = True
            Me.TextBox9.ReadOnly = True
            Me.TextBox10.ReadOnly = True
            Me.TextBox11.ReadOnly = True
            Me.DateTimePicker1.Enabled = False
            Me.ComboBox2.Enabled = False
            Me.CheckBox1.Enabled = False
            Me.CheckBox2.Enabled = False
            'boton borrar
            If modo = "b" Then
                Me.Button7.Visible = True
            Else
                Me.Button4.Text = "Cerrar"
            End If
        End If

        '===============================
        'Ayuda emergente para todos los modos
        ' ===============================
        'Label con ayuda
        Me.HelpProvider1.SetHelpString(Me.Label5, nombre_cuenta_ayuda)
        'TextBox con ayuda
        Me.HelpProvider1.SetHelpString(Me.TextBox18, nombre_cuenta_ayuda)
        'Label con ayuda
        Me.HelpProvider1.SetHelpString(Me.Label13, tema_ayuda)
        'TextBox con ayuda
        Me.HelpProvider1.SetHelpString(Me.ComboBox2, tema_ayuda)
        'Label con ayuda
        Me.HelpProvider1.SetHelpString(Me.Label26, nombre_usu_ayuda)
        'TextBox con ayuda
        Me.HelpProvider1.SetHelpString(Me.TextBox4, nombre_usu_ayuda)
        'Label con ayuda
        Me.HelpProvider1.SetHelpString(Me.Label6, correo_ayuda)
        'TextBox con ayuda
        Me.HelpProvider1.SetHelpString(Me.TextBox5, correo_ayuda)
        'Label con ayuda
        Me.HelpProvider1.SetHelpString(Me.Label27, responder_ayuda)
        'TextBox con ayuda
        Me.HelpProvider1.SetHelpString(Me.TextBox19, responder_ayuda)
        'Label con ayuda
        Me.HelpProvider1.SetHelpString(Me.Label28, org_ayuda)
        'TextBox con ayuda
        Me.HelpProvider1.SetHelpString(Me.TextBox20, org_ayuda)
        'Label con ayuda
        Me.HelpProvider1.SetHelpString(Me.Label7, fecha_ayuda)
        'TextBox con ayuda
        Me.HelpProvider1.SetHelpString(Me.DateTimePicker1, fecha_ayuda)

        'Ayuda emergente zona opcional
        Me.HelpProvider1.SetHelpString(Me.TabControl2, "En estos campos tú Describes, Comentas y Anotas información sobre esta cuenta de Noticias.")


        'Label con ayuda
        Me.HelpProvider1.SetHelpString(Me.Label8, nntp_ayuda)
        'TextBox con ayuda
        Me.HelpProvider1.SetHelpString(Me.TextBox12, nntp_ayuda)
        'Label con ayuda
        Me.HelpProvider1.SetHelpString(Me.Label10, puerto_ayuda)
        ''TextBox con ayuda
        Me.HelpProvider1.SetHelpString(Me.TextBox13, puerto_ayuda)
        'Label 16 no tiene textbox
        Me.HelpProvider1.SetHelpString(Me.Label16, puerto_ayuda)

        'Label con ayuda
        Me.HelpProvider1.SetHelpString(Me.Label2, id_ayuda)
        'TextBox con ayuda
        Me.HelpProvider1.SetHelpString(Me.TextBox1, id_ayuda)
        'Label con ayuda
        Me.HelpProvider1.SetHelpString(Me.Label3, con_ayuda)
        'TextBox con ayuda
        Me.HelpProvider1.SetHelpString(Me.TextBox2, con_ayuda)
        'Button con ayuda
        Me.HelpProvider1.SetHelpString(Me.Button1, "Si deseas ver el ID de usuario u ocultarlo con asteriscos.")
        'Button con ayuda
        Me.HelpProvider1.SetHelpString(Me.Button2, "Si deseas ver la Contraseña u ocultarla con asteriscos.")


        'Ayuda emergente para los CHekckBox
        Me.HelpProvider1.SetHelpString(Me.CheckBox1, ssl_ayuda)
        Me.HelpProvider1.SetHelpString(Me.CheckBox2, ssl_ayuda)

        ' Tooltips columna obligatoria
        Dim ayuda_rojo As String
        ' Seven red-tab pictures share one text; the fields that Button3 actually requires are
        ' TextBox18, ComboBox2, TextBox4, TextBox5, TextBox12 and TextBox13.
        ayuda_rojo = "Los campos con solapa roja deben ser completados para agregar una nueva cuenta."
        Me.HelpProvider1.SetHelpString(Me.PictureBox1, ayuda_rojo)
        Me.HelpProvider1.SetHelpString(Me.PictureBox2, ayuda_rojo)
        Me.HelpProvider1.SetHelpString(Me.PictureBox3, ayuda_rojo)
        Me.HelpProvider1.SetHelpString(Me.PictureBox4, ayuda_rojo)
        Me.HelpProvider1.SetHelpString(Me.PictureBox5, ayuda_rojo)
        Me.HelpProvider1.SetHelpString(Me.PictureBox6, ayuda_rojo)
        Me.HelpProvider1.SetHelpString(Me.PictureBox7, ayuda_rojo)


        ' Blocks until the dialog closes, so every control and help setup above must be done
        ' before this line.
        Me.ShowDialog()
    End Function

    ''' <summary>
    ''' Used by the "m" and show-only branches to replace the add-mode wording of two help texts; it
    ''' must run before Form8 attaches those strings.
    ''' </summary>
    Public Sub ayuda_p()
        correo_ayuda = "La cuenta de correo-e que elegiste a la hora de crear la cuenta web."
        nombre_cuenta_ayuda = "Nombre Descriptivo para esta cuenta."

    End Sub

    ''' <summary>
    ''' Opens AS.mdb through the Jet provider with a relative path, reads every row of Noticias and
    ''' compares Nombre_cuenta with reg in code, filling the form from the first match only. If no
    ''' row matches, the controls and the ID, contraseña and Nombre_cuenta fields are left as they
    ''' were. It branches on modo_2, so Form8 must set that first.
    ''' </summary>
    Public Sub carga_datos(ByVal reg As String, ByVal modo As String)
        'iniciar

        Dim cont As Boolean

        Dim comando As OleDbCommand
        Dim MyConnection As OleDbConnection
        Dim MyDR As OleDbDataReader
        Dim nombre As String
        Dim encontrado As Boolean

        cont = True
        encontrado = False
        Dim cert As Boolean
        cert = True
        MyConnection = New OleDbConnection("PROVIDER=MICROSOFT.JET.OLEDB.4.0;DATA SOURCE=AS.mdb")
        MyConnection.Open()

        nombre = reg
        comando = New OleDbCommand("SELECT * FROM Noticias", MyConnection)
        MyDR = comando.ExecuteReader

        ' And does not short-circuit, so Read is still called once after the match before the loop
        ' ends; the fields have already been copied by then.
        While MyDR.Read And encontrado = False
            If MyDR("Nombre_cuenta") = nombre Then
                encontrado = True

                ID = Convert.ToString(MyDR("ID_Usuario"))
                contraseña = Convert.ToString(MyDR("Contraseña"))

                'Labels 
                Nombre_cuenta = Convert.ToString(MyDR("Nombre_cuenta"))
                TextBox18.Text = Nombre_cuenta

                'texto doble
                Me.DateTimePicker1.Value = Convert.ToDateTime(MyDR("Fecha"))
                Me.TextBox4.Text = Convert.ToString(MyDR("Nombre_usuario"))
                Me.TextBox5.Text = Convert.ToString(MyDR("email"))
                Me.TextBox19.Text = Convert.ToString(MyDR("dirección_respuesta"))
                Me.TextBox20.Text = Convert.ToString(MyDR("Organización"))
                'texto 1 abajo
                Me.TextBox9.Text = Convert.ToString(MyDR("Descripción"))
                Me.TextBox10.Text = Convert.ToString(MyDR("Comentarios"))
                Me.TextBox11.Text = Convert.ToString(MyDR("Notas"))
                Me.TextBox12.Text = Convert.ToString(MyDR("servidor_NNTP"))
                Me.TextBox13.Text = Convert.ToString(MyDR("puerto"))

                'chekBox
                Me.CheckBox1.Checked = Convert.ToString(MyDR("conexión_segura"))
                Me.CheckBox2.Checked = Convert.ToString(MyDR("ACS"))
                'propiedades ocultar los que no se usan ayuda_extendida

                If modo_2 = "p" Then
                    Me.DateTimePicker1.Visible = False
                    Dim fe As DateTime
                    fe = Convert.ToDateTime(MyDR("Fecha"))
                    Me.Label4.Visible = True
                    Me.Label4.Text = fe
                    Me.ComboBox2.Visible = False
                    Me.Label9.Visible = True
                    Me.Label9.Text = Convert.ToString(MyDR("Tema"))

                    ' cert is always True, so this tests whether the box is checked: checked hides
                    ' PictureBox9 and shows Label14, leaving PictureBox8 visible; unchecked hides
                    ' PictureBox8 and leaves PictureBox9.
                    If Me.CheckBox1.Checked = cert Then
                        Me.PictureBox9.Visible = False
                        Me.Label14.Visible = True
                    Else
                        Me.PictureBox8.Visible = False
                    End If
                    If Me.CheckBox2.Checked = cert Then
                        Me.PictureBox11.Visible = False
                        Me.Label15.Visible = True
                    Else
                        Me.PictureBox10.Visible = False
                    End If
                Else
                    'modify altas
                    Me.DateTimePicker1.Value = Convert.ToDateTime(MyDR("Fecha"))
                    Me.ComboBox2.Text = Convert.ToString(MyDR("Tema"))
                    'este valor se actualiza
                    Me.TextBox1.Text = ID
                    Me.TextBox2.Text = contraseña
                End If
            End If

        End While


        MyDR.Close()
        MyConnection.Close()


    End Sub
    ''' <summary>
    ''' The button's own caption is the state. "Ver ID" shows the stored ID unmasked and switches to
    ''' "Ocultar"; "Ocultar" masks again and switches back. The "Sin asteriscos"/"Oculta" pair only
    ''' toggles PasswordChar and leaves the text as is. Any other caption does nothing.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Dim pass_button As String
        pass_button = Me.Button1.Text
        If pass_button = "Ver ID" Then

            ' Assigning "" converts to the null character, which turns masking off.
            Me.TextBox1.PasswordChar = ""
            Me.TextBox1.Text = ID
            Me.Button1.Text = "Ocultar"
        ElseIf pass_button = "Ocultar" Then
            Me.TextBox1.PasswordChar = "*"
            ' In "p" the box text is replaced by asterisks again; in other modes the real ID stays
            ' in the box, hidden only by PasswordChar.
            If modo_2 = "p" Then
                Me.TextBox1.Text = "************************************"
            End If
            Me.Button1.Text = "Ver ID"
        ElseIf pass_button = "Sin asteriscos" Then

            Me.TextBox1.PasswordChar = ""
            Me.Button1.Text = "Oculta"
        ElseIf pass_button = "Oculta" Then
            Me.TextBox1.PasswordChar = "*"
            Me.Button1.Text = "Sin asteriscos"
        Else
        End If
    End Sub

    ''' <summary>
    ''' Same caption-driven toggle as Button1_Click, applied to TextBox2 and the stored contraseña.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim pass_button As String
        pass_button = Me.Button2.Text
        If pass_button = "Ver Contraseña" Then
            Me.TextBox2.PasswordChar = ""
            Me.TextBox2.Text = contraseña
            Me.Button2.Text = "Ocultar"
        ElseIf pass_button = "Ocultar" Then
            Me.TextBox2.PasswordChar = "*"

            If modo_2 = "p" Then
                Me.TextBox2.Text = "************************************"
            End If
            Me.Button2.Text = "Ver Contraseña"
        ElseIf pass_button = "Sin asteriscos" Then

            Me.TextBox2.PasswordChar = ""
            Me.Button2.Text = "Oculta"
        ElseIf pass_button = "Oculta" Then
            Me.TextBox2.PasswordChar = "*"
            Me.Button2.Text = "Sin asteriscos"
        Else
        End If

    End Sub

    ''' <summary>
    ''' Closing ends the ShowDialog call in Form8, which then returns to its caller.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Save handler: it checks the required fields, checks that the port is an integer from 0 to
    ''' 65535, builds literal SQL text with quotes doubled, then runs an INSERT when modo_2 is "a"
    ''' and an UPDATE keyed by account name otherwise.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim verdadero As Boolean
        verdadero = True
        Dim MyConnection As OleDbConnection
        MyConnection = New OleDbConnection("PROVIDER=MICROSOFT.JET.OLEDB.4.0;DATA SOURCE=AS.mdb")

        'Definimos nuestro DataSet y DataAdapter
        Dim Myda As OleDbDataAdapter
        Dim Myds As New DataSet
        ' Or evaluates every test. With no item selected, SelectedItem is Nothing, and VB compares
        ' Nothing as equal to "", so an empty combo counts as a missing field.
        If Me.TextBox18.Text = "" Or Me.ComboBox2.SelectedItem = "" Or Me.TextBox4.Text = "" Or Me.TextBox5.Text = "" Or Me.TextBox12.Text = "" Or Me.TextBox13.Text = "" Then
            MsgBox("Algún campo con solapa roja está vacío.", MsgBoxStyle.Critical)


        Else
            Try

                Dim diagostico_puerto As Integer
                ' A FormatException for text like "abc", or an OverflowException past the Int32
                ' range, goes to the outer Catch; "70000" parses but fails the range test below,
                ' and "119" passes both.
                diagostico_puerto = Convert.ToInt32(TextBox13.Text)
                If diagostico_puerto > 65535 Or diagostico_puerto < 0 Then
                    MsgBox("El número de puerto debe valer entre 0 y 65535.", MsgBoxStyle.Critical)
                Else

                    Dim sql_ins_mod As String
                    Dim id_registro As String
                    Dim nomb_cuenta As String
                    Dim nomb_usu_cuenta As String
                    Dim email_cuenta As String
                    Dim preguntas_secretas As String
                    Dim respuestas As String
                    Dim servidor_NNTP As String
                    Dim puerto As String
                    Dim conex_segura As String
                    Dim ACS1 As String
                    Dim Fecha_cuenta As String
                    Dim Tema As String
                    Dim dir_respuesta As String
                    Dim Id_usu_cuenta As String
                    Dim Pass_usu_cuenta As String
                    Dim organizacion As String
                    Dim descripcion As String
                    Dim comentarios As String
                    Dim notas As String



                    ' Each text value is wrapped in single quotes with embedded quotes doubled, so
                    ' O'Neil becomes 'O''Neil' inside the statement.
                    nomb_cuenta = "'" & Replace(Me.TextBox18.Text, "'", "''") & "'"
                    nomb_usu_cuenta = "'" & Replace(Me.TextBox4.Text, "'", "''") & "'"
                    email_cuenta = "'" & Replace(Me.TextBox5.Text, "'", "''") & "'"
                    servidor_NNTP = "'" & Replace(Me.TextBox12.Text, "'", "''") & "'"
                    ' The port text reaches this line only after parsing as an Int32 above; it is
                    ' stored as quoted text without the quote doubling.
                    puerto = "'" & Me.TextBox13.Text & "'"

                    ' The checkbox states are stored as '1' or '0', which carga_datos reads back
                    ' through the Boolean conversion.
                    If Me.CheckBox1.Checked = verdadero Then
                        conex_segura = "'" & "1" & "'"
                    Else
                        conex_segura = "'" & "0" & "'"
                    End If

                    If Me.CheckBox2.Checked = verdadero Then
                        ACS1 = "'" & "1" & "'"
                    Else
                        ACS1 = "'" & "0" & "'"
                    End If

                    ' Convert.ToString formats the date with the current culture, so the literal
                    ' Jet receives follows the machine's regional settings.
                    Fecha_cuenta = "'" & Convert.ToString(Me.DateTimePicker1.Value) & "'"

                    ' The theme comes from SelectedItem, not from the combo's Text, so text typed
                    ' without selecting an item is not what gets saved.
                    Tema = "'" & Replace(Convert.ToString(Me.ComboBox2.SelectedItem), "'", "''") & "'"

                    dir_respuesta = "'" & Replace(Me.TextBox19.Text, "'", "''") & "'"
                    organizacion = "'" & Replace(Me.TextBox20.Text, "'", "''") & "'"
                    ' In "a" these hold what the user typed; in "m" carga_datos filled them with
                    ' the stored ID and password.
                    Id_usu_cuenta = "'" & Replace(Me.TextBox1.Text, "'", "''") & "'"
                    Pass_usu_cuenta = "'" & Replace(Me.TextBox2.Text, "'", "''") & "'"
                    'textos grandes
                    descripcion = "'" & Replace(Me.TextBox9.Text, "'", "''") & "'"
                    comentarios = "'" & Replace(Me.TextBox10.Text, "'", "''") & "'"
                    notas = "'" & Replace(Me.TextBox11.Text, "'", "''") & "'"
                    'Alta
                    If modo_2 = "a" Then
                        sql_ins_mod = ("INSERT INTO Noticias (Nombre_cuenta, Nombre_usuario, " &
                      "email, dirección_respuesta, Organización, ID_Usuario, Contraseña," &
                      " servidor_NNTP, puerto, conexión_segura, ACS, Descripción, Comentarios, Notas," &
                       " Fecha, Tema) VALUES (" _
                      + nomb_cuenta + "," _
                      + nomb_usu_cuenta + "," _
                      + email_cuenta + "," _
                      + dir_respuesta + "," _
                      + organizacion + "," _
                      + Id_usu_cuenta + "," _
                      + Pass_usu_cuenta + "," _
                      + servidor_NNTP + "," _
                      + puerto + "," _
                      + conex_segura + "," _
                      + ACS1 + "," _
                      + descripcion + "," _
                      + comentarios + "," _
                      + notas + "," _
                      + Fecha_cuenta + "," _
                      + Tema + ");") 'Fin sql

                    Else
                        'modificar
                        sql_ins_mod = "UPDATE (Noticias)" _
                      + " SET Nombre_cuenta=" + nomb_cuenta _
                      + ",Nombre_usuario=" + nomb_usu_cuenta _
                      + ",email=" + email_cuenta _
                      + ",dirección_respuesta=" + dir_respuesta _
                      + ",Organización=" + organizacion _
                      + ",ID_Usuario=" + Id_usu_cuenta _
                      + ",Contraseña=" + Pass_usu_cuenta _
                      + ",servidor_NNTP=" + servidor_NNTP _
                      + ",puerto=" + puerto _
                      + ",conexión_segura=" + conex_segura _
                      + ",ACS=" + ACS1 _
                      + ",Descripción=" + descripcion _
                      + ",Comentarios=" + comentarios _
                      + ",Notas=" + notas _
                      + ",Fecha=" + Fecha_cuenta _
                      + ",Tema=" + Tema _
                      + "WHERE Nombre_cuenta=" + nomb_cuenta + ";"
                    End If
                    'ejecutar sql
                    Myda = New OleDbDataAdapter(sql_ins_mod, MyConnection)
                    'Rellenamos el DataSet
                    Try
                        ' Fill runs the statement text; an INSERT or UPDATE returns no rows, but
                        ' any database error raises and goes to the Catch below, whose message
                        ' depends on the mode.
                        Myda.Fill(Myds, "Noticias")


                        ' After a successful save, edit mode keeps Button3 usable and only
                        ' restyles it, while add mode disables it so the same insert cannot be
                        ' sent again.
                        If modo_2 = "m" Then
                            Me.Button3.ForeColor = Color.DarkRed
                            Me.Button3.Font = New Drawing.Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                        Else
                            Me.Button3.Enabled = False
                        End If
                        Me.Button4.Text = "Cerrar"

                    Catch

                        If modo_2 = "a" Then
                            MsgBox("El nombre de esta cuenta de Noticias ya está registrado. Consulta la tabla Noticias.", MsgBoxStyle.Critical)

                        Else
                            MsgBox("No se ha podido actualizar este registro. Compruebe que la tabla Noticias " +
                       "no está siendo utilizada por otro programa, por ejemplo " +
                       "ACCESS; y que NO has escrito en algún campo el carácter " +
                       "comilla simple: (').", MsgBoxStyle.Critical)
                        End If
                    Finally

                    End Try
                End If
            Catch
                MsgBox("El valor introducido en el puerto del servidor NO es un número entero", MsgBoxStyle.Critical)

            End Try

        End If

        ' Reached on every path, including the validation failures; Close has no effect on a
        ' connection that is already closed.
        Myds.Tables.Clear()
        'Limpiamos el contenido del DataSet
        Myds.Clear()
        MyConnection.Close()
    End Sub

    ''' <summary>
    ''' Delete handler, reachable only in "b" mode where Form8 makes Button7 visible.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click

        'atura la ejecución del programa
        Dim respues_borr As String
        ' vbDefaultButton2 makes "No" the default answer; only vbYes deletes, and both No and
        ' Cancel leave the record.
        respues_borr = MsgBox("¿Desea eliminar este registro?", vbYesNoCancel + vbExclamation + vbDefaultButton2 + vbSystemModal)
        If respues_borr = vbYes Then
            '¿Quiere borrar S/N?
            'Sí

            Dim MyConnection As OleDbConnection
            Dim MyDR As OleDbDataReader
            Dim comando As OleDbCommand
            MyConnection = New OleDbConnection("PROVIDER=MICROSOFT.JET.OLEDB.4.0;DATA SOURCE=AS.mdb")
            MyConnection.Open()
            Dim Sql_borr_cont As String
            ' The key is the Nombre_cuenta field loaded by carga_datos, not the textbox, with
            ' quotes doubled as in Button3.
            Sql_borr_cont = ("DELETE * FROM Noticias WHERE Nombre_cuenta='" & Replace(Nombre_cuenta, "'", "''") & "';")
            Try

                comando = New OleDbCommand(Sql_borr_cont, MyConnection)
                ' ExecuteReader runs the DELETE; on success, the delete and save buttons are
                ' hidden so the form can only be closed.
                MyDR = comando.ExecuteReader
                Me.Button7.Visible = False
                Me.Button4.Text = "Cerrar"
                Me.Button3.Visible = False
            Catch
                MsgBox("No se ha podido borrar este registro. " +
                "Comprueba que la base de datos no está abierta por otro programa.", MsgBoxStyle.Critical)
            End Try

            ' MyDR is still Nothing when ExecuteReader threw, so it is closed only if it was
            ' assigned.
            If Not MyDR Is Nothing Then
                MyDR.Close()
            End If
            MyConnection.Close()
        Else
            'No se borra
        End If

    End Sub

End Class
