''' <summary>
''' Shows one row of the Webs table in the AS.mdb Access database as a modal dialog, so that it can
''' be added, edited, viewed or deleted. The caller invokes the Form2 function with the account name
''' and a mode letter. That function stores the mode in modo_2, loads the row through carga_datos
''' unless the mode is adding, sets up the controls for the mode and then blocks in ShowDialog. Each
''' later action opens its own Jet connection: Button3 writes with an INSERT or UPDATE, and Button7
''' deletes. Button1 and Button2 reveal the password and answer kept in the contraseña and respuesta
''' fields. carga_datos and Button3 read modo_2 to choose their branch.
''' </summary>
Public Class Form2
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Holds the stored password. In "p" and "b" the box shows only asterisks, so Button1 takes the
    ''' real text from here.
    ''' </summary>
    Dim contraseña As String
    Dim respuesta As String
    ''' <summary>
    ''' Holds the key of the loaded row. Button7 deletes by this value, not by whatever TextBox4
    ''' shows.
    ''' </summary>
    Dim Nombre_Cuenta As String
    ''' <summary>
    ''' Keeps the mode so that handlers running while ShowDialog is open still know which branch to
    ''' take.
    ''' </summary>
    Dim modo_2 As String
    Dim nombre_ayuda As String

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ' modo: "a" alta, "m" modificación, "p" propiedades, "b" borrar. reg es el Nombre_Cuenta de la fila.
    Public Function Form2(ByVal reg As String, ByVal modo As String)
        ' Must be set before carga_datos runs, because carga_datos reads it to decide whether to
        ' copy the secrets and the date into editable controls.
        modo_2 = modo

        ' Adding reads nothing from the database. The boxes start with whatever they already hold,
        ' and Button3 will later run an INSERT.
        If modo = "a" Then

            Label1.Text = "Alta de una cuenta Web"
            Me.Text = "Formulario de altas"
            nombre_ayuda = "Escribe aquí un Nombre descriptivo para esta cuenta Web."

        Else

            ' Every mode other than "a" loads the existing row first, so the branches below only
            ' adjust controls that already hold data.
            carga_datos(reg)
            nombre_ayuda = "Nombre descriptivo de esta cuenta Web."

            If modo = "m" Then

                Label1.Text = "Modificación de una cuenta Web"
                Me.Text = "Formulario de Modificaciones"
                ' The name is the WHERE key of the UPDATE, so it stays read-only. Editing it would
                ' make the UPDATE look for a row with the new name instead of the loaded one.
                TextBox4.ReadOnly = True

            Else

                ' Any mode other than "a" and "m" ends up here. These labels equal the ver
                ' arguments passed by Button1 and Button2, so the first click reveals the secret.
                Button1.Text = "Ver Contraseña"
                Button2.Text = "Ver Respuesta"
                Label1.Text = "Propiedades de una cuenta Web"
                Me.Text = "Propiedades"
                ' With Button3 hidden, nothing can be written from these modes.
                Button3.Visible = False
                TextBox1.ReadOnly = True
                TextBox2.ReadOnly = True
                TextBox3.ReadOnly = True
                TextBox4.ReadOnly = True
                TextBox5.ReadOnly = True
                TextBox6.ReadOnly = True
                TextBox7.ReadOnly = True
                TextBox8.ReadOnly = True
                ComboBox1.Enabled = False
                ' The picker never receives the stored date outside "m". Label8 shows the Fecha
                ' text that carga_datos already put there.
                DateTimePicker1.Visible = False
                Label8.Visible = True
                ' The boxes get fixed asterisks instead of the secret, so the real value reaches a
                ' control only through ver_ocultar.
                TextBox2.Text = "************************************"
                TextBox3.Text = "************************************"

                If modo = "b" Then
                    Button7.Visible = True
                Else
                    ' In "p" there is nothing to save, so the exit button is relabelled at once.
                    ' In "b" it keeps its text until a delete succeeds.
                    Button4.Text = "Cerrar"
                End If
            End If
        End If

        ' HelpProvider shows these strings when F1 is pressed on the control. Label5 and TextBox4
        ' share the text that depends on the mode.
        HelpProvider1.SetHelpString(Label5, nombre_ayuda)
        HelpProvider1.SetHelpString(TextBox4, nombre_ayuda)
        HelpProvider1.SetHelpString(TextBox5, "Dirección de la web en la que está abierta la cuenta, por ejemplo: www.nombre_de_la_web.com")
        HelpProvider1.SetHelpString(ComboBox1, "Tipo de web; por él se filtra la tabla Webs.")
        HelpProvider1.SetHelpString(DateTimePicker1, "Fecha en la que creaste esta cuenta Web.")
        HelpProvider1.SetHelpString(Label8, "Fecha en la que creaste esta cuenta Web.")
        HelpProvider1.SetHelpString(TextBox1, "Nombre o Identificador de usuario que elegiste al crear la cuenta en la web.")
        HelpProvider1.SetHelpString(TextBox2, "Contraseña que elegiste al crear la cuenta en la web.")
        HelpProvider1.SetHelpString(TextBox3, "Respuesta a la pregunta secreta que la web te hace si olvidas la contraseña.")
        HelpProvider1.SetHelpString(Button1, "Si deseas ver la Contraseña u ocultarla con asteriscos.")
        HelpProvider1.SetHelpString(Button2, "Si deseas ver la Respuesta u ocultarla con asteriscos.")
        HelpProvider1.SetHelpString(TabControl2, "En estos campos tú Describes, Comentas y Anotas información sobre esta cuenta Web.")
        HelpProvider1.SetHelpString(PictureBox1, "Los campos con solapa roja deben ser completados para agregar una nueva cuenta.")
        HelpProvider1.SetHelpString(PictureBox2, "Los campos con solapa roja deben ser completados para agregar una nueva cuenta.")
        HelpProvider1.SetHelpString(PictureBox3, "Los campos con solapa roja deben ser completados para agregar una nueva cuenta.")

        ' Blocks until the dialog closes. The function has no Return, so it yields Nothing.
        ShowDialog()
    End Function

    ''' <summary>
    ''' Runs a parameterised SELECT on Nombre_Cuenta and copies the first matching row into the
    ''' controls. With no match nothing is filled and Nombre_Cuenta stays unset.
    ''' </summary>
    Private Sub carga_datos(ByVal reg As String)
        Dim conec As New OleDb.OleDbConnection("PROVIDER=MICROSOFT.JET.OLEDB.4.0;DATA SOURCE=AS.mdb")
        Dim comando As OleDb.OleDbCommand
        Dim temp As OleDb.OleDbDataReader

        conec.Open()
        comando = New OleDb.OleDbCommand("SELECT * FROM Webs WHERE Nombre_Cuenta=?;", conec)
        comando.Parameters.AddWithValue("?", reg)
        temp = comando.ExecuteReader
        If temp.Read Then
            ' Convert.ToString turns a DBNull column into an empty string, so empty columns give
            ' empty boxes instead of exceptions.
            Nombre_Cuenta = Convert.ToString(temp("Nombre_Cuenta"))
            contraseña = Convert.ToString(temp("Contraseña"))
            respuesta = Convert.ToString(temp("Respuesta"))
            TextBox4.Text = Nombre_Cuenta
            TextBox5.Text = Convert.ToString(temp("Nombre_Web"))
            ComboBox1.SelectedItem = Convert.ToString(temp("Tipo"))
            Label8.Text = Convert.ToString(temp("Fecha"))
            TextBox1.Text = Convert.ToString(temp("ID_Usuario"))
            TextBox6.Text = Convert.ToString(temp("Descripción"))
            TextBox7.Text = Convert.ToString(temp("Comentarios"))
            TextBox8.Text = Convert.ToString(temp("Notas"))

            ' Only "m" copies the secrets and the date into editable controls. Convert.ToDateTime
            ' needs Fecha to hold a date here.
            If modo_2 = "m" Then
                DateTimePicker1.Value = Convert.ToDateTime(temp("Fecha"))
                TextBox2.Text = contraseña
                TextBox3.Text = respuesta
            End If
        End If
        ' The reader is closed before its connection, releasing the row lock on the mdb file.
        temp.Close()
        conec.Close()
    End Sub

    ' En "p" y "b" la caja sólo lleva asteriscos hasta que se pide ver el secreto; en "a" y "m" el
    ' botón sólo quita o pone el carácter de contraseña.
    Private Sub ver_ocultar(ByVal boton As Button, ByVal caja As TextBox, ByVal secreto As String, ByVal ver As String)
        ' Trace in "p": the button reads "Ver Contraseña", so the box shows the secret unmasked
        ' and the button becomes "Ocultar". The next click restores the asterisks and the label.
        If boton.Text = ver Then
            ' A PasswordChar of Chr(0) shows the characters as typed.
            caja.PasswordChar = Chr(0)
            caja.Text = secreto
            boton.Text = "Ocultar"
        ElseIf boton.Text = "Ocultar" Then
            caja.PasswordChar = "*"
            caja.Text = "************************************"
            boton.Text = ver
        ElseIf boton.Text = "Sin asteriscos" Then
            caja.PasswordChar = Chr(0)
            boton.Text = "Oculta"
        Else
            ' Any other label, such as the starting text in "a" and "m" or "Oculta", masks the box
            ' and yields "Sin asteriscos". These modes therefore cycle between "Sin asteriscos"
            ' and "Oculta" without touching the typed text.
            caja.PasswordChar = "*"
            boton.Text = "Sin asteriscos"
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The last argument must equal the label set in Form2, or the reveal branch never fires.
        ver_ocultar(Button1, TextBox2, contraseña, "Ver Contraseña")
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ver_ocultar(Button2, TextBox3, respuesta, "Ver Respuesta")
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Closing the form ends the ShowDialog call inside Form2.
        Me.Close()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim conec As New OleDb.OleDbConnection("PROVIDER=MICROSOFT.JET.OLEDB.4.0;DATA SOURCE=AS.mdb")
        Dim adaptador As OleDb.OleDbDataAdapter
        Dim stringSQL As String

        ' Name, web and type are required. A SelectedIndex of -1 means no type is chosen. Or
        ' evaluates all three tests.
        If TextBox4.Text = "" Or TextBox5.Text = "" Or ComboBox1.SelectedIndex < 0 Then
            MsgBox("Algún campo con solapa roja está vacío.", MsgBoxStyle.Critical)
        Else
            ' Los mismos valores en el mismo orden para las dos órdenes; el nombre de la cuenta, al final.
            If modo_2 = "a" Then
                ' Nombre_Cuenta is listed last so that it lines up with the WHERE parameter of the
                ' UPDATE.
                stringSQL = "INSERT INTO Webs (Nombre_Web,Tipo,Fecha,ID_Usuario,Contraseña,Respuesta,Descripción,Comentarios,Notas,Nombre_Cuenta) VALUES (?,?,?,?,?,?,?,?,?,?);"
            Else
                stringSQL = "UPDATE Webs SET Nombre_Web=?,Tipo=?,Fecha=?,ID_Usuario=?,Contraseña=?,Respuesta=?,Descripción=?,Comentarios=?,Notas=? WHERE Nombre_Cuenta=?;"
            End If
            ' Fill runs the adapter's SelectCommand, here the INSERT or UPDATE, and opens and
            ' closes conec itself. The DataSet receives no rows.
            adaptador = New OleDb.OleDbDataAdapter(stringSQL, conec)
            ' OleDb ignores the "?" names and binds by position. In "m" the tenth value, TextBox4,
            ' therefore fills the WHERE. The date goes as text formatted with the current culture.
            For Each valor As String In New String() {TextBox5.Text, Convert.ToString(ComboBox1.SelectedItem), Convert.ToString(DateTimePicker1.Value), TextBox1.Text, TextBox2.Text, TextBox3.Text, TextBox6.Text, TextBox7.Text, TextBox8.Text, TextBox4.Text}
                adaptador.SelectCommand.Parameters.AddWithValue("?", valor)
            Next

            Try
                adaptador.Fill(New DataSet(), "Webs")
                If modo_2 = "m" Then
                    ' After an update the button stays enabled so that further edits can be saved.
                    ' DarkRed marks that a save has happened.
                    Button3.ForeColor = Color.DarkRed
                Else
                    ' After an insert the button is disabled, so a second click cannot try to add
                    ' the same name again.
                    Button3.Enabled = False
                End If
                Button4.Text = "Cerrar"
            Catch
                ' Catch takes any exception. In "a" every failure is reported as a duplicate name;
                ' otherwise it is reported as a busy table.
                If modo_2 = "a" Then
                    MsgBox("El nombre de esta cuenta Web ya está registrado. Consulta la tabla Webs.", MsgBoxStyle.Critical)
                Else
                    MsgBox("No se ha podido actualizar este registro. Comprueba que la tabla Webs no está siendo usada por otro programa, por ejemplo ACCESS.", MsgBoxStyle.Critical)
                End If
            End Try
        End If
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Dim conec As OleDb.OleDbConnection
        Dim comando As OleDb.OleDbCommand

        ' vbDefaultButton2 makes No the default, so Enter does not delete. No and Cancel both
        ' leave the row.
        If MsgBox("¿Desea eliminar este registro?", vbYesNoCancel + vbExclamation + vbDefaultButton2 + vbSystemModal) = vbYes Then
            conec = New OleDb.OleDbConnection("PROVIDER=MICROSOFT.JET.OLEDB.4.0;DATA SOURCE=AS.mdb")
            conec.Open()
            comando = New OleDb.OleDbCommand("DELETE FROM Webs WHERE Nombre_Cuenta=?;", conec)
            ' Uses the key loaded by carga_datos, which TextBox4 cannot change in this mode.
            comando.Parameters.AddWithValue("?", Nombre_Cuenta)
            Try
                ' ExecuteReader performs the DELETE, and the empty reader is closed at once.
                comando.ExecuteReader.Close()
                ' Hiding Button7 after success prevents a second delete of the same name.
                Button7.Visible = False
                Button4.Text = "Cerrar"
            Catch
                MsgBox("No se ha podido borrar este registro. Comprueba que la base de datos no está abierta por otro programa.", MsgBoxStyle.Critical)
            End Try
            ' Runs after the Try whether the delete succeeded or not.
            conec.Close()
        End If
    End Sub
End Class
