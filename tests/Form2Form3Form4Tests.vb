''' <summary>The Webs (Form2), listas (Form3) and CHAT (Form4) dialogs, opened from the main window's Registro menu.</summary>
Public Class Form2Form3Form4Tests

    ' The tabs of Form1 that open these dialogs.
    Private Const Webs As Integer = 0, Chat As Integer = 1, Listas As Integer = 2

    ' As the user does: the main window shown, the tab selected, then Registro's Agregar, Modificar,
    ' Propiedades or Borrar on the grid's first row (menuRegistro, Form1.Registro.vb); the steps drive the
    ' modal dialog, then despues looks at the main window. Returns the texts of the message boxes
    ' the steps closed.
    Private Shared Function Abrir(ByVal pestaña As Integer, ByVal modo As String, ByVal pasos As Action(Of Guion),
                                  Optional ByVal despues As Action(Of AgendaSecreta.Form1) = Nothing) As List(Of String)
        ' The lambda given to EnVentana cannot return a value, so the messages are passed out
        ' through this variable.
        Dim mensajes As List(Of String) = Nothing
        EnVentana(Sub()
                      Dim f As AgendaSecreta.Form1 = Principal()
                      Dim g As New Guion()
                      ' The script is filled and started before Registro, because Registro blocks
                      ' on the modal dialog until the steps close it.
                      pasos(g)
                      g.Iniciar()
                      ' The mode letters are a (Agregar), m (Modificar), p (Propiedades) and b
                      ' (Borrar).
                      Registro(f, pestaña, modo)
                      g.Verificar()
                      mensajes = g.Mensajes
                      ' despues runs after the dialog has closed, so it sees the grid as the main
                      ' window reloaded it.
                      If despues IsNot Nothing Then despues(f)
                  End Sub)
        Return mensajes
    End Function

    ' Name, address and Tipo: the fields with a red marker in Form2 and Form3.
    Private Shared Sub Rellenar(ByVal f As Form, ByVal nombre As String, ByVal web As String, ByVal tipo As String)
        Escribir(f, "TextBox4", nombre)
        Escribir(f, "TextBox5", web)
        ' Passing Nothing leaves Tipo unselected, which the validation tests use as an empty red
        ' field.
        CType(Control(f, "ComboBox1"), ComboBox).SelectedItem = tipo
    End Sub

    Private Shared Function Fila(ByVal tabla As String) As DataRow
        ' Single throws unless the table holds exactly one row, so every caller also checks the
        ' row count.
        Return Filas("SELECT * FROM " & tabla).Cast(Of DataRow).Single()
    End Function

    Private Shared Function Cerrar(ByVal g As Guion) As Guion
        ' Button4 closes the dialog; it is added as the last step after the others.
        Return g.Paso(Sub(f) Pulsar(f, "Button4"))
    End Function

#Region "Webs"
    <Fact>
    Public Sub WebsAltaGuardaLaCuenta()
        NuevaBase()
        ' Button3 saves the new account, and Cerrar then closes the dialog with Button4.
        Abrir(Webs, "a",
              Sub(g) Cerrar(g.Paso(Sub(f)
                                       Rellenar(f, "banco", "www.banco.es", "PORTAL WEB")
                                       Escribir(f, "TextBox1", "yo")
                                       Escribir(f, "TextBox2", "clave")
                                       Escribir(f, "TextBox3", "Luna")
                                       Escribir(f, "TextBox6", "mi banco")
                                       Pulsar(f, "Button3")
                                   End Sub)),
              Sub(v) Assert.Equal({"banco"}, Nombres(v, v.DataGrid1)))
        Dim r = Fila("Webs")
        Assert.Equal({"banco", "www.banco.es", "PORTAL WEB", "yo", "clave", "Luna", "mi banco"},
                     {r("Nombre_Cuenta"), r("Nombre_Web"), r("Tipo"), r("ID_Usuario"), r("Contraseña"), r("Respuesta"), r("Descripción")})
        ' The program stamps Fecha itself, so only the day is compared with today.
        Assert.Equal(Date.Today, CDate(r("Fecha")).Date)
    End Sub

    <Fact>
    Public Sub WebsModificarAbreLaCuentaYGuardaElCambio()
        NuevaBase()
        ' The full insert follows the table's column order, with Fecha fourth. #2/1/2020# is 1
        ' February 2020, stored as CStr gives it.
        Sql("INSERT INTO Webs VALUES ('banco', 'www.banco.es', 'OCIO', ?, 'yo', 'clave', 'Luna', 'd', 'c', 'n')", CStr(#2/1/2020#))
        Abrir(Webs, "m",
              Sub(g) Cerrar(g.Paso(Sub(f)
                                       ' In Modificar the name box is read-only, so the key of the
                                       ' row cannot change.
                                       Assert.True(CType(Control(f, "TextBox4"), TextBox).ReadOnly)
                                       Assert.Equal("clave", Control(f, "TextBox2").Text)
                                       Assert.Equal("OCIO", Control(f, "ComboBox1").Text)
                                       Escribir(f, "TextBox5", "www.banco.com")
                                       Pulsar(f, "Button3")
                                   End Sub)),
              Sub(v) Assert.Equal({"banco", "www.banco.com"}, {v.DataGrid1(0, 0), v.DataGrid1(0, 1)}))
        Dim r = Fila("Webs")
        Assert.Equal({"www.banco.com", "OCIO", "yo", "clave", "Luna", "d", "c", "n"},
                     {r("Nombre_Web"), r("Tipo"), r("ID_Usuario"), r("Contraseña"), r("Respuesta"), r("Descripción"), r("Comentarios"), r("Notas")})
        ' Modificar keeps the original date rather than restamping it.
        Assert.Equal(#2/1/2020#, CDate(r("Fecha")))
    End Sub

    <Fact>
    Public Sub WebsPropiedadesMuestraLaRespuestaSoloConSuBoton()
        NuevaBase()
        Sql("INSERT INTO Webs VALUES ('banco', 'www.banco.es', 'OCIO', '01/02/2020', 'yo', 'clave', 'Luna', 'd', 'c', 'n')")
        Abrir(Webs, "p",
              Sub(g) g.Paso(Sub(f)
                                ' Propiedades hides the save button and makes the fields
                                ' read-only.
                                Assert.False(Control(f, "Button3").Visible)
                                Assert.True(CType(Control(f, "TextBox5"), TextBox).ReadOnly)
                                Assert.Equal("www.banco.es", Control(f, "TextBox5").Text)
                                ' The security answer is masked until Button2 reveals it, and the
                                ' password stays masked afterwards.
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
        ' Borrar needs Button7 and a Yes to the question; Cerrar then closes the dialog.
        Dim mensajes = Abrir(Webs, "b",
                             Sub(g) Cerrar(g.Paso(Sub(f) Pulsar(f, "Button7")).Mensaje(DialogResult.Yes)),
                             Sub(v) Assert.Equal({"tienda"}, Nombres(v, v.DataGrid1)))
        Assert.Equal({"¿Desea eliminar este registro?"}, mensajes)
        ' Registro acts on the grid's first row, so banco goes and tienda stays.
        Assert.Equal("tienda", Fila("Webs")("Nombre_Cuenta"))
    End Sub

    <Fact>
    Public Sub WebsAltaRechazaCampoVacioYNombreRepetido()
        NuevaBase()
        Sql("INSERT INTO Webs (Nombre_Cuenta, Nombre_Web) VALUES ('banco', 'www.banco.es')")
        ' Two tries in one dialog. The first leaves Tipo empty. The second uses 'Banco', which
        ' differs from the stored 'banco' only in case, and is still refused as a repeated name.
        Dim mensajes = Abrir(Webs, "a",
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
        ' Neither refused try changed the stored row.
        Assert.Equal("www.banco.es", Fila("Webs")("Nombre_Web"))
    End Sub
#End Region

#Region "listas"
    <Fact>
    Public Sub ListasAltaGuardaLaLista()
        NuevaBase()
        ' listas uses TextBox8 for Notas, where Webs uses TextBox6 for Descripción. Its address
        ' column is Dirección_web.
        Abrir(Listas, "a",
              Sub(g) Cerrar(g.Paso(Sub(f)
                                       Rellenar(f, "coros", "www.coros.org", "CULTURAL")
                                       Escribir(f, "TextBox1", "yo")
                                       Escribir(f, "TextBox2", "clave")
                                       Escribir(f, "TextBox3", "Luna")
                                       Escribir(f, "TextBox8", "semanal")
                                       Pulsar(f, "Button3")
                                   End Sub)),
              Sub(v) Assert.Equal({"coros"}, Nombres(v, v.DataGrid5)))
        Dim r = Fila("listas")
        Assert.Equal({"coros", "www.coros.org", "CULTURAL", "yo", "clave", "Luna", "semanal"},
                     {r("Nombre_elista"), r("Dirección_web"), r("Tipo"), r("ID_Usuario"), r("Contraseña"), r("Respuesta"), r("Notas")})
        Assert.Equal(Date.Today, CDate(r("Fecha")).Date)
    End Sub

    <Fact>
    Public Sub ListasModificarAbreLaListaYGuardaElCambio()
        NuevaBase()
        ' listas has the same ten-column layout as Webs, with Fecha fourth.
        Sql("INSERT INTO listas VALUES ('coros', 'www.coros.org', 'AMIGOS', ?, 'yo', 'clave', 'Luna', 'd', 'c', 'n')", CStr(#2/1/2020#))
        Abrir(Listas, "m",
              Sub(g) Cerrar(g.Paso(Sub(f)
                                       Assert.True(CType(Control(f, "TextBox4"), TextBox).ReadOnly)
                                       Assert.Equal("Luna", Control(f, "TextBox3").Text)
                                       Assert.Equal("AMIGOS", Control(f, "ComboBox1").Text)
                                       ' Only the password changes; every other column must come
                                       ' back as inserted.
                                       Escribir(f, "TextBox2", "nueva")
                                       Pulsar(f, "Button3")
                                   End Sub)),
              Sub(v) Assert.Equal({"coros"}, Nombres(v, v.DataGrid5)))
        Dim r = Fila("listas")
        Assert.Equal({"www.coros.org", "AMIGOS", "yo", "nueva", "Luna", "d", "c", "n"},
                     {r("Dirección_web"), r("Tipo"), r("ID_Usuario"), r("Contraseña"), r("Respuesta"), r("Descripción"), r("Comentarios"), r("Notas")})
        Assert.Equal(#2/1/2020#, CDate(r("Fecha")))
    End Sub

    <Fact>
    Public Sub ListasPropiedadesMuestraLaContraseñaSoloConSuBoton()
        NuevaBase()
        Sql("INSERT INTO listas VALUES ('coros', 'www.coros.org', 'AMIGOS', '01/02/2020', 'yo', 'clave', 'Luna', 'd', 'c', 'n')")
        Abrir(Listas, "p",
              Sub(g) g.Paso(Sub(f)
                                Assert.False(Control(f, "Button3").Visible)
                                Assert.True(CType(Control(f, "TextBox4"), TextBox).ReadOnly)
                                Assert.Equal("www.coros.org", Control(f, "TextBox5").Text)
                                ' Here Button1 reveals the password, and the answer stays masked.
                                ' This is the reverse of the Webs dialog, where Button2 reveals
                                ' the answer.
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
        ' The first row, coros, is the one Borrar removes.
        Sql("INSERT INTO listas (Nombre_elista) VALUES ('coros'), ('cine')")
        Dim mensajes = Abrir(Listas, "b",
                             Sub(g) Cerrar(g.Paso(Sub(f) Pulsar(f, "Button7")).Mensaje(DialogResult.Yes)),
                             Sub(v) Assert.Equal({"cine"}, Nombres(v, v.DataGrid5)))
        Assert.Equal({"¿Desea eliminar este registro?"}, mensajes)
        Assert.Equal("cine", Fila("listas")("Nombre_elista"))
    End Sub

    <Fact>
    Public Sub ListasAltaRechazaCampoVacioYNombreRepetido()
        NuevaBase()
        Sql("INSERT INTO listas (Nombre_elista, Dirección_web) VALUES ('coros', 'www.coros.org')")
        Dim mensajes = Abrir(Listas, "a",
                             Sub(g) Cerrar(g.Paso(Sub(f)
                                                      ' The empty address trips the red-field check before
                                                      ' the name is compared. The second try repeats
                                                      ' 'coros' exactly.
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
    ''' <summary>
    ''' Form4 has no Tipo combo, so the fields are typed directly instead of through Rellenar.
    ''' </summary>
    <Fact>
    Public Sub ChatAltaGuardaLaCuenta()
        NuevaBase()
        Abrir(Chat, "a",
              Sub(g) Cerrar(g.Paso(Sub(f)
                                       Escribir(f, "TextBox4", "charla")
                                       Escribir(f, "TextBox5", "irc.charla.net")
                                       Escribir(f, "TextBox1", "yo")
                                       Escribir(f, "TextBox2", "clave")
                                       Escribir(f, "TextBox3", "gato")
                                       ' TextBox7 is saved as Comentarios.
                                       Escribir(f, "TextBox7", "de noche")
                                       Pulsar(f, "Button3")
                                   End Sub)),
              Sub(v) Assert.Equal({"charla"}, Nombres(v, v.DataGrid2)))
        Dim r = Fila("CHAT")
        Assert.Equal({"charla", "irc.charla.net", "yo", "clave", "gato", "de noche"},
                     {r("Nombre_Chat"), r("web"), r("ID_Usuario"), r("Contraseña"), r("Alias"), r("Comentarios")})
        Assert.Equal(Date.Today, CDate(r("Fecha")).Date)
    End Sub

    <Fact>
    Public Sub ChatModificarAbreLaCuentaYGuardaElCambio()
        NuevaBase()
        ' CHAT has nine columns with Fecha third; it has no Tipo or Respuesta.
        Sql("INSERT INTO CHAT VALUES ('charla', 'irc.charla.net', ?, 'yo', 'clave', 'gato', 'd', 'c', 'n')", CStr(#2/1/2020#))
        Abrir(Chat, "m",
              Sub(g) Cerrar(g.Paso(Sub(f)
                                       Assert.True(CType(Control(f, "TextBox4"), TextBox).ReadOnly)
                                       Assert.Equal("clave", Control(f, "TextBox2").Text)
                                       ' Only the alias changes.
                                       Escribir(f, "TextBox3", "perro")
                                       Pulsar(f, "Button3")
                                   End Sub)),
              Sub(v) Assert.Equal({"charla"}, Nombres(v, v.DataGrid2)))
        Dim r = Fila("CHAT")
        Assert.Equal({"irc.charla.net", "yo", "clave", "perro", "d", "c", "n"},
                     {r("web"), r("ID_Usuario"), r("Contraseña"), r("Alias"), r("Descripción"), r("Comentarios"), r("Notas")})
        Assert.Equal(#2/1/2020#, CDate(r("Fecha")))
    End Sub

    <Fact>
    Public Sub ChatPropiedadesMuestraLaContraseñaSoloConSuBoton()
        NuevaBase()
        Sql("INSERT INTO CHAT VALUES ('charla', 'irc.charla.net', '01/02/2020', 'yo', 'clave', 'gato', 'd', 'c', 'n')")
        Abrir(Chat, "p",
              Sub(g) g.Paso(Sub(f)
                                Assert.False(Control(f, "Button3").Visible)
                                ' In the CHAT dialog the alias is shown plainly, and only the
                                ' password needs Button1.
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
        Dim mensajes = Abrir(Chat, "b",
                             Sub(g) Cerrar(g.Paso(Sub(f) Pulsar(f, "Button7")).Mensaje(DialogResult.Yes)),
                             Sub(v) Assert.Equal({"foro"}, Nombres(v, v.DataGrid2)))
        Assert.Equal({"¿Desea eliminar este registro?"}, mensajes)
        Assert.Equal("foro", Fila("CHAT")("Nombre_Chat"))
    End Sub

    <Fact>
    Public Sub ChatAltaRechazaCampoVacioYNombreRepetido()
        NuevaBase()
        Sql("INSERT INTO CHAT (Nombre_Chat, web) VALUES ('charla', 'irc.charla.net')")
        Dim mensajes = Abrir(Chat, "a",
                             Sub(g) Cerrar(g.Paso(Sub(f)
                                                      ' The first try has an address but no name; the
                                                      ' second adds 'charla', which is already stored.
                                                      Escribir(f, "TextBox5", "irc.otro.net")
                                                      Pulsar(f, "Button3")
                                                  End Sub).Mensaje() _
                                            .Paso(Sub(f)
                                                      Escribir(f, "TextBox4", "charla")
                                                      Pulsar(f, "Button3")
                                                  End Sub).Mensaje()))
        Assert.Equal({"Algún campo con solapa roja está vacío.",
                      "El nombre de esta cuenta de CHAT ya está registrado. Consulta la tabla CHAT."}, mensajes)
        ' The stored row keeps its address after both refusals.
        Assert.Equal("irc.charla.net", Fila("CHAT")("web"))
    End Sub
#End Region

End Class
