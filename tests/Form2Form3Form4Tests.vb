''' <summary>The Webs (Form2), listas (Form3) and CHAT (Form4) dialogs, called as Form1's menuRegistro calls them.</summary>
Public Class Form2Form3Form4Tests

    ' As menuRegistro (Form1.7.vb) does: New FormN, then its FormN(key, modo) bound at run time; the
    ' steps drive the modal dialog. Returns the texts of the message boxes the steps closed.
    Private Shared Function Abrir(ByVal crear As Func(Of Object), ByVal reg As String, ByVal modo As String, ByVal pasos As Action(Of Guion)) As List(Of String)
        Dim mensajes As List(Of String) = Nothing
        EnVentana(Sub()
                      Dim dlg As Object = crear()
                      Dim g As New Guion()
                      pasos(g)
                      g.Iniciar()
                      CallByName(dlg, dlg.GetType().Name, CallType.Method, reg, modo)
                      g.Verificar()
                      mensajes = g.Mensajes
                  End Sub)
        Return mensajes
    End Function

    ' Name, address and Tipo: the fields with a red marker in Form2 and Form3.
    Private Shared Sub Rellenar(ByVal f As Form, ByVal nombre As String, ByVal web As String, ByVal tipo As String)
        Escribir(f, "TextBox4", nombre)
        Escribir(f, "TextBox5", web)
        CType(Control(f, "ComboBox1"), ComboBox).SelectedItem = tipo
    End Sub

    Private Shared Function Fila(ByVal tabla As String) As DataRow
        Return Filas("SELECT * FROM " & tabla).Cast(Of DataRow).Single()
    End Function

    Private Shared Function Cerrar(ByVal g As Guion) As Guion
        Return g.Paso(Sub(f) Pulsar(f, "Button4"))
    End Function

#Region "Webs"
    <Fact>
    Public Sub WebsAltaGuardaLaCuenta()
        NuevaBase()
        Abrir(Function() New AgendaSecreta.Form2, "0", "a",
              Sub(g) Cerrar(g.Paso(Sub(f)
                                       Rellenar(f, "banco", "www.banco.es", "PORTAL WEB")
                                       Escribir(f, "TextBox1", "yo")
                                       Escribir(f, "TextBox2", "clave")
                                       Escribir(f, "TextBox3", "Luna")
                                       Escribir(f, "TextBox6", "mi banco")
                                       Pulsar(f, "Button3")
                                   End Sub)))
        Dim r = Fila("Webs")
        Assert.Equal({"banco", "www.banco.es", "PORTAL WEB", "yo", "clave", "Luna", "mi banco"},
                     {r("Nombre_Cuenta"), r("Nombre_Web"), r("Tipo"), r("ID_Usuario"), r("Contraseña"), r("Respuesta"), r("Descripción")})
        Assert.Equal(Date.Today, CDate(r("Fecha")).Date)
    End Sub

    <Fact>
    Public Sub WebsModificarAbreLaCuentaYGuardaElCambio()
        NuevaBase()
        Sql("INSERT INTO Webs VALUES ('banco', 'www.banco.es', 'OCIO', ?, 'yo', 'clave', 'Luna', 'd', 'c', 'n')", CStr(#2/1/2020#))
        Abrir(Function() New AgendaSecreta.Form2, "banco", "m",
              Sub(g) Cerrar(g.Paso(Sub(f)
                                       Assert.True(CType(Control(f, "TextBox4"), TextBox).ReadOnly)
                                       Assert.Equal("clave", Control(f, "TextBox2").Text)
                                       Assert.Equal("OCIO", Control(f, "ComboBox1").Text)
                                       Escribir(f, "TextBox5", "www.banco.com")
                                       Pulsar(f, "Button3")
                                   End Sub)))
        Dim r = Fila("Webs")
        Assert.Equal({"www.banco.com", "OCIO", "yo", "clave", "Luna", "d", "c", "n"},
                     {r("Nombre_Web"), r("Tipo"), r("ID_Usuario"), r("Contraseña"), r("Respuesta"), r("Descripción"), r("Comentarios"), r("Notas")})
        Assert.Equal(#2/1/2020#, CDate(r("Fecha")))
    End Sub

    <Fact>
    Public Sub WebsPropiedadesMuestraLaRespuestaSoloConSuBoton()
        NuevaBase()
        Sql("INSERT INTO Webs VALUES ('banco', 'www.banco.es', 'OCIO', '01/02/2020', 'yo', 'clave', 'Luna', 'd', 'c', 'n')")
        Abrir(Function() New AgendaSecreta.Form2, "banco", "p",
              Sub(g) g.Paso(Sub(f)
                                Assert.False(Control(f, "Button3").Visible)
                                Assert.True(CType(Control(f, "TextBox5"), TextBox).ReadOnly)
                                Assert.Equal("www.banco.es", Control(f, "TextBox5").Text)
                                Assert.DoesNotContain("Luna", Control(f, "TextBox3").Text)
                                Pulsar(f, "Button2")
                                Assert.Equal("Luna", Control(f, "TextBox3").Text)
                                Assert.DoesNotContain("clave", Control(f, "TextBox2").Text)
                                Pulsar(f, "Button4")
                            End Sub))
    End Sub

    <Fact>
    Public Sub WebsBorrarPreguntaYBorra()
        NuevaBase()
        Sql("INSERT INTO Webs (Nombre_Cuenta) VALUES ('banco'), ('tienda')")
        Dim mensajes = Abrir(Function() New AgendaSecreta.Form2, "banco", "b",
                             Sub(g) Cerrar(g.Paso(Sub(f) Pulsar(f, "Button7")).Mensaje(DialogResult.Yes)))
        Assert.Equal({"¿Desea eliminar este registro?"}, mensajes)
        Assert.Equal("tienda", Fila("Webs")("Nombre_Cuenta"))
    End Sub

    <Fact>
    Public Sub WebsAltaRechazaCampoVacioYNombreRepetido()
        NuevaBase()
        Sql("INSERT INTO Webs (Nombre_Cuenta, Nombre_Web) VALUES ('banco', 'www.banco.es')")
        Dim mensajes = Abrir(Function() New AgendaSecreta.Form2, "0", "a",
                             Sub(g) Cerrar(g.Paso(Sub(f)
                                                      Rellenar(f, "Banco", "www.otro.es", Nothing)
                                                      Pulsar(f, "Button3")
                                                  End Sub).Mensaje() _
                                            .Paso(Sub(f)
                                                      Rellenar(f, "Banco", "www.otro.es", "OCIO")
                                                      Pulsar(f, "Button3")
                                                  End Sub).Mensaje()))
        Assert.Equal({"Algún campo con solapa roja está vacío.",
                      "El nombre de esta cuenta Web ya está registrado. Consulta la tabla Webs."}, mensajes)
        Assert.Equal("www.banco.es", Fila("Webs")("Nombre_Web"))
    End Sub
#End Region

#Region "listas"
    <Fact>
    Public Sub ListasAltaGuardaLaLista()
        NuevaBase()
        Abrir(Function() New AgendaSecreta.Form3, "0", "a",
              Sub(g) Cerrar(g.Paso(Sub(f)
                                       Rellenar(f, "coros", "www.coros.org", "CULTURAL")
                                       Escribir(f, "TextBox1", "yo")
                                       Escribir(f, "TextBox2", "clave")
                                       Escribir(f, "TextBox3", "Luna")
                                       Escribir(f, "TextBox8", "semanal")
                                       Pulsar(f, "Button3")
                                   End Sub)))
        Dim r = Fila("listas")
        Assert.Equal({"coros", "www.coros.org", "CULTURAL", "yo", "clave", "Luna", "semanal"},
                     {r("Nombre_elista"), r("Dirección_web"), r("Tipo"), r("ID_Usuario"), r("Contraseña"), r("Respuesta"), r("Notas")})
        Assert.Equal(Date.Today, CDate(r("Fecha")).Date)
    End Sub

    <Fact>
    Public Sub ListasModificarAbreLaListaYGuardaElCambio()
        NuevaBase()
        Sql("INSERT INTO listas VALUES ('coros', 'www.coros.org', 'AMIGOS', ?, 'yo', 'clave', 'Luna', 'd', 'c', 'n')", CStr(#2/1/2020#))
        Abrir(Function() New AgendaSecreta.Form3, "coros", "m",
              Sub(g) Cerrar(g.Paso(Sub(f)
                                       Assert.True(CType(Control(f, "TextBox4"), TextBox).ReadOnly)
                                       Assert.Equal("Luna", Control(f, "TextBox3").Text)
                                       Assert.Equal("AMIGOS", Control(f, "ComboBox1").Text)
                                       Escribir(f, "TextBox2", "nueva")
                                       Pulsar(f, "Button3")
                                   End Sub)))
        Dim r = Fila("listas")
        Assert.Equal({"www.coros.org", "AMIGOS", "yo", "nueva", "Luna", "d", "c", "n"},
                     {r("Dirección_web"), r("Tipo"), r("ID_Usuario"), r("Contraseña"), r("Respuesta"), r("Descripción"), r("Comentarios"), r("Notas")})
        Assert.Equal(#2/1/2020#, CDate(r("Fecha")))
    End Sub

    <Fact>
    Public Sub ListasPropiedadesMuestraLaContraseñaSoloConSuBoton()
        NuevaBase()
        Sql("INSERT INTO listas VALUES ('coros', 'www.coros.org', 'AMIGOS', '01/02/2020', 'yo', 'clave', 'Luna', 'd', 'c', 'n')")
        Abrir(Function() New AgendaSecreta.Form3, "coros", "p",
              Sub(g) g.Paso(Sub(f)
                                Assert.False(Control(f, "Button3").Visible)
                                Assert.True(CType(Control(f, "TextBox4"), TextBox).ReadOnly)
                                Assert.Equal("www.coros.org", Control(f, "TextBox5").Text)
                                Assert.DoesNotContain("clave", Control(f, "TextBox2").Text)
                                Pulsar(f, "Button1")
                                Assert.Equal("clave", Control(f, "TextBox2").Text)
                                Assert.DoesNotContain("Luna", Control(f, "TextBox3").Text)
                                Pulsar(f, "Button4")
                            End Sub))
    End Sub

    <Fact>
    Public Sub ListasBorrarPreguntaYBorra()
        NuevaBase()
        Sql("INSERT INTO listas (Nombre_elista) VALUES ('coros'), ('cine')")
        Dim mensajes = Abrir(Function() New AgendaSecreta.Form3, "coros", "b",
                             Sub(g) Cerrar(g.Paso(Sub(f) Pulsar(f, "Button7")).Mensaje(DialogResult.Yes)))
        Assert.Equal({"¿Desea eliminar este registro?"}, mensajes)
        Assert.Equal("cine", Fila("listas")("Nombre_elista"))
    End Sub

    <Fact>
    Public Sub ListasAltaRechazaCampoVacioYNombreRepetido()
        NuevaBase()
        Sql("INSERT INTO listas (Nombre_elista, Dirección_web) VALUES ('coros', 'www.coros.org')")
        Dim mensajes = Abrir(Function() New AgendaSecreta.Form3, "0", "a",
                             Sub(g) Cerrar(g.Paso(Sub(f)
                                                      Rellenar(f, "coros", "", "OCIO")
                                                      Pulsar(f, "Button3")
                                                  End Sub).Mensaje() _
                                            .Paso(Sub(f)
                                                      Rellenar(f, "coros", "www.otra.org", "OCIO")
                                                      Pulsar(f, "Button3")
                                                  End Sub).Mensaje()))
        Assert.Equal({"Algún campo con solapa roja está vacío.",
                      "El nombre de esta lista de correo ya está registrado. Consulta la tabla Listas-e."}, mensajes)
        Assert.Equal("www.coros.org", Fila("listas")("Dirección_web"))
    End Sub
#End Region

#Region "CHAT"
    <Fact>
    Public Sub ChatAltaGuardaLaCuenta()
        NuevaBase()
        Abrir(Function() New AgendaSecreta.Form4, "0", "a",
              Sub(g) Cerrar(g.Paso(Sub(f)
                                       Escribir(f, "TextBox4", "charla")
                                       Escribir(f, "TextBox5", "irc.charla.net")
                                       Escribir(f, "TextBox1", "yo")
                                       Escribir(f, "TextBox2", "clave")
                                       Escribir(f, "TextBox3", "gato")
                                       Escribir(f, "TextBox7", "de noche")
                                       Pulsar(f, "Button3")
                                   End Sub)))
        Dim r = Fila("CHAT")
        Assert.Equal({"charla", "irc.charla.net", "yo", "clave", "gato", "de noche"},
                     {r("Nombre_Chat"), r("web"), r("ID_Usuario"), r("Contraseña"), r("Alias"), r("Comentarios")})
        Assert.Equal(Date.Today, CDate(r("Fecha")).Date)
    End Sub

    <Fact>
    Public Sub ChatModificarAbreLaCuentaYGuardaElCambio()
        NuevaBase()
        Sql("INSERT INTO CHAT VALUES ('charla', 'irc.charla.net', ?, 'yo', 'clave', 'gato', 'd', 'c', 'n')", CStr(#2/1/2020#))
        Abrir(Function() New AgendaSecreta.Form4, "charla", "m",
              Sub(g) Cerrar(g.Paso(Sub(f)
                                       Assert.True(CType(Control(f, "TextBox4"), TextBox).ReadOnly)
                                       Assert.Equal("clave", Control(f, "TextBox2").Text)
                                       Escribir(f, "TextBox3", "perro")
                                       Pulsar(f, "Button3")
                                   End Sub)))
        Dim r = Fila("CHAT")
        Assert.Equal({"irc.charla.net", "yo", "clave", "perro", "d", "c", "n"},
                     {r("web"), r("ID_Usuario"), r("Contraseña"), r("Alias"), r("Descripción"), r("Comentarios"), r("Notas")})
        Assert.Equal(#2/1/2020#, CDate(r("Fecha")))
    End Sub

    <Fact>
    Public Sub ChatPropiedadesMuestraLaContraseñaSoloConSuBoton()
        NuevaBase()
        Sql("INSERT INTO CHAT VALUES ('charla', 'irc.charla.net', '01/02/2020', 'yo', 'clave', 'gato', 'd', 'c', 'n')")
        Abrir(Function() New AgendaSecreta.Form4, "charla", "p",
              Sub(g) g.Paso(Sub(f)
                                Assert.False(Control(f, "Button3").Visible)
                                Assert.True(CType(Control(f, "TextBox3"), TextBox).ReadOnly)
                                Assert.Equal("gato", Control(f, "TextBox3").Text)
                                Assert.DoesNotContain("clave", Control(f, "TextBox2").Text)
                                Pulsar(f, "Button1")
                                Assert.Equal("clave", Control(f, "TextBox2").Text)
                                Pulsar(f, "Button4")
                            End Sub))
    End Sub

    <Fact>
    Public Sub ChatBorrarPreguntaYBorra()
        NuevaBase()
        Sql("INSERT INTO CHAT (Nombre_Chat) VALUES ('charla'), ('foro')")
        Dim mensajes = Abrir(Function() New AgendaSecreta.Form4, "charla", "b",
                             Sub(g) Cerrar(g.Paso(Sub(f) Pulsar(f, "Button7")).Mensaje(DialogResult.Yes)))
        Assert.Equal({"¿Desea eliminar este registro?"}, mensajes)
        Assert.Equal("foro", Fila("CHAT")("Nombre_Chat"))
    End Sub

    <Fact>
    Public Sub ChatAltaRechazaCampoVacioYNombreRepetido()
        NuevaBase()
        Sql("INSERT INTO CHAT (Nombre_Chat, web) VALUES ('charla', 'irc.charla.net')")
        Dim mensajes = Abrir(Function() New AgendaSecreta.Form4, "0", "a",
                             Sub(g) Cerrar(g.Paso(Sub(f)
                                                      Escribir(f, "TextBox5", "irc.otro.net")
                                                      Pulsar(f, "Button3")
                                                  End Sub).Mensaje() _
                                            .Paso(Sub(f)
                                                      Escribir(f, "TextBox4", "charla")
                                                      Pulsar(f, "Button3")
                                                  End Sub).Mensaje()))
        Assert.Equal({"Algún campo con solapa roja está vacío.",
                      "El nombre de esta cuenta de CHAT ya está registrado. Consulta la tabla CHAT."}, mensajes)
        Assert.Equal("irc.charla.net", Fila("CHAT")("web"))
    End Sub
#End Region

End Class
