''' <summary>
''' The error paths of the alias (Form10), sender identity (Form12) and business card (Form9) dialogs,
''' each opened from a mail account that the main window's Registro menu opens in "m".
''' </summary>
Public Class Form9Form12Tests

    ''' <summary>A mail account (Id_correoe 1) with its principal sender, for the alias and sender rows to hang on.</summary>
    Private Shared Sub Cuenta()
        ' NuevaBase makes a fresh AS.mdb and makes its folder the current directory, so it must
        ' run before Sql, which opens AS.mdb by that relative path.
        NuevaBase()
        Sql("INSERT INTO correoe (Nombre_Cuenta, email, Uso, Fecha) VALUES ('correo', 'yo@correo.es', 'PERSONAL', ?)", CStr(Now))
        ' This principal sender is the only Remites row, so both sender tests can expect exactly
        ' one row.
        Sql("INSERT INTO Remites (Id_correoe, Principal, Nombre_Usuario, email) VALUES (1, 1, 'Yo', 'yo@correo.es')")
    End Sub

    <Fact>
    Public Sub AliasVacioORepetidoNoSeGuarda()
        Cuenta()
        ' The alias already on file is lowercase; the step below types it with different case and
        ' still expects the duplicate message.
        Sql("INSERT INTO Alias (alias, Id_correoe, en_uso) VALUES ('otro@correo.es', 1, 1)")
        EnVentana(Sub()
                      Dim v As AgendaSecreta.Form1 = Principal()
                      ' The first Button2 press has TextBox1 empty and gives the first message;
                      ' the retry with the repeated alias gives the second.
                      Dim g = New Guion().Paso(Sub(f) Form5Tests.PulsarEn(f, "Button6")) _
                                         .Paso(Sub(f) Pulsar(f, "Button2")).Mensaje() _
                                         .Paso(Sub(f)
                                                   Escribir(f, "TextBox1", "OTRO@correo.es")
                                                   Pulsar(f, "Button2")
                                               End Sub).Mensaje() _
                                         .Paso(Sub(f) Pulsar(f, "Button3")) _
                                         .Paso(Sub(f) Pulsar(f, "Button4")).Iniciar()
                      ' Tab 3 in mode "m" opens the account dialog for account 1. The Guion must
                      ' already be started, because this call blocks until that modal dialog
                      ' closes.
                      Registro(v, 3, "m")
                      ' Verificar throws if any step failed or was never run.
                      g.Verificar()
                      Assert.Equal({"No has escrito ningún Alias.", "El nombre de este Alias ya está registrado. Consulta la tabla Alias."}, g.Mensajes)
                      ' Only the preset alias remains, so neither rejected entry was saved.
                      Assert.Equal(1, Filas("SELECT * FROM Alias").Count)
                  End Sub)
    End Sub

    <Fact>
    Public Sub IdentidadSinCorreoNoSeGuarda()
        Cuenta()
        EnVentana(Sub()
                      Dim v As AgendaSecreta.Form1 = Principal()
                      Dim g = New Guion().Paso(Sub(f) Form5Tests.PulsarEn(f, "Button18")) _
                                         .Paso(Sub(f)
                                                   ' Only the name is filled in, leaving the mail
                                                   ' address empty to trigger the check.
                                                   Escribir(f, "TextBox4", "Ana")
                                                   Pulsar(f, "Button1")
                                               End Sub).Mensaje() _
                                         .Paso(Sub(f) Pulsar(f, "Button2")) _
                                         .Paso(Sub(f) Pulsar(f, "Button4")).Iniciar()
                      Registro(v, 3, "m")
                      g.Verificar()
                      Assert.Equal({"No has escrito ningún Dirección de Correo."}, g.Mensajes)
                      ' Still just the principal sender: the identity without a mail address was
                      ' not added.
                      Assert.Equal(1, Filas("SELECT * FROM Remites").Count)
                  End Sub)
    End Sub

    <Fact>
    Public Sub TarjetaSinCorreoNoSeGuarda()
        Cuenta()
        EnVentana(Sub()
                      Dim v As AgendaSecreta.Form1 = Principal()
                      Dim g = New Guion().Paso(Sub(f) Form5Tests.PulsarEn(f, "Button10")) _
                                         .Paso(Sub(f)
                                                   Escribir(f, "TextBox1", "Ana")
                                                   Pulsar(f, "Button1")
                                               End Sub).Mensaje() _
                                         .Paso(Sub(f) Pulsar(f, "Button2")) _
                                         .Paso(Sub(f) Pulsar(f, "Button4")).Iniciar()
                      Registro(v, 3, "m")
                      g.Verificar()
                      Assert.Equal({"El campo Correo-e está vacío."}, g.Mensajes)
                      ' The card data goes onto the existing sender row, whose T_nombre stays null
                      ' because the save was refused.
                      Assert.True(IsDBNull(Filas("SELECT T_nombre FROM Remites")(0)(0)))
                  End Sub)
    End Sub

End Class
