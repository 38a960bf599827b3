Imports System.Reflection

''' <summary>The mail account dialog (Form5), opened from the main window's Registro menu on the Correo-e tab.</summary>
Public Class Form5Tests

    ''' <summary>Brings up the page of the main tab control that holds the control, as a user would.</summary>
    Private Shared Function Ver(ByVal f As Form, ByVal nombre As String) As Control
        ' Looks the control up by name, then climbs its parents until it reaches the child whose
        ' parent is the TabControl named "TabControl2". Tab controls with other names, such as one
        ' nested inside a page, are climbed past. For a control outside TabControl2 the walk
        ' reaches the form, then Nothing, and the next Parent access throws a
        ' NullReferenceException.
        Dim c As Control = Control(f, nombre)
        Dim p As Control = c
        While Not TypeOf p.Parent Is TabControl OrElse p.Parent.Name <> "TabControl2"
            p = p.Parent
        End While
        ' The child found under TabControl2 is cast to TabPage and selected. The Visible checks
        ' below depend on this, because a WinForms control on an unselected page reports Visible
        ' as False.
        CType(p.Parent, TabControl).SelectedTab = CType(p, TabPage)
        Return c
    End Function

    Friend Shared Sub PulsarEn(ByVal f As Form, ByVal nombre As String)
        ' Selects the button's page first and then presses it, for buttons that sit on a page
        ' other than the one shown.
        Ver(f, nombre)
        Pulsar(f, nombre)
    End Sub

    Private Shared Sub Elegir(ByVal f As Form, ByVal nombre As String, ByVal valor As String)
        ' The item is found by equality against the combo's items, so the value must match an
        ' entry exactly, capitals included, as with "TRABAJO".
        CType(Control(f, nombre), ComboBox).SelectedItem = valor
    End Sub

    ''' <summary>Fills the required fields of a new account.</summary>
    Private Shared Sub Rellenar(ByVal f As Form, ByVal nombre As String)
        ' TextBox18 takes the account name. ComboBox2 is the use saved to Uso, and ComboBox1 is
        ' the incoming server type saved to Tipo_S_entrante.
        Escribir(f, "TextBox18", nombre)
        Elegir(f, "ComboBox2", "TRABAJO")
        Escribir(f, "TextBox5", "yo@correo.es")
        Elegir(f, "ComboBox1", "POP3")
        Escribir(f, "TextBox1", "yo")
        Escribir(f, "TextBox2", "secreta")
        ' TextBox13 is the incoming port and TextBox14 the outgoing one: the first test stores
        ' "110" in E_puerto and "25" in S_puerto. The server host boxes are not filled here, yet
        ' in the error test the save still reaches the port checks.
        Escribir(f, "TextBox13", "110")
        Escribir(f, "TextBox14", "25")
    End Sub

    ''' <summary>
    ''' Opens the dialog in add mode ("a"), fills every field, saves with Button3 and checks that
    ''' exactly one correoe row and one principal Remites row are written.
    ''' </summary>
    <Fact>
    Public Sub CuentaSeAgregaConSuRemitentePorDefecto()
        NuevaBase()
        EnVentana(Sub()
                      Dim v As AgendaSecreta.Form1 = Principal()
                      ' Each Paso lambda receives the form that is showing when its turn comes.
                      ' This first one gets Form5 itself, whose add-mode title is "Formulario de
                      ' altas".
                      Dim g = New Guion().Paso(Sub(f)
                                                  Assert.Equal("Formulario de altas", f.Text)
                                                  Rellenar(f, "trabajo")
                                                  Escribir(f, "TextBox12", "pop.correo.es")
                                                  Escribir(f, "TextBox15", "smtp.correo.es")
                                                  Marcar(f, "CheckBox1")
                                                  Marcar(f, "CheckBox6")
                                                  ' RadioButton2 is the choice saved as 2 in
                                                  ' S_conexión_segura. In the edit test, the account
                                                  ' stored with 3 loads with RadioButton3 checked.
                                                  Marcar(f, "RadioButton2")
                                                  Marcar(f, "CheckBox3")
                                                  ' RadioButton6 together with CheckBox3 asks for
                                                  ' separate outgoing credentials, given in TextBox17
                                                  ' and TextBox26 and saved as Nombre_ and
                                                  ' Contraseña_. misma is then saved as False.
                                                  Marcar(f, "RadioButton6")
                                                  Escribir(f, "TextBox17", "yo2")
                                                  Escribir(f, "TextBox26", "otra")
                                                  Escribir(f, "TextBox25", "¿Color?")
                                                  Escribir(f, "TextBox3", "azul")
                                                  ' TextBox4, TextBox19, CheckBox4 and TextBox21 feed
                                                  ' the principal sender row (Nombre_Usuario,
                                                  ' Dirección_respuesta, FirmaSN, Firma), not the
                                                  ' correoe row.
                                                  Escribir(f, "TextBox4", "Yo Mismo")
                                                  Escribir(f, "TextBox19", "resp@correo.es")
                                                  Marcar(f, "CheckBox4")
                                                  Escribir(f, "TextBox21", "Saludos")
                                                  Escribir(f, "TextBox9", "la del trabajo")
                                                  ' After a successful save, Button3 is disabled and
                                                  ' Button4's caption changes to "Cerrar"; pressing
                                                  ' Button4 ends this step.
                                                  Pulsar(f, "Button3")
                                                  Assert.False(Control(f, "Button3").Enabled)
                                                  Assert.Equal("Cerrar", Control(f, "Button4").Text)
                                                  Pulsar(f, "Button4")
                                              End Sub).Iniciar()
                      ' The script is started before Registro opens the dialog for section 3,
                      ' whose names DataGrid3 lists, in mode "a", so its steps are waiting when
                      ' the form appears. g.Verificar is checked once Registro returns, before the
                      ' grid and tables are read.
                      Registro(v, 3, "a")
                      g.Verificar()
                      ' DataGrid3 on the main window lists account names and shows the new account
                      ' once the dialog is done.
                      Assert.Equal({"trabajo"}, Nombres(v, v.DataGrid3))
                      Dim c = Filas("SELECT * FROM correoe")
                      Assert.Equal(1, c.Count)
                      ' The expected values pair with the columns in order. TextBox12 goes to
                      ' S_entrante, TextBox15 to S_saliente, TextBox9 to Descripción and ComboBox2
                      ' to Uso. The ports come back as strings, so they are compared with "25" and
                      ' "110".
                      Assert.Equal({"trabajo", "yo@correo.es", "POP3", "smtp.correo.es", "25", "pop.correo.es", "110", "yo", "secreta", "yo2", "otra", "¿Color?", "azul", "la del trabajo", "TRABAJO"},
                                   {c(0)("Nombre_Cuenta"), c(0)("email"), c(0)("Tipo_S_entrante"), c(0)("S_saliente"), c(0)("S_puerto"), c(0)("S_entrante"), c(0)("E_puerto"), c(0)("ID_Usuario"), c(0)("Contraseña"), c(0)("Nombre_"), c(0)("Contraseña_"), c(0)("Pregunta_Secreta"), c(0)("Respuesta"), c(0)("Descripción"), c(0)("Uso")})
                      ' S_conexión_segura comes back as a Long, so it is compared with 2L: a boxed
                      ' Integer 2 would not equal it. The other four columns already come back as
                      ' Boolean and need no CBool.
                      Assert.Equal({2L, True, False, True, False}, {c(0)("S_conexión_segura"), c(0)("E_conexión_segura"), c(0)("E_ACS"), c(0)("S_ACS"), c(0)("misma")})
                      Dim r = Filas("SELECT * FROM Remites")
                      Assert.Equal(1, r.Count)
                      ' The sender row points at the new account's Id_correoe and is Principal.
                      ' Its email is the account's own address, and its T_Formato is "Desconocido"
                      ' although no format was chosen in the dialog.
                      Assert.Equal({c(0)("Id_correoe"), True, "Yo Mismo", "yo@correo.es", "resp@correo.es", True, "Saludos", "Desconocido"},
                                   {r(0)("Id_correoe"), r(0)("Principal"), r(0)("Nombre_Usuario"), r(0)("email"), r(0)("Dirección_respuesta"), r(0)("FirmaSN"), r(0)("Firma"), r(0)("T_Formato")})
                  End Sub)
    End Sub
    ''' <summary>An account "casa" (Id_correoe 1) with every option set, and its principal sender.</summary>
    Private Shared Sub Cuenta()
        ' Starts a fresh base and stores account "casa" directly. Because the base is new, the
        ' account becomes Id_correoe 1, and the Remites insert and the later tests rely on that.
        NuevaBase()
        ' The date reaches the ? parameter as CStr of a Date, a string formatted for the current
        ' culture; the edit test reads it back from DateTimePicker1 and compares only the date
        ' part. S_conexión_segura 3, misma 0 and the other flags are the values the later tests
        ' expect to see loaded into the checks and radios.
        Sql("INSERT INTO correoe (Nombre_Cuenta, email, Tipo_S_entrante, S_saliente, S_puerto, S_conexión_segura, misma, Nombre_, Contraseña_, S_ACS, S_entrante, E_puerto, E_conexión_segura, E_ACS, ID_Usuario, Contraseña, Pregunta_Secreta, Respuesta, Fecha, Uso) VALUES ('casa', 'yo@casa.es', 'IMAP', 'smtp.casa.es', '587', 3, 0, 'yo2', 'otra', 1, 'imap.casa.es', '993', 1, 0, 'yo', 'secreta', '¿Color?', 'azul', ?, 'FAMILIAR')", CStr(New Date(2020, 5, 1)))
        ' Principal 1 makes "Yo" the account's principal sender. FirmaSN 1 with Firma "Saludos"
        ' gives the edit test a signature to switch off.
        Sql("INSERT INTO Remites (Id_correoe, Principal, Nombre_Usuario, email, Organización, FirmaSN, Firma, Tarjeta) VALUES (1, 1, 'Yo', 'yo@casa.es', 'Casa', 1, 'Saludos', 0)")
    End Sub

    ''' <summary>
    ''' Opens the stored account in edit mode ("m"), checks every field loaded from Cuenta, changes
    ''' four values and checks that only those reach the tables.
    ''' </summary>
    <Fact>
    Public Sub CuentaSeAbreCargadaYSeModifica()
        Cuenta()
        EnVentana(Sub()
                      Dim v As AgendaSecreta.Form1 = Principal()
                      Dim g = New Guion().Paso(Sub(f)
                                                  ' The account name box is read-only in edit mode, so
                                                  ' a stored name cannot be changed here.
                                                  Assert.True(CType(Control(f, "TextBox18"), TextBox).ReadOnly)
                                                  Assert.Equal({"casa", "yo@casa.es", "imap.casa.es", "993", "smtp.casa.es", "587", "yo", "secreta", "yo2", "otra", "¿Color?", "azul", "Yo", "Casa", "Saludos"},
                                                               {"TextBox18", "TextBox5", "TextBox12", "TextBox13", "TextBox15", "TextBox14", "TextBox1", "TextBox2", "TextBox17", "TextBox26", "TextBox25", "TextBox3", "TextBox4", "TextBox20", "TextBox21"}.Select(Function(n) Control(f, n).Text).ToArray())
                                                  Assert.Equal({"FAMILIAR", "IMAP"}, {Control(f, "ComboBox2").Text, Control(f, "ComboBox1").Text})
                                                  ' CheckBox and RadioButton have no common type that
                                                  ' declares Checked, so each control is cast to
                                                  ' Object, Checked is read late-bound, and the
                                                  ' results are cast to Boolean. The pattern reflects
                                                  ' Cuenta's flags: RadioButton3 for S_conexión_segura
                                                  ' 3, and RadioButton6 rather than RadioButton5 for
                                                  ' misma 0.
                                                  Assert.Equal({True, False, True, True, True, False, True, False},
                                                               {"CheckBox1", "CheckBox2", "CheckBox3", "CheckBox6", "RadioButton3", "RadioButton5", "RadioButton6", "CheckBox5"}.Select(Function(n) CType(Control(f, n), Object).Checked).Cast(Of Boolean).ToArray())
                                                  Assert.True(CType(Control(f, "CheckBox4"), CheckBox).Checked)
                                                  Assert.True(Control(f, "TextBox17").Enabled And Control(f, "RadioButton3").Enabled)
                                                  ' Only the date part is compared, so whatever time
                                                  ' the picker holds does not matter.
                                                  Assert.Equal(New Date(2020, 5, 1), CType(Control(f, "DateTimePicker1"), DateTimePicker).Value.Date)
                                                  Elegir(f, "ComboBox2", "EMPLEO")
                                                  Escribir(f, "TextBox13", "143")
                                                  Escribir(f, "TextBox4", "Yo Mismo")
                                                  ' CheckBox4 is already checked, so Marcar toggles it
                                                  ' off. The save then writes FirmaSN False and
                                                  ' empties Firma, even though TextBox21 still held
                                                  ' "Saludos".
                                                  Marcar(f, "CheckBox4")
                                                  Pulsar(f, "Button3")
                                                  Assert.Equal("Cerrar", Control(f, "Button4").Text)
                                                  Pulsar(f, "Button4")
                                              End Sub).Iniciar()
                      Registro(v, 3, "m")
                      g.Verificar()
                      ' The grid still holds the single name "casa", so the save updated the row
                      ' in place rather than adding one.
                      Assert.Equal({"casa"}, Nombres(v, v.DataGrid3))
                      Dim c = Filas("SELECT * FROM correoe")
                      ' Fields not touched in the dialog keep their stored values:
                      ' Tipo_S_entrante, Nombre_ and Contraseña come back unchanged beside the new
                      ' Uso and E_puerto.
                      Assert.Equal({"EMPLEO", "143", "IMAP", "yo2", "secreta"}, {c(0)("Uso"), c(0)("E_puerto"), c(0)("Tipo_S_entrante"), c(0)("Nombre_"), c(0)("Contraseña")})
                      ' Untouched flags also survive the save: 3L for S_conexión_segura, misma
                      ' False and S_ACS True.
                      Assert.Equal({3L, False, True}, {c(0)("S_conexión_segura"), c(0)("misma"), c(0)("S_ACS")})
                      Dim r = Filas("SELECT * FROM Remites")
                      Assert.Equal(1, r.Count)
                      ' Organización keeps "Casa" from the load, while unchecking the signature
                      ' turns Firma into "".
                      Assert.Equal({"Yo Mismo", "Casa", False, ""}, {r(0)("Nombre_Usuario"), r(0)("Organización"), r(0)("FirmaSN"), r(0)("Firma")})
                  End Sub)
    End Sub
    ''' <summary>
    ''' Opens the account in properties mode ("p") and checks that the secrets stay masked until
    ''' their show buttons are pressed. It then opens a secondary sender from the list.
    ''' </summary>
    <Fact>
    Public Sub CuentaSeMuestraConLosSecretosOcultos()
        Cuenta()
        ' Adds a second sender, inserted without Principal and with a Descripción, so that the
        ' sender list has a row whose description can be shown.
        Sql("INSERT INTO Remites (Id_correoe, Nombre_Usuario, email, Descripción) VALUES (1, 'Ana', 'ana@casa.es', 'la de Ana')")
        EnVentana(Sub()
                      Dim v As AgendaSecreta.Form1 = Principal()
                      Dim g = New Guion().Paso(Sub(f)
                                                  Assert.Equal("Propiedades", f.Text)
                                                  ' In properties mode the save button Button3 and
                                                  ' Button11, the button the delete test presses, are
                                                  ' both hidden, and Button4 already reads "Cerrar".
                                                  Assert.False(Control(f, "Button3").Visible)
                                                  Assert.False(Control(f, "Button11").Visible)
                                                  Assert.Equal("Cerrar", Control(f, "Button4").Text)
                                                  ' In this mode even the email box is read-only.
                                                  Assert.True(CType(Control(f, "TextBox5"), TextBox).ReadOnly)
                                                  ' Ver first selects Label15's page; without that,
                                                  ' Visible would read False for a label on a hidden
                                                  ' page.
                                                  Assert.True(Ver(f, "Label15").Visible)
                                                  Assert.Equal({True, False, False, True}, {"PictureBox13", "PictureBox14", "PictureBox15", "PictureBox16"}.Select(Function(n) Control(f, n).Visible).ToArray())
                                                  ' In this mode Uso and the incoming server type are
                                                  ' shown as the texts of Label36 and Label37.
                                                  Assert.Equal({"FAMILIAR", "IMAP"}, {Control(f, "Label36").Text, Control(f, "Label37").Text})
                                                  ' Each triple holds a show button, the box it
                                                  ' governs and the clear value stored by Cuenta. The
                                                  ' outgoing credentials in TextBox17 and TextBox26
                                                  ' are masked the same way as the incoming ones.
                                                  For Each par In {({"Button13", "TextBox1", "yo"}), ({"Button1", "TextBox2", "secreta"}), ({"Button15", "TextBox25", "¿Color?"}),
                                                                   ({"Button2", "TextBox3", "azul"}), ({"Button9", "TextBox17", "yo2"}), ({"Button14", "TextBox26", "otra"})}
                                                      Dim caja = CType(Control(f, par(1)), TextBox)
                                                      ' The mask is in the Text itself, one or more
                                                      ' asterisks, not a PasswordChar drawn over the real
                                                      ' value.
                                                      Assert.Matches("^\*+$", caja.Text)
                                                      ' The show buttons sit on different pages, so each
                                                      ' button's page is selected before it is pressed.
                                                      Ver(f, par(0))
                                                      Pulsar(f, par(0))
                                                      ' The first press puts the stored value in the box
                                                      ' and sets PasswordChar to ChrW(0), so the value
                                                      ' shows in clear. The second press brings the
                                                      ' asterisks back, so each button toggles.
                                                      Assert.Equal(par(2), caja.Text)
                                                      Assert.Equal(ChrW(0), caja.PasswordChar)
                                                      Pulsar(f, par(0))
                                                      Assert.Matches("^\*+$", caja.Text)
                                                  Next
                                                  ' Selecting DataGrid2's page shows the sender list.
                                                  ' Its current row is the sender inserted above, not
                                                  ' the principal "Yo", since TextBox28 holds that
                                                  ' row's description.
                                                  Ver(f, "DataGrid2")
                                                  Assert.Equal("la de Ana", Control(f, "TextBox28").Text)
                                                  ' OnDoubleClick is protected on Control, so it is
                                                  ' reached by reflection with the Instance and
                                                  ' NonPublic flags. Raising DoubleClick on DataGrid2
                                                  ' opens that sender's own dialog, which the next
                                                  ' step handles.
                                                  GetType(Control).GetMethod("OnDoubleClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(Control(f, "DataGrid2"), {EventArgs.Empty})
                                              End Sub) _
                                         .Paso(Sub(f)
                                                   ' The sender dialog is also titled "Propiedades" and
                                                   ' shows the double-clicked sender's address, not the
                                                   ' account's.
                                                   Assert.Equal("Propiedades", f.Text)
                                                   Assert.Equal("ana@casa.es", Control(f, "TextBox5").Text)
                                                   ' Button2 ends the sender dialog; the last step then
                                                   ' presses Button4 on Form5.
                                                   Pulsar(f, "Button2")
                                               End Sub) _
                                         .Paso(Sub(f) Pulsar(f, "Button4")).Iniciar()
                      Registro(v, 3, "p")
                      g.Verificar()
                  End Sub)
    End Sub

    ''' <summary>
    ''' Opens the account in delete mode ("b"), confirms the question and checks that both the
    ''' account and its sender are gone.
    ''' </summary>
    <Fact>
    Public Sub CuentaSeBorra()
        Cuenta()
        EnVentana(Sub()
                      Dim v As AgendaSecreta.Form1 = Principal()
                      ' Mensaje(DialogResult.Yes) answers the confirmation that Button11 raises.
                      ' The following step then runs on the same Form5 after the delete.
                      Dim g = New Guion().Paso(Sub(f) Pulsar(f, "Button11")).Mensaje(DialogResult.Yes) _
                                         .Paso(Sub(f)
                                                   ' After the delete, Button11 is hidden and Button4
                                                   ' reads "Cerrar".
                                                   Assert.False(Control(f, "Button11").Visible)
                                                   Assert.Equal("Cerrar", Control(f, "Button4").Text)
                                                   Pulsar(f, "Button4")
                                               End Sub).Iniciar()
                      Registro(v, 3, "b")
                      g.Verificar()
                      ' DataGrid3 is empty, and the only message shown was the confirmation
                      ' question.
                      Assert.Empty(Nombres(v, v.DataGrid3))
                      Assert.Equal({"¿Desea eliminar este Registro?"}, g.Mensajes)
                      Assert.Equal(0, Filas("SELECT * FROM correoe").Count)
                      ' The principal Remites row of account 1 is removed together with the
                      ' account.
                      Assert.Equal(0, Filas("SELECT * FROM Remites").Count)
                  End Sub)
    End Sub
    ''' <summary>
    ''' Edits, deletes and adds aliases of the account through the alias dialogs that Form5 opens in
    ''' edit mode.
    ''' </summary>
    <Fact>
    Public Sub AliasSeModificanBorranYAgreganDesdeLaCuenta()
        Cuenta()
        ' Inserts two aliases, both in use and with descriptions, dated through the same CStr
        ' parameters as the account. The first one inserted is the one Form5 shows first.
        Sql("INSERT INTO Alias (alias, Id_correoe, en_uso, Fecha, Descripción) VALUES ('viejo@casa.es', 1, 1, ?, 'para listas'), ('segundo@casa.es', 1, 1, ?, 'para webs')", CStr(New Date(2021, 2, 3)), CStr(New Date(2021, 2, 3)))
        EnVentana(Sub()
                      Dim v As AgendaSecreta.Form1 = Principal()
                      Dim g = New Guion().Paso(Sub(f)
                                                  ' Button7 is visible because the account has
                                                  ' aliases, and TextBox22 shows the description of
                                                  ' the current alias.
                                                  Assert.True(Ver(f, "Button7").Visible)
                                                  Assert.Equal("para listas", Control(f, "TextBox22").Text)
                                                  ' Button7 opens the edit dialog for the current
                                                  ' alias, which the next step handles.
                                                  Pulsar(f, "Button7")
                                              End Sub) _
                                         .Paso(Sub(f)
                                                   Assert.Equal("viejo@casa.es", Control(f, "TextBox1").Text)
                                                   Assert.Equal("para listas", Control(f, "TextBox2").Text)
                                                   ' en_uso 1 loads as RadioButton2 checked. Choosing
                                                   ' RadioButton1 below saves en_uso as False.
                                                   Assert.True(CType(Control(f, "RadioButton2"), RadioButton).Checked)
                                                   Assert.True(Control(f, "Label3").Visible)
                                                   Marcar(f, "RadioButton1")
                                                   Escribir(f, "TextBox2", "para foros")
                                                   ' TextBox4 is saved to the Notas column.
                                                   Escribir(f, "TextBox4", "ya no")
                                                   ' Button2 saves the alias and Button3 leaves its
                                                   ' dialog, so the next step sees Form5 again.
                                                   Pulsar(f, "Button2")
                                                   Pulsar(f, "Button3")
                                               End Sub) _
                                         .Paso(Sub(f)
                                                   ' Form5's TextBox22 already shows the edited
                                                   ' description, and the database row holds the new
                                                   ' state.
                                                   Assert.Equal("para foros", Control(f, "TextBox22").Text)
                                                   Dim m = Filas("SELECT * FROM Alias")(0)
                                                   ' CBool turns en_uso into a Boolean whatever type
                                                   ' the column returns, so the comparison with False
                                                   ' holds.
                                                   Assert.Equal({False, "ya no"}, {CBool(m("en_uso")), m("Notas")})
                                                   ' The second alias, clicked and deleted; then a click on the one left.
                                                   Dim lista As DataGrid = Control(f, "DataGrid11")
                                                   ' The click lands at x 100, five pixels below the
                                                   ' top of row 1's cell in column 1, which is inside
                                                   ' the second row. TextBox22 then follows to that
                                                   ' alias's description.
                                                   Clic(lista, 100, lista.GetCellBounds(1, 1).Y + 5)
                                                   Assert.Equal("para webs", Control(f, "TextBox22").Text)
                                                   ' Pressing Delete on the form does not remove a grid
                                                   ' row: the grid's currency manager still counts both
                                                   ' aliases.
                                                   Tecla(f, Keys.Delete)
                                                   Assert.Equal(2, lista.BindingContext(lista.DataSource, lista.DataMember).Count)
                                                   ' Button8 deletes the current alias. The first
                                                   ' Mensaje answers the confirmation with Yes, and the
                                                   ' bare Mensaje after it takes the "No existen alias"
                                                   ' notice that comes next.
                                                   Pulsar(f, "Button8")
                                               End Sub).Mensaje(DialogResult.Yes).Mensaje() _
                                         .Paso(Sub(f)
                                                   Dim lista As DataGrid = Control(f, "DataGrid11")
                                                   ' Row 0 is the alias that is left, and its edited
                                                   ' description "para foros" shows.
                                                   Clic(lista, 100, lista.GetCellBounds(0, 1).Y + 5)
                                                   Assert.Equal("para foros", Control(f, "TextBox22").Text)
                                                   ' Deleting the last alias asks once more and is
                                                   ' confirmed with Yes.
                                                   Pulsar(f, "Button8")
                                               End Sub).Mensaje(DialogResult.Yes) _
                                         .Paso(Sub(f)
                                                   ' With no alias left, Button8 is hidden, and Button6
                                                   ' opens the "Nuevo Alias" dialog.
                                                   Assert.False(Control(f, "Button8").Visible)
                                                   Pulsar(f, "Button6")
                                               End Sub) _
                                         .Paso(Sub(f)
                                                   Assert.Equal("Nuevo Alias", f.Text)
                                                   Escribir(f, "TextBox1", "otro@casa.es")
                                                   Escribir(f, "TextBox2", "nuevo")
                                                   Pulsar(f, "Button2")
                                                   ' After the save, the new-alias dialog's Button3
                                                   ' reads "Cerrar", and pressing it returns to Form5.
                                                   Assert.Equal("Cerrar", Control(f, "Button3").Text)
                                                   Pulsar(f, "Button3")
                                               End Sub) _
                                         .Paso(Sub(f)
                                                   Assert.Equal("nuevo", Control(f, "TextBox22").Text)
                                                   ' The new alias becomes current on Form5, and
                                                   ' Button7 is visible again.
                                                   Assert.True(Control(f, "Button7").Visible)
                                                   Pulsar(f, "Button4")
                                               End Sub).Iniciar()
                      Registro(v, 3, "m")
                      g.Verificar()
                      ' The messages appear in the order they were raised: each delete
                      ' confirmation, with the notice between the two.
                      Assert.Equal({"¿Desea eliminar este Registro?", "No existen alias", "¿Desea eliminar este Registro?"}, g.Mensajes)
                      Dim a = Filas("SELECT * FROM Alias")
                      Assert.Equal(1, a.Count)
                      ' Only the added alias remains. It is linked to account 1 and saved in use,
                      ' although no option was set in its dialog.
                      Assert.Equal({"otro@casa.es", 1L, True}, {a(0)("alias"), a(0)("Id_correoe"), CBool(a(0)("en_uso"))})
                  End Sub)
    End Sub

    ''' <summary>
    ''' Adds, edits, views and deletes secondary senders through the sender dialogs that Form5
    ''' opens.
    ''' </summary>
    <Fact>
    Public Sub RemitentesSeAgreganModificanMuestranYBorranDesdeLaCuenta()
        Cuenta()
        ' This non-principal sender (Principal 0) is already stored, so it is row 0 of the sender
        ' list.
        Sql("INSERT INTO Remites (Id_correoe, Principal, Nombre_Usuario, email, Descripción) VALUES (1, 0, 'Luis', 'luis@casa.es', 'el de Luis')")
        EnVentana(Sub()
                      Dim v As AgendaSecreta.Form1 = Principal()
                      Dim g = New Guion().Paso(Sub(f)
                                                   ' The account has no alias: keys on its page, which the user tabs through, pass its empty list by.
                                                   Ver(f, "DataGrid11")
                                                   For Each k As Keys In {Keys.Tab, Keys.Tab, Keys.Escape, Keys.Down, Keys.Up, Keys.Tab}
                                                       Tecla(f, k)
                                                   Next
                                                   Assert.True(Control(f, "PictureBox11").Visible)
                                                   ' Button18, on another page, opens the dialog for a
                                                   ' new sender.
                                                   PulsarEn(f, "Button18")
                                               End Sub) _
                                         .Paso(Sub(f)
                                                   Assert.Equal("Nueva identidad de Remitente", f.Text)
                                                   ' In a new-sender dialog Button10 is disabled, and
                                                   ' TextBox21 stays disabled until CheckBox4 is
                                                   ' checked, which enables it for the signature.
                                                   Assert.False(Control(f, "Button10").Enabled)
                                                   Assert.False(Control(f, "TextBox21").Enabled)
                                                   Escribir(f, "TextBox4", "Ana")
                                                   Escribir(f, "TextBox5", "ana@casa.es")
                                                   Escribir(f, "TextBox9", "la de Ana")
                                                   Marcar(f, "CheckBox4")
                                                   Assert.True(Control(f, "TextBox21").Enabled)
                                                   Escribir(f, "TextBox21", "Un saludo")
                                                   ' Button1 saves the sender, and Button2's caption
                                                   ' turns to "Cerrar".
                                                   Pulsar(f, "Button1")
                                                   Assert.Equal("Cerrar", Control(f, "Button2").Text)
                                                   Pulsar(f, "Button2")
                                               End Sub) _
                                         .Paso(Sub(f)
                                                   Dim lista As DataGrid = Control(f, "DataGrid2")
                                                   ' Row 1 of DataGrid2 is the new sender, after the
                                                   ' stored one in row 0.
                                                   Clic(lista, 100, lista.GetCellBounds(1, 1).Y + 5)
                                                   Assert.Equal("la de Ana", Control(f, "TextBox28").Text)
                                                   Dim n = Filas("SELECT * FROM Remites WHERE Nombre_Usuario = 'Ana'")(0)
                                                   ' The new sender is stored under account 1 as
                                                   ' non-principal, with FirmaSN taken from CheckBox4
                                                   ' and T_Formato defaulting to "Desconocido".
                                                   Assert.Equal({1L, "ana@casa.es", "Un saludo", "Desconocido", True, False},
                                                                {n("Id_correoe"), n("email"), n("Firma"), n("T_Formato"), CBool(n("FirmaSN")), CBool(n("Principal"))})
                                                   ' Button17 opens the current sender, the row just
                                                   ' clicked, for editing.
                                                   Pulsar(f, "Button17")
                                               End Sub) _
                                         .Paso(Sub(f)
                                                   Assert.Equal("ana@casa.es", Control(f, "TextBox5").Text)
                                                   ' The edit dialog loads the saved signature state,
                                                   ' and TextBox21 is enabled because CheckBox4 is
                                                   ' checked.
                                                   Assert.True(CType(Control(f, "CheckBox4"), CheckBox).Checked)
                                                   Assert.True(Control(f, "TextBox21").Enabled)
                                                   Escribir(f, "TextBox4", "Ana María")
                                                   Escribir(f, "TextBox20", "Oficina")
                                                   Pulsar(f, "Button1")
                                                   Pulsar(f, "Button2")
                                               End Sub) _
                                         .Paso(Sub(f)
                                                   ' Among the non-principal rows, index 1 is the
                                                   ' edited sender and index 0 the one stored first.
                                                   ' Name and Organización have changed, while Firma
                                                   ' keeps "Un saludo".
                                                   Dim n = Filas("SELECT * FROM Remites WHERE Principal = 0")(1)
                                                   Assert.Equal({"Ana María", "Oficina", "Un saludo"}, {n("Nombre_Usuario"), n("Organización"), n("Firma")})
                                                   ' Button12 opens the current sender in read-only
                                                   ' properties mode.
                                                   Pulsar(f, "Button12")
                                               End Sub) _
                                         .Paso(Sub(f)
                                                   Assert.Equal("Propiedades", f.Text)
                                                   Assert.Equal("Ana María", Control(f, "TextBox4").Text)
                                                   ' In this mode the address and signature boxes are
                                                   ' read-only and the save button Button1 is hidden.
                                                   Assert.True(CType(Control(f, "TextBox5"), TextBox).ReadOnly)
                                                   Assert.True(CType(Control(f, "TextBox21"), TextBox).ReadOnly)
                                                   Assert.False(Control(f, "Button1").Visible)
                                                   Assert.True(Control(f, "Label15").Visible)
                                                   Assert.False(Control(f, "Label24").Visible)
                                                   ' Button2 leaves the properties dialog. The next
                                                   ' step deletes the current sender with Button16,
                                                   ' answers the confirmation with Yes, and uses a bare
                                                   ' Mensaje for the "No existen Remitentes." notice
                                                   ' that follows.
                                                   Pulsar(f, "Button2")
                                               End Sub) _
                                         .Paso(Sub(f) Pulsar(f, "Button16")).Mensaje(DialogResult.Yes).Mensaje() _
                                         .Paso(Sub(f)
                                                   Dim lista As DataGrid = Control(f, "DataGrid2")
                                                   ' After the delete, row 0 is the sender stored
                                                   ' first, and its description shows.
                                                   Clic(lista, 100, lista.GetCellBounds(0, 1).Y + 5)
                                                   Assert.Equal("el de Luis", Control(f, "TextBox28").Text)
                                                   Pulsar(f, "Button4")
                                               End Sub).Iniciar()
                      Registro(v, 3, "m")
                      g.Verificar()
                      ' The delete confirmation and its notice are the only messages raised in the
                      ' whole script.
                      Assert.Equal({"¿Desea eliminar este Registro?", "No existen Remitentes."}, g.Mensajes)
                      Assert.Empty(g.Sobrantes)
                      ' The principal sender and the one stored first remain; the sender that was
                      ' added and then deleted leaves no row.
                      Assert.Equal({"Yo", "Luis"}, From r As DataRow In Filas("SELECT * FROM Remites") Select r("Nombre_Usuario"))
                  End Sub)
    End Sub
    ''' <summary>
    ''' Fills the principal sender's business card through Button10, reopens it to check that it
    ''' loaded, then opens it again in properties mode, where it is read-only.
    ''' </summary>
    <Fact>
    Public Sub TarjetaDeVisitaDeLaCuenta()
        Cuenta()
        EnVentana(Sub()
                      Dim v As AgendaSecreta.Form1 = Principal()
                      ' Button10 sits on another page of Form5, so PulsarEn selects that page
                      ' first; the next step handles the card dialog.
                      Dim g = New Guion().Paso(Sub(f) PulsarEn(f, "Button10")) _
                                         .Paso(Sub(f)
                                                   Assert.Equal("Tarjeta de visita", f.Text)
                                                   Escribir(f, "TextBox1", "Yo")
                                                   Escribir(f, "TextBox2", "Pérez")
                                                   Escribir(f, "TextBox4", "yo@casa.es")
                                                   Escribir(f, "TextBox5", "912345678")
                                                   Marcar(f, "CheckBox2")
                                                   Elegir(f, "ComboBox6", "ESPAÑA")
                                                   ' Choosing ESPAÑA in ComboBox6 puts "34" in Label27
                                                   ' straight away.
                                                   Assert.Equal("34", Control(f, "Label27").Text)
                                                   ' Return in the combo, where Mono drops the selection and keeps the country shown.
                                                   CType(Control(f, "TabControl1"), TabControl).SelectedIndex = 1
                                                   Control(f, "ComboBox6").Focus()
                                                   ' Return is sent with vbCr as its character while
                                                   ' the combo on page 1 of TabControl1 has focus.
                                                   Tecla(f, Keys.Return, vbCr)
                                                   Escribir(f, "TextBox8", "600111222")
                                                   Escribir(f, "TextBox9", "600333444")
                                                   Escribir(f, "TextBox13", "Calle Mayor 1")
                                                   Escribir(f, "TextBox14", "Madrid")
                                                   ' Button1 saves the card, and Button2's caption
                                                   ' turns to "Salir".
                                                   Pulsar(f, "Button1")
                                                   Assert.Equal("Salir", Control(f, "Button2").Text)
                                                   Pulsar(f, "Button2")
                                               End Sub) _
                                         .Paso(Sub(f) PulsarEn(f, "Button10")) _
                                         .Paso(Sub(f)
                                                   ' On reopening, the card shows what was saved.
                                                   ' ESPAÑA is still ComboBox6's selected item after
                                                   ' the Return, and ComboBox1 shows "Desconocido".
                                                   Assert.Equal("Yo", Control(f, "TextBox1").Text)
                                                   Assert.Equal({"912345678", "600111222", "600333444"}, {Control(f, "TextBox5").Text, Control(f, "TextBox8").Text, Control(f, "TextBox9").Text})
                                                   Assert.Equal("ESPAÑA", CType(Control(f, "ComboBox6"), ComboBox).SelectedItem)
                                                   Assert.Equal("Desconocido", CType(Control(f, "ComboBox1"), ComboBox).SelectedItem)
                                                   Assert.Equal("Calle Mayor 1", Control(f, "TextBox13").Text)
                                                   Pulsar(f, "Button2")
                                               End Sub) _
                                         .Paso(Sub(f) Pulsar(f, "Button4")).Iniciar()
                      Registro(v, 3, "m")
                      g.Verificar()
                      Dim r = Filas("SELECT * FROM Remites")(0)
                      ' TextBox5, TextBox8 and TextBox9 are saved to T_telf_trabajo, T_busca and
                      ' T_movil. The country goes to T_pref_trabajo, while T_pref_hogar stays
                      ' empty.
                      Assert.Equal({"Yo", "Pérez", "yo@casa.es", "912345678", "600111222", "600333444", "ESPAÑA", "", "Calle Mayor 1", "Madrid", "Desconocido"},
                                   {r("T_nombre"), r("T_apellidos"), r("T_correo"), r("T_telf_trabajo"), r("T_busca"), r("T_movil"), r("T_pref_trabajo"),
                                    r("T_pref_hogar"), r("T_dirección"), r("T_población"), r("T_Formato")})

                      ' A second script, run with mode "p", opens the same card for viewing only.
                      g = New Guion().Paso(Sub(f) PulsarEn(f, "Button10")) _
                                     .Paso(Sub(f)
                                               ' Here the save button is disabled, the name box is
                                               ' read-only, and the format appears as the text of
                                               ' Label1.
                                               Assert.False(Control(f, "Button1").Enabled)
                                               Assert.True(CType(Control(f, "TextBox1"), TextBox).ReadOnly)
                                               Assert.Equal("Desconocido", Control(f, "Label1").Text)
                                               ' Selecting page 1 of TabControl1 lets the next step
                                               ' check visibility there, since controls on an
                                               ' unselected page report Visible as False.
                                               CType(Control(f, "TabControl1"), TabControl).SelectedIndex = 1
                                           End Sub) _
                                     .Paso(Sub(f)
                                               ' The country and the "34" are shown in Label9 and
                                               ' Label27, while the combo, CheckBox2 and the other
                                               ' listed labels are hidden.
                                               Assert.Equal({"ESPAÑA", "34"}, {Control(f, "Label9").Text, Control(f, "Label27").Text})
                                               Assert.True(Control(f, "Label9").Visible)
                                               Assert.True(Control(f, "Label27").Visible)
                                               For Each oculto As String In {"ComboBox6", "CheckBox2", "Label18", "Label24", "Label25", "Label26", "Label28"}
                                                   ' The control's name is passed as the failure
                                                   ' message, so a failing check names the control that
                                                   ' was visible.
                                                   Assert.False(Control(f, oculto).Visible, oculto)
                                               Next
                                               Pulsar(f, "Button2")
                                           End Sub) _
                                     .Paso(Sub(f) Pulsar(f, "Button4")).Iniciar()
                      Registro(v, 3, "p")
                      g.Verificar()
                      Assert.Empty(g.Sobrantes)
                  End Sub)
    End Sub
    ''' <summary>
    ''' Tries to add an account in a series of invalid states, each answered by one message, and
    ''' ends with a valid save.
    ''' </summary>
    <Fact>
    Public Sub CuentaConErroresNoSeGuarda()
        Cuenta()
        EnVentana(Sub()
                      Dim v As AgendaSecreta.Form1 = Principal()
                      ' Pressing Button3 on the empty add form gives the empty-fields notice. Each
                      ' later Mensaje takes the one message raised by each failed save.
                      Dim g = New Guion().Paso(Sub(f) Pulsar(f, "Button3")).Mensaje() _
                                         .Paso(Sub(f)
                                                   Rellenar(f, "casa")
                                                   ' 70000 is above 65535, so the incoming port fails
                                                   ' the range check; the "x" in the next step fails as
                                                   ' not a number.
                                                   Escribir(f, "TextBox13", "70000")
                                                   Pulsar(f, "Button3")
                                               End Sub).Mensaje() _
                                         .Paso(Sub(f)
                                                   Escribir(f, "TextBox13", "x")
                                                   Pulsar(f, "Button3")
                                               End Sub).Mensaje() _
                                         .Paso(Sub(f)
                                                   Escribir(f, "TextBox13", "110")
                                                   ' The outgoing port goes through the same checks: -1
                                                   ' is below 0 and gives the range message rather than
                                                   ' the number message, and "25a" gives the number
                                                   ' message.
                                                   Escribir(f, "TextBox14", "-1")
                                                   Pulsar(f, "Button3")
                                               End Sub).Mensaje() _
                                         .Paso(Sub(f)
                                                   Escribir(f, "TextBox14", "25a")
                                                   Pulsar(f, "Button3")
                                               End Sub).Mensaje() _
                                         .Paso(Sub(f)
                                                   Escribir(f, "TextBox14", "25")
                                                   Marcar(f, "CheckBox3")
                                                   ' CheckBox3 with RadioButton6 demands outgoing
                                                   ' credentials. With both boxes empty, and again with
                                                   ' only TextBox17 filled, the save fails with the
                                                   ' same message.
                                                   Marcar(f, "RadioButton6")
                                                   Pulsar(f, "Button3")
                                               End Sub).Mensaje() _
                                         .Paso(Sub(f)
                                                   Escribir(f, "TextBox17", "yo2")
                                                   Pulsar(f, "Button3")
                                               End Sub).Mensaje() _
                                         .Paso(Sub(f)
                                                   ' RadioButton5 drops the separate credentials, so
                                                   ' that check passes and the next failure is the name
                                                   ' "casa", already used by Cuenta.
                                                   Marcar(f, "RadioButton5")
                                                   Pulsar(f, "Button3")
                                               End Sub).Mensaje() _
                                         .Paso(Sub(f)
                                                   Escribir(f, "TextBox18", "oficina")
                                                   ' With the new name "oficina" the save goes through,
                                                   ' and Button4 then ends the dialog.
                                                   Pulsar(f, "Button3")
                                                   Pulsar(f, "Button4")
                                               End Sub).Iniciar()
                      Registro(v, 3, "a")
                      ' The new account takes Id_correoe 2, so its principal sender is a second
                      ' Remites row beside the one for account 1.
                      g.Verificar()
                      Assert.Equal({"Algún campo con solapa roja está vacío.",
                                    "El valor introducido en el puerto del servidor Entrante está fuera del rango 0...65535.",
                                    "El campo puerto del servidor Entrante está vacío o no es número.",
                                    "El valor introducido en el puerto del servidor Saliente está fuera del rango 0...65535.",
                                    "El campo puerto del servidor Saliente está vacío o no es un número.",
                                    "Los campos nombre y contraseña del servidor saliente están vacíos.",
                                    "Los campos nombre y contraseña del servidor saliente están vacíos.",
                                    "_El nombre de esta cuenta de Correo ya está registrado. Consulta la tabla Correo-e."}, g.Mensajes)
                      ' After the name already taken, another name saves the account and its sender.
                      Assert.Equal({1L, 2L}, From r As DataRow In Filas("SELECT * FROM Remites") Select r("Id_correoe"))
                  End Sub)
    End Sub
End Class
