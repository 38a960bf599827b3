''' <summary>
''' Shows, edits or creates a sender identity stored in the Remites table of the Jet database
''' AS.mdb. A caller constructs the form and then calls the Form12 method with an id and a mode
''' letter. That method sets up the controls, loads the row through cargar_datos when needed and
''' shows the form modally. The mode kept in modo_2 then steers the save button, which runs an
''' INSERT or an UPDATE, and the card button, which opens Form9 for the same identity.
''' </summary>
Public Class Form12

    Public Sub New()
        MyBase.New()

        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()

        'Agregar cualquier código de inicialización después de la llamada a InitializeComponent

    End Sub

    ''' <summary>
    ''' modo_2 keeps the mode for the event handlers. id_correo is the mail account id, taken from
    ''' the caller in mode "a" and from the row otherwise. id_remite is the identity id used by the
    ''' UPDATE and by Form9.
    ''' </summary>
    Dim modo_2, id_correo, id_remite As String
     ''' <summary>
     ''' Must be called after New. The id in i is a mail account in mode "a" and an identity in
     ''' every other mode. It returns no value.
     ''' </summary>
     Public Function Form12(ByVal i As String, ByVal modo As String)
       
        'Si es "a" es porque nos quieren añadir a una identidad de remitente
        'a un correo de tipo email.
        modo_2 = modo
        Select Case modo
            Case "a"
                id_correo = i
                'Este procedimiento se va a usar tanto para modificar como para
                'ver las propiedades de una identidad de remitente.
                Me.Text = "Nueva identidad de Remitente"
                Label1.Text = "Nueva identidad de Remitente"
                ' The card button and card checkbox stay disabled while a new identity is created.
                Button10.Enabled = False
                CheckBox5.Enabled = False
            Case "m"
                id_remite = i
                Me.Text = "Modificación"
                Label1.Text = "Modificando esta identidad"
                cargar_datos(i)
            ' Any letter other than "a" or "m" gives this read-only view. The handlers treat "p"
            ' as this view, so Button10 does nothing for other letters.
            Case Else
                id_remite = i
                Me.Text = "Propiedades"
                Label1.Text = "Propiedades de esta identidad"
                TextBox4.ReadOnly = True
                TextBox5.ReadOnly = True
                TextBox19.ReadOnly = True
                TextBox20.ReadOnly = True
                ' Enabled but read-only, so the signature is shown even when CheckBox4 is
                ' unchecked, yet cannot be edited.
                TextBox21.Enabled = True
                TextBox21.ReadOnly = True
                TextBox9.ReadOnly = True
                TextBox10.ReadOnly = True
                TextBox11.ReadOnly = True
                CheckBox4.Enabled = False
                CheckBox5.Enabled = False
                Button1.Visible = False
                Button10.Text = "Ver Tarjeta"
                cargar_datos(i)
                
        End Select
        ' ShowDialog blocks until the form closes, so the caller resumes only after the user saves
        ' or closes the form.
        Me.ShowDialog()
    End Function
    ''' <summary>
    ''' Loads the Remites row whose Id_remite, compared as text, equals i. If no row matches, the
    ''' controls keep their current values.
    ''' </summary>
    Sub cargar_datos(ByVal i As String)
        ' permite además cargar los datos que existan sobre la identidad
        'de remitente pasada por parametro ("i")
        Dim marcado, hallado As Boolean
        Dim cadena_conexion, id_buscado As String
        hallado = False
        cadena_conexion = "PROVIDER=MICROSOFT.JET.OLEDB.4.0;DATA SOURCE=AS.mdb"
        Dim CONEXION As New OleDb.OleDbConnection(cadena_conexion)
        CONEXION.Open()
        'En este bucle vamos cargando el registro encontrado.
        id_buscado = i
        Dim comando As New OleDb.OleDbCommand("SELECT * FROM Remites", CONEXION)
        Dim LectorSql As OleDb.OleDbDataReader
        LectorSql = comando.ExecuteReader()
        ' hallado ends the scan at the first match, so with duplicate ids only the first row read
        ' is loaded.
        While LectorSql.Read = True And hallado = False
            If Convert.ToString(LectorSql.Item("Id_remite")) = id_buscado Then
                hallado = True
                
                id_correo = Convert.ToString(LectorSql.Item("Id_correoe"))
                id_remite = Convert.ToString(LectorSql.Item("Id_remite"))
                TextBox4.Text = Convert.ToString(LectorSql.Item("Nombre_Usuario"))
                TextBox5.Text = Convert.ToString(LectorSql.Item("email"))
                TextBox19.Text = Convert.ToString(LectorSql.Item("Dirección_respuesta"))
                TextBox20.Text = Convert.ToString(LectorSql.Item("Organización"))
                TextBox21.Text = Convert.ToString(LectorSql.Item("Firma"))
                ' The column text is assigned to a Boolean, so it must be text VB can convert. A
                ' set signature enables the editor in mode "m" and shows Label15 in the other
                ' modes.
                marcado = Convert.ToString(LectorSql.Item("FirmaSN"))
                If marcado = False Then
                    CheckBox4.Checked = False
                Else
                    CheckBox4.Checked = True
                    If modo_2 = "m" Then
                        TextBox21.Enabled = True
                    Else
                        Label15.Visible = True
                    End If
                End If
                ' The card flag uses the same conversion. Label24 appears only in mode "p".
                marcado = Convert.ToString(LectorSql.Item("Tarjeta"))
                If marcado = True Then
                    CheckBox5.Checked = True
                    If modo_2 = "p" Then
                        Label24.Visible = True
                    End If
                Else
                    CheckBox5.Checked = False
                End If
                TextBox9.Text = Convert.ToString(LectorSql.Item("Descripción"))
                TextBox10.Text = Convert.ToString(LectorSql.Item("Comentarios"))
                TextBox11.Text = Convert.ToString(LectorSql.Item("Notas"))

            End If
        End While
        LectorSql.Close()
        CONEXION.Close()
    End Sub
    ''' <summary>
    ''' Opens Form9 for this identity in the current mode, but only for "p" and "m".
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        ' Declared As Object, so the Form9 call is late-bound.
        Dim otra As Object = New Form9
        If modo_2 = "p" Then
            otra.Form9("p", id_remite, "9")
        Else
            If modo_2 = "m" Then
                otra.Form9("m", id_remite, "9")
            End If
        End If
        
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        'Este boton permite, dandobse de alta, modificar o cancelar...
        Dim SQL, nombre, correo_e, dir_resp, org, tarjeta, firma_sn, firma, id3, desc, comment, nota As String
        Dim verdad As Boolean
        verdad = True
        Dim CONEXION As New OleDb.OleDbConnection("PROVIDER=MICROSOFT.JET.OLEDB.4.0;DATA SOURCE=AS.mdb")
        Dim adaptador As OleDb.OleDbDataAdapter
        Dim DTS As New Data.DataSet
        ' An empty e-mail address blocks the save, and the cleanup at the end still runs.
        If TextBox5.Text = "" Then
            MsgBox("No has escrito ningún Dirección de Correo.", MsgBoxStyle.Critical)
        Else
            nombre = TextBox4.Text
            correo_e = TextBox5.Text
            dir_resp = TextBox19.Text
            org = TextBox20.Text
            firma = TextBox21.Text
            ' The flags become quoted literals, '1' or '0', spliced into the SQL text rather than
            ' passed as parameters.
            If CheckBox5.Checked = verdad Then
                tarjeta = "'1'"
            Else
                tarjeta = "'0'"
            End If
            If CheckBox4.Checked = verdad Then
                firma_sn = "'1'"
            Else
                firma_sn = "'0'"
            End If
            desc = TextBox9.Text
            comment = TextBox10.Text
            nota = TextBox11.Text

            'COMANDOS:
            If modo_2 = "a" Then
                ' New rows get T_Formato 'Desconocido' and are linked to the mail account through
                ' id_correo.
                SQL = "INSERT INTO Remites (Id_correoe,Nombre_Usuario,email,Dirección_respuesta,Organización,FirmaSN,Firma,Tarjeta,Descripción,Comentarios,Notas,T_Formato) VALUES (" + id_correo + ",?,?,?,?," + firma_sn + ",?," + tarjeta + ",?,?,?," + "'Desconocido');"

            Else
                SQL = "UPDATE (Remites) SET Nombre_Usuario=?,email=?,Dirección_respuesta=?,Organización=?,FirmaSN=" + firma_sn + ",Firma=?,Tarjeta=" + tarjeta + ",Descripción=?,Comentarios=?,Notas=? WHERE Id_remite=" + id_remite + ";"
            End If

            'cargando la consulta:
            adaptador = New OleDb.OleDbDataAdapter(SQL, CONEXION)
            ' OLE DB binds by position, not by name. These eight values must follow the order of
            ' the ? marks, which is the same in both statements: name, e-mail, reply address,
            ' organisation, signature, description, comments, notes.
            adaptador.SelectCommand.Parameters.AddWithValue("?", nombre)
            adaptador.SelectCommand.Parameters.AddWithValue("?", correo_e)
            adaptador.SelectCommand.Parameters.AddWithValue("?", dir_resp)
            adaptador.SelectCommand.Parameters.AddWithValue("?", org)
            adaptador.SelectCommand.Parameters.AddWithValue("?", firma)
            adaptador.SelectCommand.Parameters.AddWithValue("?", desc)
            adaptador.SelectCommand.Parameters.AddWithValue("?", comment)
            adaptador.SelectCommand.Parameters.AddWithValue("?", nota)

            Try
                ' Fill runs the INSERT or UPDATE through the adapter's SelectCommand and opens and
                ' closes the connection itself.
                adaptador.Fill(DTS, "Remites")
                ' After a successful save the save button is disabled, so a second click cannot
                ' insert the identity again.
                Me.Button1.Enabled = False
                Me.Button2.Text = "Cerrar"
            Catch
                MsgBox("No se puede dar de alta este registro. Comprueba que la Tabla 'Remite' no esté siendo usada por otro programa, por ejemplo ACCESS y que NO has escrito en algún campo el carácter comilla simple: (').", MsgBoxStyle.Critical)

            Finally


            End Try
        End If
        DTS.Tables.Clear()
        DTS.Clear()
        CONEXION.Close()

    End Sub

    ''' <summary>
    ''' The signature box is enabled only while its checkbox is checked.
    ''' </summary>
    Private Sub CheckBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.Click
        Dim c As Boolean
        c = True
        If CheckBox4.Checked = c Then
            TextBox21.Enabled = True
        Else
            TextBox21.Enabled = False
        End If
    End Sub
End Class
