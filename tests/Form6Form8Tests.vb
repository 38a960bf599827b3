' Programas (Form6, tab 6) and Noticias (Form8, tab 5): each job opened from the main window's
' Registro menu on the tab's first row, as Form1.Registro.vb does, with the modal dialog driven as a user would.
Public Class Form6Form8Tests

    ''' <summary>
    ''' Convert.ToString formats the date with the current culture, and every later check compares
    ''' against this same string, so Label8 and the stored date columns match whatever culture runs
    ''' the tests.
    ''' </summary>
    Private Shared ReadOnly Fecha As String = Convert.ToString(New DateTime(2020, 2, 1, 10, 30, 0))

    Private Shared Sub Programa()
        ' The values are positional and must follow the table's column order: the ? in sixth place
        ' fills Fecha_Registro with Fecha, and the last value 'not' is the Notas column that
        ' ProgramaSeModifica expects to survive an edit.
        Sql("INSERT INTO Programas VALUES ('editor', 'yo', 'e1', 'r1', 'o1', ?, 'desc', 'com', 'not')", Fecha)
    End Sub

    Private Shared Sub Noticia()
        ' Positional values again: 'id1' lands in ID_Usuario, 'c1' in Contraseña, the text '119'
        ' in puerto, 1 and 0 in conexión_segura and ACS, the ? in Fecha, and 'OCIO' in Tema, which
        ' the modify and show tests read back.
        Sql("INSERT INTO Noticias VALUES ('grupo', 'Ana', 'ana@x.es', 'r@x.es', 'Org', 'id1', 'c1', 'news.x.es', '119', 1, 0, 'desc', 'com', 'not', ?, 'OCIO')", Fecha)
    End Sub

    ''' <summary>
    ''' Selects a page by index; the cast throws InvalidCastException if the named control is not a
    ''' TabControl.
    ''' </summary>
    Private Shared Sub Pestaña(ByVal f As Form, ByVal nombre As String, ByVal indice As Integer)
        CType(Control(f, nombre), TabControl).SelectedIndex = indice
    End Sub

    ' ---- Programas (Form6) ----

    <Fact>
    Public Sub ProgramaSeAgrega()
        ' No Programa row is seeded here, so Programas starts with no row of its own and row (0)
        ' read below is the one the dialog saved.
        NuevaBase()
        EnVentana(Sub()
                      Dim v As AgendaSecreta.Form1 = Principal()
                      ' The script is built and started before Registro opens the modal dialog.
                      ' The first step fills the fields and saves with Button3, and the second
                      ' closes the dialog with Button4 so that Registro can return.
                      Dim g = New Guion().Paso(Sub(f)
                                                  Escribir(f, "TextBox4", "editor")
                                                  Escribir(f, "TextBox1", "yo")
                                                  Escribir(f, "TextBox5", "e1")
                                                  Escribir(f, "TextBox3", "o1")
                                                  Escribir(f, "TextBox2", "r1")
                                                  Escribir(f, "TextBox6", "desc")
                                                  Pulsar(f, "Button3")
                                              End Sub).Paso(Sub(f) Pulsar(f, "Button4")).Iniciar()
                      ' Tab 6 with the letter that picks the job: across these tests "a" adds, "m"
                      ' modifies, "p" shows read-only and "b" deletes.
                      Registro(v, 6, "a")
                      ' Called only after Registro has returned, that is, after the dialog has
                      ' closed.
                      g.Verificar()
                      Dim r = Filas("SELECT * FROM Programas")(0)
                      ' Each typed field is checked against its column: TextBox4 is the program
                      ' name, TextBox1 the user, and TextBoxes 5, 2 and 3 the three passwords.
                      Assert.Equal({"editor", "yo", "e1", "r1", "o1", "desc"},
                                   {r("Nombre_programa"), r("ID_Usuario"), r("Contraseña_entrada"), r("Contraseña_registro"), r("Contraseña_opciones"), r("Descripción")})
                      ' The main window's Programas grid must list the new name without being
                      ' reloaded by the test.
                      Assert.Equal({"editor"}, Nombres(v, v.DataGrid4))
                  End Sub)
    End Sub

    <Fact>
    Public Sub ProgramaSeModifica()
        NuevaBase()
        Programa()
        EnVentana(Sub()
                      Dim v As AgendaSecreta.Form1 = Principal()
                      Dim g = New Guion().Paso(Sub(f)
                                                  ' In modify mode the dialog opens filled from the
                                                  ' seeded row, including the registro password that
                                                  ' show mode keeps hidden.
                                                  Assert.Equal("editor", Control(f, "TextBox4").Text)
                                                  Assert.Equal("r1", Control(f, "TextBox2").Text)
                                                  Escribir(f, "TextBox1", "otro")
                                                  Pulsar(f, "Button3")
                                              End Sub).Paso(Sub(f) Pulsar(f, "Button4")).Iniciar()
                      Registro(v, 6, "m")
                      g.Verificar()
                      Dim r = Filas("SELECT * FROM Programas")(0)
                      ' Only the user field was edited; Notas and Fecha_Registro must still hold
                      ' their seeded values, so the update leaves those columns alone.
                      Assert.Equal({"otro", "r1", "not", Fecha}, {r("ID_Usuario"), r("Contraseña_registro"), r("Notas"), r("Fecha_Registro")})
                      Assert.Equal({"editor"}, Nombres(v, v.DataGrid4))
                  End Sub)
    End Sub

    <Fact>
    Public Sub ProgramaSeMuestra()
        NuevaBase()
        Programa()
        EnVentana(Sub()
                      Dim v As AgendaSecreta.Form1 = Principal()
                      Dim g = New Guion().Paso(Sub(f)
                                                  ' Show mode hides the save button, makes the fields
                                                  ' read-only, and prints the stored date as text in
                                                  ' Label8.
                                                  Assert.False(Control(f, "Button3").Visible)
                                                  Assert.True(CType(Control(f, "TextBox1"), TextBox).ReadOnly)
                                                  Assert.Equal(Fecha, Control(f, "Label8").Text)
                                                  ' DoesNotContain rather than an exact value, because
                                                  ' only the absence of the real password is required
                                                  ' before Button1 reveals it.
                                                  Assert.DoesNotContain("r1", Control(f, "TextBox2").Text)
                                                  Pulsar(f, "Button1")
                                                  Assert.Equal("r1", Control(f, "TextBox2").Text)
                                                  Pulsar(f, "Button4")
                                              End Sub).Iniciar()
                      Registro(v, 6, "p")
                      g.Verificar()
                  End Sub)
    End Sub

    <Fact>
    Public Sub ProgramaSeBorra()
        NuevaBase()
        Programa()
        EnVentana(Sub()
                      Dim v As AgendaSecreta.Form1 = Principal()
                      ' Button7 asks for confirmation, and Mensaje(DialogResult.Yes) answers that
                      ' prompt with Yes so that the delete goes ahead.
                      Dim g = New Guion().Paso(Sub(f) Pulsar(f, "Button7")).Mensaje(DialogResult.Yes) _
                                         .Paso(Sub(f) Pulsar(f, "Button4")).Iniciar()
                      Registro(v, 6, "b")
                      g.Verificar()
                      ' The row is gone from the table and from DataGrid4.
                      Assert.Equal(0, Filas("SELECT * FROM Programas").Count)
                      Assert.Empty(Nombres(v, v.DataGrid4))
                  End Sub)
    End Sub

    <Fact>
    Public Sub ProgramaSinNombreOYaRegistradoNoSeGuarda()
        NuevaBase()
        Programa()
        EnVentana(Sub()
                      Dim v As AgendaSecreta.Form1 = Principal()
                      ' The first save is made with the name field TextBox4 left empty and gives
                      ' the first message. The second uses "editor", a name the seeded row already
                      ' holds, and gives the second message. Each Mensaje entry accounts for one
                      ' message box, so g.Mensajes lists the texts in the order they appeared.
                      Dim g = New Guion().Paso(Sub(f)
                                                  Escribir(f, "TextBox1", "nuevo")
                                                  Pulsar(f, "Button3")
                                              End Sub).Mensaje() _
                                         .Paso(Sub(f)
                                                   Escribir(f, "TextBox4", "editor")
                                                   Pulsar(f, "Button3")
                                               End Sub).Mensaje() _
                                         .Paso(Sub(f) Pulsar(f, "Button4")).Iniciar()
                      Registro(v, 6, "a")
                      g.Verificar()
                      Assert.Equal({"Falta escribir el nombre del programa.",
                                    "El nombre del programa ya está registrado. Consulta la tabla Programas."}, g.Mensajes)
                      Dim hay = Filas("SELECT * FROM Programas")
                      Assert.Equal(1, hay.Count)
                      ' The seeded row keeps "yo", so the rejected saves neither inserted "nuevo"
                      ' nor overwrote the existing record.
                      Assert.Equal("yo", hay(0)("ID_Usuario"))
                  End Sub)
    End Sub

    ' ---- Noticias (Form8) ----

    <Fact>
    Public Sub NoticiaSeAgrega()
        NuevaBase()
        EnVentana(Sub()
                      Dim v As AgendaSecreta.Form1 = Principal()
                      Dim g = New Guion().Paso(Sub(f)
                                                  ' Fills the fields the dialog requires, including
                                                  ' the Tema combo. The next test shows that a save
                                                  ' with Tema empty is refused.
                                                  Escribir(f, "TextBox18", "grupo")
                                                  Escribir(f, "ComboBox2", "POLÍTICA")
                                                  Escribir(f, "TextBox4", "Ana")
                                                  Escribir(f, "TextBox5", "ana@x.es")
                                                  Escribir(f, "TextBox12", "news.x.es")
                                                  Escribir(f, "TextBox13", "119")
                                                  Escribir(f, "TextBox2", "c1")
                                                  ' Ticking CheckBox1 is what stores conexión_segura
                                                  ' as True; ACS is left unticked and is expected
                                                  ' False.
                                                  CType(Control(f, "CheckBox1"), CheckBox).Checked = True
                                                  Pulsar(f, "Button3")
                                              End Sub).Paso(Sub(f) Pulsar(f, "Button4")).Iniciar()
                      Registro(v, 5, "a")
                      g.Verificar()
                      ' Form1 lists it under the Tema it filters on (Form1.Consultas.vb:611).
                      Dim r = Filas("SELECT * FROM Noticias WHERE (Tema = 'POLÍTICA')")(0)
                      ' puerto comes back as the text "119", not a number, so the expected array
                      ' compares strings.
                      Assert.Equal({"grupo", "Ana", "news.x.es", "119", "c1", True, False},
                                   {r("Nombre_cuenta"), r("Nombre_usuario"), r("servidor_NNTP"), r("puerto"), r("Contraseña"), r("conexión_segura"), r("ACS")})
                      Assert.Equal({"grupo"}, Nombres(v, v.DataGrid6))
                  End Sub)
    End Sub

    <Fact>
    Public Sub NoticiaSeModifica()
        NuevaBase()
        Noticia()
        EnVentana(Sub()
                      Dim v As AgendaSecreta.Form1 = Principal()
                      Dim g = New Guion().Paso(Sub(f)
                                                  ' Modify mode loads Tema into ComboBox2 and the
                                                  ' password in clear into TextBox2.
                                                  Assert.Equal("OCIO", Control(f, "ComboBox2").Text)
                                                  Assert.Equal("c1", Control(f, "TextBox2").Text)
                                                  Escribir(f, "TextBox13", "563")
                                                  Pulsar(f, "Button3")
                                              End Sub).Paso(Sub(f) Pulsar(f, "Button4")).Iniciar()
                      Registro(v, 5, "m")
                      g.Verificar()
                      Dim r = Filas("SELECT * FROM Noticias")(0)
                      ' Only the port changed; Tema, the password, ID_Usuario, the
                      ' secure-connection flag and the original Fecha must all be carried over.
                      Assert.Equal({"563", "OCIO", "c1", "id1", True, Fecha},
                                   {r("puerto"), r("Tema"), r("Contraseña"), r("ID_Usuario"), r("conexión_segura"), r("Fecha")})
                      Assert.Equal({"grupo"}, Nombres(v, v.DataGrid6))
                  End Sub)
    End Sub

    <Fact>
    Public Sub NoticiaSeMuestra()
        NuevaBase()
        Noticia()
        EnVentana(Sub()
                      Dim v As AgendaSecreta.Form1 = Principal()
                      Dim g = New Guion().Paso(Sub(f)
                                                  Assert.False(Control(f, "Button3").Visible)
                                                  ' In show mode the Tema is printed in Label9 instead
                                                  ' of being offered in the combo.
                                                  Assert.Equal("OCIO", Control(f, "Label9").Text)
                                                  Pestaña(f, "TabControl1", 1)
                                                  ' Label14 and Label15 sit on the second page, which
                                                  ' is selected first. For the seeded row Label14 must
                                                  ' show and Label15 must stay hidden.
                                                  Assert.True(Control(f, "Label14").Visible)
                                                  Assert.False(Control(f, "Label15").Visible)
                                                  Assert.DoesNotContain("c1", Control(f, "TextBox2").Text)
                                                  ' In this dialog the password is revealed by
                                                  ' Button2, not by Button1 as in the Programas
                                                  ' dialog.
                                                  Pulsar(f, "Button2")
                                                  Assert.Equal("c1", Control(f, "TextBox2").Text)
                                                  Pulsar(f, "Button4")
                                              End Sub).Iniciar()
                      Registro(v, 5, "p")
                      g.Verificar()
                  End Sub)
    End Sub

    <Fact>
    Public Sub NoticiaSeBorra()
        NuevaBase()
        Noticia()
        EnVentana(Sub()
                      Dim v As AgendaSecreta.Form1 = Principal()
                      ' Same delete path as for Programas: Button7, a confirmation answered Yes,
                      ' then Button4 closes the dialog.
                      Dim g = New Guion().Paso(Sub(f) Pulsar(f, "Button7")).Mensaje(DialogResult.Yes) _
                                         .Paso(Sub(f) Pulsar(f, "Button4")).Iniciar()
                      Registro(v, 5, "b")
                      g.Verificar()
                      Assert.Equal(0, Filas("SELECT * FROM Noticias").Count)
                      Assert.Empty(Nombres(v, v.DataGrid6))
                  End Sub)
    End Sub

    <Fact>
    Public Sub NoticiaIncompletaConPuertoFueraDeRangoOYaRegistradaNoSeGuarda()
        NuevaBase()
        Noticia()
        EnVentana(Sub()
                      Dim v As AgendaSecreta.Form1 = Principal()
                      ' Every field but the Tema combo is filled and the port is out of range.
                      ' Only the empty-field message appears, so the empty check runs before the
                      ' port range check.
                      Dim g = New Guion().Paso(Sub(f)
                                                  Escribir(f, "TextBox18", "otro")
                                                  Escribir(f, "TextBox4", "Eva")
                                                  Escribir(f, "TextBox5", "eva@x.es")
                                                  Escribir(f, "TextBox12", "news.y.es")
                                                  Escribir(f, "TextBox13", "70000")
                                                  Pulsar(f, "Button3")
                                              End Sub).Mensaje() _
                                         .Paso(Sub(f)
                                                   ' With Tema filled the form is complete, and port
                                                   ' 70000 is now rejected for being above 65535.
                                                   Escribir(f, "ComboBox2", "OCIO")
                                                   Pulsar(f, "Button3")
                                               End Sub).Mensaje() _
                                         .Paso(Sub(f)
                                                   ' With a valid port, the only remaining fault is the
                                                   ' name "grupo", which the seeded row already uses,
                                                   ' so the duplicate check runs last.
                                                   Escribir(f, "TextBox13", "119")
                                                   Escribir(f, "TextBox18", "grupo")
                                                   Pulsar(f, "Button3")
                                               End Sub).Mensaje() _
                                         .Paso(Sub(f) Pulsar(f, "Button4")).Iniciar()
                      Registro(v, 5, "a")
                      g.Verificar()
                      Assert.Equal({"Algún campo con solapa roja está vacío.",
                                    "El número de puerto debe valer entre 0 y 65535.",
                                    "El nombre de esta cuenta de Noticias ya está registrado. Consulta la tabla Noticias."}, g.Mensajes)
                      Dim hay = Filas("SELECT * FROM Noticias")
                      Assert.Equal(1, hay.Count)
                      ' One row remains and it is still the seeded one for Ana.
                      Assert.Equal("Ana", hay(0)("Nombre_usuario"))
                  End Sub)
    End Sub

End Class
