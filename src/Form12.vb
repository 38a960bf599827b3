Public Class Form12

    Public Sub New()
        MyBase.New()

        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()

        'Agregar cualquier código de inicialización después de la llamada a InitializeComponent

    End Sub

    Dim modo_2, id_correo, id_remite As String
     ''' <summary>
     ''' Sets up the dialog by mode and then shows it modally. With "a", i is the mail account id
     ''' and a new identity is added. With "m", i is the identity id to edit. Any other mode shows
     ''' that identity read-only.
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
                ' A new identity has no card yet, so the card controls stay off.
                Button10.Enabled = False
                CheckBox5.Enabled = False
            Case "m"
                id_remite = i
                Me.Text = "Modificación"
                Label1.Text = "Modificando esta identidad"
                cargar_datos(i)
            Case Else
                id_remite = i
                Me.Text = "Propiedades"
                Label1.Text = "Propiedades de esta identidad"
                TextBox4.ReadOnly = True
                TextBox5.ReadOnly = True
                TextBox19.ReadOnly = True
                TextBox20.ReadOnly = True
                ' The signature box is enabled but read-only, so the signature shows without being
                ' editable.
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
        ' ShowDialog blocks until the form closes, so all setup must come before it.
        Me.ShowDialog()
    End Function
    Sub cargar_datos(ByVal i As String)
        ' permite además cargar los datos que existan sobre la identidad
        'de remitente pasada por parametro ("i")
        Dim l_simo, paro As Boolean
        Dim STRSQL, oi As String
        paro = False
        ' The relative path is resolved against the current working directory.
        STRSQL = "PROVIDER=MICROSOFT.JET.OLEDB.4.0;DATA SOURCE=AS.mdb"
        Dim CONEXION As New OleDb.OleDbConnection(STRSQL)
        CONEXION.Open()
        'En este bucle vamos cargando el registro encontrado.
        oi = i
        Dim comando As New OleDb.OleDbCommand("SELECT * FROM Remites", CONEXION)
        Dim LectorSql As OleDb.OleDbDataReader
        LectorSql = comando.ExecuteReader()
        ' Reads every row and compares ids as text. It stops after the first match. If nothing
        ' matches, the fields stay as they were.
        While LectorSql.Read = True And paro = False
            If Convert.ToString(LectorSql.Item("Id_remite")) = oi Then
                paro = True
                
                id_correo = Convert.ToString(LectorSql.Item("Id_correoe"))
                id_remite = Convert.ToString(LectorSql.Item("Id_remite"))
                TextBox4.Text = Convert.ToString(LectorSql.Item("Nombre_Usuario"))
                TextBox5.Text = Convert.ToString(LectorSql.Item("email"))
                TextBox19.Text = Convert.ToString(LectorSql.Item("Dirección_respuesta"))
                TextBox20.Text = Convert.ToString(LectorSql.Item("Organización"))
                TextBox21.Text = Convert.ToString(LectorSql.Item("Firma"))
                ' The Yes/No value comes back as "True" or "False" and is converted to Boolean.
                ' This relies on the column never being null, because an empty string does not
                ' convert.
                l_simo = Convert.ToString(LectorSql.Item("FirmaSN"))
                If l_simo = False Then
                    CheckBox4.Checked = False
                Else
                    CheckBox4.Checked = True
                    ' CheckBox4.Click does not fire when Checked is set in code, so the signature
                    ' box is enabled here for edit mode.
                    If modo_2 = "m" Then
                        TextBox21.Enabled = True
                    Else
                        Label15.Visible = True
                    End If
                End If
                l_simo = Convert.ToString(LectorSql.Item("Tarjeta"))
                If l_simo = True Then
                    CheckBox5.Checked = True
                    ' Only mode "p" shows Label24, although any mode other than "a" or "m" reaches
                    ' the read-only branch.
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
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Dim otra As Object = New Form9
        ' Only "p" and "m" open the card. Any other mode does nothing.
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

    Private Sub button1_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        'Este boton permite, dandobse de alta, modificar o cancelar...
        Dim SQL, nombre, correo_e, dir_resp, org, id1, id2, firma, id3, desc, comment, nota As String
        Dim l_simo As Boolean
        l_simo = True
        Dim CONEXION As New OleDb.OleDbConnection("PROVIDER=MICROSOFT.JET.OLEDB.4.0;DATA SOURCE=AS.mdb")
        Dim LectorSql As OleDb.OleDbDataAdapter
        Dim DTS As New Data.DataSet
        ' The address is the only required field. Without it nothing is saved.
        If TextBox5.Text = "" Then
            MsgBox("No has escrito ningún Dirección de Correo.", MsgBoxStyle.Critical)
        Else
            nombre = Convert.ToString(TextBox4.Text)
            correo_e = Convert.ToString(TextBox5.Text)
            dir_resp = Convert.ToString(TextBox19.Text)
            org = Convert.ToString(TextBox20.Text)
            firma = Convert.ToString(TextBox21.Text)
            ' The text "True" or "False" is compared with a Boolean, which gives the quoted
            ' literal '1' or '0'. id1 is the card flag and id2 is the signature flag.
            If Convert.ToString(CheckBox5.Checked) = l_simo Then
                id1 = "'1'"
            Else
                id1 = "'0'"
            End If
            If Convert.ToString(CheckBox4.Checked) = l_simo Then
                id2 = "'1'"
            Else
                id2 = "'0'"
            End If
            desc = Convert.ToString(TextBox9.Text)
            comment = Convert.ToString(TextBox10.Text)
            nota = Convert.ToString(TextBox11.Text)

            'COMANDOS:
            If modo_2 = "a" Then
                ' The ? placeholders are positional, so the AddWithValue calls below must keep
                ' this order: name, email, reply-to, organisation, signature, description,
                ' comments, notes.
                SQL = "INSERT INTO Remites (Id_correoe,Nombre_Usuario,email,Dirección_respuesta,Organización,FirmaSN,Firma,Tarjeta,Descripción,Comentarios,Notas,T_Formato) VALUES (" + id_correo + ",?,?,?,?," + id2 + ",?," + id1 + ",?,?,?," + "'Desconocido');"

            Else
                SQL = "UPDATE (Remites) SET Nombre_Usuario=?,email=?,Dirección_respuesta=?,Organización=?,FirmaSN=" + id2 + ",Firma=?,Tarjeta=" + id1 + ",Descripción=?,Comentarios=?,Notas=? WHERE Id_remite=" + id_remite + ";"
            End If

            'cargando la consulta:
            LectorSql = New OleDb.OleDbDataAdapter(SQL, CONEXION)
            LectorSql.SelectCommand.Parameters.AddWithValue("?", nombre)
            LectorSql.SelectCommand.Parameters.AddWithValue("?", correo_e)
            LectorSql.SelectCommand.Parameters.AddWithValue("?", dir_resp)
            LectorSql.SelectCommand.Parameters.AddWithValue("?", org)
            LectorSql.SelectCommand.Parameters.AddWithValue("?", firma)
            LectorSql.SelectCommand.Parameters.AddWithValue("?", desc)
            LectorSql.SelectCommand.Parameters.AddWithValue("?", comment)
            LectorSql.SelectCommand.Parameters.AddWithValue("?", nota)

            Try
                ' Fill runs the INSERT or UPDATE as its select command and opens and closes the
                ' connection itself. On success, saving is disabled so the same record is not sent
                ' twice. On failure, the form stays editable.
                LectorSql.Fill(DTS, "Remites")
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
