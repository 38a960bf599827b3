''' <summary>The FTP dialog (tab 4), opened from the main window's Registro menu on the tab's first row, as Form1.Registro.vb does.</summary>
Public Class Form7Tests

    ''' <summary>
    ''' Ten placeholders, filled in this order: Nombre_Cuenta, ID_Usuario, Contraseña, anonimo,
    ''' Fecha, Transferencia_pasiva, Tipo_Firewall, Utiliza_PROXY, SSL, encriptar_canal_de_datos.
    ''' The host, server type, Tema, prompt, Modos, firewall use and proxy server are fixed.
    ''' </summary>
    Private Const Columnas As String = "INSERT INTO FTP (Nombre_Cuenta, Nombre_host, ID_Usuario, Contraseña, anonimo, Tipo_servidor, Tema, Fecha, prompt, Modos, Transferencia_pasiva, Utiliza_cortafuegos, Tipo_Firewall, Utiliza_PROXY, Servidor_PROXY, SSL, encriptar_canal_de_datos) VALUES (?, 'ftp.sitio.es', ?, ?, ?, 'Linux', 'JUEGOS', ?, 1, 'Binary', ?, 1, ?, ?, 'proxy.es', ?, ?)"

    ''' <summary>Brings a tab page of the dialog to the front.</summary>
    Private Shared Sub Ficha(ByVal f As Form, ByVal pagina As String)
        ' The page is looked up by its control name, so a wrong name fails in Control or in the
        ' cast.
        CType(Control(f, "TabControl1"), TabControl).SelectedTab = CType(Control(f, pagina), TabPage)
    End Sub

    ''' <summary>
    ''' Control.Visible also reports False when a parent is hidden, so a control on an unselected
    ''' tab page reads False. Ficha must bring its page forward before this is asked.
    ''' </summary>
    Private Shared Function Visto(ByVal f As Form, ByVal nombre As String) As Boolean
        Return Control(f, nombre).Visible
    End Function

    ''' <summary>
    ''' RadioButton and CheckBox each declare their own Checked property, so the type is tested
    ''' first; a control of any other type throws at the CheckBox cast.
    ''' </summary>
    Private Shared Function Marcado(ByVal f As Form, ByVal nombre As String) As Boolean
        Dim c As Control = Control(f, nombre)
        If TypeOf c Is RadioButton Then Return CType(c, RadioButton).Checked
        Return CType(c, CheckBox).Checked
    End Function

    <Fact>
    Public Sub AgregaUnSitioAnonimoConCortafuegosYProxy()
        NuevaBase()
        EnVentana(Sub()
                      Dim v As AgendaSecreta.Form1 = Principal()
                      Dim g = New Guion().Paso(Sub(f)
                                                   Escribir(f, "TextBox3", "espejo")
                                                   Escribir(f, "TextBox4", "ftp.espejo.es")
                                                   ' Sets SelectedItem rather than typing the text, so
                                                   ' the item must exist in the combo's list.
                                                   CType(Control(f, "ComboBox2"), ComboBox).SelectedItem = "OCIO"
                                                   ' CheckBox3 makes the access anonymous: the saved
                                                   ' row gets "anonymous" and "guest" as user and
                                                   ' password although neither was typed, and an e-mail
                                                   ' address becomes required.
                                                   Marcar(f, "CheckBox3")
                                                   Escribir(f, "TextBox5", "yo@correo.es")
                                                   Ficha(f, "TabPage4")
                                                   Marcar(f, "CheckBox7")
                                                   ' Ticking CheckBox7 must make the firewall host box
                                                   ' editable before it can be typed into.
                                                   Assert.False(CType(Control(f, "TextBox21"), TextBox).ReadOnly)
                                                   Escribir(f, "TextBox21", "muro.es")
                                                   Escribir(f, "TextBox22", "2121")
                                                   ' PerformClick raises Click the way a user's click
                                                   ' would. This radio button is expected to store
                                                   ' Tipo_Firewall as "2".
                                                   CType(Control(f, "RadioButton3"), RadioButton).PerformClick()
                                                   Ficha(f, "TabPage5")
                                                   Marcar(f, "CheckBox8")
                                                   Escribir(f, "TextBox28", "proxy.es")
                                                   Escribir(f, "TextBox29", "8080")
                                                   Pulsar(f, "Button3")
                                               End Sub).Paso(Sub(f) Pulsar(f, "Button4")).Iniciar()
                      Registro(v, 4, "a")
                      g.Verificar()
                      Dim r As DataRow = Filas("SELECT * FROM FTP")(0)
                      ' UNIX and Auto were never chosen, so they are the values the dialog saves
                      ' when the server type and mode are left untouched.
                      Assert.Equal({"espejo", "ftp.espejo.es", "anonymous", "guest", "yo@correo.es", "UNIX", "OCIO", "Auto"},
                                   {r("Nombre_Cuenta"), r("Nombre_host"), r("ID_Usuario"), r("Contraseña"), r("E_mail"), r("Tipo_servidor"), r("Tema"), r("Modos")})
                      Assert.Equal({True, True, True}, {r("anonimo"), r("Utiliza_cortafuegos"), r("Utiliza_PROXY")})
                      Assert.Equal({"muro.es", "2121", "2", "proxy.es", "8080"},
                                   {r("Nombre_Host_Firewall"), r("Puerto_Firewall"), r("Tipo_Firewall"), r("Servidor_PROXY"), r("Puerto_PROXY")})
                      Assert.Equal({"espejo"}, Nombres(v, v.DataGrid7))
                  End Sub)
    End Sub

    <Fact>
    Public Sub ModificaUnSitioConSusValoresGuardados()
        NuevaBase()
        ' Worked through Columnas: anonimo 0, Transferencia_pasiva 1, Tipo_Firewall "5",
        ' Utiliza_PROXY 1, SSL 2 and encriptar_canal_de_datos 0. The asserts below expect each of
        ' these back after the edit.
        Sql(Columnas, "sitio", "yo", "clave", 0, CStr(New Date(2020, 3, 4)), 1, "5", 1, 2, 0)
        EnVentana(Sub()
                      Dim v As AgendaSecreta.Form1 = Principal()
                      Dim g = New Guion().Paso(Sub(f)
                                                   ' The account name is the record's key in this
                                                   ' dialog and cannot be edited in modify mode.
                                                   Assert.True(CType(Control(f, "TextBox3"), TextBox).ReadOnly)
                                                   Assert.Equal({"sitio", "ftp.sitio.es", "yo", "clave"}, {Control(f, "TextBox3").Text, Control(f, "TextBox4").Text, Control(f, "TextBox1").Text, Control(f, "TextBox2").Text})
                                                   Assert.Equal({"Linux", "JUEGOS"}, {CType(Control(f, "ComboBox1"), ComboBox).SelectedItem, CType(Control(f, "ComboBox2"), ComboBox).SelectedItem})
                                                   ' Only the date part is compared, since the stored
                                                   ' value is midnight and the picker may carry a time.
                                                   Assert.Equal(New Date(2020, 3, 4), CType(Control(f, "DateTimePicker1"), DateTimePicker).Value.Date)
                                                   ' Each stored flag must come back ticked in its
                                                   ' control: prompt, passive transfer, firewall, proxy
                                                   ' and so on.
                                                   For Each n As String In {"CheckBox2", "RadioButton6", "CheckBox6", "CheckBox7", "RadioButton10", "CheckBox8", "RadioButton15", "CheckBox9"}
                                                       Assert.True(Marcado(f, n), n)
                                                   Next
                                                   ' anonimo was stored as 0, so the anonymous box
                                                   ' stays clear.
                                                   Assert.False(Marcado(f, "CheckBox3"))
                                                   ' The proxy flag was loaded as set, so its server
                                                   ' box is editable.
                                                   Assert.False(CType(Control(f, "TextBox28"), TextBox).ReadOnly)
                                                   Escribir(f, "TextBox6", "10.0.0.1")
                                                   Pulsar(f, "Button3")
                                               End Sub).Paso(Sub(f) Pulsar(f, "Button4")).Iniciar()
                      Registro(v, 4, "m")
                      g.Verificar()
                      Dim r As DataRow = Filas("SELECT * FROM FTP")(0)
                      ' IP_host takes the edited value; Tipo_Firewall "5" and the other seeded
                      ' fields must survive the save.
                      Assert.Equal({"10.0.0.1", "yo", "clave", "Binary", "5", "Linux", "JUEGOS"},
                                   {r("IP_host"), r("ID_Usuario"), r("Contraseña"), r("Modos"), r("Tipo_Firewall"), r("Tipo_servidor"), r("Tema")})
                      Assert.Equal({True, True, True, True, False, False}, {r("prompt"), r("Transferencia_pasiva"), r("Utiliza_cortafuegos"), r("Utiliza_PROXY"), r("encriptar_canal_de_datos"), r("anonimo")})
                      ' The literal is a Long because the column value comes back boxed, and a
                      ' boxed Integer 2 would not be equal to it.
                      Assert.Equal(2L, r("SSL"))
                      Assert.Equal({"sitio"}, Nombres(v, v.DataGrid7))
                  End Sub)
    End Sub

    <Fact>
    Public Sub MuestraUnSitioDeSoloLectura()
        NuevaBase()
        ' Read through Columnas: an anonymous row with passive transfer, proxy and SSL off,
        ' Tipo_Firewall "0" and data-channel encryption on, which the picture checks below depend
        ' on.
        Sql(Columnas, "sitio", "anonymous", "guest", 1, CStr(New Date(2020, 3, 4)), 0, "0", 0, 0, 1)
        EnVentana(Sub()
                      Dim v As AgendaSecreta.Form1 = Principal()
                      Dim g = New Guion().Paso(Sub(f)
                                                   Assert.False(Visto(f, "Button3"))
                                                   ' In show mode the close button is relabelled Cerrar
                                                   ' and the save button is hidden.
                                                   Assert.Equal("Cerrar", Control(f, "Button4").Text)
                                                   Assert.True(CType(Control(f, "TextBox4"), TextBox).ReadOnly)
                                                   ' The server type and Tema are shown as labels
                                                   ' instead of combos.
                                                   Assert.Equal({"Linux", "JUEGOS"}, {Control(f, "Label62").Text, Control(f, "Label64").Text})
                                                   ' Shown: the yes picture of each flag set, the no picture of each flag clear.
                                                   For Each p In {("TabPage1", {"PictureBox8", "Label68"}, {"PictureBox9"}),
                                                                  ("TabPage2", {"PictureBox18", "Label15", "PictureBox23", "Label10"}, {"PictureBox22", "PictureBox19", "Label14"}),
                                                                  ("TabPage3", {"PictureBox6"}, {"PictureBox7"}),
                                                                  ("TabPage4", {"PictureBox11", "Label35", "Label40"}, {"PictureBox10"}),
                                                                  ("TabPage5", {"PictureBox14", "PictureBox15"}, {"PictureBox16", "Label65", "PictureBox17"})}
                                                       ' Each page is brought forward before its controls
                                                       ' are checked, so hidden pages do not make Visto
                                                       ' read False.
                                                       Ficha(f, p.Item1)
                                                       For Each n As String In p.Item2
                                                           Assert.True(Visto(f, n), n)
                                                       Next
                                                       For Each n As String In p.Item3
                                                           Assert.False(Visto(f, n), n)
                                                       Next
                                                   Next
                                                   Pulsar(f, "Button4")
                                               End Sub).Iniciar()
                      Registro(v, 4, "p")
                      g.Verificar()
                  End Sub)
    End Sub

    <Fact>
    Public Sub BorraUnSitio()
        NuevaBase()
        Sql(Columnas, "sitio", "yo", "clave", 0, CStr(New Date(2020, 3, 4)), 0, "0", 0, 0, 1)
        EnVentana(Sub()
                      Dim v As AgendaSecreta.Form1 = Principal()
                      Dim g = New Guion().Paso(Sub(f) Pulsar(f, "Button7")).Mensaje(DialogResult.Yes).Paso(Sub(f)
                                                                                                             ' After the delete the dialog hides Button7, so the
                                                                                                             ' same record cannot be deleted twice.
                                                                                                             Assert.False(Visto(f, "Button7"))
                                                                                                             Pulsar(f, "Button4")
                                                                                                         End Sub).Iniciar()
                      Registro(v, 4, "b")
                      g.Verificar()
                      ' Exactly one message box, the confirmation, was shown during the delete.
                      Assert.Equal({"¿Desea eliminar este registro?"}, g.Mensajes)
                      Assert.Equal(0, Filas("SELECT * FROM FTP").Count)
                      Assert.Empty(Nombres(v, v.DataGrid7))
                  End Sub)
    End Sub

    <Fact>
    Public Sub NoAgregaSinServidorSinCorreoConBufferNoNumericoNiConNombreRepetido()
        NuevaBase()
        ' The seeded "viejo" row exists only so that the fourth save can hit the duplicate-name
        ' check.
        Sql(Columnas, "viejo", "yo", "clave", 0, CStr(New Date(2020, 3, 4)), 0, "0", 0, 0, 1)
        EnVentana(Sub()
                      Dim v As AgendaSecreta.Form1 = Principal()
                      Dim g As New Guion()
                      ' Neither a host name nor an IP is given, so the first save fails on the
                      ' server.
                      g.Paso(Sub(f)
                                 Escribir(f, "TextBox3", "nuevo")
                                 CType(Control(f, "ComboBox2"), ComboBox).SelectedItem = "OTROS"
                                 Pulsar(f, "Button3")
                             End Sub).Mensaje()
                      ' An IP now satisfies the server check, and ticking anonymous without an
                      ' e-mail gives the second message.
                      g.Paso(Sub(f)
                                 Escribir(f, "TextBox6", "10.0.0.1")
                                 Marcar(f, "CheckBox3")
                                 Pulsar(f, "Button3")
                             End Sub).Mensaje()
                      ' With the e-mail filled, the non-numeric buffer size is the next field to
                      ' be rejected.
                      g.Paso(Sub(f)
                                 Escribir(f, "TextBox5", "yo@correo.es")
                                 Escribir(f, "TextBox23", "mucho")
                                 Pulsar(f, "Button3")
                             End Sub).Mensaje()
                      ' Clearing the buffer passes that check, and the non-numeric port in
                      ' TextBox18 gives no message. The save fails only on the repeated name,
                      ' which shows the name check runs after the field checks.
                      g.Paso(Sub(f)
                                 Escribir(f, "TextBox23", "")
                                 Escribir(f, "TextBox18", "veintiuno")
                                 Escribir(f, "TextBox3", "viejo")
                                 Pulsar(f, "Button3")
                             End Sub).Mensaje()
                      ' With a fresh name this save succeeds with no message, so the script goes
                      ' straight to closing the dialog.
                      g.Paso(Sub(f)
                                 Escribir(f, "TextBox3", "nuevo")
                                 Pulsar(f, "Button3")
                             End Sub).Paso(Sub(f) Pulsar(f, "Button4")).Iniciar()
                      Registro(v, 4, "a")
                      g.Verificar()
                      Assert.Equal({"Debes introducir el nombre del servidor FTP o su dirección IP",
                                    "Si el acceso es anónimo se requiere una dirección de Correo electrónico.",
                                    "El valor introducido en 'Tamaño de Buffer' no es un número.",
                                    "El nombre de esta cuenta de FTP ya está registrado. Consulta la tabla FTP."}, g.Mensajes)
                      ' A port that is not a number is stored as 21.
                      Assert.Equal("21", Filas("SELECT Puerto FROM FTP WHERE Nombre_Cuenta = 'nuevo'")(0)(0))
                      ' The grid lists both accounts, the seeded one before the new one.
                      Assert.Equal({"viejo", "nuevo"}, Nombres(v, v.DataGrid7))
                  End Sub)
    End Sub

End Class
