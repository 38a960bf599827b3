Imports System.Data.OleDb

''' <summary>
''' Dialog for adding, editing, viewing or deleting one row of the Programas table in AS.mdb. The
''' mode letter passed to Form6 decides which controls are editable or visible.
''' </summary>
Public Class Form6
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Stored registration, options and entry passwords and the program name, filled by
    ''' carga_datos. The show-password handlers copy them back into the text boxes, and Button7 uses
    ''' Nombre_programa as the delete key.
    ''' </summary>
    Dim contraseña As String
    Dim c_opciones As String
    Dim c_entrada As String
    Dim Nombre_programa As String
    ''' <summary>
    ''' Keeps the mode letter after Form6 runs, because carga_datos and the click handlers branch on
    ''' it rather than on a parameter.
    ''' </summary>
    Dim modo_2 As String
    ''' <summary>
    ''' Help texts assigned in Form6 and bound to controls through HelpProvider1; nombre_ayuda
    ''' differs between add mode and the other modes.
    ''' </summary>
    Dim id_ayuda As String
    Dim c_entrada_ayuda As String
    Dim c_opciones_ayuda As String
    Dim c_registro_ayuda As String
    Dim fecha_ayuda As String
    Dim nombre_ayuda As String

    ''' <summary>
    ''' Only builds the controls; callers then call Form6 to set the mode, load data and show the
    ''' dialog.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Configures the form for the mode and loads the record named reg. "a" adds, "m" edits, and
    ''' any other letter gives a read-only properties view, where "b" also shows the delete button.
    ''' It then registers help strings and shows the form modally.
    ''' </summary>
    Public Function Form6(ByVal reg As String, ByVal modo As String)
        ' Must be set before carga_datos is called, because carga_datos reads modo_2 to decide
        ' whether to fill the editable password and date controls.
        modo_2 = modo

        id_ayuda = "Si el programa, funciona con cuentas de usuario, el ID de usuario sería el Nombre o Identificador de usuario que elegiste a la hora de crear tu cuenta en el programa."
        c_entrada_ayuda = "Si el acceso al programa está protegido por Contraseña, ésta se guardaría aquí."
        c_opciones_ayuda = "Si el acceso a las Opciones del programa está protegido por Contraseña, ésta se guardaría aquí."
        c_registro_ayuda = "Algunos fabricantes de software incluyen la opción de Registro para el usuario; la contraseña de dicho registro se guardaría aquí."
        fecha_ayuda = "Algunos fabricantes de programas dan la opción al usuario de Registrarse, en la web del fabricante o por otros medios. Aquí se guardaría la Fecha en la que te registrarías."

        ' Add mode loads nothing, so every field starts with its designer value.
        If modo = "a" Then

            Label1.Text = "Nuevo programa"
            Me.Text = "Formulario de altas"
            nombre_ayuda = "Escribe aquí un Nombre descriptivo para el programa."

        Else

            ' The name box is locked in edit mode because Button3 uses TextBox4 both as a SET
            ' value and as the WHERE key. Keeping it fixed keeps the UPDATE aimed at the loaded
            ' row.
            If modo = "m" Then

                Label1.Text = "Modificaciones"
                Me.Text = "Formulario de Modificaciones"
                TextBox4.ReadOnly = True
                carga_datos(reg, modo)
                nombre_ayuda = "Nombre descriptivo del programa."

            Else

                ' View modes: carga_datos leaves the password boxes untouched here, and they are
                ' then filled with asterisk strings. The real values are reachable only through
                ' the Ver Contraseña buttons, which read the stored fields.
                Button1.Text = "Ver Contraseña"
                Button2.Text = "Ver Contraseña"
                Button6.Text = "Ver Contraseña"
                Label1.Text = "Propiedades"
                Me.Text = "Propiedades"
                Button3.Visible = False
                carga_datos(reg, modo)
                nombre_ayuda = "Nombre descriptivo del programa."
                ' The date is shown as text in Label8 because DateTimePicker1 is hidden in these
                ' modes.
                HelpProvider1.SetHelpString(Label8, fecha_ayuda)

                TextBox1.ReadOnly = True
                TextBox2.ReadOnly = True
                TextBox3.ReadOnly = True
                TextBox4.ReadOnly = True
                TextBox5.ReadOnly = True
                TextBox6.ReadOnly = True
                TextBox7.ReadOnly = True
                TextBox8.ReadOnly = True
                Button3.Visible = False
                DateTimePicker1.Visible = False
                Label8.Visible = True
                TextBox2.Text = "************************************"
                TextBox3.Text = "************************************"
                TextBox5.Text = "************************************"

                ' Only "b" exposes the delete button. Other view modes relabel Button4 as Cerrar,
                ' since nothing can be saved.
                If modo = "b" Then

                    Button7.Visible = True

                Else

                    Button4.Text = "Cerrar"

                End If
            End If
        End If

        ' Registered after the mode branch so nombre_ayuda already holds the mode-specific text.
        HelpProvider1.SetHelpString(TextBox1, id_ayuda)
        HelpProvider1.SetHelpString(Label2, id_ayuda)
        HelpProvider1.SetHelpString(Label6, c_entrada_ayuda)
        HelpProvider1.SetHelpString(TextBox5, c_entrada_ayuda)
        HelpProvider1.SetHelpString(Label4, c_opciones_ayuda)
        HelpProvider1.SetHelpString(TextBox3, c_opciones_ayuda)
        HelpProvider1.SetHelpString(Label3, c_registro_ayuda)
        HelpProvider1.SetHelpString(TextBox2, c_registro_ayuda)
        HelpProvider1.SetHelpString(Label5, nombre_ayuda)
        HelpProvider1.SetHelpString(TextBox4, nombre_ayuda)
        HelpProvider1.SetHelpString(Label7, fecha_ayuda)
        HelpProvider1.SetHelpString(DateTimePicker1, fecha_ayuda)
        HelpProvider1.SetHelpString(TabControl2, "En estos campos tú Describes, Comentas y Anotas información sobre el programa.")
        HelpProvider1.SetHelpString(PictureBox1, "Los campos con solapa roja deben ser completados para agregar una nueva cuenta.")
        HelpProvider1.SetHelpString(PictureBox2, "Los campos con solapa roja deben ser completados para agregar una nueva cuenta.")
        HelpProvider1.SetHelpString(Button6, "Si deseas ver la Contraseña de Entrada al programa u ocultarla con asteriscos.")
        HelpProvider1.SetHelpString(Button2, "Si deseas ver la Contraseña que da acceso a las Opciones del programa u ocultarla con asteriscos.")
        HelpProvider1.SetHelpString(Button1, "Si deseas ver la Contraseña de Registro u ocultarla con asteriscos.")
        HelpProvider1.SetHelpString(Button3, "")
        HelpProvider1.SetHelpString(Button4, "")
        HelpProvider1.SetHelpString(Button7, "")

        ' ShowDialog blocks until the form closes, so Form6 returns only after the user finishes.
        ShowDialog()
    End Function


    ''' <summary>
    ''' Reads every row of Programas and scans for the first whose Nombre_programa equals reg,
    ''' copying its columns into the fields and controls. If no row matches, nothing is changed.
    ''' </summary>
    Public Sub carga_datos(ByVal reg As String, ByVal modo As String)
        Dim comando As OleDbCommand 'instancia del commando
        Dim conec As OleDbConnection 'conectar con la  base
        Dim temp As OleDbDataReader
        Dim nombre As String

        Dim encontrado As Boolean = False


        ' AS.mdb is a relative file name, so the database is looked up relative to the process's
        ' current directory.
        conec = New OleDbConnection("PROVIDER=MICROSOFT.JET.OLEDB.4.0;DATA SOURCE=AS.mdb")
        conec.Open()

        nombre = reg
        comando = New OleDbCommand("SELECT * FROM Programas", conec)
        temp = comando.ExecuteReader
        ' After a match, encontrado makes the next loop test fail, so only the first row with that
        ' name is used.
        While temp.Read And Not encontrado
            If (temp("Nombre_programa") = nombre) Then
                encontrado = True
                TextBox1.Text = Convert.ToString(temp("ID_Usuario"))
                contraseña = Convert.ToString(temp("Contraseña_registro"))
                c_opciones = Convert.ToString(temp("Contraseña_opciones"))
                c_entrada = Convert.ToString(temp("Contraseña_entrada"))
                Nombre_programa = Convert.ToString(temp("Nombre_programa"))
                TextBox4.Text = Nombre_programa
                ' Copied as text for every mode; the label is visible only in the view modes.
                Label8.Text = Convert.ToString(temp("Fecha_Registro"))
                TextBox6.Text = Convert.ToString(temp("Descripción"))
                TextBox7.Text = Convert.ToString(temp("Comentarios"))
                TextBox8.Text = Convert.ToString(temp("Notas"))

                ' Only edit mode puts the passwords and date into the editable controls. In view
                ' modes they stay in the fields until a show button is pressed.
                If modo_2 = "m" Then
                    DateTimePicker1.Value = Convert.ToDateTime(temp("Fecha_Registro"))
                    TextBox2.Text = contraseña
                    TextBox3.Text = c_opciones

                    TextBox5.Text = c_entrada

                End If

            End If

        End While

        ' The reader is closed before its connection.
        temp.Close()
        conec.Close()

    End Sub

    ''' <summary>
    ''' The button caption acts as the state. "Ver Contraseña" unmasks TextBox2 (Chr(0) turns
    ''' masking off), loads the stored password and switches to "Ocultar". "Ocultar" masks again and
    ''' switches back. The "Sin asteriscos"/"Oculta" pair only toggles masking without touching the
    ''' text. Changing any caption changes which branch runs.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Dim msg As String
        msg = Button1.Text

        If msg = "Ver Contraseña" Then

            TextBox2.PasswordChar = Chr(0)
            TextBox2.Text = contraseña
            Button1.Text = "Ocultar"

        Else

            If msg = "Ocultar" Then
                TextBox2.PasswordChar = "*"


                ' Only in "p" mode is the text replaced by a literal asterisk string, so the
                ' password does not stay in the box. In other modes the box keeps whatever text it
                ' had, just masked.
                If modo_2 = "p" Then

                    TextBox2.Text = "**************************************************"

                End If

                Button1.Text = "Ver Contraseña"
            Else

                If msg = "Sin asteriscos" Then

                    TextBox2.PasswordChar = Chr(0)
                    Button1.Text = "Oculta"
                Else

                    If msg = "Oculta" Then

                        TextBox2.PasswordChar = "*"
                        Button1.Text = "Sin asteriscos"

                    End If
                End If
            End If
        End If

    End Sub


    ''' <summary>
    ''' Same caption-driven cycle as Button1_Click, applied to TextBox3 and the options password.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        Dim msg As String
        msg = Button2.Text

        If msg = "Ver Contraseña" Then

            TextBox3.PasswordChar = Chr(0)
            TextBox3.Text = c_opciones
            Button2.Text = "Ocultar"

        Else

            If msg = "Ocultar" Then
                TextBox3.PasswordChar = "*"


                If modo_2 = "p" Then

                    TextBox3.Text = "**************************************************"

                End If

                Button2.Text = "Ver Contraseña"
            Else

                If msg = "Sin asteriscos" Then

                    TextBox3.PasswordChar = Chr(0)
                    Button2.Text = "Oculta"
                Else

                    If msg = "Oculta" Then

                        TextBox3.PasswordChar = "*"
                        Button2.Text = "Sin asteriscos"

                    End If
                End If
            End If
        End If

    End Sub


    ''' <summary>
    ''' Same caption-driven cycle as Button1_Click, applied to TextBox5 and the entry password.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click

        Dim msg As String
        msg = Button6.Text

        If msg = "Ver Contraseña" Then

            TextBox5.PasswordChar = Chr(0)
            TextBox5.Text = c_entrada
            Button6.Text = "Ocultar"

        Else

            If msg = "Ocultar" Then
                TextBox5.PasswordChar = "*"


                If modo_2 = "p" Then

                    TextBox5.Text = "**************************************************"

                End If

                Button6.Text = "Ver Contraseña"
            Else

                If msg = "Sin asteriscos" Then

                    TextBox5.PasswordChar = Chr(0)
                    Button6.Text = "Oculta"
                Else

                    If msg = "Oculta" Then

                        TextBox5.PasswordChar = "*"
                        Button6.Text = "Sin asteriscos"

                    End If
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Closing the form ends ShowDialog, so Form6 returns to its caller.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        Me.Close()

    End Sub

    ''' <summary>
    ''' Saves the form as an INSERT in add mode or an UPDATE otherwise, using positional ?
    ''' placeholders. OleDb matches parameters by position, so the order of valores must follow the
    ''' order of the placeholders exactly.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        Dim conec As New System.Data.OleDb.OleDbConnection( _
        "PROVIDER=MICROSOFT.JET.OLEDB.4.0;DATA SOURCE=AS.mdb")
        Dim adaptador As OleDbDataAdapter
        Dim dataSet1 As New DataSet()

        Dim stringSQL As String
        Dim valores As String()

        Dim login As String
        Dim contraseña_r As String
        Dim contraseña_o As String
        Dim contraseña_e As String
        Dim fecha As String
        Dim descripcion As String
        Dim Notas As String

        Dim comentarios As String

        ' With an empty name nothing is saved, but the cleanup after End If still runs.
        If TextBox4.Text = "" Then

            MsgBox("Falta escribir el nombre del programa.", vbCritical)

        Else

            Dim campo_clave As String = "Nombre_programa"

            Dim c_clave As String

            c_clave = TextBox4.Text

            login = TextBox1.Text
            contraseña_r = TextBox2.Text
            contraseña_o = TextBox3.Text
            contraseña_e = TextBox5.Text
            ' The date is passed as the picker value's string form, formatted by the current
            ' culture.
            fecha = Convert.ToString(DateTimePicker1.Value)
            descripcion = TextBox6.Text
            comentarios = TextBox7.Text
            Notas = TextBox8.Text
            If modo_2 = "a" Then
                ' Nine columns and nine placeholders, with valores listed in the same column
                ' order.
                stringSQL = "INSERT INTO Programas (Nombre_programa,ID_Usuario,Contraseña_entrada,Contraseña_registro,Contraseña_opciones,Fecha_Registro,Descripción,Comentarios,Notas) VALUES (?,?,?,?,?,?,?,?,?);"
                valores = New String() {c_clave, login, contraseña_e, contraseña_r, contraseña_o, fecha, descripcion, comentarios, Notas}

            Else

                ' Nine SET placeholders plus the WHERE placeholder make ten. Fecha_Registro comes
                ' last in SET, so valores puts fecha ninth and repeats c_clave tenth as the key,
                ' unlike the INSERT order.
                stringSQL = "UPDATE (Programas) SET " & _
              "Nombre_programa" & "=?," & _
            "ID_Usuario" & "=?," & _
            "Contraseña_entrada" & "=?," & _
            "Contraseña_registro" & "=?," & _
            "Contraseña_opciones" & "=?," & _
            "Descripción" & "=?," & _
            "Comentarios" & "=?," & _
            "Notas" & "=?," & _
            "Fecha_Registro" & "=?" & " " & _
             "WHERE" & " " & "Nombre_programa" & "=?;"
                valores = New String() {c_clave, login, contraseña_e, contraseña_r, contraseña_o, descripcion, comentarios, Notas, fecha, c_clave}

            End If

            ' The statement becomes the adapter's SelectCommand. Fill then executes it, opening
            ' the closed connection and closing it again.
            adaptador = New OleDbDataAdapter(stringSQL, conec)
            For Each valor As String In valores
                ' Every value is added as a string parameter; the "?" name is ignored and only the
                ' position counts.
                adaptador.SelectCommand.Parameters.AddWithValue("?", valor)
            Next

            Try

                adaptador.Fill(dataSet1, "Programas")

                ' On success, edit mode keeps the save button usable but restyles it. Add mode
                ' disables it, so a second click cannot run the same INSERT again.
                If modo_2 = "m" Then
                    Button3.ForeColor = Color.DarkRed
                    Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                Else
                    Button3.Enabled = False

                End If

                Button4.Text = "Cerrar"
            Catch
                ' Any exception lands here. The message is chosen by mode alone, not by the
                ' exception that occurred.
                If modo_2 = "a" Then
                    MsgBox("El nombre del programa ya está registrado. Consulta la tabla Programas.", vbCritical)
                Else
                    MsgBox("No se ha podido actualizar este registro. Comprueba si la tabla Programas está siendo usada por otro programa, por ejemplo ACCESS; y que NO has escrito en algún campo el carácter comilla simple: (').", vbCritical)
                End If
            Finally

            End Try

        End If

        ' Runs on every path, including the empty-name one, releasing the DataSet contents and the
        ' connection.
        dataSet1.Tables.Clear()
        dataSet1.Clear()
        conec.Close()


    End Sub

    ''' <summary>
    ''' Deletes the row whose name carga_datos loaded into Nombre_programa, not the current text of
    ''' TextBox4. The default button is the second one (No), and only Yes proceeds.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click

        Dim msg As String
        msg = MsgBox("¿Desea eliminar este registro?", vbYesNoCancel + vbExclamation + vbDefaultButton2 + vbSystemModal)

        Dim comando As OleDbCommand 'instancia del commando
        Dim conec As OleDbConnection 'conectar con la  base
        ' Starts as Nothing so the cleanup can tell whether ExecuteReader ever returned a reader.
        Dim temp As OleDbDataReader = Nothing

        If msg = vbYes Then

            Dim sql_borrar As String


            conec = New OleDbConnection("PROVIDER=MICROSOFT.JET.OLEDB.4.0;DATA SOURCE=AS.mdb")
            conec.Open()


            sql_borrar = "DELETE * FROM Programas WHERE Nombre_programa=?;"


            Try
                comando = New OleDbCommand(sql_borrar, conec)
                ' Falls back to an empty string when carga_datos found no row and Nombre_programa
                ' is still Nothing.
                comando.Parameters.AddWithValue("?", If(Nombre_programa, ""))
                ' ExecuteReader runs the DELETE. Once it succeeds, the delete and save buttons are
                ' hidden so the removed record cannot be acted on again.
                temp = comando.ExecuteReader
                Button7.Visible = False
                Button4.Text = "Cerrar"
                Button3.Visible = False
            Catch
                MsgBox("No se ha podido borrar este registro. Comprueba que la base de datos no está abierta por otro programa.", vbCritical)
            End Try


            ' The reader is closed only if one was obtained; the connection is closed in either
            ' case.
            If temp IsNot Nothing Then temp.Close()
            conec.Close()

        End If
    End Sub
End Class
