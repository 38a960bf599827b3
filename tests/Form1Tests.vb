Imports System.IO
Imports System.Reflection
Imports AgendaSecreta

''' <summary>
''' Each test starts from a fresh base made by NuevaBase, puts rows in with Sql, and then drives the
''' main window inside EnVentana.
''' </summary>
Public Class Form1Tests

    ''' <summary>One row in each of the seven tables, each field telling its table and column.</summary>
    Private Shared Sub UnaFilaEnCadaTabla()
        ' The date goes in as the text CStr gives. The OleDb layer turns a DateTime parameter into
        ' the same text, so the program reads these rows as it reads its own.
        Dim hoy As String = CStr(Now)
        ' Each row's name (banco, charla, lista, correo, sitio, grupo, editor) is what Nombres
        ' later reads from its grid. The other values carry a one-letter table prefix that the
        ' copy-button test checks.
        Sql("INSERT INTO Webs (Nombre_Cuenta, Nombre_Web, Tipo, ID_Usuario, Contraseña, Respuesta, Descripción, Fecha) VALUES ('banco', 'www.banco.es', 'EMPLEO', 'w-id', 'w-pw', 'w-resp', 'w-desc', ?)", hoy)
        Sql("INSERT INTO CHAT (Nombre_Chat, web, ID_Usuario, Contraseña, Alias, Descripción, Fecha) VALUES ('charla', 'irc.es', 'c-id', 'c-pw', 'c-alias', 'c-desc', ?)", hoy)
        Sql("INSERT INTO listas (Nombre_elista, Tipo, ID_Usuario, Contraseña, Respuesta, Descripción, Fecha) VALUES ('lista', 'OCIO', 'l-id', 'l-pw', 'l-resp', 'l-desc', ?)", hoy)
        Sql("INSERT INTO correoe (Nombre_Cuenta, email, Uso, ID_Usuario, Contraseña, Respuesta, Descripción, Fecha) VALUES ('correo', 'yo@correo.es', 'PERSONAL', 'e-id', 'e-pw', 'e-resp', 'e-desc', ?)", hoy)
        Sql("INSERT INTO FTP (Nombre_Cuenta, Nombre_host, Tema, ID_Usuario, Contraseña, Descripción, Fecha, Modos) VALUES ('sitio', 'ftp.sitio.es', 'OCIO', 'f-id', 'f-pw', 'f-desc', ?, 'Auto')", hoy)
        Sql("INSERT INTO Noticias (Nombre_cuenta, servidor_NNTP, Tema, ID_Usuario, Contraseña, Descripción, Fecha) VALUES ('grupo', 'news.es', 'OCIO', 'n-id', 'n-pw', 'n-desc', ?)", hoy)
        Sql("INSERT INTO Programas (Nombre_programa, ID_Usuario, Contraseña_registro, Contraseña_opciones, Contraseña_entrada, Descripción, Fecha_Registro) VALUES ('editor', 'p-id', 'p-reg', 'p-opc', 'p-ent', 'p-desc', ?)", hoy)
    End Sub

    <Fact>
    Public Sub LaVentanaAbreConLasFilasDeCadaTabla()
        ' The rows go in before EnVentana, so the window's first load already shows them.
        ' RefrescarVuelveALeerLasSieteTablas inserts after opening instead.
        NuevaBase()
        UnaFilaEnCadaTabla()
        EnVentana(Sub()
                      Dim f As Form1 = Principal()
                      ' Grid numbers do not follow tab order: DataGrid3 is correoe, DataGrid4
                      ' Programas, DataGrid5 listas, DataGrid6 Noticias and DataGrid7 FTP.
                      Assert.Equal({"banco"}, Nombres(f, f.DataGrid1))
                      Assert.Equal({"charla"}, Nombres(f, f.DataGrid2))
                      Assert.Equal({"correo"}, Nombres(f, f.DataGrid3))
                      Assert.Equal({"editor"}, Nombres(f, f.DataGrid4))
                      Assert.Equal({"lista"}, Nombres(f, f.DataGrid5))
                      Assert.Equal({"grupo"}, Nombres(f, f.DataGrid6))
                      Assert.Equal({"sitio"}, Nombres(f, f.DataGrid7))
                  End Sub)
    End Sub

    <Fact>
    Public Sub UnClicEnLaFilaMuestraSusNotasYCadaBotonCopiaSuDato()
        NuevaBase()
        UnaFilaEnCadaTabla()
        EnVentana(Sub()
                      Dim f As Form1 = Principal()
                      ' Each tuple holds the tab index, that tab's grid, the notes box, the notes
                      ' expected after a click, and the copy buttons with the text each must put
                      ' on the clipboard. Tabs run Webs, CHAT, listas, correoe, FTP, Noticias,
                      ' Programas.
                      Dim fichas = {(0, f.DataGrid1, f.TextBox1, "w-desc", {(f.Button4, "w-id"), (f.Button5, "w-pw"), (f.Button6, "w-resp")}),
                                    (1, f.DataGrid2, f.TextBox9, "c-desc", {(f.Button9, "c-id"), (f.Button8, "c-pw"), (f.Button7, "c-alias")}),
                                    (2, f.DataGrid5, f.TextBox12, "l-desc", {(f.Button15, "l-id"), (f.Button14, "l-pw"), (f.Button13, "l-resp")}),
                                    (3, f.DataGrid3, f.TextBox6, "e-desc", {(f.Button12, "e-id"), (f.Button11, "e-pw"), (f.Button10, "e-resp")}),
                                    (4, f.DataGrid7, f.TextBox18, "f-desc", {(f.Button21, "f-id"), (f.Button20, "f-pw")}),
                                    (5, f.DataGrid6, f.TextBox19, "n-desc", {(f.Button2, "n-id"), (f.Button1, "n-pw")}),
                                    (6, f.DataGrid4, f.TextBox15, "p-desc", {(f.Button18, "p-id"), (f.Button17, "p-reg"), (f.Button16, "p-opc"), (f.Button3, "p-ent")})}
                      ' This holds the previous button across all tabs. So the last button of one
                      ' tab must also turn blue when the first button of the next tab is pressed.
                      Dim anterior As Button = Nothing
                      For Each ficha In fichas
                          f.TabControl1.SelectedIndex = ficha.Item1
                          ' A single click on the grid loads the first row's description into the
                          ' notes box and enables that tab's copy buttons.
                          Clic(ficha.Item2)
                          Assert.Equal(ficha.Item4, ficha.Item3.Text)
                          For Each boton In ficha.Item5
                              Assert.True(boton.Item1.Enabled, boton.Item1.Name)
                              boton.Item1.PerformClick()
                              Assert.Equal(boton.Item2, Clipboard.GetText())
                              ' Only the last button pressed is red: pressing one sets the one
                              ' before it back to blue.
                              Assert.Equal(Color.Red, boton.Item1.ForeColor)
                              If anterior IsNot Nothing Then Assert.Equal(Color.Blue, anterior.ForeColor)
                              anterior = boton.Item1
                          Next
                      Next
                  End Sub)
    End Sub

    <Fact>
    Public Sub DobleClicMuestraLaFilaEnSuDialogo()
        NuevaBase()
        UnaFilaEnCadaTabla()
        EnVentana(Sub()
                      Dim f As Form1 = Principal()
                      ' Each tuple holds the tab index, its grid and the type name of the dialog
                      ' its row opens in. listas opens Form3, CHAT opens Form4, correoe Form5,
                      ' Programas Form6, FTP Form7 and Noticias Form8.
                      For Each ficha In {(0, f.DataGrid1, "Form2"), (1, f.DataGrid2, "Form4"), (2, f.DataGrid5, "Form3"), (3, f.DataGrid3, "Form5"),
                                         (4, f.DataGrid7, "Form7"), (5, f.DataGrid6, "Form8"), (6, f.DataGrid4, "Form6")}
                          Dim abierto As String = Nothing
                          ' The step is scripted before the double click because the dialog is
                          ' modal and the double click does not return until it closes. The step
                          ' records the dialog's type and whether Button3 (save) is shown, then
                          ' closes it with Button4.
                          Dim g = New Guion().Paso(Sub(d)
                                                       abierto = d.GetType().Name & If(Control(d, "Button3").Visible, " editable", " de solo lectura")
                                                       Pulsar(d, "Button4")
                                                   End Sub).Iniciar()
                          f.TabControl1.SelectedIndex = ficha.Item1
                          ' The protected OnDoubleClick is raised by name, which stands for a real
                          ' double click on the grid.
                          Raton(ficha.Item2, "OnDoubleClick", EventArgs.Empty)
                          g.Verificar()
                          ' A double click gives the same view as Propiedades: the save button is
                          ' hidden.
                          Assert.Equal(ficha.Item3 & " de solo lectura", abierto)
                      Next
                  End Sub)
    End Sub

    <Fact>
    Public Sub UnClicEnUnaTablaVaciaLoAvisa()
        NuevaBase()
        ' Only Noticias gets a row, so the Webs grid is empty when the window opens.
        Sql("INSERT INTO Noticias (Nombre_cuenta, Tema) VALUES ('grupo', 'OCIO')")
        EnVentana(Sub()
                      Dim f As Form1 = Principal()
                      Dim g = New Guion().Mensaje().Iniciar()
                      Clic(f.DataGrid1)
                      g.Verificar()
                      Assert.Equal({"No existen Cuentas Web registradas."}, g.Mensajes)
                      ' With no row to read, the Webs copy buttons stay disabled after the
                      ' warning.
                      Assert.False(f.Button4.Enabled)
                      ' A category with no rows empties the grid, and its copy buttons go off.
                      f.TabControl1.SelectedIndex = 5
                      Clic(f.DataGrid6)
                      ' The grupo row is there, so its copy buttons come on.
                      Assert.True(f.Button2.Enabled)
                      ' grupo is filed under OCIO, so AFICIÓN matches no row.
                      f.ComboBox3.SelectedIndex = f.ComboBox3.Items.IndexOf("AFICIÓN")
                      Assert.False(f.Button2.Enabled)
                      Assert.False(f.Button1.Enabled)
                      g = New Guion().Mensaje().Iniciar()
                      Clic(f.DataGrid6)
                      g.Verificar()
                      Assert.Equal({"No existen Cuentas de Noticias registradas."}, g.Mensajes)
                  End Sub)
    End Sub

    <Fact>
    Public Sub TrasBorrarCadaFilaLaTablaSigueRespondiendo()
        NuevaBase()
        ' Each row gets its own "?", so the date is passed twice.
        Sql("INSERT INTO Webs (Nombre_Cuenta, ID_Usuario, Fecha) VALUES ('banco', 'id-banco', ?), ('tienda', 'id-tienda', ?)", CStr(Now), CStr(Now))
        EnVentana(Sub()
                      Dim f As Form1 = Principal()
                      ' GetCellBounds(1, 0) is the second row's first cell (tienda). The click
                      ' lands 5 pixels inside it so the hit test picks that row.
                      Dim ultima As Rectangle = f.DataGrid1.GetCellBounds(1, 0)
                      Clic(f.DataGrid1, ultima.X + 5, ultima.Y + 5)
                      Assert.True(f.DataGrid1.IsSelected(1))
                      ' Borrar acts on the selected row: Button7 asks, Yes confirms, and Button4
                      ' closes the dialog, which leaves banco alone.
                      Dim g = New Guion().Paso(Sub(d) Pulsar(d, "Button7")).Mensaje(DialogResult.Yes).Paso(Sub(d) Pulsar(d, "Button4")).Iniciar()
                      Registro(f, 0, "b")
                      g.Verificar()
                      Assert.Equal({"banco"}, Nombres(f, f.DataGrid1))
                      ' A click with no point given selects row 0, the only row left.
                      Clic(f.DataGrid1)
                      Assert.True(f.DataGrid1.IsSelected(0))
                      ' The Delete key in the grid removes nothing; only Registro's Borrar
                      ' deletes.
                      Tecla(f, Keys.Delete)
                      Assert.Equal({"banco"}, Nombres(f, f.DataGrid1))
                      f.Button4.PerformClick()
                      Assert.Equal("id-banco", Clipboard.GetText())
                      Dim abierta As String = Nothing
                      ' Modificar opens on banco, the row that remains, with its name in TextBox4.
                      g = New Guion().Paso(Sub(d)
                                               abierta = Control(d, "TextBox4").Text
                                               Pulsar(d, "Button4")
                                           End Sub).Iniciar()
                      Registro(f, 0, "m")
                      g.Verificar()
                      Assert.Equal("banco", abierta)
                      ' With the last row gone too, keys in the grid do nothing and a click tells it is empty.
                      g = New Guion().Paso(Sub(d) Pulsar(d, "Button7")).Mensaje(DialogResult.Yes).Paso(Sub(d) Pulsar(d, "Button4")).Iniciar()
                      Registro(f, 0, "b")
                      g.Verificar()
                      ' Nothing is asserted here: the loop passes as long as none of these keys
                      ' throws on the empty grid.
                      For Each k As Keys In {Keys.Escape, Keys.Right, Keys.Down, Keys.Tab, Keys.End, Keys.A}
                          Tecla(f, k)
                      Next
                      g = New Guion().Mensaje().Iniciar()
                      Clic(f.DataGrid1)
                      g.Verificar()
                      Assert.Equal({"No existen Cuentas Web registradas."}, g.Mensajes)
                  End Sub)
    End Sub

    <Fact>
    Public Sub CadaComboMuestraSoloSuCategoria()
        NuevaBase()
        ' Each table that has a category combo gets two rows in different categories. CHAT and
        ' Programas have no combo.
        Sql("INSERT INTO Webs (Nombre_Cuenta, Tipo) VALUES ('w1', 'EMPLEO'), ('w2', 'OCIO')")
        Sql("INSERT INTO correoe (Nombre_Cuenta, Uso) VALUES ('e1', 'TRABAJO'), ('e2', 'OTROS')")
        Sql("INSERT INTO listas (Nombre_elista, Tipo) VALUES ('l1', 'HOSTING'), ('l2', 'OCIO')")
        Sql("INSERT INTO FTP (Nombre_Cuenta, Tema) VALUES ('f1', 'JUEGOS'), ('f2', 'OTROS')")
        Sql("INSERT INTO Noticias (Nombre_cuenta, Tema) VALUES ('n1', 'POLÍTICA'), ('n2', 'OCIO')")
        EnVentana(Sub()
                      Dim f As Form1 = Principal()
                      ' Each tuple holds the combo, its grid, the category to pick and the one
                      ' name that category must leave.
                      For Each combo In {(f.ComboBox1, f.DataGrid1, "EMPLEO", "w1"), (f.ComboBox2, f.DataGrid3, "TRABAJO", "e1"),
                                         (f.ComboBox4, f.DataGrid5, "HOSTING", "l1"), (f.ComboBox5, f.DataGrid7, "JUEGOS", "f1"),
                                         (f.ComboBox3, f.DataGrid6, "POLÍTICA", "n1")}
                          combo.Item1.SelectedIndex = combo.Item1.Items.IndexOf(combo.Item3)
                          Assert.Equal({combo.Item4}, Nombres(f, combo.Item2))
                          ' Index 0 brings both rows back.
                          combo.Item1.SelectedIndex = 0
                          Assert.Equal(2, Nombres(f, combo.Item2).Count)
                      Next
                  End Sub)
    End Sub

    <Fact>
    Public Sub RefrescarVuelveALeerLasSieteTablas()
        NuevaBase()
        EnVentana(Sub()
                      Dim f As Form1 = Principal()
                      ' The rows are added after the window has loaded, so only the refresh in
                      ' MenuItem12 can bring them into the grids.
                      UnaFilaEnCadaTabla()
                      f.MenuItem12.PerformClick()
                      For Each grid In {f.DataGrid1, f.DataGrid2, f.DataGrid3, f.DataGrid4, f.DataGrid5, f.DataGrid6, f.DataGrid7}
                          Assert.Equal(1, Nombres(f, grid).Count)
                      Next
                  End Sub)
    End Sub

    <Fact>
    Public Sub AcercaDeMuestraElPrograma()
        NuevaBase()
        EnVentana(Sub()
                      Dim f As Form1 = Principal()
                      Dim ruta As String = Nothing
                      Dim g = New Guion().Paso(Sub(d)
                                                   ' Label5 of the About box shows the running
                                                   ' program's path.
                                                   ruta = Control(d, "Label5").Text
                                                   Pulsar(d, "Button1")
                                               End Sub).Iniciar()
                      f.MenuItem13.PerformClick()
                      g.Verificar()
                      Assert.Equal(Application.ExecutablePath, ruta)
                      Assert.Empty(g.Sobrantes)
                  End Sub)
    End Sub

    ''' <summary>
    ''' The manual's path is taken from the running AgendaSecreta.exe, so the program itself is
    ''' started, F1 is pressed on its window, and an xdg-open of the test's notes what it is given.
    ''' </summary>
    <Fact>
    Public Sub FuncionamientoAbreElManualJuntoAlPrograma()
        ' NuevaBase returns the folder that holds the base. The program runs there, and the fake
        ' opener and its output file live there too.
        Dim carpeta As String = NuevaBase()
        Dim programa As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "AgendaSecreta.exe")
        Dim abierta As String = Path.Combine(carpeta, "abierta.txt")
        ' The script saves its first argument, the page Visible hands to xdg-open, into
        ' abierta.txt.
        File.WriteAllText(Path.Combine(carpeta, "xdg-open"), "#!/bin/sh" & vbLf & "echo ""$1"" > """ & abierta & """" & vbLf)
        Process.Start("chmod", "+x """ & Path.Combine(carpeta, "xdg-open") & """").WaitForExit()
        ' UseShellExecute must be False for the EnvironmentVariables set below to reach the new
        ' process.
        Dim inicio As New ProcessStartInfo("mono", """" & programa & """") With {.UseShellExecute = False, .WorkingDirectory = carpeta}
        ' The test's folder goes first on PATH, so the program's xdg-open finds this script before
        ' any system one.
        inicio.EnvironmentVariables("PATH") = carpeta & ":" & Environment.GetEnvironmentVariable("PATH")
        Using agenda As Process = Process.Start(inicio)
            Try
                ' Up to 40 tries, half a second apart, gives the program about 20 seconds to show
                ' its window and answer F1.
                For intento As Integer = 1 To 40
                    Threading.Thread.Sleep(500)
                    If Not File.Exists(abierta) Then
                        ' xdotool finds the window by its title, clicks at 480,30 to give it
                        ' focus, then presses F1. It repeats only while nothing has been written,
                        ' because the window may not exist yet.
                        Process.Start("xdotool", "search --name ""Agenda Secreta"" mousemove --window %1 480 30 click 1 key F1").WaitForExit()
                    End If
                    ' The file is created by the shell redirect before echo writes into it, so an
                    ' empty file does not count yet.
                    If File.Exists(abierta) AndAlso File.ReadAllText(abierta).Trim() <> "" Then Exit For
                Next
                Dim pagina As String = File.ReadAllText(abierta).Trim()
                ' The manual is expected as index.html in the program's own folder, not in the
                ' working folder.
                Assert.Equal(Path.Combine(Path.GetDirectoryName(programa), "index.html"), pagina)
                Assert.True(File.Exists(pagina))
            Finally
                ' The program is killed in Finally, so it never outlives a failed assertion.
                agenda.Kill()
            End Try
        End Using
    End Sub

    ''' <summary>Minimizing needs a window manager: one runs for this test alone.</summary>
    <Fact>
    Public Sub LaBandejaOcultaRestauraInformaYCierra()
        NuevaBase()
        Dim gestor As Process = Process.Start(New ProcessStartInfo("openbox") With {.UseShellExecute = False, .RedirectStandardError = True})
        ' This gives openbox time to take over the display before the form is shown.
        Threading.Thread.Sleep(1500)
        Try
            EnVentana(Sub()
                          Dim f As Form1 = Principal()
                          ' ContextMenu1 is a private field of Form1, read through reflection; it
                          ' is the tray icon's menu.
                          Dim menu As ContextMenu = CType(GetType(Form1).GetField("ContextMenu1", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f), ContextMenu)
                          ' Minimizing hides the form, which leaves only the tray icon.
                          f.WindowState = FormWindowState.Minimized
                          Esperar(Function() Not f.Visible)
                          Assert.False(f.Visible)
                          ' Item 0 restores the window; Esperar gives the window manager time to
                          ' apply it.
                          menu.MenuItems(0).PerformClick()
                          Esperar(Function() f.Visible AndAlso f.WindowState = FormWindowState.Normal)
                          Assert.True(f.Visible)
                          Assert.Equal(FormWindowState.Normal, f.WindowState)
                          Dim g = New Guion().Mensaje().Iniciar()
                          ' Item 2 shows a single message box with the version text.
                          menu.MenuItems(2).PerformClick()
                          g.Verificar()
                          Assert.StartsWith("AgendaSecreta Version:", Assert.Single(g.Mensajes))
                          ' False means the clipboard does not keep the text once the program
                          ' exits. This lets the next step show that closing empties it.
                          Clipboard.SetDataObject("secreto", False)
                          ' Item 4 closes the window and clears the clipboard.
                          menu.MenuItems(4).PerformClick()
                          Assert.False(f.Visible)
                          Assert.Equal("", Clipboard.GetText())
                      End Sub)
        Finally
            ' The window manager is killed whatever the result, so the next test runs without it.
            gestor.Kill()
        End Try
    End Sub

    ''' <summary>Lets the window manager answer, for two seconds at most.</summary>
    Private Shared Sub Esperar(ByVal hecho As Func(Of Boolean))
        ' 100 rounds of 20 ms make the two seconds. DoEvents lets the form handle the window
        ' manager's messages between checks.
        For i As Integer = 1 To 100
            If hecho() Then Exit For
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Next
    End Sub

End Class
