''' <summary>The Webs (Form2), listas (Form3) and CHAT (Form4) dialogs, called as Form1's menuRegistro calls them.</summary>
Public Class Form2Form3Form4Tests

    Private Shared Sub Elegir(ByVal f As Form, ByVal tipo As String)
        CType(Control(f, "ComboBox1"), ComboBox).SelectedItem = tipo
    End Sub

#Region "Webs"
    <Fact>
    Public Sub WebsAltaGuardaLaCuenta()
        NuevaBase()
        EnVentana(Sub()
                      Dim dlg As Object = New AgendaSecreta.Form2
                      Dim g = New Guion().Paso(Sub(f)
                                                   Escribir(f, "TextBox4", "banco")
                                                   Escribir(f, "TextBox5", "www.banco.es")
                                                   Elegir(f, "PORTAL WEB")
                                                   Escribir(f, "TextBox1", "yo")
                                                   Escribir(f, "TextBox2", "clave")
                                                   Escribir(f, "TextBox3", "Luna")
                                                   Escribir(f, "TextBox6", "mi banco")
                                                   Pulsar(f, "Button3")
                                               End Sub).Paso(Sub(f) Pulsar(f, "Button4")).Iniciar()
                      dlg.Form2("0", "a")
                      g.Verificar()
                      Dim fila = Filas("SELECT * FROM Webs").Cast(Of DataRow).Single()
                      Assert.Equal({"banco", "www.banco.es", "PORTAL WEB", "yo", "clave", "Luna", "mi banco"},
                                   {fila("Nombre_Cuenta"), fila("Nombre_Web"), fila("Tipo"), fila("ID_Usuario"), fila("Contraseña"), fila("Respuesta"), fila("Descripción")})
                      Assert.Equal(Date.Today, CDate(fila("Fecha")).Date)
                  End Sub)
    End Sub

    <Fact>
    Public Sub WebsModificarAbreLaCuentaYGuardaElCambio()
        NuevaBase()
        Sql("INSERT INTO Webs VALUES ('banco', 'www.banco.es', 'OCIO', ?, 'yo', 'clave', 'Luna', 'd', 'c', 'n')", CStr(New Date(2020, 2, 1)))
        EnVentana(Sub()
                      Dim dlg As Object = New AgendaSecreta.Form2
                      Dim g = New Guion().Paso(Sub(f)
                                                   Assert.True(CType(Control(f, "TextBox4"), TextBox).ReadOnly)
                                                   Assert.Equal("clave", Control(f, "TextBox2").Text)
                                                   Assert.Equal("OCIO", Control(f, "ComboBox1").Text)
                                                   Escribir(f, "TextBox5", "www.banco.com")
                                                   Pulsar(f, "Button3")
                                               End Sub).Paso(Sub(f) Pulsar(f, "Button4")).Iniciar()
                      dlg.Form2("banco", "m")
                      g.Verificar()
                      Dim fila = Filas("SELECT * FROM Webs").Cast(Of DataRow).Single()
                      Assert.Equal({"www.banco.com", "OCIO", "yo", "clave", "Luna", "d", "c", "n"},
                                   {fila("Nombre_Web"), fila("Tipo"), fila("ID_Usuario"), fila("Contraseña"), fila("Respuesta"), fila("Descripción"), fila("Comentarios"), fila("Notas")})
                      Assert.Equal(New Date(2020, 2, 1), CDate(fila("Fecha")).Date)
                  End Sub)
    End Sub

    <Fact>
    Public Sub WebsPropiedadesMuestraElSecretoSoloConSuBoton()
        NuevaBase()
        Sql("INSERT INTO Webs VALUES ('banco', 'www.banco.es', 'OCIO', '01/02/2020', 'yo', 'clave', 'Luna', 'd', 'c', 'n')")
        EnVentana(Sub()
                      Dim dlg As Object = New AgendaSecreta.Form2
                      Dim g = New Guion().Paso(Sub(f)
                                                   Assert.False(Control(f, "Button3").Visible)
                                                   Assert.True(CType(Control(f, "TextBox5"), TextBox).ReadOnly)
                                                   Assert.Equal("www.banco.es", Control(f, "TextBox5").Text)
                                                   Assert.DoesNotContain("Luna", Control(f, "TextBox3").Text)
                                                   Pulsar(f, "Button2")
                                                   Assert.Equal("Luna", Control(f, "TextBox3").Text)
                                                   Assert.DoesNotContain("clave", Control(f, "TextBox2").Text)
                                                   Pulsar(f, "Button4")
                                               End Sub).Iniciar()
                      dlg.Form2("banco", "p")
                      g.Verificar()
                  End Sub)
    End Sub

    <Fact>
    Public Sub WebsBorrarPreguntaYBorra()
        NuevaBase()
        Sql("INSERT INTO Webs (Nombre_Cuenta, Nombre_Web) VALUES ('banco', 'www.banco.es')")
        Sql("INSERT INTO Webs (Nombre_Cuenta, Nombre_Web) VALUES ('tienda', 'www.tienda.es')")
        EnVentana(Sub()
                      Dim dlg As Object = New AgendaSecreta.Form2
                      Dim g = New Guion().Paso(Sub(f) Pulsar(f, "Button7")).Mensaje(DialogResult.Yes) _
                                         .Paso(Sub(f) Pulsar(f, "Button4")).Iniciar()
                      dlg.Form2("banco", "b")
                      g.Verificar()
                      Assert.Equal({"¿Desea eliminar este registro?"}, g.Mensajes)
                      Assert.Equal("tienda", Filas("SELECT * FROM Webs").Cast(Of DataRow).Single()("Nombre_Cuenta"))
                  End Sub)
    End Sub

    <Fact>
    Public Sub WebsAltaRechazaCampoVacioYNombreRepetido()
        NuevaBase()
        Sql("INSERT INTO Webs (Nombre_Cuenta, Nombre_Web) VALUES ('banco', 'www.banco.es')")
        EnVentana(Sub()
                      Dim dlg As Object = New AgendaSecreta.Form2
                      Dim g = New Guion().Paso(Sub(f)
                                                   Escribir(f, "TextBox4", "Banco")
                                                   Escribir(f, "TextBox5", "www.otro.es")
                                                   Pulsar(f, "Button3")
                                               End Sub).Mensaje() _
                                         .Paso(Sub(f)
                                                   Elegir(f, "OCIO")
                                                   Pulsar(f, "Button3")
                                               End Sub).Mensaje() _
                                         .Paso(Sub(f) Pulsar(f, "Button4")).Iniciar()
                      dlg.Form2("0", "a")
                      g.Verificar()
                      Assert.Equal({"Algún campo con solapa roja está vacío.",
                                    "El nombre de esta cuenta Web ya está registrado. Consulta la tabla Webs."}, g.Mensajes)
                      Assert.Equal("www.banco.es", Filas("SELECT * FROM Webs").Cast(Of DataRow).Single()("Nombre_Web"))
                  End Sub)
    End Sub
#End Region

End Class
