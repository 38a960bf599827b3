Partial Public Class Form5
    Inherits System.Windows.Forms.Form

    Dim cuenta_ayuda, pre_ayuda, res_ayuda, fecha_ayuda, tipo_ayuda, tunombre_ayuda, correo_e_ayuda, responder_ayuda, org_ayuda, firma_ayuda, tarjeta_ayuda As String
    Dim ser_en_ayuda, tipo_ser_en_ayuda, ID_ser_en_ayuda, con_ser_en_ayuda, puerto_ser_en_ayuda, usa_ssl_ayuda, boton_id_ayuda, boton_con_ayuda As String
    Dim ser_sa_ayuda, puerto_ser_sa_ayuda, cer_ayuda, pref_ayuda, algo_ayuda As String
    ''' <summary>
    ''' Id_correo links the correoe row to its Remites rows and to Form9.
    ''' </summary>
    Dim Id_correo, Nombre_Cuenta As String
    ''' <summary>
    ''' Secret values kept so that the asteriscos buttons can reveal them while the boxes show only
    ''' asterisks.
    ''' </summary>
    Dim ID, contraseña, pregunta, respuesta, nombre_s, contraseña_s As String

    ''' <summary>
    ''' Looks up the key by the name in TextBox18 and stores it in Id_correo. If no row matches,
    ''' Id_correo keeps its previous value.
    ''' </summary>
    Sub consulta(ByVal c As String)
        'Busca el Id_correoe de la cuenta recién dada de alta.
        Dim conexión As New OleDb.OleDbConnection("PROVIDER=MICROSOFT.JET.OLEDB.4.0;DATA SOURCE=AS.mdb")
        conexión.Open()
        Dim comando As New OleDb.OleDbCommand("SELECT Id_correoe FROM correoe WHERE Nombre_Cuenta = ?", conexión)
        comando.Parameters.Add(New OleDb.OleDbParameter("?", TextBox18.Text))
        Dim lector As OleDb.OleDbDataReader = comando.ExecuteReader()
        If lector.Read() Then
            Id_correo = Convert.ToString(lector("Id_correoe"))
        End If
        lector.Close()
        conexión.Close()
    End Sub

    ''' <summary>
    ''' Loads the correoe row named reg, then its default sender from Remites using the Id_correo
    ''' just read. Both queries share one open connection and must run in this order.
    ''' </summary>
    Sub carga_datos(ByVal reg As String, ByVal modo As String)
        Dim conexión As New OleDb.OleDbConnection("PROVIDER=MICROSOFT.JET.OLEDB.4.0;DATA SOURCE=AS.mdb")
        conexión.Open()
        Dim comando As New OleDb.OleDbCommand("SELECT * FROM correoe WHERE Nombre_Cuenta = ?", conexión)
        comando.Parameters.Add(New OleDb.OleDbParameter("?", reg))
        Dim lector As OleDb.OleDbDataReader = comando.ExecuteReader()
        If lector.Read() Then
            Id_correo = Convert.ToString(lector("Id_correoe"))
            Nombre_Cuenta = Convert.ToString(lector("Nombre_Cuenta"))
            ID = Convert.ToString(lector("ID_Usuario"))
            contraseña = Convert.ToString(lector("Contraseña"))
            pregunta = Convert.ToString(lector("Pregunta_Secreta"))
            respuesta = Convert.ToString(lector("Respuesta"))
            nombre_s = Convert.ToString(lector("Nombre_"))
            contraseña_s = Convert.ToString(lector("Contraseña_"))
            TextBox18.Text = Nombre_Cuenta
            TextBox5.Text = Convert.ToString(lector("email"))
            ComboBox1.SelectedItem = Convert.ToString(lector("Tipo_S_entrante"))
            ComboBox2.SelectedItem = Convert.ToString(lector("Uso"))
            ComboBox3.SelectedItem = Convert.ToString(lector("Algoritmo"))
            TextBox12.Text = Convert.ToString(lector("S_entrante"))
            TextBox13.Text = Convert.ToString(lector("E_puerto"))
            TextBox15.Text = Convert.ToString(lector("S_saliente"))
            TextBox14.Text = Convert.ToString(lector("S_puerto"))
            TextBox9.Text = Convert.ToString(lector("Descripción"))
            TextBox10.Text = Convert.ToString(lector("Comentarios"))
            TextBox11.Text = Convert.ToString(lector("Notas"))
            TextBox16.Text = Convert.ToString(lector("Nombre_Certificado"))
            TextBox27.Text = Convert.ToString(lector("Certificado"))
            ' Yes/No columns convert directly to Boolean.
            CheckBox1.Checked = Convert.ToBoolean(lector("E_conexión_segura"))
            CheckBox2.Checked = Convert.ToBoolean(lector("E_ACS"))
            CheckBox3.Checked = Convert.ToBoolean(lector("S_ACS"))
            RadioButton5.Checked = Convert.ToBoolean(lector("misma"))
            ' The two options always end up opposite to each other.
            RadioButton6.Checked = Not RadioButton5.Checked
            'S_conexión_segura: 0 sin conexión segura, 1-3 la opción elegida.
            Select Case Convert.ToInt32(lector("S_conexión_segura"))
                Case 1
                    RadioButton1.Checked = True
                Case 2
                    RadioButton2.Checked = True
                Case 3
                    RadioButton3.Checked = True
            End Select
            CheckBox6.Checked = Convert.ToInt32(lector("S_conexión_segura")) > 0
            ' Only "m" puts the secrets into editable boxes. Other modes keep them in the fields
            ' for the asteriscos buttons.
            If modo = "m" Then
                DateTimePicker1.Value = Convert.ToDateTime(lector("Fecha"))
                TextBox1.Text = ID
                TextBox2.Text = contraseña
                TextBox25.Text = pregunta
                TextBox3.Text = respuesta
                TextBox17.Text = nombre_s
                TextBox26.Text = contraseña_s
                'Checked puesto desde el código no provoca Click.
                CheckBox3_Click(CheckBox3, EventArgs.Empty)
                CheckBox6_Click(CheckBox6, EventArgs.Empty)
            Else
                ' Every mode except "m" swaps the editable picker and combos for labels holding
                ' the stored text.
                DateTimePicker1.Visible = False
                Label35.Text = Convert.ToString(lector("Fecha"))
                Label35.Visible = True
                ComboBox2.Visible = False
                Label36.Text = Convert.ToString(lector("Uso"))
                Label36.Visible = True
                ComboBox1.Visible = False
                Label37.Text = Convert.ToString(lector("Tipo_S_entrante"))
                Label37.Visible = True
                ' Each checkbox is mirrored by a pair of pictures, and exactly one picture of each
                ' pair is visible.
                PictureBox17.Visible = CheckBox1.Checked
                PictureBox18.Visible = Not CheckBox1.Checked
                PictureBox19.Visible = CheckBox2.Checked
                PictureBox20.Visible = Not CheckBox2.Checked
                PictureBox21.Visible = CheckBox3.Checked
                PictureBox22.Visible = Not CheckBox3.Checked
                PictureBox23.Visible = CheckBox6.Checked
                PictureBox24.Visible = Not CheckBox6.Checked
            End If
        End If
        lector.Close()

        'El remitente por defecto de la cuenta.
        comando = New OleDb.OleDbCommand("SELECT * FROM Remites WHERE Id_correoe = ? And Principal=True", conexión)
        ' Comes from the first query. If the account was not found, it holds whatever value it had
        ' before.
        comando.Parameters.Add(New OleDb.OleDbParameter("?", Id_correo))
        lector = comando.ExecuteReader()
        If lector.Read() Then
            TextBox4.Text = Convert.ToString(lector("Nombre_Usuario"))
            TextBox19.Text = Convert.ToString(lector("Dirección_respuesta"))
            TextBox20.Text = Convert.ToString(lector("Organización"))
            TextBox21.Text = Convert.ToString(lector("Firma"))
            CheckBox4.Checked = Convert.ToBoolean(lector("FirmaSN"))
            CheckBox5.Checked = Convert.ToBoolean(lector("Tarjeta"))
            If modo = "m" Then
                ' Uses the same rule as CheckBox4_Click: the signature is editable only when
                ' FirmaSN is set.
                TextBox21.ReadOnly = Not CheckBox4.Checked
            Else
                ' Outside "m" the signature and card flags are shown as labels and pictures.
                Label15.Visible = CheckBox4.Checked
                Label24.Visible = CheckBox5.Checked
                PictureBox13.Visible = CheckBox4.Checked
                PictureBox14.Visible = Not CheckBox4.Checked
                PictureBox15.Visible = CheckBox5.Checked
                PictureBox16.Visible = Not CheckBox5.Checked
            End If
        End If
        lector.Close()
        conexión.Close()

        'La fila actual de cada lista se selecciona al mostrar su página (TabControl2).
        refrescar_alias()
        refrescar_remites()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Closes the dialog.
        Me.Close()
    End Sub

    'Las listas de alias y de remitentes reciben las teclas como las de la ventana principal.
    Protected Overrides Function ProcessCmdKey(ByRef msg As Message, ByVal keyData As Keys) As Boolean
        ' OrElse passes the key to Form1.tecla_en_lista only when the base class did not handle
        ' it. True from either call marks the key as processed.
        Return MyBase.ProcessCmdKey(msg, keyData) OrElse Form1.tecla_en_lista(ActiveControl, keyData)
    End Function

    'Al mostrar la página de los alias o la de los remitentes, su fila actual queda seleccionada.
    Private Sub TabControl2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl2.SelectedIndexChanged
        ' Never assigned, so the MouseUp handlers receive Nothing as e and a string as sender.
        Dim evento_raton As System.Windows.Forms.MouseEventArgs
        ' And evaluates both sides. A handler is called only when its grid shows at least one row.
        If TabControl2.SelectedTab Is TabPage5 And DataGrid11.VisibleRowCount > 0 Then
            DataGrid11_MouseUp("System.Windows.Forms.DataGrid", evento_raton)
        ElseIf TabControl2.SelectedTab Is TabPage12 And DataGrid2.VisibleRowCount > 0 Then
            DataGrid2_MouseUp("System.Windows.Forms.DataGrid", evento_raton)
        End If
    End Sub

    'Los botones que muestran u ocultan con asteriscos un dato secreto.
    Sub asteriscos(ByVal boton As Button, ByVal caja As TextBox, ByVal secreto As String, ByVal ver As String, ByVal sin As String)
        ' Trace with Button9: "En claro" shows nombre_s and becomes "Ocultar", and the next click
        ' restores the asterisks. Editable boxes instead cycle between sin and "Oculta". Text
        ' matching none of the four labels changes nothing.
        If boton.Text = ver Then
            caja.PasswordChar = ""
            caja.Text = secreto
            boton.Text = "Ocultar"
        ElseIf boton.Text = "Ocultar" Then
            caja.PasswordChar = "*"
            caja.Text = "************************************"
            boton.Text = ver
        ElseIf boton.Text = sin Then
            caja.PasswordChar = ""
            boton.Text = "Oculta"
        ElseIf boton.Text = "Oculta" Then
            caja.PasswordChar = "*"
            boton.Text = sin
        End If
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        ' The user ID is treated as a secret too.
        asteriscos(Button13, TextBox1, ID, "Ver ID", "Sin asteriscos")
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        asteriscos(Button1, TextBox2, contraseña, "Ver Contraseña", "Sin asteriscos")
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        asteriscos(Button15, TextBox25, pregunta, "Ver Pregunta", "Sin asteriscos")
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        asteriscos(Button2, TextBox3, respuesta, "Ver Respuesta", "Sin asteriscos")
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' Button9 and Button14 use the shorter labels "En claro" and "Sin *".
        asteriscos(Button9, TextBox17, nombre_s, "En claro", "Sin *")
    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        asteriscos(Button14, TextBox26, contraseña_s, "En claro", "Sin *")
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        ' Form9 is bound late through Object. Only "p" and "m" call its Form9 method with the
        ' mode, Id_correo and "10"; other modes create the instance and call nothing.
        Dim otra As Object = New Form9
        If modo_2 = "p" Then
            otra.Form9("p", Id_correo, "10")
        ElseIf modo_2 = "m" Then
            otra.Form9("m", Id_correo, "10")
        End If
    End Sub

    Private Sub CheckBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.Click
        ' The incoming-settings controls are usable only while CheckBox3 is checked. carga_datos
        ' also calls this in "m".
        RadioButton5.Enabled = CheckBox3.Checked
        RadioButton6.Enabled = CheckBox3.Checked
        TextBox17.Enabled = CheckBox3.Checked
        TextBox26.Enabled = CheckBox3.Checked
    End Sub

    Private Sub CheckBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox6.Click
        ' The three secure-connection options are enabled only while CheckBox6 is checked.
        RadioButton1.Enabled = CheckBox6.Checked
        RadioButton2.Enabled = CheckBox6.Checked
        RadioButton3.Enabled = CheckBox6.Checked
    End Sub

    Private Sub CheckBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.Click
        ' The signature text can be edited only while the signature checkbox is checked.
        TextBox21.ReadOnly = Not CheckBox4.Checked
    End Sub
End Class
