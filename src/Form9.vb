' Edits or displays one record of the Remites table in the Access file AS.mdb, including a country
' calling code for each of five phone numbers. Form9 stores its arguments in modo_2, Id_correo_2
' and boton_2, fills nuevo, lets cargar_datos copy the chosen row into the controls, then blocks
' in ShowDialog. Every later handler reads those fields, so they must be set before the dialog
' opens. Button1_Click validates the phones and writes every field back with an UPDATE chosen by
' boton_2. CheckBox1 switches between one shared prefix in ComboBox6 and separate prefixes enabled
' by CheckBox2 to CheckBox6.
Imports System.Data.OleDb
Public Class Form9
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Id as text, exactly as passed to Form9. cargar_datos compares it with the Id_remite column,
    ''' and Button1_Click turns it into a number with Val for the last UPDATE parameter, so it must
    ''' keep the value Form9 stored.
    ''' </summary>
    Dim Id_correo_2 As String
    ''' <summary>
    ''' "a" gives a blank form, "m" an editable loaded record, and any other value a read-only view.
    ''' Set once in Form9; cargar_datos and Button1_Click branch on it.
    ''' </summary>
    Dim modo_2 As String
    ''' <summary>
    ''' "10" picks the row with Principal=True by Id_correoe. When saving, "9" picks the row with
    ''' Principal=False by Id_remite. When loading, any value other than "10" reads by Id_remite.
    ''' </summary>
    Dim boton_2 As String
    ''' <summary>
    ''' Rows 0 to 228 are filled by inicia_paises. Row 229 is left empty and is what busca_pais
    ''' returns when a name is not found. Only columns 0 and 1 are read.
    ''' </summary>
    Dim nuevo(229, 2) As String
    ' 0=pais  1=prefijo.
    Dim pref_trabajo, pref_hogar, pref_FAX, pref_busca, pref_movil As String
    ''' <summary>
    ''' Raw country names read from the T_pref_* columns by cargar_datos. An empty string means no
    ''' prefix was stored for that phone, and its combo or label is then hidden.
    ''' </summary>
    Dim pais_trabajo, pais_hogar, pais_FAX, pais_busca, pais_movil As String
    ''' <summary>
    ''' Set by each SelectedValueChanged handler to the number of the prefix combo that changed
    ''' last: 6, 2, 3, 4 or 5.
    ''' </summary>
    Dim numero_combobox As Short
    ''' <summary>
    ''' Display name rebuilt by the name and surname KeyUp handlers before it is copied into
    ''' TextBox3.
    ''' </summary>
    Dim mostrar As String

    ''' <summary>
    ''' InitializeComponent has to run before Form9 is called, because Form9 and cargar_datos read
    ''' and set the designer controls.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub TabPage1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage1.Click

    End Sub

    ''' <summary>
    ''' Entry point that callers use after New. Order matters: store the arguments, fill nuevo, set
    ''' up the controls for the mode, and only then ShowDialog. The function has no declared return
    ''' type, so it returns Object. It returns Nothing, and only after the dialog has been closed.
    ''' </summary>
    Public Function Form9(ByVal modo As String, ByVal Id_correo As String, ByVal boton As String)
        ' Necesita consultar un Id_correoe si estamos en modo ='m' , 
        ' en modo 'a' no consulta.
        modo_2 = modo
        Id_correo_2 = Id_correo
        boton_2 = boton
        ' Must run before cargar_datos. With an empty table, busca_pais returns 229 for every name
        ' and no stored country would be shown.
        inicia_paises()
        ' Only "a" skips loading. "m" loads into editable controls, and every other mode locks the
        ' form first and then loads.
        Select Case modo_2
            Case "a"
                '   formulario en blanco.
            Case "m"
                cargar_datos(Id_correo, modo_2)
            Case Else
                ' consulta-Ver. Pone cajas y checkbox de texto no visibles ni activas.
                '   Pone cajas de texto en modo lectura. Muestra los datos 
                Button1.Enabled = False
                Button2.Text = "Cerrar"
                CheckBox1.Enabled = False
                TextBox1.ReadOnly = True
                TextBox2.ReadOnly = True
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
                TextBox19.ReadOnly = True
                ComboBox1.Visible = False
                ComboBox2.Visible = False
                ComboBox3.Visible = False
                ComboBox4.Visible = False
                ComboBox5.Visible = False
                ComboBox6.Visible = False
                Label1.Visible = True
                Label9.Visible = False
                Label18.Visible = False
                Label24.Visible = False
                Label25.Visible = False
                Label26.Visible = False
                Label27.Visible = False

                CheckBox2.Visible = False
                CheckBox3.Visible = False
                CheckBox4.Visible = False
                CheckBox5.Visible = False
                CheckBox6.Visible = False
                CheckBox2.Enabled = False
                CheckBox3.Enabled = False
                CheckBox4.Enabled = False
                CheckBox5.Enabled = False
                CheckBox6.Enabled = False
                ' Runs after the locking above, so cargar_datos can make visible only the labels
                ' it fills. modo_2 is already set, which sends cargar_datos down its label branch.
                cargar_datos(Id_correo, modo_2)
        End Select
        ' Blocks until Button2 or the window close ends the dialog. Saving happens inside this
        ' call, through Button1_Click.
        Me.ShowDialog()
        Return Nothing
    End Function

    ''' <summary>
    ''' Opens its own connection, runs one SELECT with the Id as its only positional parameter, and
    ''' copies the first row returned into the form. If no row matches, the controls keep their
    ''' designer values. Column names are fixed: T_* text fields, mismo_pref as a boolean, and five
    ''' T_pref_* country names.
    ''' </summary>
    Public Sub cargar_datos(ByVal Id_c As String, ByVal modo_ As String)
        ' Always True. The copy below therefore runs only when seguir has been set to True for the
        ' row.
        Dim disponible As Boolean = True

        Dim fila As Short

        Dim cms As OleDbCommand
        Dim conexion As OleDbConnection
        Dim reader As OleDbDataReader
        Dim directo As String
        Dim seguir As Boolean = False

        Dim estado As Boolean = False

        'establece la conexión
        ' Abrimos la base de datos Access llamada 'AS.mdb'.
        conexion = New OleDbConnection("PROVIDER=MICROSOFT.JET.OLEDB.4.0;DATA SOURCE=AS.mdb")

        'Abre la conexión
        conexion.Open()
        'ejecuta el Query
        If boton_2 = "10" Then
            directo = "SELECT * FROM Remites WHERE (Id_correoe = ? And Principal=True)"
        Else
            directo = "SELECT * FROM Remites WHERE ( Id_remite = ?)"
        End If

        cms = New OleDbCommand(directo, conexion)
        ' OleDb matches "?" placeholders by position, so the parameter name does not matter. Val
        ' reads the leading digits of the text: "12" gives 12, "12abc" gives 12, and text with no
        ' leading digits gives 0.
        cms.Parameters.Add(New OleDbParameter("?", Val(Id_c)))
        reader = cms.ExecuteReader()

        ' estado becomes True at the end of the first pass, so only the first row returned is
        ' copied, even when several rows match.
        While reader.Read() And estado = False
            ' With boton "10" the query already demands Principal=True, so every returned row
            ' meets this. Otherwise the row's Id_remite must equal the Id passed to Form9.
            If CBool(reader("Principal") = True) And boton_2 = "10" Then
                seguir = True
            Else
                If CBool(reader("Id_remite") = Id_correo_2) Then
                    seguir = True
                End If
            End If
            ' seguir is True when the row passed one of the two checks above. Otherwise the row is
            ' skipped and nothing in the form changes.
            If seguir = disponible Then
                TextBox1.Text = Convert.ToString(reader("T_nombre"))
                TextBox2.Text = Convert.ToString(reader("T_apellidos"))
                TextBox3.Text = Convert.ToString(reader("T_mostrar"))
                TextBox4.Text = Convert.ToString(reader("T_correo"))
                TextBox5.Text = Convert.ToString(reader("T_telf_trabajo"))
                TextBox6.Text = Convert.ToString(reader("T_telf_hogar"))

                TextBox7.Text = Convert.ToString(reader("T_FAX"))
                TextBox8.Text = Convert.ToString(reader("T_busca"))
                TextBox9.Text = Convert.ToString(reader("T_movil"))
                TextBox10.Text = Convert.ToString(reader("T_cargo"))
                TextBox11.Text = Convert.ToString(reader("T_departamento"))
                TextBox12.Text = Convert.ToString(reader("T_organización"))

                TextBox13.Text = Convert.ToString(reader("T_dirección"))
                TextBox14.Text = Convert.ToString(reader("T_población"))
                TextBox15.Text = Convert.ToString(reader("T_provincia"))
                TextBox16.Text = Convert.ToString(reader("T_CP"))
                TextBox17.Text = Convert.ToString(reader("T_país"))
                TextBox18.Text = Convert.ToString(reader("T_Web"))
                TextBox19.Text = Convert.ToString(reader("T_Notas"))
                ' This stored flag chooses the layout below: True means one shared prefix in
                ' ComboBox6 or Label9, False means a separate prefix for each phone.
                CheckBox1.Checked = Convert.ToBoolean(reader("mismo_pref"))
                pais_trabajo = Convert.ToString(reader("T_pref_trabajo"))
                pais_hogar = Convert.ToString(reader("T_pref_hogar"))
                pais_FAX = Convert.ToString(reader("T_pref_FAX"))
                pais_busca = Convert.ToString(reader("T_pref_busca"))
                pais_movil = Convert.ToString(reader("T_pref_movil"))

                ' The edit mode fills combos so the user can change the prefixes. The view branch
                ' after Else writes the same data into plain labels.
                If modo_2 = "m" Then
                    ComboBox1.SelectedItem = Convert.ToString(reader("T_Formato"))
                    If CheckBox1.Checked = False Then
                        ' cargamos datos del país en cada combo-box solo si estan vacíos los textbox.
                        If pais_trabajo <> "" Then
                            fila = busca_pais(pais_trabajo)
                            ' Setting SelectedItem raises ComboBox6_SelectedValueChanged, which
                            ' fills Label27 by SelectedIndex. Label27 is then written again from
                            ' fila, so both agree only when combo item i is row i of nuevo.
                            ComboBox6.SelectedItem = nuevo(fila, 0)
                            ComboBox6.Visible = True
                            Label27.Text = nuevo(fila, 1) ' Pais creado con el prefijo.
                            Label27.Visible = True

                            CheckBox2.Checked = True
                            CheckBox2.Text = " "
                        Else
                            ComboBox6.Visible = False
                            Label27.Visible = False
                        End If

                        If pais_hogar <> "" Then
                            fila = busca_pais(pais_hogar)
                            ComboBox2.SelectedItem = nuevo(fila, 0)

                            ComboBox2.Visible = True
                            Label28.Text = nuevo(fila, 1)
                            Label28.Visible = True
                            CheckBox3.Checked = True
                            CheckBox3.Text = " "
                        Else
                            ComboBox2.Visible = False

                            Label28.Visible = False
                        End If

                        If pais_FAX <> "" Then
                            fila = busca_pais(pais_FAX)
                            ComboBox3.SelectedItem = nuevo(fila, 0)

                            ComboBox3.Visible = True

                            Label29.Text = nuevo(fila, 1)
                            Label29.Visible = True
                            CheckBox4.Checked = True
                            CheckBox4.Text = " "
                        Else
                            ComboBox3.Visible = False

                            Label29.Visible = False
                        End If

                        If pais_busca <> "" Then
                            fila = busca_pais(pais_busca)
                            ComboBox4.SelectedItem = nuevo(fila, 0)

                            ComboBox4.Visible = True

                            Label30.Text = nuevo(fila, 1)
                            Label30.Visible = True
                            CheckBox5.Checked = True
                            CheckBox5.Text = " "
                        Else
                            ComboBox4.Visible = False

                            Label30.Visible = False
                        End If

                        If pais_movil <> "" Then
                            fila = busca_pais(pais_movil)
                            ComboBox5.SelectedItem = nuevo(fila, 0)

                            ComboBox5.Visible = True

                            Label31.Text = nuevo(fila, 1)
                            Label31.Visible = True
                            CheckBox6.Checked = True
                            CheckBox6.Text = " "
                        Else
                            ComboBox5.Visible = False

                            Label31.Visible = False
                        End If


                    Else
                        ' CheckBox1.Checked=True

                        Label27.Visible = True
                        ComboBox2.Visible = False
                        ComboBox3.Visible = False
                        ComboBox4.Visible = False
                        ComboBox5.Visible = False
                        CheckBox2.Visible = False
                        CheckBox3.Visible = False
                        CheckBox4.Visible = False
                        CheckBox5.Visible = False
                        CheckBox6.Visible = False

                        If pais_trabajo <> "" Then
                            fila = busca_pais(pais_trabajo)
                            mismo_verdad_m(fila)
                        Else
                        End If

                        If pais_hogar <> "" Then
                            fila = busca_pais(pais_hogar)
                            mismo_verdad_m(fila)
                        Else
                        End If

                        If pais_FAX <> "" Then
                            fila = busca_pais(pais_FAX)
                            mismo_verdad_m(fila)
                        Else
                        End If

                        If pais_busca <> "" Then
                            fila = busca_pais(pais_busca)
                            mismo_verdad_m(fila)
                        Else
                        End If

                        If pais_movil <> "" Then
                            fila = busca_pais(pais_movil)
                            mismo_verdad_m(fila)
                        Else
                        End If
                    End If
                Else
                    ' The format is shown as text because ComboBox1 is hidden in this mode.
                    ComboBox1.Visible = False
                    Label1.Text = Convert.ToString(reader("T_Formato"))

                    ' Same mapping as the edit branch, but the country name goes into Label9,
                    ' Label18, Label24, Label25 or Label26, and the prefix into Label27 to
                    ' Label31.
                    If CheckBox1.Checked = False Then
                        If pais_trabajo <> "" Then
                            fila = busca_pais(pais_trabajo)
                            Label9.Text = nuevo(fila, 0)
                            Label9.Visible = True
                            Label27.Text = nuevo(fila, 1) ' Pais creado con el prefijo.
                            Label27.Visible = True
                            CheckBox2.Checked = True
                        Else
                            CheckBox6.Visible = False
                            Label27.Visible = False
                        End If

                        If pais_hogar <> "" Then
                            fila = busca_pais(pais_hogar)
                            Label18.Text = nuevo(fila, 0)
                            Label18.Visible = True
                            Label28.Text = nuevo(fila, 1)
                            Label28.Visible = True
                            CheckBox3.Checked = True
                        Else
                            ComboBox2.Visible = False

                            Label28.Visible = False
                        End If

                        If pais_FAX <> "" Then
                            fila = busca_pais(pais_FAX)
                            Label24.Text = nuevo(fila, 0)
                            Label24.Visible = True
                            Label29.Text = nuevo(fila, 1)
                            Label29.Visible = True
                            CheckBox4.Checked = True
                        Else
                            ComboBox3.Visible = False

                            Label29.Visible = False
                        End If

                        If pais_busca <> "" Then
                            fila = busca_pais(pais_busca)
                            Label25.Text = nuevo(fila, 0)
                            Label25.Visible = True
                            Label30.Text = nuevo(fila, 1)
                            Label30.Visible = True
                            CheckBox5.Checked = True
                        Else
                            ComboBox4.Visible = False


                            Label30.Visible = False
                        End If

                        If pais_movil <> "" Then
                            fila = busca_pais(pais_movil)
                            Label26.Text = nuevo(fila, 0)
                            Label26.Visible = True
                            Label31.Text = nuevo(fila, 1)
                            Label31.Visible = True
                            CheckBox6.Checked = True
                        Else

                            ComboBox5.Visible = False

                            Label31.Visible = False
                        End If
                    Else
                        'CheckBox1.Checked=True
                        PictureBox2.Visible = True
                        Label36.Visible = True

                        Label27.Visible = True

                        ComboBox2.Visible = False
                        ComboBox3.Visible = False
                        ComboBox4.Visible = False
                        ComboBox5.Visible = False

                        If pais_trabajo <> "" Then
                            fila = busca_pais(pais_trabajo)
                            mismo_verdad_p(fila)

                        Else
                        End If

                        If pais_hogar <> "" Then
                            fila = busca_pais(pais_hogar)
                            mismo_verdad_p(fila)
                        Else
                        End If

                        If pais_FAX <> "" Then
                            fila = busca_pais(pais_FAX)
                            mismo_verdad_p(fila)
                        Else
                        End If

                        If pais_busca <> "" Then
                            fila = busca_pais(pais_busca)
                            mismo_verdad_p(fila)
                        Else
                        End If

                        If pais_movil <> "" Then
                            fila = busca_pais(pais_movil)
                            mismo_verdad_p(fila)
                        Else
                        End If

                    End If
                End If
            End If
            ' Set whether or not the row was copied, so the loop never looks past the first row.
            estado = True
        End While

        ' The reader is closed before the connection that it uses.
        reader.Close()

        'cierra la conexión
        conexion.Close()
    End Sub

    ''' <summary>
    ''' Shows row i of nuevo in the read-only labels: the country name in Label9 and its prefix in
    ''' Label27. If i is the empty row returned for an unknown name, both labels are left blank.
    ''' </summary>
    Private Sub mismo_verdad_p(ByVal i As Short)
        Label9.Text = nuevo(i, 0)
        Label9.Visible = True
        Label27.Text = nuevo(i, 1)
        Label27.Visible = True
    End Sub

    ''' <summary>
    ''' Edit-mode counterpart of mismo_verdad_p: selects the country of row i in ComboBox6 and shows
    ''' its prefix in Label27. The selection also fires ComboBox6_SelectedValueChanged, which writes
    ''' Label27 as well.
    ''' </summary>
    Private Sub mismo_verdad_m(ByVal i As Short)

        ComboBox6.SelectedItem = nuevo(i, 0)
        ComboBox6.Visible = True
        Label27.Text = nuevo(i, 1)
        Label27.Visible = True
    End Sub

    ''' <summary>
    ''' Declared without a return type, so it returns the Short index boxed as Object. Callers
    ''' convert it back when they assign it to fila, and then use it as the first index of nuevo.
    ''' </summary>
    Public Function busca_pais(ByVal pais As String)
        ' Para corroborar datos ( el nombre del pais debe coincidir con su prefijo.  )
        Dim fila As Short
        fila = 0
        ' Linear search by country name that stops at the first match. The bound of 229 keeps fila
        ' inside the array. With no match, fila ends at 229, a row that is never filled, so both of
        ' its columns are Nothing and callers show an empty selection and label. Example: "ESPAÑA"
        ' returns 68, whose prefix column is "34".
        While (fila < 229 And nuevo(fila, 0) <> pais)
            fila = fila + 1
        End While

        Return fila
    End Function

    ''' <summary>
    ''' Closing the form ends ShowDialog in Form9. In view mode and after a save, this button's text
    ''' says so.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Save handler. It requires an e-mail address, then checks each phone according to the
    ''' CheckBox1 layout and builds the pref_* literals and mismo_pref. It runs the UPDATE only if
    ''' no check failed. Every check runs even after one fails, so several messages can appear in a
    ''' row and the form stays open for correction.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Solo almacena si el correoe no está vacío. Es como si fuera un botón SALVAR.
        Dim directo As String
        Dim pasa As Boolean = True
        Dim mismo_pref As String
        Dim errores As String
        Dim boleando As Boolean = True
        Dim hay_telefono As Boolean = False

        ' TextBox4 holds the e-mail address that goes into T_correo. If it is empty, the only
        ' effect is the message in the Else branch.
        If TextBox4.Text <> "" Then
            ' These values are used only to validate the phones. Convert.ToUInt32 throws on
            ' letters, signs, spaces inside the number, or values above 4294967295, and the Catch
            ' turns any of these into pasa = False. The UPDATE stores the original text, not the
            ' parsed number.
            Dim numero_trabajo, numero_hogar, numero_FAX, numero_busca, numero_movil As UInt32

            ' Per-phone layout: mismo_pref is always '0' here, and a phone is checked only when
            ' its checkbox is ticked and a country is chosen.
            If CheckBox1.Checked = False Then
                ' bloque CheckBox2
                mismo_pref = "'0'"
                ' The two index tests together mean SelectedIndex >= 0, so a country is selected.
                ' With the checkbox unticked or no country chosen, the prefix is stored empty and
                ' the phone text is saved without a numeric check.
                If CheckBox2.Checked = True And (ComboBox6.SelectedIndex > 0 Or ComboBox6.SelectedIndex = 0) Then
                    If Not TextBox5.Text = "" Then
                        Try
                            numero_trabajo = Convert.ToUInt32(TextBox5.Text)
                            ' SelectedItem is an Object, and + with the quote strings concatenates
                            ' it. The literal is built only after the number parses; a failed
                            ' parse leaves the previous value, but pasa is then False and nothing
                            ' is saved.
                            pref_trabajo = "'" + ComboBox6.SelectedItem + "'"
                        Catch
                            pasa = False
                            MsgBox("El Teléfono del Trabajo está mal escrito. Tiene caracteres alfabéticos.", MsgBoxStyle.Critical)
                        End Try
                    Else
                        pasa = False
                        MsgBox("El Teléfono del Trabajo NO existe.", MsgBoxStyle.Critical)
                    End If
                Else
                    ' An empty SQL string literal, so T_pref_trabajo is saved as empty text.
                    pref_trabajo = "''"
                End If
                If CheckBox3.Checked = True And (ComboBox2.SelectedIndex > 0 Or ComboBox2.SelectedIndex = 0) Then
                    If Not TextBox6.Text = "" Then
                        Try
                            numero_hogar = Convert.ToUInt32(TextBox6.Text)
                            pref_hogar = "'" + ComboBox2.SelectedItem + "'"
                        Catch
                            pasa = False
                            MsgBox("El Teléfono del Hogar está mal escrito. Tiene caracteres alfabéticos.", MsgBoxStyle.Critical)
                        End Try
                    Else
                        pasa = False
                        MsgBox("El Teléfono del Hogar NO existe.", MsgBoxStyle.Critical)
                    End If
                Else
                    pref_hogar = "''"
                End If

                If CheckBox4.Checked = True And (ComboBox3.SelectedIndex > 0 Or ComboBox3.SelectedIndex = 0) Then
                    If Not TextBox7.Text = "" Then
                        Try
                            numero_FAX = Convert.ToUInt32(TextBox7.Text)
                            pref_FAX = "'" + ComboBox3.SelectedItem + "'"
                        Catch
                            pasa = False
                            MsgBox("El Teléfono del FAX está mal escrito. Tiene caracteres alfabéticos.", MsgBoxStyle.Critical)
                        End Try
                    Else
                        pasa = False
                        MsgBox("El Teléfono del FAX NO existe.", MsgBoxStyle.Critical)
                    End If
                Else
                    pref_FAX = "''"

                End If

                If CheckBox5.Checked = True And (ComboBox4.SelectedIndex > 0 Or ComboBox4.SelectedIndex = 0) Then
                    If Not TextBox8.Text = "" Then
                        Try
                            numero_busca = Convert.ToUInt32(TextBox8.Text)
                            pref_busca = "'" + ComboBox4.SelectedItem + "'"
                        Catch
                            pasa = False
                            MsgBox("El Teléfono del Busca está mal escrito. Tiene caracteres alfabéticos.", MsgBoxStyle.Critical)
                        End Try
                    Else
                        pasa = False
                        MsgBox("El Teléfono del Busca NO existe.", MsgBoxStyle.Critical)
                    End If
                Else
                    pref_busca = "''"
                End If

                If CheckBox6.Checked = True And (ComboBox5.SelectedIndex > 0 Or ComboBox5.SelectedIndex = 0) Then
                    If Not TextBox9.Text = "" Then
                        Try
                            numero_movil = Convert.ToUInt32(TextBox9.Text)
                            pref_movil = "'" + ComboBox5.SelectedItem + "'"
                        Catch
                            pasa = False
                            MsgBox("El Teléfono del móvil está mal escrito. Tiene caracteres alfabéticos.", MsgBoxStyle.Critical)
                        End Try
                    Else
                        pasa = False
                        MsgBox("El Teléfono del móvil NO existe.", MsgBoxStyle.Critical)
                    End If
                Else
                    pref_movil = "''"
                End If
            Else
                ' Shared layout: every phone that is not empty is checked as a number and gets
                ' ComboBox6's country as its prefix. hay_telefono records whether at least one
                ' phone was entered.
                If TextBox5.Text <> "" Then
                    hay_telefono = True

                    Try
                        numero_trabajo = Convert.ToUInt32(TextBox5.Text)
                    Catch
                        pasa = False
                        MsgBox("El Teléfono del Trabajo está mal escrito. Tiene caracteres alfabéticos.", MsgBoxStyle.Critical)
                    End Try
                    ' Built even when the number failed to parse. In that case pasa is already
                    ' False, so this literal is never written.
                    pref_trabajo = "'" + ComboBox6.SelectedItem + "'"
                Else
                    pref_trabajo = "''"
                End If

                If TextBox6.Text <> "" Then
                    hay_telefono = True
                    Try
                        numero_hogar = Convert.ToUInt32(TextBox6.Text)
                    Catch
                        pasa = False
                        MsgBox("El Teléfono del Hogar está mal escrito. Tiene caracteres alfabéticos.", MsgBoxStyle.Critical)
                    End Try
                    pref_hogar = "'" + ComboBox6.SelectedItem + "'"
                Else
                    pref_hogar = "''"
                End If

                If TextBox7.Text <> "" Then
                    hay_telefono = True
                    Try
                        numero_FAX = Convert.ToUInt32(TextBox7.Text)
                    Catch
                        pasa = False
                        MsgBox("El Teléfono del FAX está mal escrito. Tiene caracteres alfabéticos.", MsgBoxStyle.Critical)
                    End Try
                    pref_FAX = "'" + ComboBox6.SelectedItem + "'"
                Else
                    pref_FAX = "''"
                End If
                If TextBox8.Text <> "" Then
                    hay_telefono = True
                    Try
                        numero_busca = Convert.ToUInt32(TextBox8.Text)
                    Catch
                        pasa = False
                        MsgBox("El Teléfono del busca está mal escrito. Tiene caracteres alfabéticos.", MsgBoxStyle.Critical)
                    End Try
                    pref_busca = "'" + ComboBox6.SelectedItem + "'"
                Else
                    pref_busca = "''"
                End If

                If TextBox9.Text <> "" Then
                    hay_telefono = True
                    Try
                        numero_movil = Convert.ToUInt32(TextBox9.Text)
                    Catch
                        pasa = False
                        MsgBox("El Teléfono del móvil está mal escrito. Tiene caracteres alfabéticos.", MsgBoxStyle.Critical)
                    End Try
                    pref_movil = "'" + ComboBox6.SelectedItem + "'"
                Else
                    pref_movil = "''"
                End If

                ' The shared layout is stored as '1' only when at least one phone exists and
                ' ComboBox6 has a country. For example, ticking CheckBox1 with all five phones
                ' empty saves '0', and the next load shows the per-phone layout.
                If hay_telefono = True And ComboBox6.SelectedItem <> "" Then
                    mismo_pref = "'1'"
                Else
                    mismo_pref = "'0'"
                End If

            End If

            ' Any failed phone check leaves pasa False, so nothing is written and the edited
            ' values stay on screen.
            If pasa = True Then
                ' Update a la base de datos
                Dim apellidos, web, busca, cargo, departamento, direccion, notas, correo, fax, nombre_mostrar, formato, movil, nombre, cp, pais As String
                ' A new connection for this save only. DataAdapter.Fill opens a closed connection
                ' itself and closes it again afterwards.
                Dim cnx As New OleDbConnection("PROVIDER=MICROSOFT.JET.OLEDB.4.0;DATA SOURCE=AS.mdb")
                Dim da As OleDbDataAdapter

                Dim ds As New DataSet

                ' These locals feed the 21 positional parameters below. Their order must match the
                ' placeholders in the UPDATE text: 20 field values, then the Id.
                nombre = TextBox1.Text
                apellidos = TextBox2.Text
                nombre_mostrar = TextBox3.Text

                formato = Convert.ToString(ComboBox1.SelectedItem)
                correo = TextBox4.Text

                Dim telf_trabajo, organizacion, poblacion, provincia, telf_hogar As String
                telf_trabajo = TextBox5.Text
                telf_hogar = TextBox6.Text
                fax = TextBox7.Text
                ' The UPDATE lists T_movil before T_busca, so movil (TextBox9) is added as a
                ' parameter before busca (TextBox8), even though the text boxes run the other way.
                movil = TextBox9.Text
                busca = TextBox8.Text
                cargo = TextBox10.Text
                departamento = TextBox11.Text
                organizacion = TextBox12.Text
                direccion = TextBox13.Text

                poblacion = TextBox14.Text
                provincia = TextBox15.Text
                cp = TextBox16.Text
                pais = TextBox17.Text
                web = TextBox18.Text
                notas = TextBox19.Text

                If modo_2 = "a" Then
                Else
                    ' boton "10" updates the Principal row found by Id_correoe, and boton "9" a
                    ' non-principal row found by Id_remite. The pref_* values and mismo_pref are
                    ' already quoted literals and go straight into the text: pref_trabajo
                    ' "'ESPAÑA'" gives T_pref_trabajo='ESPAÑA'.
                    If boton_2 = "10" Then
                        directo = "UPDATE (Remites) SET T_nombre=?, T_apellidos=?, T_mostrar=?, T_Formato=?, T_correo=?, T_telf_trabajo=?, T_telf_hogar=?, T_FAX=?, T_movil=?, T_busca=?, T_cargo=?, T_departamento=?, T_organización=?, T_dirección=?, T_población=?, T_provincia=?, T_CP=?, T_país=?, T_Web=?, T_Notas=?, T_pref_trabajo=" & pref_trabajo & ", T_pref_hogar=" & pref_hogar & ", T_pref_FAX=" & pref_FAX & ", T_pref_busca=" & pref_busca & ", T_pref_movil=" & pref_movil & ", mismo_pref=" & mismo_pref & " WHERE Id_correoe=? And Principal=True;"

                    ElseIf boton_2 = "9" Then
                        directo = "UPDATE (Remites) SET T_nombre=?, T_apellidos=?, T_mostrar=?, T_Formato=?, T_correo=?, T_telf_trabajo=?, T_telf_hogar=?, T_FAX=?, T_movil=?, T_busca=?, T_cargo=?, T_departamento=?, T_organización=?, T_dirección=?, T_población=?, T_provincia=?, T_CP=?, T_país=?, T_Web=?, T_Notas=?, T_pref_trabajo=" & pref_trabajo & ", T_pref_hogar=" & pref_hogar & ", T_pref_FAX=" & pref_FAX & ", T_pref_busca=" & pref_busca & ", T_pref_movil=" & pref_movil & ", mismo_pref=" & mismo_pref & " WHERE Id_remite=? And Principal=False;"
                    End If
                End If


                ' The UPDATE is the adapter's select command, so Fill executes it. An UPDATE
                ' returns no rows, so ds stays empty and the write is the only effect. There are
                ' 20 SET placeholders and 1 WHERE placeholder, matching the 21 parameters added
                ' next.
                da = New OleDbDataAdapter(directo, cnx)
                da.SelectCommand.Parameters.Add(New OleDbParameter("?", nombre))
                da.SelectCommand.Parameters.Add(New OleDbParameter("?", apellidos))
                da.SelectCommand.Parameters.Add(New OleDbParameter("?", nombre_mostrar))
                da.SelectCommand.Parameters.Add(New OleDbParameter("?", formato))
                da.SelectCommand.Parameters.Add(New OleDbParameter("?", correo))
                da.SelectCommand.Parameters.Add(New OleDbParameter("?", telf_trabajo))
                da.SelectCommand.Parameters.Add(New OleDbParameter("?", telf_hogar))
                da.SelectCommand.Parameters.Add(New OleDbParameter("?", fax))
                da.SelectCommand.Parameters.Add(New OleDbParameter("?", movil))
                da.SelectCommand.Parameters.Add(New OleDbParameter("?", busca))
                da.SelectCommand.Parameters.Add(New OleDbParameter("?", cargo))
                da.SelectCommand.Parameters.Add(New OleDbParameter("?", departamento))
                da.SelectCommand.Parameters.Add(New OleDbParameter("?", organizacion))
                da.SelectCommand.Parameters.Add(New OleDbParameter("?", direccion))
                da.SelectCommand.Parameters.Add(New OleDbParameter("?", poblacion))
                da.SelectCommand.Parameters.Add(New OleDbParameter("?", provincia))
                da.SelectCommand.Parameters.Add(New OleDbParameter("?", cp))
                da.SelectCommand.Parameters.Add(New OleDbParameter("?", pais))
                da.SelectCommand.Parameters.Add(New OleDbParameter("?", web))
                da.SelectCommand.Parameters.Add(New OleDbParameter("?", notas))
                ' Bound to Id_correoe when boton_2 is "10" and to Id_remite when it is "9",
                ' following the WHERE clause chosen above. Val turns non-numeric text into 0.
                da.SelectCommand.Parameters.Add(New OleDbParameter("?", Val(Id_correo_2)))
                ' After a successful write, Button1 is disabled and Button2 is relabelled, so the
                ' same record cannot be written twice from this dialog. A failure leaves both
                ' buttons as they were so the user can retry.
                Try
                    da.Fill(ds, "Remites")
                    Button1.Enabled = False ' Desactiva el botón "Aceptar".
                    Button2.Text = "Salir" ' Cambia el texto del botón "Cancelar".
                Catch
                    ' The message depends on the mode. In edit mode it names the table and warns
                    ' against single quotes in the fields.
                    If modo_2 = "a" Then
                        MsgBox("El nombre de esta cuenta de Noticias ya está registrado. Consulta la tabla Noticias.", MsgBoxStyle.Critical)
                    Else
                        MsgBox("No se ha podido actualizar este registro. Compruebe que la tabla 'Remites' no está siendo utilizada por otro programa, por ejemplo ACCESS; y que NO has escrito en algún campo el carácter comilla simple: (').", MsgBoxStyle.Critical)
                    End If
                Finally
                End Try

                ' The DataSet is cleared before the connection is closed explicitly, which leaves
                ' nothing from this save behind.
                ds.Tables.Clear()
                ds.Clear()

                'cierra la conexión
                cnx.Close()
            End If
        Else
            MsgBox("El campo Correo-e está vacío.", MsgBoxStyle.Critical)
        End If
    End Sub

    ''' <summary>
    ''' Switches the layout live. Checked shows only ComboBox6, Label27 and PictureBox2, and hides
    ''' CheckBox2 to CheckBox6. Unchecked gives each phone its combo and label only if its own
    ''' checkbox is ticked, then hides PictureBox2 and shows the checkboxes again. cargar_datos sets
    ''' the same visibility when it loads a record.
    ''' </summary>
    Private Sub CheckBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.Click
        Dim verdadero As Boolean = True
        If CheckBox1.Checked = verdadero Then
            PictureBox2.Visible = True

            ComboBox6.Visible = True
            ComboBox2.Visible = False
            ComboBox3.Visible = False
            ComboBox4.Visible = False
            ComboBox5.Visible = False
            Label27.Visible = True
            Label28.Visible = False
            Label29.Visible = False
            Label30.Visible = False
            Label31.Visible = False

            CheckBox2.Visible = False
            CheckBox3.Visible = False
            CheckBox4.Visible = False
            CheckBox5.Visible = False
            CheckBox6.Visible = False
        Else
            ' The per-phone checkboxes keep their ticks while hidden, so switching back restores
            ' the earlier per-phone choices.
            If CheckBox2.Checked = verdadero Then
                ComboBox6.Visible = True
                Label27.Visible = True
            Else
                ComboBox6.Visible = False
                Label27.Visible = False
            End If

            If CheckBox3.Checked = verdadero Then
                ComboBox2.Visible = True
                Label28.Visible = True
            Else
                ComboBox2.Visible = False
                Label28.Visible = False
            End If

            If CheckBox4.Checked = verdadero Then
                ComboBox3.Visible = True
                Label29.Visible = True
            Else
                ComboBox3.Visible = False

                Label29.Visible = False
            End If


            If CheckBox5.Checked = verdadero Then
                ComboBox4.Visible = True
                Label30.Visible = True
            Else
                ComboBox4.Visible = False
                Label30.Visible = False
            End If

            If CheckBox6.Checked = verdadero Then
                ComboBox5.Visible = True
                Label31.Visible = True
            Else
                ComboBox5.Visible = False
                Label31.Visible = False
            End If
            PictureBox2.Visible = False

            CheckBox2.Visible = True
            CheckBox3.Visible = True
            CheckBox4.Visible = True
            CheckBox5.Visible = True
            CheckBox6.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Fills the lookup table used by busca_pais and by the combo handlers. Lookups go by name, so
    ''' several countries can share a code, such as "1". The combo handlers index by SelectedIndex,
    ''' so the combos' item lists must follow this row order.
    ''' </summary>
    Private Sub inicia_paises()
        nuevo(0, 0) = "ALASKA" : nuevo(0, 1) = "1"
        nuevo(1, 0) = "ALBANIA" : nuevo(1, 1) = "355"
        nuevo(2, 0) = "ALEMANIA" : nuevo(2, 1) = "49"
        nuevo(3, 0) = "ANDORRA" : nuevo(3, 1) = "376"
        nuevo(4, 0) = "ANGOLA" : nuevo(4, 1) = "244"
        nuevo(5, 0) = "ANGUILLA" : nuevo(5, 1) = "1264"
        nuevo(6, 0) = "ANTIGUA Y BARBUDA" : nuevo(6, 1) = "1268"
        nuevo(7, 0) = "ANTILLAS HOLANDESAS" : nuevo(7, 1) = "599"
        nuevo(8, 0) = "ARABIA SAUDÍ" : nuevo(8, 1) = "966"
        nuevo(9, 0) = "ARGELIA" : nuevo(9, 1) = "213"
        nuevo(10, 0) = "ARGENTINA" : nuevo(10, 1) = "54"
        nuevo(11, 0) = "ARMENIA" : nuevo(11, 1) = "374"
        nuevo(12, 0) = "ARUBA" : nuevo(12, 1) = "297"
        nuevo(13, 0) = "ASCENSIÓN" : nuevo(13, 1) = "247"
        nuevo(14, 0) = "AUSTRALIA" : nuevo(14, 1) = "61"
        nuevo(15, 0) = "AUSTRALIA (Terr. Ext.)" : nuevo(15, 1) = "672"
        nuevo(16, 0) = "AZERBAIYÁN" : nuevo(16, 1) = "994"
        nuevo(17, 0) = "BAHAMAS" : nuevo(17, 1) = "1242"
        nuevo(18, 0) = "BAHREIN" : nuevo(18, 1) = "973"
        nuevo(19, 0) = "BANGLADESH" : nuevo(19, 1) = "880"
        nuevo(20, 0) = "BARBADOS" : nuevo(20, 1) = "1246"
        nuevo(21, 0) = "BÉLGICA" : nuevo(21, 1) = "32"
        nuevo(22, 0) = "BELIZE" : nuevo(22, 1) = "501"
        nuevo(23, 0) = "BENIN" : nuevo(23, 1) = "229"
        nuevo(24, 0) = "BERMUDAS" : nuevo(24, 1) = "1441"
        nuevo(25, 0) = "BHUTAN" : nuevo(25, 1) = "975"
        nuevo(26, 0) = "BIELORRUSIA" : nuevo(26, 1) = "375"
        nuevo(27, 0) = "BOLIVIA" : nuevo(27, 1) = "591"
        nuevo(28, 0) = "BOSNIA" : nuevo(28, 1) = "387"
        nuevo(29, 0) = "BOTSWANA" : nuevo(29, 1) = "267"
        nuevo(30, 0) = "BRASIL" : nuevo(30, 1) = "55"
        nuevo(31, 0) = "BRUNEI" : nuevo(31, 1) = "673"
        nuevo(32, 0) = "BULGARIA" : nuevo(32, 1) = "359"
        nuevo(33, 0) = "BURKINA FASO" : nuevo(33, 1) = "226"
        nuevo(34, 0) = "BURUNDI" : nuevo(34, 1) = "257"
        nuevo(35, 0) = "CABO VERDE" : nuevo(35, 1) = "238"
        nuevo(36, 0) = "CAIMANES" : nuevo(36, 1) = "1345"
        nuevo(37, 0) = "CAMBOYA" : nuevo(37, 1) = "855"
        nuevo(38, 0) = "CAMERÚN" : nuevo(38, 1) = "237"
        nuevo(39, 0) = "CANADÁ" : nuevo(39, 1) = "1"
        nuevo(40, 0) = "CETROAFRICANA Rep." : nuevo(40, 1) = "236"
        nuevo(41, 0) = "CHAD" : nuevo(41, 1) = "235"
        nuevo(42, 0) = "CHEQUIA" : nuevo(42, 1) = "420"
        nuevo(43, 0) = "CHILE" : nuevo(43, 1) = "56"
        nuevo(44, 0) = "CHINA" : nuevo(44, 1) = "86"
        nuevo(45, 0) = "CHIPRE" : nuevo(45, 1) = "357"
        nuevo(46, 0) = "COLOMBIA" : nuevo(46, 1) = "57"
        nuevo(47, 0) = "COMORES" : nuevo(47, 1) = "269"
        nuevo(48, 0) = "CONGO, Rep." : nuevo(48, 1) = "242"
        nuevo(49, 0) = "CONGO, R.D." : nuevo(49, 1) = "243"
        nuevo(50, 0) = "COOK(ISLAS)" : nuevo(50, 1) = "682"
        nuevo(51, 0) = "COREA, R.P.D" : nuevo(51, 1) = "850"
        nuevo(52, 0) = "COREA, Rep." : nuevo(52, 1) = "82"
        nuevo(53, 0) = "COSTA DE MARFIL" : nuevo(53, 1) = "225"
        nuevo(54, 0) = "COSTA RICA" : nuevo(54, 1) = "506"
        nuevo(55, 0) = "CROACIA" : nuevo(55, 1) = "385"
        nuevo(56, 0) = "CUBA" : nuevo(56, 1) = "53"
        nuevo(57, 0) = "DIEGO GARCÍA" : nuevo(57, 1) = "246"
        nuevo(58, 0) = "DINAMARCA" : nuevo(58, 1) = "45"
        nuevo(59, 0) = "DOMINICA" : nuevo(59, 1) = "1767"
        nuevo(60, 0) = "DOMINICANA Rep." : nuevo(60, 1) = "1809"
        nuevo(61, 0) = "ECUADOR" : nuevo(61, 1) = "593"
        nuevo(62, 0) = "EGIPTO" : nuevo(62, 1) = "20"
        nuevo(63, 0) = "EL SALVADOR" : nuevo(63, 1) = "503"
        nuevo(64, 0) = "EMIRATOS ÁRABES" : nuevo(64, 1) = "971"
        nuevo(65, 0) = "ERITREA" : nuevo(65, 1) = "291"
        nuevo(66, 0) = "ESLOVAQUIA" : nuevo(66, 1) = "421"
        nuevo(67, 0) = "ESLOVENIA" : nuevo(67, 1) = "386"
        nuevo(68, 0) = "ESPAÑA" : nuevo(68, 1) = "34"
        nuevo(69, 0) = "EE.UU" : nuevo(69, 1) = "1"
        nuevo(70, 0) = "ESTONIA" : nuevo(70, 1) = "372"
        nuevo(71, 0) = "ETIOPÍA" : nuevo(71, 1) = "251"
        nuevo(72, 0) = "FEROE(ISLAS)" : nuevo(72, 1) = "298"
        nuevo(73, 0) = "FIYI" : nuevo(73, 1) = "679"
        nuevo(74, 0) = "FILIPINAS" : nuevo(74, 1) = "63"
        nuevo(75, 0) = "FINLANDIA" : nuevo(75, 1) = "358"
        nuevo(76, 0) = "FRANCIA" : nuevo(76, 1) = "33"
        nuevo(77, 0) = "GABÓN" : nuevo(77, 1) = "241"
        nuevo(78, 0) = "GAMBIA" : nuevo(78, 1) = "220"
        nuevo(79, 0) = "GEORGIA" : nuevo(79, 1) = "995"
        nuevo(80, 0) = "GHANA" : nuevo(80, 1) = "233"
        nuevo(81, 0) = "GIBRALTAR" : nuevo(81, 1) = "9567"
        nuevo(82, 0) = "GRANADA" : nuevo(82, 1) = "1473"
        nuevo(83, 0) = "GRECIA" : nuevo(83, 1) = "30"
        nuevo(84, 0) = "GROENLANDIA" : nuevo(84, 1) = "299"
        nuevo(85, 0) = "GUADALUPE" : nuevo(85, 1) = "590"
        nuevo(86, 0) = "GUAM" : nuevo(86, 1) = "1671"
        nuevo(87, 0) = "GUATEMALA" : nuevo(87, 1) = "502"
        nuevo(88, 0) = "GUYANA" : nuevo(88, 1) = "592"
        nuevo(89, 0) = "GUAYANA FRANCESA" : nuevo(89, 1) = "594"
        nuevo(90, 0) = "GUINEA BISSAU" : nuevo(90, 1) = "245"
        nuevo(91, 0) = "GUINEA ECUATORIAL" : nuevo(91, 1) = "240"
        nuevo(92, 0) = "GUINEA Rep." : nuevo(92, 1) = "224"
        nuevo(93, 0) = "HAITÍ" : nuevo(93, 1) = "509"
        nuevo(94, 0) = "HAWAI" : nuevo(94, 1) = "1"
        nuevo(95, 0) = "HONDURAS" : nuevo(95, 1) = "504"
        nuevo(96, 0) = "HONG KONG" : nuevo(96, 1) = "852"
        nuevo(97, 0) = "HUNGRÍA" : nuevo(97, 1) = "36"
        nuevo(98, 0) = "INDIA" : nuevo(98, 1) = "91"
        nuevo(99, 0) = "INDONESIA" : nuevo(99, 1) = "62"
        nuevo(100, 0) = "IRÁN" : nuevo(100, 1) = "98"
        nuevo(101, 0) = "IRAQ" : nuevo(101, 1) = "964"
        nuevo(102, 0) = "IRLANDA" : nuevo(102, 1) = "353"
        nuevo(103, 0) = "ISLANDIA" : nuevo(103, 1) = "354"
        nuevo(104, 0) = "ISRAEL" : nuevo(104, 1) = "972"
        nuevo(105, 0) = "ITALIA" : nuevo(105, 1) = "39"
        nuevo(106, 0) = "JAMAICA" : nuevo(106, 1) = "1876"
        nuevo(107, 0) = "JAPÓN" : nuevo(107, 1) = "81"
        nuevo(108, 0) = "JORDANIA" : nuevo(108, 1) = "962"
        nuevo(109, 0) = "KAZAJSTÁN" : nuevo(109, 1) = "7"
        nuevo(110, 0) = "KENIA" : nuevo(110, 1) = "254"
        nuevo(111, 0) = "KIRIBATI" : nuevo(111, 1) = "686"
        nuevo(112, 0) = "KIRGUIZISTÁN" : nuevo(112, 1) = "996"
        nuevo(113, 0) = "KUWAIT" : nuevo(113, 1) = "965"
        nuevo(114, 0) = "LAOS" : nuevo(114, 1) = "856"
        nuevo(115, 0) = "LESHOTO" : nuevo(115, 1) = "266"
        nuevo(116, 0) = "LETONIA" : nuevo(116, 1) = "371"
        nuevo(117, 0) = "LÍBANO" : nuevo(117, 1) = "961"
        nuevo(118, 0) = "LIBERIA" : nuevo(118, 1) = "231"
        nuevo(119, 0) = "LIBIA" : nuevo(119, 1) = "218"
        nuevo(120, 0) = "LIECHTENSTEIN" : nuevo(120, 1) = "423"
        nuevo(121, 0) = "LITUANIA" : nuevo(121, 1) = "370"
        nuevo(122, 0) = "LUXEMBURGO" : nuevo(122, 1) = "352"
        nuevo(123, 0) = "MACAO" : nuevo(123, 1) = "853"
        nuevo(124, 0) = "MACEDONIA" : nuevo(124, 1) = "389"
        nuevo(125, 0) = "MADAGASCAR" : nuevo(125, 1) = "26120"
        nuevo(126, 0) = "MALASIA" : nuevo(126, 1) = "60"
        nuevo(127, 0) = "MALAWI" : nuevo(127, 1) = "265"
        nuevo(128, 0) = "MALDIVAS" : nuevo(128, 1) = "960"
        nuevo(129, 0) = "MALI" : nuevo(129, 1) = "223"
        nuevo(130, 0) = "MALTA" : nuevo(130, 1) = "356"
        nuevo(131, 0) = "MALVINAS" : nuevo(131, 1) = "500"
        nuevo(132, 0) = "MARIANAS(ISLAS)" : nuevo(132, 1) = "1670"
        nuevo(133, 0) = "MARRUECOS" : nuevo(133, 1) = "212"
        nuevo(134, 0) = "MARSHAL(ISLAS)" : nuevo(134, 1) = "692"
        nuevo(135, 0) = "MARTINICA" : nuevo(135, 1) = "596"
        nuevo(136, 0) = "MAURICIO" : nuevo(136, 1) = "230"
        nuevo(137, 0) = "MAURITANIA" : nuevo(137, 1) = "222"
        nuevo(138, 0) = "MAYOTTE" : nuevo(138, 1) = "269"
        nuevo(139, 0) = "MÉXICO" : nuevo(139, 1) = "52"
        nuevo(140, 0) = "MICRONESIA" : nuevo(140, 1) = "691"
        nuevo(141, 0) = "MOLDAVIA" : nuevo(141, 1) = "373"
        nuevo(142, 0) = "MÓNACO" : nuevo(142, 1) = "377"
        nuevo(143, 0) = "MONGOLIA" : nuevo(143, 1) = "976"
        nuevo(144, 0) = "MONSERRAT" : nuevo(144, 1) = "1664"
        nuevo(145, 0) = "MOZAMBIQUE" : nuevo(145, 1) = "258"
        nuevo(146, 0) = "MYANMAR" : nuevo(146, 1) = "95"
        nuevo(147, 0) = "NAMIBIA" : nuevo(147, 1) = "264"
        nuevo(148, 0) = "NAURU" : nuevo(148, 1) = "674"
        nuevo(149, 0) = "NEPAL" : nuevo(149, 1) = "977"
        nuevo(150, 0) = "NICARAGUA" : nuevo(150, 1) = "505"
        nuevo(151, 0) = "NIGER" : nuevo(151, 1) = "227"
        nuevo(152, 0) = "NIGERIA" : nuevo(152, 1) = "234"
        nuevo(153, 0) = "NIUE" : nuevo(153, 1) = "683"
        nuevo(154, 0) = "NORUEGA" : nuevo(154, 1) = "47"
        nuevo(155, 0) = "NUEVA CALEDONIA" : nuevo(155, 1) = "687"
        nuevo(156, 0) = "NUEVA ZELANDA" : nuevo(156, 1) = "64"
        nuevo(157, 0) = "OMÁN" : nuevo(157, 1) = "968"
        nuevo(158, 0) = "PAÍSES BAJOS" : nuevo(158, 1) = "31"
        nuevo(159, 0) = "PALESTINA" : nuevo(159, 1) = "970"
        nuevo(160, 0) = "PAKISTÁN" : nuevo(160, 1) = "92"
        nuevo(161, 0) = "PALAU" : nuevo(161, 1) = "680"
        nuevo(162, 0) = "PANAMÁ" : nuevo(162, 1) = "507"
        nuevo(163, 0) = "PAPÚA NUEVA GUINEA" : nuevo(163, 1) = "675"
        nuevo(164, 0) = "PARAGUAY" : nuevo(164, 1) = "595"
        nuevo(165, 0) = "PERÚ" : nuevo(165, 1) = "51"
        nuevo(166, 0) = "POLINESIA FRANCESA" : nuevo(166, 1) = "689"
        nuevo(167, 0) = "POLONIA" : nuevo(167, 1) = "48"
        nuevo(168, 0) = "PORTUGAL" : nuevo(168, 1) = "351"
        nuevo(169, 0) = "PUERTO RICO" : nuevo(169, 1) = "1"
        nuevo(170, 0) = "QATAR" : nuevo(170, 1) = "974"
        nuevo(171, 0) = "REINO UNIDO" : nuevo(171, 1) = "44"
        nuevo(172, 0) = "REUNIÓN" : nuevo(172, 1) = "262"
        nuevo(173, 0) = "RUANDA" : nuevo(173, 1) = "250"
        nuevo(174, 0) = "RUMANÍA" : nuevo(174, 1) = "40"
        nuevo(175, 0) = "RUSIA" : nuevo(175, 1) = "7"
        nuevo(176, 0) = "SALOMÓN(ISLAS)" : nuevo(176, 1) = "677"
        nuevo(177, 0) = "SAMOA AMERICANA" : nuevo(177, 1) = "684"
        nuevo(178, 0) = "SAMOA OCCIDENTAL" : nuevo(178, 1) = "685"
        nuevo(179, 0) = "SAN CRISTOBAL Y NEVIS" : nuevo(179, 1) = "1869"
        nuevo(180, 0) = "SAN MARINO" : nuevo(180, 1) = "378"
        nuevo(181, 0) = "SAN PEDRO Y MIQUELÓN" : nuevo(181, 1) = "508"
        nuevo(182, 0) = "SAN VICENTE Y GRANADINAS" : nuevo(182, 1) = "1784"
        nuevo(183, 0) = "SANTA ELENA" : nuevo(183, 1) = "290"
        nuevo(184, 0) = "SANTA LUCÍA" : nuevo(184, 1) = "1758"
        nuevo(185, 0) = "SANTO TOMÉ Y PRÍNCIPE" : nuevo(185, 1) = "239"
        nuevo(186, 0) = "SENEGAL" : nuevo(186, 1) = "221"
        nuevo(187, 0) = "SEYCHELLES(ISLAS)" : nuevo(187, 1) = "248"
        nuevo(188, 0) = "SIERRA LEONA" : nuevo(188, 1) = "232"
        nuevo(189, 0) = "SINGAPUR" : nuevo(189, 1) = "65"
        nuevo(190, 0) = "SIRIA" : nuevo(190, 1) = "963"
        nuevo(191, 0) = "SOMALIA" : nuevo(191, 1) = "252"
        nuevo(192, 0) = "SRI-LANKA" : nuevo(192, 1) = "94"
        nuevo(193, 0) = "SUDÁFRICA" : nuevo(193, 1) = "27"
        nuevo(194, 0) = "SUDÁN" : nuevo(194, 1) = "249"
        nuevo(195, 0) = "SUECIA" : nuevo(195, 1) = "46"
        nuevo(196, 0) = "SUIZA" : nuevo(196, 1) = "41"
        nuevo(197, 0) = "SURINÁM" : nuevo(197, 1) = "597"
        nuevo(198, 0) = "SWAZILANDIA" : nuevo(198, 1) = "268"
        nuevo(199, 0) = "TADJIKISTAN" : nuevo(199, 1) = "992"
        nuevo(200, 0) = "TAILANDIA" : nuevo(200, 1) = "66"
        nuevo(201, 0) = "TAIWAN" : nuevo(201, 1) = "886"
        nuevo(202, 0) = "TANZANIA" : nuevo(202, 1) = "255"
        nuevo(203, 0) = "TIMOR ORIENTAL" : nuevo(203, 1) = "670"
        nuevo(204, 0) = "TOGO" : nuevo(204, 1) = "228"
        nuevo(205, 0) = "TONGA" : nuevo(205, 1) = "676"
        nuevo(206, 0) = "TRINIDAD Y TOBAGO" : nuevo(206, 1) = "1868"
        nuevo(207, 0) = "TÚNEZ" : nuevo(207, 1) = "216"
        nuevo(208, 0) = "TOQUELAU" : nuevo(208, 1) = "690"
        nuevo(209, 0) = "TURKMENISTÁN" : nuevo(209, 1) = "993"
        nuevo(210, 0) = "TURKS Y CAICOS" : nuevo(210, 1) = "1649"
        nuevo(211, 0) = "TURQUÍA" : nuevo(211, 1) = "90"
        nuevo(212, 0) = "TUVALU" : nuevo(212, 1) = "688"
        nuevo(213, 0) = "UCRANIA" : nuevo(213, 1) = "380"
        nuevo(214, 0) = "UGANDA" : nuevo(214, 1) = "256"
        nuevo(215, 0) = "URUGUAY" : nuevo(215, 1) = "598"
        nuevo(216, 0) = "UZBEKISTÁN" : nuevo(216, 1) = "998"
        nuevo(217, 0) = "VANUATU" : nuevo(217, 1) = "678"
        nuevo(218, 0) = "VATICANO" : nuevo(218, 1) = "39"
        nuevo(219, 0) = "VENEZUELA" : nuevo(219, 1) = "58"
        nuevo(220, 0) = "VIETNAM" : nuevo(220, 1) = "84"
        nuevo(221, 0) = "VÍRGENES (Islas) AMERICANAS" : nuevo(221, 1) = "1340"
        nuevo(222, 0) = "VÍRGENES (Islas) BRITÁNICAS" : nuevo(222, 1) = "1284"
        nuevo(223, 0) = "WALLIS Y FUTUNA" : nuevo(223, 1) = "681"
        nuevo(224, 0) = "YEMEN" : nuevo(224, 1) = "967"
        nuevo(225, 0) = "YIBUTI" : nuevo(225, 1) = "253"
        nuevo(226, 0) = "YUGOSLAVIA" : nuevo(226, 1) = "381"
        nuevo(227, 0) = "ZAMBIA" : nuevo(227, 1) = "260"
        nuevo(228, 0) = "ZIMBABWE" : nuevo(228, 1) = "263"
    End Sub


    ''' <summary>
    ''' Shows the prefix of the chosen country. Row ComboBox6.SelectedIndex of nuevo is read, so
    ''' combo item i must be row i of the table. It also fires while cargar_datos sets SelectedItem.
    ''' </summary>
    Private Sub ComboBox6_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox6.SelectedValueChanged
        numero_combobox = 6
        Label27.Text = nuevo(ComboBox6.SelectedIndex, 1)
        Label27.Visible = True
    End Sub

    ''' <summary>
    ''' Same lookup as the ComboBox6 handler, for the home phone prefix shown in Label28.
    ''' </summary>
    Private Sub ComboBox2_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedValueChanged
        numero_combobox = 2
        Label28.Text = nuevo(ComboBox2.SelectedIndex, 1)
        Label28.Visible = True
    End Sub

    ''' <summary>
    ''' Same lookup as the ComboBox6 handler, for the FAX prefix shown in Label29.
    ''' </summary>
    Private Sub ComboBox3_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedValueChanged
        numero_combobox = 3
        Label29.Text = nuevo(ComboBox3.SelectedIndex, 1)
        Label29.Visible = True
    End Sub

    ''' <summary>
    ''' Same lookup as the ComboBox6 handler, for the pager prefix shown in Label30.
    ''' </summary>
    Private Sub ComboBox4_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox4.SelectedValueChanged
        numero_combobox = 4
        Label30.Text = nuevo(ComboBox4.SelectedIndex, 1)
        Label30.Visible = True
    End Sub

    ''' <summary>
    ''' Same lookup as the ComboBox6 handler, for the mobile prefix shown in Label31.
    ''' </summary>
    Private Sub ComboBox5_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox5.SelectedValueChanged
        numero_combobox = 5
        Label31.Text = nuevo(ComboBox5.SelectedIndex, 1)
        Label31.Visible = True
    End Sub
    ''' <summary>
    ''' Asks for a phone before a prefix is chosen. In per-phone mode, ComboBox6 belongs only to
    ''' TextBox5. In shared mode, it serves all five phones, so it complains only when every phone
    ''' box is empty. The combo's text goes back to the prompt and the prefix label is hidden.
    ''' </summary>
    Private Sub ComboBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox6.Click

        If CheckBox1.Checked = False Then
            If TextBox5.Text = "" Then
                ComboBox6.Text = "Prefijo del país"
                MsgBox("Antes de elegir el prefijo nacional debes introducir el Teléfono en el campo anterior.", MsgBoxStyle.Critical)

                Label27.Visible = False
            End If
        Else

            If TextBox5.Text = "" And TextBox6.Text = "" And TextBox7.Text = "" And TextBox8.Text = "" And TextBox9.Text = "" Then

                ComboBox6.Text = "Prefijo del pais"
                MsgBox("Antes de elegir el prefijo nacional debes introducir el/los Teléfonos")
                Label27.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' ComboBox2 belongs to the home phone in TextBox6; with that box empty, the combo text goes
    ''' back to the prompt and Label28 is hidden.
    ''' </summary>
    Private Sub ComboBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.Click
        If TextBox6.Text = "" Then
            ComboBox2.Text = "Prefijo del país"
            MsgBox("Antes de elegir el prefijo nacional debes introducir el Teléfono en el campo anterior.", MsgBoxStyle.Critical)

            Label28.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' ComboBox3 belongs to the FAX number in TextBox7, and Label29 is hidden while that box is
    ''' empty.
    ''' </summary>
    Private Sub ComboBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox3.Click
        If TextBox7.Text = "" Then
            ComboBox3.Text = "Prefijo del país"
            MsgBox("Antes de elegir el prefijo nacional debes introducir el Teléfono en el campo anterior.", MsgBoxStyle.Critical)

            Label29.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' ComboBox4 belongs to the pager number in TextBox8, and Label30 is hidden while that box is
    ''' empty.
    ''' </summary>
    Private Sub ComboBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox4.Click
        If TextBox8.Text = "" Then
            ComboBox4.Text = "Prefijo del país"
            MsgBox("Antes de elegir el prefijo nacional debes introducir el Teléfono en el campo anterior.", MsgBoxStyle.Critical)

            Label30.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' ComboBox5 belongs to the mobile number in TextBox9, and Label31 is hidden while that box is
    ''' empty.
    ''' </summary>
    Private Sub ComboBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox5.Click
        If TextBox9.Text = "" Then
            ComboBox5.Text = "Prefijo del país"
            MsgBox("Antes de elegir el prefijo nacional debes introducir el Teléfono en el campo anterior.", MsgBoxStyle.Critical)

            Label31.Visible = False
        End If
    End Sub

    Private Sub ComboPrefijo_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBox6.KeyUp, ComboBox2.KeyUp, ComboBox3.KeyUp, ComboBox4.KeyUp, ComboBox5.KeyUp
        ' Under Mono a key press in a prefix combo drops its selection but keeps its text, and the
        ' save reads the selection: the country that the text names is selected again.
        Dim combo As ComboBox = sender
        ' FindStringExact ignores case, so typing "españa" selects ESPAÑA. When no item matches,
        ' it returns -1 and the combo stays without a selection.
        If combo.SelectedIndex = -1 Then combo.SelectedIndex = combo.FindStringExact(combo.Text)
    End Sub

    ''' <summary>
    ''' Rebuilds the display name as name, a space, then surname on every key release. For example,
    ''' "Ana" with an empty surname gives "Ana " with a trailing space. Any manual edit to TextBox3
    ''' is replaced the next time either box gets a key.
    ''' </summary>
    Private Sub TextBox1_Keyup(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyUp
        mostrar = TextBox1.Text + " " + TextBox2.Text
        TextBox3.Text = mostrar
    End Sub

    ''' <summary>
    ''' Same rebuild as TextBox1_Keyup, so TextBox3 follows edits to either box.
    ''' </summary>
    Private Sub TextBox2_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox2.KeyUp
        mostrar = TextBox1.Text + " " + TextBox2.Text
        TextBox3.Text = mostrar
    End Sub

    Private Sub TextBox6_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox6.Enter

    End Sub

    Private Sub TextBox7_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox7.Enter

    End Sub

    Private Sub TextBox8_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox8.Enter

    End Sub

    Private Sub TextBox9_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox9.Enter

    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Ticking shows ComboBox6 and Label27 and blanks the checkbox prompt; unticking hides them and
    ''' restores the prompt. Button1_Click saves the trabajo prefix only while this box is ticked.
    ''' </summary>
    Private Sub CheckBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.Click
        Dim verdadero As Boolean = True
        If CheckBox2.Checked = verdadero Then
            ComboBox6.Visible = True
            Label27.Visible = True
            CheckBox2.Text = " "
        Else
            ComboBox6.Visible = False
            Label27.Visible = False
            CheckBox2.Text = "Definir el prefijo del País"
        End If
    End Sub

    ''' <summary>
    ''' Same toggle for the home phone: ComboBox2 and Label28. The hogar prefix is saved only while
    ''' this box is ticked.
    ''' </summary>
    Private Sub CheckBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.Click
        Dim verdadero As Boolean = True
        If CheckBox3.Checked = verdadero Then
            ComboBox2.Visible = True
            Label28.Visible = True
            CheckBox3.Text = " "
        Else
            ComboBox2.Visible = False
            Label28.Visible = False
            CheckBox3.Text = "Definir el prefijo del País"
        End If
    End Sub

    ''' <summary>
    ''' Same toggle for the FAX: ComboBox3 and Label29. The FAX prefix is saved only while this box
    ''' is ticked.
    ''' </summary>
    Private Sub CheckBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.Click
        Dim verdadero As Boolean = True
        If CheckBox4.Checked = verdadero Then
            ComboBox3.Visible = True
            Label29.Visible = True
            CheckBox4.Text = " "
        Else
            ComboBox3.Visible = False

            Label29.Visible = False
            CheckBox4.Text = "Definir el prefijo del País"
        End If
    End Sub

    ''' <summary>
    ''' Same toggle for the pager: ComboBox4 and Label30. The busca prefix is saved only while this
    ''' box is ticked.
    ''' </summary>
    Private Sub CheckBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox5.Click
        Dim verdadero As Boolean = True
        If CheckBox5.Checked = verdadero Then
            ComboBox4.Visible = True
            Label30.Visible = True
            CheckBox5.Text = " "
        Else
            ComboBox4.Visible = False
            Label30.Visible = False
            CheckBox5.Text = "Definir el prefijo del País"
        End If
    End Sub

    ''' <summary>
    ''' Same toggle for the mobile: ComboBox5 and Label31. The movil prefix is saved only while this
    ''' box is ticked.
    ''' </summary>
    Private Sub CheckBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox6.Click
        Dim verdadero As Boolean = True
        If CheckBox6.Checked = verdadero Then
            ComboBox5.Visible = True
            Label31.Visible = True
            CheckBox6.Text = " "
        Else
            ComboBox5.Visible = False
            Label31.Visible = False
            CheckBox6.Text = "Definir el prefijo del País"
        End If
    End Sub

End Class
