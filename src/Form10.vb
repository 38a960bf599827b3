''' <summary>
''' One dialog serves both adding and editing an alias; Form10 picks the mode, the caption and which
''' controls show.
''' </summary>
Public Class Form10

    'esta ventana, con campos distintos y con visibilidad de campos distinta, sirve para "Nuevo Alias" y "Modificaciones". por ello se comparte codigo entre estas

    Private modo_2 As String
    ''' <summary>
    ''' Alias key, set only in "m" mode; Button2_Click splices it into the WHERE clause of the
    ''' UPDATE.
    ''' </summary>
    Private id_alias As String
    Private _alias As String
    ''' <summary>
    ''' Mail account key, set only in "a" mode; it becomes the Id_correoe value of the inserted row.
    ''' </summary>
    Private id_correo As String
    ''' <summary>
    ''' Help texts filled in by Form10 and attached to controls through HelpProvider1 before the
    ''' dialog opens.
    ''' </summary>
    Private alias_ayuda As String
    Private fecha_ayuda As String
    Private pregunta_ayuda As String

    ''' <summary>
    ''' The constructor only builds the controls; the caller must then call Form10(id, modo) to set
    ''' the mode and show the window.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' With modo "a", id is the mail account id for a new alias; with "m", id is the alias id and
    ''' its row is loaded. Any other value sets neither id. The function always returns Nothing, and
    ''' only after the dialog closes.
    ''' </summary>
    Public Function Form10(ByVal id As String, ByVal modo As String) As Object

        ' Kept so that Button2_Click, which runs later, knows whether to build an INSERT or an
        ' UPDATE.
        modo_2 = modo
        fecha_ayuda = "Fecha de cuando creaste el alias."
        pregunta_ayuda = "Si has eliminado este alias de tu cuenta de correo lo puedes señalar aquí."

        If modo = "a" Then
            id_correo = id
            Me.Text = "Nuevo Alias"
            ' A new alias is always inserted with en_uso '1', so the in-use choice is locked in
            ' this mode.
            RadioButton1.Enabled = False
            RadioButton2.Enabled = False
            alias_ayuda = "Introduce aquí el alias completo."
        ElseIf modo = "m" Then
            id_alias = id
            Me.Text = "Modificaciones"
            Label3.Visible = True
            ' Fills the controls from the stored row before the dialog is shown, so the user edits
            ' the current values.
            cargar_datos(id)
            alias_ayuda = "Alias completo"
        End If

        'ver ayudas
        HelpProvider1.SetHelpString(TextBox1, alias_ayuda)
        HelpProvider1.SetHelpString(Label1, alias_ayuda)
        HelpProvider1.SetHelpString(Label2, fecha_ayuda)
        HelpProvider1.SetHelpString(DateTimePicker1, fecha_ayuda)
        HelpProvider1.SetHelpString(Label3, pregunta_ayuda)
        HelpProvider1.SetHelpString(RadioButton1, pregunta_ayuda)
        HelpProvider1.SetHelpString(RadioButton2, pregunta_ayuda)
        HelpProvider1.SetHelpString(TabControl1, "En estos campos tú Describes, Comentas y Anotas información sobre este alias.")
        Dim ayuda_c As String = "Los campos con solapa roja deben ser completados."
        HelpProvider1.SetHelpString(PictureBox1, ayuda_c)
        HelpProvider1.SetHelpString(PictureBox5, ayuda_c)

        ' ShowDialog blocks until the window closes, so all setup above has to happen before this
        ' call.
        Me.ShowDialog()
        Return Nothing
    End Function

    ''' <summary>
    ''' Reads the Alias row whose Id_alias matches and copies its fields into the controls; if no
    ''' row matches, the controls keep their designer values.
    ''' </summary>
    Public Sub cargar_datos(ByVal id_alias As String)

        Dim verdad As Boolean = True 'radiobuttons
        Dim texto_alias As String
        Dim iq As String
        Dim Iw As String
        Dim ie As String
        Dim ir As String

        Dim hallado As Boolean = False

        '*****************************************************************************
        '                          DECLARODOS CONEXIONES
        '*****************************************************************************
        Dim conexión As New OleDb.OleDbConnection("PROVIDER=MICROSOFT.JET.OLEDB.4.0;DATA SOURCE=AS.mdb")
        ' The relative DATA SOURCE is resolved against the process's current directory, not the
        ' executable's folder.
        conexión.Open()

        Dim id_buscado As String
        id_buscado = id_alias

        '*****************************************************************************
        '                         B A S E     A c c e s s
        '*****************************************************************************

        Dim myCommand As New OleDb.OleDbCommand("SELECT * FROM Alias", conexión)
        ' Reads the whole Alias table and filters in code, because the query has no WHERE clause.
        Dim dr As OleDb.OleDbDataReader = myCommand.ExecuteReader()


        ' hallado stops the scan at the first matching row, so any later rows with the same key
        ' are ignored.
        While dr.Read And hallado = False

            If dr("Id_alias") = id_buscado Then 'hemos localizado el regisro del alias

                hallado = True

                ' The parameter id_alias shadows the field, so this assignment changes only the
                ' local copy; the field keeps the value set in Form10.
                id_alias = Convert.ToString(dr("Id_alias"))

                Dim en_uso As String
                en_uso = Convert.ToString(dr("en_uso"))

                ' en_uso true checks RadioButton2 and false checks RadioButton1; Button2_Click
                ' reverses this mapping, writing '0' when RadioButton1 is checked.
                If CBool(en_uso) = verdad Then
                    RadioButton2.Checked = True
                    RadioButton1.Checked = False
                Else
                    RadioButton2.Checked = False
                    RadioButton1.Checked = True
                End If

                texto_alias = Convert.ToString(dr("alias"))

                TextBox1.Text = texto_alias
                TextBox2.Text = Convert.ToString(dr("Descripción"))
                TextBox3.Text = Convert.ToString(dr("Comentarios"))
                TextBox4.Text = Convert.ToString(dr("Notas"))
                ' Convert.ToDateTime throws on a DBNull Fecha, and the exception leaves the
                ' connection open.
                DateTimePicker1.Value = Convert.ToDateTime(dr("Fecha"))

            End If

        End While

        ' The reader is closed before its connection, because an open reader holds the connection
        ' busy.
        dr.Close()
        conexión.Close()

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Deletes every Alias row whose alias text equals TextBox1, and only after a Yes answer; No
    ''' and Cancel change nothing.
    ''' </summary>
    Private Sub button1_click(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim answer As String
        answer = MsgBox("¿Desea eliminar este registro?", vbYesNoCancel + vbExclamation + vbDefaultButton2 + vbSystemModal)

        Dim myCommand As OleDb.OleDbCommand
        Dim myConnection As OleDb.OleDbConnection
        Dim myReader As OleDb.OleDbDataReader = Nothing

        'eliminar
        If answer = vbYes Then
            myConnection = New OleDb.OleDbConnection _
            ("PROVIDER=MICROSOFT.JET.OLEDB.4.0;DATA SOURCE=AS.mdb")
            myConnection.Open()
            Dim myDeleteQuery As String = "DELETE * FROM Alias WHERE alias=?;"
            Try
                myCommand = New OleDb.OleDbCommand(myDeleteQuery, myConnection)
                myCommand.Parameters.Add("@alias", OleDb.OleDbType.VarWChar).Value = TextBox1.Text
                ' A DELETE returns no rows, so the reader is opened only to run the command and is
                ' closed below.
                myReader = myCommand.ExecuteReader()
                Button3.Text = "Cerrar"
                Button2.Visible = False
            Catch
                MsgBox("No se ha podido borrar este registro. Comprueba que la base de datos no está abierta por otro programa.", MsgBoxStyle.Critical)
            End Try

            If Not myReader Is Nothing Then
                myReader.Close()
            End If
            myConnection.Close()
        Else

        End If

    End Sub

    ''' <summary>
    ''' Validates the alias, builds an INSERT or an UPDATE from modo_2, and runs it through a data
    ''' adapter.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        Dim verdad As Boolean = True
        Dim conexión As New OleDb.OleDbConnection("PROVIDER=MICROSOFT.JET.OLEDB.4.0;DATA SOURCE=AS.mdb")
        Dim adaptador As OleDb.OleDbDataAdapter
        Dim ds As New DataSet

        ' Only the alias is required; empty description, comment and note boxes are saved as empty
        ' strings.
        If TextBox1.Text = "" Then
            MsgBox("No has escrito ningún Alias.", MsgBoxStyle.Critical)

        Else

            If TextBox1.Text = "" Then
                MsgBox("Algún campos con solapa roja está vacío.", MsgBoxStyle.Critical)
            Else
                Dim nombre_alias, descripción, comentarios, en_uso, notas As String
                nombre_alias = TextBox1.Text
                descripción = TextBox2.Text
                comentarios = TextBox3.Text
                notas = TextBox4.Text

                Dim sql As String

                If modo_2 = "a" Then
                    ' With the values abc, a date and three empty texts, the five ? markers
                    ' receive abc, the date, "", "" and "" in that order.
                    sql = "INSERT INTO Alias (Id_correoe,en_uso,alias,Fecha,Descripción,Comentarios,Notas) VALUES (" & id_correo & ",'1',?,?,?,?,?);"

                Else
                    If RadioButton1.Checked = verdad Then
                        en_uso = "'0'"
                    Else
                        en_uso = "'1'"
                    End If

                    ' For example, with RadioButton1 checked and id_alias 7, this gives UPDATE
                    ' (Alias) SET en_uso='0',alias=?,... WHERE Id_alias=7;.
                    sql = "UPDATE (Alias) SET en_uso=" & en_uso & ",alias=?,Fecha=?,Descripción=?,Comentarios=?,Notas=? WHERE Id_alias=" & id_alias & ";"

                End If


                adaptador = New OleDb.OleDbDataAdapter(sql, conexión)
                ' OleDb binds ? markers by position, not by name, so these five Add calls must
                ' keep the column order used in both SQL strings.
                adaptador.SelectCommand.Parameters.Add("@alias", OleDb.OleDbType.VarWChar).Value = nombre_alias
                adaptador.SelectCommand.Parameters.Add("@Fecha", OleDb.OleDbType.Date).Value = DateTimePicker1.Value
                adaptador.SelectCommand.Parameters.Add("@Descripcion", OleDb.OleDbType.VarWChar).Value = descripción
                adaptador.SelectCommand.Parameters.Add("@Comentarios", OleDb.OleDbType.VarWChar).Value = comentarios
                adaptador.SelectCommand.Parameters.Add("@Notas", OleDb.OleDbType.VarWChar).Value = notas

                Try
                    ' Fill runs the INSERT or UPDATE stored as the SelectCommand; it opens the
                    ' closed connection and closes it again afterwards.
                    adaptador.Fill(ds, "Alias")
                    ' Disabling Button2 after a successful save stops a second click from
                    ' inserting the same alias twice.
                    Button2.Enabled = False
                    Button3.Text = "Cerrar" 'el boton aceptar se convierte en cerrar.
                Catch

                    ' Any failure during Fill is reported by mode: in add mode every error is
                    ' shown as a duplicate alias name.
                    If modo_2 = "a" Then
                        MsgBox("El nombre de este Alias ya está registrado. Consulta la tabla Alias.", MsgBoxStyle.Critical)
                    Else
                        MsgBox("No se puede actualizar este Alias. Comprueba que la tabla Alias no está siendo utilizada por otro programa, por ejemplo ACCESS; y que NO has escrito en algún campo el carácter comilla simple: (').", MsgBoxStyle.Critical)
                    End If

                Finally
                End Try
            End If

        End If
        ' Runs after both validation paths; Close on a connection that was never opened does
        ' nothing.
        ds.Tables.Clear()
        ds.Clear()
        conexión.Close()
    End Sub
End Class
