' Saves, edits and deletes a mail account and its senders in the Jet database AS.mdb, and keeps
' the form's alias and sender grids in step with those tables. Button3_Click checks the form's
' fields and turns each one into a quoted SQL literal. It then writes one correoe row and its main
' Remites row (Principal true), inserting when modo_2 is "a" and updating otherwise. The alias and
' sender buttons open Form10 or Form12 through late binding with an id and a mode letter, then
' reload their grid and reselect the row held in fila or fila_r. borrar asks before deleting, and
' the letter it receives picks the table.
Option Strict Off
Option Explicit On 

Imports System.Data.OleDb

Partial Public Class Form5
	Inherits System.Windows.Forms.Form
	
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
		
        ' saliente_valido stays True unless outgoing authentication is on with its own credentials
        ' and the name or password box is empty. In that case control goes to the final message
        ' and nothing is saved.
        Dim saliente_valido As Boolean = True
        Dim Notas, S_entrante As String
        Dim puerto_entrante, puerto_saliente As Integer
        Dim ID_Usuario, Nombre_, Fecha, S_puerto, E_puerto As String
		Dim Uso, Pregunta_Secreta, Firma, Contraseña_, FirmaSN As String
        Dim Comentarios, Nombre_Certificado, Descripción, Certificado, Algoritmo As String
		Dim Organización, Contraseña, Nombre_Cuenta, email As String
		Dim Tipo_S_entrante, Nombre_Usuario, Dirección_respuesta, Respuesta As String
		Dim S_ACS, misma, E_conexión_segura, E_ACS As String
		Dim marcado As Boolean
		' Si is just True, so every "= Si" below reads as "is checked".
		Dim Si As Boolean = True
		Dim S_conexión_segura, S_saliente, Tarjeta As String
		Dim consulta_remites As String

		
        ' The eight required fields are joined with Or, so all of them are read every time. Under
        ' Option Strict Off a combo box with nothing selected compares equal to "", so it counts
        ' as empty too.
        If TextBox18.Text = "" Or ComboBox2.SelectedItem = "" Or TextBox5.Text = "" Or ComboBox1.SelectedItem = "" Or TextBox1.Text = "" Or TextBox2.Text = "" Or TextBox13.Text = "" Or TextBox14.Text = "" Then
			
            MsgBox("Algún campo con solapa roja está vacío.", MsgBoxStyle.Critical)
		Else
			
			' When outgoing authentication is ticked, S_ACS becomes '1'. RadioButton5 then decides
			' whether misma is '1', or is '0' with separate credentials taken from TextBox17 and
			' TextBox26.
			If CheckBox3.Checked = Si Then
				
				S_ACS = "'1'"
				If RadioButton5.Checked = Si Then
					misma = "'1'"
					Nombre_ = "'" & ID_Usuario & "'"
					Contraseña_ = "'" & Contraseña & "'"
				Else
					' Separate outgoing credentials need both boxes filled. A name without a
					' password, or no name at all, sets saliente_valido False.
					misma = "'0'"
					Nombre_ = TextBox17.Text
					Contraseña_ = TextBox26.Text
					If Nombre_ <> "" Then
						' Each text enters the SQL as a literal: it is wrapped in single quotes
						' and any inner quote is doubled, so it's becomes 'it''s'. The later
						' fields use the same pattern.
						Nombre_ = "'" & Replace(Nombre_, "'", "''") & "'"
						If Contraseña_ <> "" Then
							Contraseña_ = "'" & Replace(Contraseña_, "'", "''") & "'"
						Else
							
                            saliente_valido = False
						End If
					Else
						
                        saliente_valido = False
					End If
				End If
			Else
				' Without outgoing authentication, the name and password are stored as empty
				' literals and misma is '1'.
				Nombre_ = "''"
				S_ACS = "'0'"
				misma = "'1'"
				Contraseña_ = "''"
			End If
			If saliente_valido = Si Then
                Try
                    ' Convert.ToInt32 throws on an empty box or on non-numeric text, and that
                    ' exception lands in the outer Catch. A number such as 70000 parses and is
                    ' then refused by the range test.
                    puerto_entrante = Convert.ToInt32(TextBox13.Text)
                    If puerto_entrante < 0 Or puerto_entrante > 65535 Then
                        MsgBox("El valor introducido en el puerto del servidor Entrante está fuera del rango 0...65535.", MsgBoxStyle.Critical)
                    Else
                        ' The text of the box is stored, not the parsed port.
                        E_puerto = "'" & TextBox13.Text & "'"
                        Try
                            ' The outgoing port gets the same checks. This inner Try encloses the
                            ' whole save, so any exception below that is not caught by its own Try
                            ' also shows the outgoing-port message.
                            puerto_saliente = Convert.ToInt32(TextBox14.Text)
                            If puerto_saliente < 0 Or puerto_saliente > 65535 Then
                                MsgBox("El valor introducido en el puerto del servidor Saliente está fuera del rango 0...65535.", MsgBoxStyle.Critical)
                            Else
                                S_puerto = "'" & TextBox14.Text & "'"
                                Nombre_Cuenta = "'" & Replace(TextBox18.Text, "'", "''") & "'"
                                email = "'" & Replace(TextBox5.Text, "'", "''") & "'"
                                ID_Usuario = "'" & Replace(TextBox1.Text, "'", "''") & "'"
                                Contraseña = "'" & Replace(TextBox2.Text, "'", "''") & "'"
                                ' The date is stored as CStr of the picker value, which is text
                                ' formatted by the current culture, inside quotes.
                                Fecha = "'" & CStr(DateTimePicker1.Value) & "'"
                                Uso = "'" & Replace(ComboBox2.Text, "'", "''") & "'"
                                Pregunta_Secreta = "'" & Replace(TextBox25.Text, "'", "''") & "'"
                                Respuesta = "'" & Replace(TextBox3.Text, "'", "''") & "'"
                                Nombre_Usuario = "'" & Replace(TextBox4.Text, "'", "''") & "'"
                                Dirección_respuesta = "'" & Replace(TextBox19.Text, "'", "''") & "'"
                                Organización = "'" & Replace(TextBox20.Text, "'", "''") & "'"
                                ' The signature is saved only when the box is ticked and its text
                                ' is not empty. Otherwise FirmaSN is '0' and Firma is an empty
                                ' literal.
                                If CheckBox4.Checked = Si And TextBox21.Text <> "" Then
                                    FirmaSN = "'1'"
                                    Firma = "'" & Replace(TextBox21.Text, "'", "''") & "'"
                                Else
                                    FirmaSN = "'0'"
                                    Firma = "''"
                                End If
                                If CheckBox5.Checked = Si Then
                                    Tarjeta = "'1'"
                                Else
                                    Tarjeta = "'0'"
                                End If
                                ' CStr of an unselected item gives "", but the required-field
                                ' check has already rejected that case for ComboBox1.
                                Tipo_S_entrante = "'" & Replace(CStr(ComboBox1.SelectedItem), "'", "''") & "'"
                                S_entrante = "'" & Replace(TextBox12.Text, "'", "''") & "'"
                                ID_Usuario = "'" & Replace(TextBox1.Text, "'", "''") & "'"
                                Contraseña = "'" & Replace(TextBox2.Text, "'", "''") & "'"
                                If CheckBox1.Checked = Si Then
                                    E_conexión_segura = "'1'"
                                Else
                                    E_conexión_segura = "'0'"
                                End If
                                If CheckBox2.Checked = Si Then
                                    E_ACS = "'1'"
                                Else
                                    E_ACS = "'0'"
                                End If
                                S_saliente = "'" & Replace(TextBox15.Text, "'", "''") & "'"
                                ' Select Case on True picks the first of RadioButton1,
                                ' RadioButton2 and RadioButton3 whose Checked is True, giving '1',
                                ' '2' or '3'. With CheckBox6 clear the value is '0'.
                                If CheckBox6.Checked = Si Then
                                    marcado = True
                                    Select Case marcado
                                        Case RadioButton1.Checked
                                            S_conexión_segura = "'1'"
                                        Case RadioButton2.Checked
                                            S_conexión_segura = "'2'"
                                        Case RadioButton3.Checked
                                            S_conexión_segura = "'3'"
                                    End Select
                                Else
                                    S_conexión_segura = "'0'"
                                End If
                                Descripción = "'" & Replace(TextBox9.Text, "'", "''") & "'"
                                Comentarios = "'" & Replace(TextBox10.Text, "'", "''") & "'"
                                Notas = "'" & Replace(TextBox11.Text, "'", "''") & "'"
                                Nombre_Certificado = "'" & Replace(TextBox16.Text, "'", "''") & "'"
                                Certificado = "'" & Replace(TextBox27.Text, "'", "''") & "'"
                                ' An unselected ComboBox3 gives Nothing, which CStr turns into "",
                                ' so Algoritmo becomes the empty literal ''.
                                Algoritmo = "'" & Replace(CStr(ComboBox3.SelectedItem), "'", "''") & "'"
                                ' The data source is a relative path, so the provider looks for
                                ' AS.mdb from the process's working directory.
                                Dim conexión_correoe As New OleDbConnection("PROVIDER=MICROSOFT.JET.OLEDB.4.0;DATA SOURCE=AS.mdb")
                                Dim adap_correoe, adap_remites As OleDbDataAdapter
                                Dim DNV As DataSet
                                Dim consulta_correoe As String
                                ' A modo_2 of "a" inserts a new account. Any other value updates
                                ' the row stored under this account name.
                                If modo_2 = "a" Then
                                    DNV = New DataSet
                                    ' The column list and the VALUES list follow the same order,
                                    ' so a new field must be added at the same position in both.
                                    consulta_correoe = "INSERT INTO correoe (Nombre_Cuenta, email, Tipo_S_entrante, S_saliente,  S_puerto, S_conexión_segura, misma, Nombre_, Contraseña_, S_ACS, S_entrante, E_puerto, E_conexión_segura, E_ACS, ID_Usuario, Contraseña, Pregunta_Secreta, Respuesta, Comentarios, Descripción, Notas, Fecha, Nombre_Certificado, Certificado, Algoritmo, Uso) VALUES (" & Nombre_Cuenta & "," & email & "," & Tipo_S_entrante & "," & S_saliente & "," & S_puerto & "," & S_conexión_segura & "," & misma & "," & Nombre_ & "," & Contraseña_ & "," & S_ACS & "," & S_entrante & "," & E_puerto & "," & E_conexión_segura & "," & E_ACS & "," & ID_Usuario & "," & Contraseña & "," & Pregunta_Secreta & "," & Respuesta & "," & Comentarios & "," & Descripción & "," & Notas & "," & Fecha & "," & Nombre_Certificado & "," & Certificado & "," & Algoritmo & "," & Uso & ");"
                                    adap_correoe = New OleDbDataAdapter(consulta_correoe, conexión_correoe)
                                    Try
                                        ' Fill only carries the INSERT, which returns no rows. Any
                                        ' failure is reported as a duplicate account name, and the
                                        ' failed statement is left on the clipboard. Nothing more is
                                        ' saved, and the account can be saved again under another name.
                                        adap_correoe.Fill(DNV, "correoe")
                                    Catch
                                        Clipboard.SetDataObject(consulta_correoe)
                                        MsgBox("_El nombre de esta cuenta de Correo ya está registrado. Consulta la tabla Correo-e.", MsgBoxStyle.Critical)
                                        Exit Sub
                                    End Try
                                    ' Fill opens and closes the connection itself when it starts
                                    ' closed, so this Close only makes sure it is shut. The
                                    ' DataSet is emptied before being replaced.
                                    DNV.Tables.Clear()
                                    DNV.Clear()
                                    conexión_correoe.Close()
                                    ' Id_correo is read only after consulta("0") has run, so the
                                    ' new Remites row is linked to whatever Id_correo holds at
                                    ' that moment.
                                    consulta("0")
                                    conexión_correoe = New OleDbConnection("PROVIDER=MICROSOFT.JET.OLEDB.4.0;DATA SOURCE=AS.mdb")
                                    DNV = New DataSet
                                    ' The sender written here is the account's main one, with
                                    ' Principal '1' and T_Formato fixed to 'Desconocido'. If this
                                    ' insert fails, the correoe row already inserted stays in the
                                    ' table.
                                    consulta_remites = "INSERT INTO Remites (Id_correoe, Principal, Nombre_Usuario, email, Dirección_respuesta, Organización, FirmaSN, Firma, Tarjeta, T_Formato) VALUES ('" & Id_correo & "'," & "'1'" & "," & Nombre_Usuario & "," & email & "," & Dirección_respuesta & "," & Organización & "," & FirmaSN & "," & Firma & "," & Tarjeta & "," & "'Desconocido');"
                                    adap_remites = New OleDbDataAdapter(consulta_remites, conexión_correoe)
                                    Try
                                        adap_remites.Fill(DNV, "Remites")
                                    Catch
                                        If modo_2 = "a" Then
                                            MsgBox("El nombre de esta cuenta de Correo ya está registrado. Consulta la tabla Correo-e.", MsgBoxStyle.Critical)
                                        Else
                                            MsgBox("No se ha podido actualizar este registro. Comprueba que las tablas 'correoe' y 'Remites' no está siendo utilizada por otro programa, por ejemplo ACCESS; y que NO has escrito en algún campo el carácter comilla simple: (').", MsgBoxStyle.Critical)
                                        End If
                                    End Try
                                    DNV.Tables.Clear()
                                    DNV.Clear()
                                    conexión_correoe.Close()
                                Else
                                    DNV = New DataSet
                                    Dim DNV_remites As New DataSet
                                    ' The WHERE clause matches the account name as it now stands
                                    ' in TextBox18, so the row changed is the one already stored
                                    ' under that name.
                                    consulta_correoe = "UPDATE (correoe) SET Nombre_Cuenta=" & Nombre_Cuenta & ",email=" & email & ", Tipo_S_entrante=" & Tipo_S_entrante & ", S_saliente=" & S_saliente & ", S_puerto=" & S_puerto & ", S_conexión_segura=" & S_conexión_segura & ", misma=" & misma & ", Nombre_=" & Nombre_ & ", Contraseña_=" & Contraseña_ & ", S_ACS=" & S_ACS & ", S_entrante=" & S_entrante & ", E_puerto=" & E_puerto & ", E_conexión_segura=" & E_conexión_segura & ", E_ACS=" & E_ACS & ", ID_Usuario=" & ID_Usuario & ", Contraseña=" & Contraseña & ", Pregunta_Secreta=" & Pregunta_Secreta & ", Respuesta=" & Respuesta & ", Comentarios=" & Comentarios & ", Descripción=" & Descripción & ", Notas=" & Notas & ", Fecha=" & Fecha & ", Nombre_Certificado=" & Nombre_Certificado & ", Certificado=" & Certificado & ", Algoritmo=" & Algoritmo & ", Uso=" & Uso & " WHERE Nombre_Cuenta=" & Nombre_Cuenta & ";"
                                    ' Only the main sender (Principal=True) of account Id_correo
                                    ' is updated. Secondary senders are handled by Button17 and
                                    ' Form12.
                                    consulta_remites = "UPDATE (Remites) SET Nombre_Usuario=" & Nombre_Usuario & ", email=" & email & ", Dirección_respuesta=" & Dirección_respuesta & ", Organización=" & Organización & ", FirmaSN=" & FirmaSN & ",Firma=" & Firma & ",Tarjeta=" & Tarjeta & " WHERE Id_correoe=" & Id_correo & " And Principal=True;"

                                    ' Both updates share one Try, so if the correoe UPDATE fails,
                                    ' the Remites UPDATE is never tried.
                                    Try
                                        adap_correoe = New OleDbDataAdapter(consulta_correoe, conexión_correoe)
                                        adap_correoe.Fill(DNV, "correoe")
                                        adap_remites = New OleDbDataAdapter(consulta_remites, conexión_correoe)
                                        adap_remites.Fill(DNV_remites, "Remites")
                                    Catch
                                        MsgBox("No se han podido actualizar los datos de este registro. Comprueba que las tablas 'correoe' y 'Remites' no está siendo utilizada por otro programa, por ejemplo ACCESS; y que NO has escrito en algún campo el carácter comilla simple: (').", MsgBoxStyle.Critical)
                                    End Try
                                    DNV.Tables.Clear()
                                    DNV.Clear()
                                    DNV_remites.Tables.Clear()
                                    DNV_remites.Clear()
                                    conexión_correoe.Close()
                                End If
                                ' After a save in mode "m" the button stays usable and only its
                                ' look changes. In any other mode it is disabled, so the same
                                ' insert cannot be sent twice from this form.
                                If modo_2 = "m" Then
                                    Button3.ForeColor = System.Drawing.Color.DarkRed
                                    Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                                Else
                                    Button3.Enabled = False
                                End If
                                Button4.Text = "Cerrar"
                            End If
                        Catch
                            MsgBox("El campo puerto del servidor Saliente está vacío o no es un número.", MsgBoxStyle.Critical)
                        End Try
                    End If
                Catch
                    MsgBox("El campo puerto del servidor Entrante está vacío o no es número.", MsgBoxStyle.Critical)
                End Try
			Else
				MsgBox("Los campos nombre y contraseña del servidor saliente están vacíos.", MsgBoxStyle.Critical)
			End If
		End If
	End Sub
	
	''' <summary>
	''' Asks a Yes/No question, with No as the default, about an empty outgoing name (a = "a") or an
	''' empty password (any other letter). Both answers end the method with no further effect, and
	''' nothing is returned to the caller.
	''' </summary>
	Sub creaAviso(ByVal a As Char)
        Dim mensaje As String
		If a = "a" Then
			mensaje = "El campo Nombre para autentificar el servidor saliente está vacío. ¿Desea continuar?"
        Else
			mensaje = "El campo Contraseña para autentificar el servidor saliente está vacío. ¿Desea continuar?"
		End If
        Dim respuesta As MsgBoxResult
        Dim estilo As MsgBoxStyle = vbYesNo + vbCritical + vbDefaultButton2
        Dim Title As String = "MsgBox Demonstration"
        respuesta = MsgBox(mensaje, estilo, Title)
        If respuesta = vbYes Then
            Exit Sub
        End If

	End Sub
	
    ''' <summary>
    ''' Opens Form10 for a new alias of account Id_correo through a late-bound call, which Option
    ''' Strict Off allows because frm10 is typed Object. The alias grid is reloaded as soon as the
    ''' call returns.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim frm10 As Object = New Form10
        Dim evento_raton As System.Windows.Forms.MouseEventArgs
        frm10.Form10(Id_correo, "a")

        refrescar_alias()
        With DataGrid11
            If .VisibleRowCount > 0 Then
                Button7.Visible = True
                Button8.Visible = True
                PictureBox11.Visible = False
                ' The grid selects the row held in fila. DataGrid11_MouseUp is then called
                ' directly with a string as sender and a Nothing MouseEventArgs, since
                ' evento_raton is never assigned.
                .CurrentRowIndex = fila
                .Select(fila)
                DataGrid11_MouseUp("System.Windows.Forms.DataGrid", evento_raton)
            Else
                PictureBox11.Visible = True
            End If
        End With
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click

        Dim frm10 As Object = New Form10
        Dim evento_raton As System.Windows.Forms.MouseEventArgs
        ' Edits alias id_al in mode "m". Any exception while selecting fila or inside
        ' DataGrid11_MouseUp is reported as "no aliases".
        frm10.Form10(id_al, "m")
        refrescar_alias()
        With DataGrid11
            If .VisibleRowCount > 0 Then
                .CurrentRowIndex = fila
                Try
                    .Select(fila)
                    DataGrid11_MouseUp("System.Windows.Forms.DataGrid", evento_raton)
                Catch
                    MsgBox("No existen alias.", MsgBoxStyle.OkOnly)
                End Try
            Else
                PictureBox11.Visible = True
            End If
        End With
    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click

        Dim frm12 As Object = New Form12
        Dim evento_raton As System.Windows.Forms.MouseEventArgs
        ' Follows the same flow as Button6 for senders: Form12 gets Id_correo and "a", then the
        ' grid is refreshed and the three sender buttons are shown.
        frm12.Form12(Id_correo, "a")
        refrescar_remites()
        With DataGrid2
            If .VisibleRowCount > 0 Then
                Button17.Visible = True
                Button16.Visible = True
                Button12.Visible = True
                PictureBox12.Visible = False
                .CurrentRowIndex = fila_r
                .Select(fila_r)
                DataGrid2_MouseUp("System.Windows.Forms.DataGrid", evento_raton)
            Else
                PictureBox12.Visible = True
            End If
        End With

    End Sub
    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click

        Dim evento_raton As System.Windows.Forms.MouseEventArgs
        Dim frm12 As Object = New Form12
        ' Unlike the other handlers, this one reselects fila_r without checking VisibleRowCount or
        ' catching errors.
        frm12.Form12(Id_remite, "m")
        refrescar_remites()
        DataGrid2.CurrentRowIndex = fila_r
        DataGrid2.Select(fila_r)
        DataGrid2_MouseUp("System.Windows.Forms.DataGrid", evento_raton)
    End Sub
    Sub refrescar_alias()
        Dim conexión_alias As New OleDbConnection("PROVIDER=MICROSOFT.JET.OLEDB.4.0;DATA SOURCE=AS.mdb")
        Dim consulta_alias As String
        ' Id_correo is concatenated without quotes, so it is compared as a numeric literal.
        consulta_alias = "SELECT * FROM Alias WHERE Id_correoe=" & Id_correo
        Dim adap_alias As OleDbDataAdapter
        adap_alias = New OleDbDataAdapter(consulta_alias, conexión_alias)
        Dim DNV As DataSet
        DNV = New DataSet
        adap_alias.Fill(DNV, "Alias")
        ' Form1.enlaza receives the DataSet's DefaultViewManager and the table name "Alias".
        Form1.enlaza(Me.DataGrid11, DNV.DefaultViewManager, "Alias")
        ' An empty list takes no focus: on leaving it, Mono's check box column reads its row 0, which is not there.
        Me.DataGrid11.Enabled = DNV.Tables("Alias").Rows.Count > 0
        DNV.Tables.Clear()
        DNV.Clear()
        conexión_alias.Close()

    End Sub
    Sub refrescar_remites()
        Dim conexión_remites As New OleDbConnection("PROVIDER=MICROSOFT.JET.OLEDB.4.0;DATA SOURCE=AS.mdb")
        Dim consulta_remites As String
        ' Principal=False leaves out the main sender, because Button3_Click writes that row from
        ' this form's own fields.
        consulta_remites = "SELECT * FROM Remites WHERE (Id_correoe=" & Id_correo & " And Principal=False)"
        Dim adap_remites As OleDbDataAdapter
        adap_remites = New OleDbDataAdapter(consulta_remites, conexión_remites)
        Dim DNV As DataSet
        DNV = New DataSet
        adap_remites.Fill(DNV, "Remites")
        Form1.enlaza(Me.DataGrid2, DNV.DefaultViewManager, "Remites")
        DNV.Tables.Clear()
        DNV.Clear()
        conexión_remites.Close()
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        ' Under VB conversion rules, "" passed to a Char parameter becomes ChrW(0), and borrar
        ' treats that value as deleting the whole account.
        borrar("")
    End Sub
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' After the delete the grid is reloaded, and when no aliases remain the edit and delete
        ' buttons are hidden.
        borrar("a")
        refrescar_alias()
        Dim evento_raton As System.Windows.Forms.MouseEventArgs
        With DataGrid11
            If .VisibleRowCount > 0 Then
                Try
                    .CurrentRowIndex = fila
                    .Select(fila)
                    DataGrid11_MouseUp("System.Windows.Forms.DataGrid", evento_raton)
                Catch
                    MsgBox("No existen alias", MsgBoxStyle.OkOnly)
                End Try
            Else
                PictureBox11.Visible = True
                Button7.Visible = False
                Button8.Visible = False
            End If
        End With
    End Sub
    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        borrar("i")
        refrescar_remites()
        Dim evento_raton As System.Windows.Forms.MouseEventArgs

        With DataGrid2
            If .VisibleRowCount > 0 Then
                Try
                    .CurrentRowIndex = fila_r
                    .Select(fila_r)
                    DataGrid2_MouseUp("System.Windows.Forms.DataGrid", evento_raton)
                Catch
                    MsgBox("No existen Remitentes.", MsgBoxStyle.OkOnly)
                End Try
            Else
                PictureBox12.Visible = True
                Button17.Visible = False
                Button16.Visible = False
                Button12.Visible = False
            End If
        End With

    End Sub

    Sub borrar(ByVal quien As Char)
        Dim PuedeBorrar As String
        ' Only a Yes answer deletes; No and Cancel fall through with nothing changed.
        ' vbSystemModal keeps the question above other windows.
        PuedeBorrar = MsgBox("¿Desea eliminar este Registro?", vbYesNoCancel + vbExclamation + vbDefaultButton2 + vbSystemModal)
        If PuedeBorrar = vbYes Then
            Dim nombre_alias As String
            Dim conexión_borrar As OleDbConnection
            Dim comando_borrar As OleDbCommand
            Dim DNV_borrar As OleDbDataReader
            Dim consulta_borrar As String
            conexión_borrar = New OleDbConnection("PROVIDER=MICROSOFT.JET.OLEDB.4.0;DATA SOURCE=AS.mdb")
            conexión_borrar.Open()
            Select Case quien
                Case "a"
                    ' Column 1 of the selected alias row holds the alias text. The DELETE matches
                    ' that text alone, so every Alias row with the same text is removed, whatever
                    ' its account.
                    nombre_alias = CStr(DataGrid11.Item(DataGrid11.CurrentRowIndex, 1))
                    consulta_borrar = "DELETE * FROM Alias WHERE alias='" & Replace(nombre_alias, "'", "''") & "';"
                Case "i"
                    ' Id_remite is concatenated as a numeric literal.
                    consulta_borrar = "DELETE * FROM Remites WHERE (Id_remite=" & Id_remite & ");"
                Case Else
                    ' This Nombre_Cuenta is not Button3_Click's local variable of that name. It is
                    ' quoted, with its quotes doubled, at this point.
                    consulta_borrar = "DELETE * FROM correoe WHERE Nombre_Cuenta='" & Replace(Nombre_Cuenta, "'", "''") & "';"
            End Select
            Try
                comando_borrar = New OleDbCommand(consulta_borrar, conexión_borrar)
                ' ExecuteReader runs the DELETE; the reader it returns holds no rows and is closed
                ' below.
                DNV_borrar = comando_borrar.ExecuteReader()
                ' Only the whole-account delete (ChrW(0), from Button11) hides the save and delete
                ' buttons and turns Button4 into "Cerrar".
                If quien = ChrW(0) Then
                    Button11.Visible = False
                    Button4.Text = "Cerrar"
                    Button3.Visible = False
                End If
            Catch
                MsgBox("No se ha podido borrar este registro. Comprueba que la base de datos no está abierta por otro programa.", MsgBoxStyle.Critical)
            End Try
            ' If the command threw, DNV_borrar was never assigned, so the reader is closed only
            ' when it is set.
            If Not DNV_borrar Is Nothing Then
                DNV_borrar.Close()
            End If
            conexión_borrar.Close()
        Else

        End If
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        ver_Remite()
    End Sub
End Class
