Imports System.Reflection

''' <summary>The alias (Form10), sender identity (Form12), business card (Form9) and about (Form11) dialogs.</summary>
Public Class Form9Form12Tests

    ''' <summary>A mail account (Id_correoe 1) for the alias and sender rows to hang on.</summary>
    Private Shared Sub Cuenta()
        NuevaBase()
        Sql("INSERT INTO correoe (Nombre_Cuenta, email, Uso) VALUES ('correo', 'yo@correo.es', 'PERSONAL')")
    End Sub

    ''' <summary>A sender identity of account 1 that is not the principal one; its Id_remite.</summary>
    Private Shared Function Remite() As String
        Cuenta()
        Sql("INSERT INTO Remites (Id_correoe, Nombre_Usuario, email) VALUES (1, 'Ana', 'ana@correo.es')")
        Return CStr(Filas("SELECT Id_remite FROM Remites")(0)(0))
    End Function

    ''' <summary>Clicks a check box or radio button as a user would: it toggles and raises Click.</summary>
    Private Shared Sub Marcar(ByVal f As Form, ByVal nombre As String)
        GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(Control(f, nombre), {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub AliasSeAgregaYSeMarcaComoEliminado()
        Cuenta()
        EnVentana(Sub()
                      Dim dlg As Object = New AgendaSecreta.Form10
                      Dim g = New Guion().Paso(Sub(f)
                                                  Assert.Equal("Nuevo Alias", f.Text)
                                                  Escribir(f, "TextBox1", "otro@correo.es")
                                                  Escribir(f, "TextBox2", "para listas")
                                                  Pulsar(f, "Button2")
                                                  Assert.Equal("Cerrar", Control(f, "Button3").Text)
                                                  Pulsar(f, "Button3")
                                              End Sub).Iniciar()
                      dlg.Form10("1", "a")
                      g.Verificar()
                      Dim rs = Filas("SELECT * FROM Alias")
                      Assert.Equal(1, rs.Count)
                      Assert.Equal("otro@correo.es", rs(0)("alias"))
                      Assert.Equal(1L, rs(0)("Id_correoe"))
                      Assert.True(CBool(rs(0)("en_uso")))

                      dlg = New AgendaSecreta.Form10
                      g = New Guion().Paso(Sub(f)
                                              Assert.Equal("otro@correo.es", Control(f, "TextBox1").Text)
                                              Assert.Equal("para listas", Control(f, "TextBox2").Text)
                                              Assert.True(CType(Control(f, "RadioButton2"), RadioButton).Checked)
                                              Assert.True(Control(f, "Label3").Visible)
                                              Marcar(f, "RadioButton1")
                                              Escribir(f, "TextBox4", "ya no")
                                              Pulsar(f, "Button2")
                                              Pulsar(f, "Button3")
                                          End Sub).Iniciar()
                      dlg.Form10(CStr(rs(0)("Id_alias")), "m")
                      g.Verificar()
                      rs = Filas("SELECT * FROM Alias")
                      Assert.False(CBool(rs(0)("en_uso")))
                      Assert.Equal("ya no", rs(0)("Notas"))
                  End Sub)
    End Sub

    <Fact>
    Public Sub AliasVacioORepetidoNoSeGuarda()
        Cuenta()
        Sql("INSERT INTO Alias (alias, Id_correoe, en_uso) VALUES ('otro@correo.es', 1, 1)")
        EnVentana(Sub()
                      Dim dlg As Object = New AgendaSecreta.Form10
                      Dim g = New Guion().Paso(Sub(f) Pulsar(f, "Button2")).Mensaje() _
                                         .Paso(Sub(f)
                                                   Escribir(f, "TextBox1", "OTRO@correo.es")
                                                   Pulsar(f, "Button2")
                                               End Sub).Mensaje() _
                                         .Paso(Sub(f) Pulsar(f, "Button3")).Iniciar()
                      dlg.Form10("1", "a")
                      g.Verificar()
                      Assert.Equal({"No has escrito ningún Alias.", "El nombre de este Alias ya está registrado. Consulta la tabla Alias."}, g.Mensajes)
                      Assert.Equal(1, Filas("SELECT * FROM Alias").Count)
                  End Sub)
    End Sub

    <Fact>
    Public Sub IdentidadSeAgregaModificaYMuestra()
        Cuenta()
        EnVentana(Sub()
                      Dim dlg As Object = New AgendaSecreta.Form12
                      Dim g = New Guion().Paso(Sub(f)
                                                  Assert.False(Control(f, "Button10").Enabled)
                                                  Assert.False(Control(f, "TextBox21").Enabled)
                                                  Escribir(f, "TextBox4", "Ana")
                                                  Escribir(f, "TextBox5", "ana@correo.es")
                                                  Marcar(f, "CheckBox4")
                                                  Assert.True(Control(f, "TextBox21").Enabled)
                                                  Escribir(f, "TextBox21", "Un saludo")
                                                  Pulsar(f, "Button1")
                                                  Assert.Equal("Cerrar", Control(f, "Button2").Text)
                                                  Pulsar(f, "Button2")
                                              End Sub).Iniciar()
                      dlg.Form12("1", "a")
                      g.Verificar()
                      Dim rs = Filas("SELECT * FROM Remites")
                      Assert.Equal(1, rs.Count)
                      Assert.Equal({1L, "Ana", "ana@correo.es", "Un saludo", "Desconocido"},
                                   {rs(0)("Id_correoe"), rs(0)("Nombre_Usuario"), rs(0)("email"), rs(0)("Firma"), rs(0)("T_Formato")})
                      Assert.True(CBool(rs(0)("FirmaSN")))
                      Assert.False(CBool(rs(0)("Principal")))
                      Dim id As String = CStr(rs(0)("Id_remite"))

                      dlg = New AgendaSecreta.Form12
                      g = New Guion().Paso(Sub(f)
                                              Assert.Equal("ana@correo.es", Control(f, "TextBox5").Text)
                                              Assert.True(CType(Control(f, "CheckBox4"), CheckBox).Checked)
                                              Assert.True(Control(f, "TextBox21").Enabled)
                                              Escribir(f, "TextBox4", "Ana María")
                                              Escribir(f, "TextBox20", "Casa")
                                              Pulsar(f, "Button1")
                                              Pulsar(f, "Button2")
                                          End Sub).Iniciar()
                      dlg.Form12(id, "m")
                      g.Verificar()
                      rs = Filas("SELECT * FROM Remites")
                      Assert.Equal({"Ana María", "Casa", "Un saludo"}, {rs(0)("Nombre_Usuario"), rs(0)("Organización"), rs(0)("Firma")})

                      dlg = New AgendaSecreta.Form12
                      g = New Guion().Paso(Sub(f)
                                              Assert.Equal("Propiedades", f.Text)
                                              Assert.Equal("Ana María", Control(f, "TextBox4").Text)
                                              Assert.True(CType(Control(f, "TextBox5"), TextBox).ReadOnly)
                                              Assert.True(CType(Control(f, "TextBox21"), TextBox).ReadOnly)
                                              Assert.False(Control(f, "Button1").Visible)
                                              Assert.True(Control(f, "Label15").Visible)
                                              Assert.False(Control(f, "Label24").Visible)
                                              Pulsar(f, "Button2")
                                          End Sub).Iniciar()
                      dlg.Form12(id, "p")
                      g.Verificar()
                      Assert.Empty(g.Sobrantes)
                  End Sub)
    End Sub

    <Fact>
    Public Sub IdentidadSinCorreoNoSeGuarda()
        Cuenta()
        EnVentana(Sub()
                      Dim dlg As Object = New AgendaSecreta.Form12
                      Dim g = New Guion().Paso(Sub(f)
                                                  Escribir(f, "TextBox4", "Ana")
                                                  Pulsar(f, "Button1")
                                              End Sub).Mensaje().Paso(Sub(f) Pulsar(f, "Button2")).Iniciar()
                      dlg.Form12("1", "a")
                      g.Verificar()
                      Assert.Equal({"No has escrito ningún Dirección de Correo."}, g.Mensajes)
                      Assert.Equal(0, Filas("SELECT * FROM Remites").Count)
                  End Sub)
    End Sub

    <Fact>
    Public Sub TarjetaDeUnaIdentidadSeGuardaYSeMuestra()
        Dim id As String = Remite()
        EnVentana(Sub()
                      Dim dlg As Object = New AgendaSecreta.Form12
                      Dim g = New Guion().Paso(Sub(f) Pulsar(f, "Button10")) _
                                         .Paso(Sub(f)
                                                   Assert.Equal("Tarjeta de visita", f.Text)
                                                   Escribir(f, "TextBox1", "Ana")
                                                   Escribir(f, "TextBox2", "Pérez")
                                                   Escribir(f, "TextBox4", "ana@correo.es")
                                                   Escribir(f, "TextBox5", "912345678")
                                                   Marcar(f, "CheckBox2")
                                                   CType(Control(f, "ComboBox6"), ComboBox).SelectedItem = "ESPAÑA"
                                                   Assert.Equal("34", Control(f, "Label27").Text)
                                                   Escribir(f, "TextBox8", "600111222")
                                                   Escribir(f, "TextBox9", "600333444")
                                                   Escribir(f, "TextBox13", "Calle Mayor 1")
                                                   Escribir(f, "TextBox14", "Madrid")
                                                   Pulsar(f, "Button1")
                                                   Assert.Equal("Salir", Control(f, "Button2").Text)
                                                   Pulsar(f, "Button2")
                                               End Sub) _
                                         .Paso(Sub(f) Pulsar(f, "Button10")) _
                                         .Paso(Sub(f)
                                                   Assert.Equal("Ana", Control(f, "TextBox1").Text)
                                                   Assert.Equal({"912345678", "600111222", "600333444"}, {Control(f, "TextBox5").Text, Control(f, "TextBox8").Text, Control(f, "TextBox9").Text})
                                                   Assert.Equal("ESPAÑA", CType(Control(f, "ComboBox6"), ComboBox).SelectedItem)
                                                   Assert.Equal("Desconocido", CType(Control(f, "ComboBox1"), ComboBox).SelectedItem)
                                                   Assert.Equal("Calle Mayor 1", Control(f, "TextBox13").Text)
                                                   Pulsar(f, "Button2")
                                               End Sub) _
                                         .Paso(Sub(f) Pulsar(f, "Button2")).Iniciar()
                      dlg.Form12(id, "m")
                      g.Verificar()
                      Dim fila = Filas("SELECT * FROM Remites")(0)
                      Assert.Equal({"Ana", "Pérez", "ana@correo.es", "912345678", "600111222", "600333444", "ESPAÑA", "", "Calle Mayor 1", "Madrid", "Desconocido"},
                                   {fila("T_nombre"), fila("T_apellidos"), fila("T_correo"), fila("T_telf_trabajo"), fila("T_busca"), fila("T_movil"), fila("T_pref_trabajo"),
                                    fila("T_pref_hogar"), fila("T_dirección"), fila("T_población"), fila("T_Formato")})

                      dlg = New AgendaSecreta.Form12
                      g = New Guion().Paso(Sub(f) Pulsar(f, "Button10")) _
                                     .Paso(Sub(f)
                                               Assert.False(Control(f, "Button1").Enabled)
                                               Assert.True(CType(Control(f, "TextBox1"), TextBox).ReadOnly)
                                               Assert.Equal("Desconocido", Control(f, "Label1").Text)
                                               CType(Control(f, "TabControl1"), TabControl).SelectedIndex = 1
                                           End Sub) _
                                     .Paso(Sub(f)
                                               Assert.Equal({"ESPAÑA", "34"}, {Control(f, "Label9").Text, Control(f, "Label27").Text})
                                               Assert.True(Control(f, "Label9").Visible)
                                               Assert.True(Control(f, "Label27").Visible)
                                               For Each oculto As String In {"ComboBox6", "CheckBox2", "Label18", "Label24", "Label25", "Label26", "Label28"}
                                                   Assert.False(Control(f, oculto).Visible, oculto)
                                               Next
                                               Pulsar(f, "Button2")
                                           End Sub) _
                                     .Paso(Sub(f) Pulsar(f, "Button2")).Iniciar()
                      dlg.Form12(id, "p")
                      g.Verificar()
                      Assert.Empty(g.Sobrantes)
                  End Sub)
    End Sub

    <Fact>
    Public Sub TarjetaSinCorreoNoSeGuarda()
        Dim id As String = Remite()
        EnVentana(Sub()
                      Dim dlg As Object = New AgendaSecreta.Form9
                      Dim g = New Guion().Paso(Sub(f)
                                                  Escribir(f, "TextBox1", "Ana")
                                                  Pulsar(f, "Button1")
                                              End Sub).Mensaje().Paso(Sub(f) Pulsar(f, "Button2")).Iniciar()
                      dlg.Form9("m", id, "9")
                      g.Verificar()
                      Assert.Equal({"El campo Correo-e está vacío."}, g.Mensajes)
                      Assert.True(IsDBNull(Filas("SELECT T_nombre FROM Remites")(0)(0)))
                  End Sub)
    End Sub

    <Fact>
    Public Sub AcercaDeMuestraLaRutaYSeCierra()
        EnVentana(Sub()
                      Dim frm As New AgendaSecreta.Form11
                      frm.Text = "Acerca de este programa"
                      Dim g = New Guion().Paso(Sub(f)
                                                  Assert.Equal(Application.ExecutablePath, Control(f, "Label5").Text)
                                                  Pulsar(f, "Button1")
                                              End Sub).Iniciar()
                      frm.ShowDialog()
                      g.Verificar()
                      Assert.Empty(g.Sobrantes)
                  End Sub)
    End Sub

End Class
