Imports System.Collections.Generic
Imports System.IO
Imports System.Reflection
Imports System.Threading
Imports Mono.Data.Sqlite

' Forms, the clipboard and the current directory are shared: one test at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>What every test needs: its own AS.mdb in a fresh folder, and a thread for the forms.</summary>
Friend Module Prueba

    ''' <summary>Makes AS.mdb from AS.sql in a new temporary folder and makes that the current directory.</summary>
    Friend Function NuevaBase() As String
        Dim carpeta As String = Path.Combine(Path.GetTempPath(), "AgendaSecreta-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(carpeta)
        Dim esquema As String = File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "AS.sql"))
        Using con As New SqliteConnection("Data Source=" & Path.Combine(carpeta, "AS.mdb"))
            con.Open()
            Using cmd As New SqliteCommand(esquema, con)
                cmd.ExecuteNonQuery()
            End Using
        End Using
        Environment.CurrentDirectory = carpeta
        Return carpeta
    End Function

    ''' <summary>Runs SQL on the current AS.mdb, binding the values to its "?" in order.</summary>
    Friend Sub Sql(ByVal texto As String, ByVal ParamArray valores() As Object)
        Using con As New SqliteConnection("Data Source=AS.mdb")
            con.Open()
            Using cmd As New SqliteCommand(texto, con)
                For Each v As Object In valores
                    cmd.Parameters.Add(New SqliteParameter With {.Value = v})
                Next
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ''' <summary>The rows of a query on the current AS.mdb.</summary>
    Friend Function Filas(ByVal texto As String, ByVal ParamArray valores() As Object) As DataRowCollection
        Using con As New SqliteConnection("Data Source=AS.mdb")
            Dim cmd As New SqliteCommand(texto, con)
            For Each v As Object In valores
                cmd.Parameters.Add(New SqliteParameter With {.Value = v})
            Next
            Dim tabla As New DataTable
            Call New SqliteDataAdapter(cmd).Fill(tabla)
            Return tabla.Rows
        End Using
    End Function

    ''' <summary>Runs the test body on a thread of its own, as a program's main thread, and hands back its failure.</summary>
    Friend Sub EnVentana(ByVal cuerpo As Action)
        Dim fallo As Exception = Nothing
        Dim hilo As New Thread(Sub()
                                   Try
                                       cuerpo()
                                   Catch ex As Exception
                                       fallo = ex
                                   Finally
                                       For Each f As Form In New List(Of Form)(Application.OpenForms.Cast(Of Form)())
                                           f.Dispose()
                                       Next
                                   End Try
                               End Sub)
        hilo.SetApartmentState(ApartmentState.STA)
        hilo.Start()
        hilo.Join()
        If fallo IsNot Nothing Then Throw New Exception(fallo.Message, fallo)
    End Sub

    ''' <summary>The main window, made and shown as the program does.</summary>
    Friend Function Principal() As AgendaSecreta.Form1
        Dim f As New AgendaSecreta.Form1
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>Opens the tab's dialog from the Registro menu ("a", "m", "p" or "b") on the tab's first row.</summary>
    Friend Sub Registro(ByVal f As AgendaSecreta.Form1, ByVal pestaña As Integer, ByVal modo As String)
        f.TabControl1.SelectedIndex = pestaña
        Application.DoEvents()
        Select Case modo
            Case "a" : f.MenuItem2.PerformClick()
            Case "m" : f.MenuItem3.PerformClick()
            Case "p" : f.MenuItem4.PerformClick()
            Case "b" : f.MenuItem11.PerformClick()
        End Select
    End Sub

    ''' <summary>The keys (column 0) of the rows a grid of the main window shows.</summary>
    Friend Function Nombres(ByVal f As Form, ByVal grid As DataGrid) As List(Of String)
        Dim lista As New List(Of String)
        For i As Integer = 0 To f.BindingContext(grid.DataSource, grid.DataMember).Count - 1
            lista.Add(CStr(grid(i, 0)))
        Next
        Return lista
    End Function

    ''' <summary>A mouse button let go on the grid, or a double click, as the user makes them.</summary>
    Friend Sub Raton(ByVal grid As DataGrid, ByVal evento As String, ByVal args As EventArgs)
        GetType(Control).GetMethod(evento, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(grid, {args})
    End Sub

    ''' <summary>A click at that point of the grid, as Mono gets it: the grid takes the focus, then the button goes down and up.</summary>
    Friend Sub Clic(ByVal grid As DataGrid, Optional ByVal x As Integer = 100, Optional ByVal y As Integer = 40)
        Dim boton As New MouseEventArgs(MouseButtons.Left, 1, x, y, 0)
        grid.Select()
        Raton(grid, "OnMouseDown", boton)
        Raton(grid, "OnMouseUp", boton)
    End Sub

    ''' <summary>
    ''' A key pressed where the focus is, handed on as Mono's message loop does: first to be preprocessed, then to the
    ''' control. A key that types a character (Return types vbCr) sends it next, then the key's release.
    ''' </summary>
    Friend Sub Tecla(ByVal f As Form, ByVal tecla As Keys, Optional ByVal caracter As Char = Nothing)
        Dim activo As Control = f.ActiveControl
        Dim mensajes As New List(Of Message) From {Message.Create(activo.Handle, &H100, New IntPtr(tecla), IntPtr.Zero)}
        If caracter <> Nothing Then
            mensajes.Add(Message.Create(activo.Handle, &H102, New IntPtr(AscW(caracter)), IntPtr.Zero))
            mensajes.Add(Message.Create(activo.Handle, &H101, New IntPtr(tecla), IntPtr.Zero))
        End If
        For Each mensaje As Message In mensajes
            If activo.PreProcessControlMessage(mensaje) <> PreProcessControlState.MessageProcessed Then
                GetType(Control).GetMethod("WndProc", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(activo, {mensaje})
            End If
        Next
    End Sub

    ''' <summary>The control of that name anywhere on the form.</summary>
    Friend Function Control(ByVal f As Form, ByVal nombre As String) As Control
        Dim hallados() As Control = f.Controls.Find(nombre, True)
        If hallados.Length = 0 Then Throw New Exception(f.Name & " has no " & nombre)
        Return hallados(0)
    End Function

    ''' <summary>Types a text into the control of that name.</summary>
    Friend Sub Escribir(ByVal f As Form, ByVal nombre As String, ByVal texto As String)
        Control(f, nombre).Text = texto
    End Sub

    ''' <summary>Clicks the button of that name.</summary>
    Friend Sub Pulsar(ByVal f As Form, ByVal nombre As String)
        CType(Control(f, nombre), Button).PerformClick()
    End Sub

    ''' <summary>Clicks a check box or radio button as a user would: it toggles and raises Click.</summary>
    Friend Sub Marcar(ByVal f As Form, ByVal nombre As String)
        GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(Control(f, nombre), {EventArgs.Empty})
    End Sub

    ''' <summary>The text of a message box, or the caption of any other form.</summary>
    Friend Function Texto(ByVal f As Form) As String
        Dim campo As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
        Return If(campo Is Nothing, f.Text, CStr(campo.GetValue(f)))
    End Function
End Module

''' <summary>
''' Drives modal dialogs as a user would. Each step runs on the newest visible form but the main
''' window, once the one
''' before it has had its turn; a step that opens a dialog or message box goes on when it closes,
''' while the next steps act on what it opened. Anything still open after the last step is closed,
''' and its text kept in Sobrantes.
''' </summary>
Friend Class Guion
    Private ReadOnly pasos As New Queue(Of Action(Of Form))
    Private WithEvents reloj As New System.Windows.Forms.Timer With {.Interval = 100}
    Private ultimo As Form
    Private espera As Integer
    Private fallo As Exception
    Private ReadOnly inicio As DateTime = DateTime.Now
    Private ReadOnly previas As New HashSet(Of Form)
    ''' <summary>The texts of the message boxes the steps closed with Aceptar, in order.</summary>
    Friend ReadOnly Mensajes As New List(Of String)
    Friend ReadOnly Sobrantes As New List(Of String)

    Friend Sub New()
        For Each f As Form In Application.OpenForms
            previas.Add(f)
        Next
    End Sub

    Friend Function Paso(ByVal accion As Action(Of Form)) As Guion
        pasos.Enqueue(accion)
        Return Me
    End Function

    ''' <summary>A step that closes the message box on top with the answer given, keeping its text.</summary>
    Friend Function Mensaje(Optional ByVal respuesta As DialogResult = DialogResult.OK) As Guion
        Return Paso(Sub(f)
                        Mensajes.Add(Texto(f))
                        f.DialogResult = respuesta
                    End Sub)
    End Function

    ''' <summary>Starts the steps; call it before the call that shows the first dialog.</summary>
    Friend Function Iniciar() As Guion
        reloj.Start()
        Return Me
    End Function

    Private Function Arriba() As Form
        Dim tope As Form = Nothing
        For Each f As Form In Application.OpenForms
            If f.Visible AndAlso Not previas.Contains(f) AndAlso Not TypeOf f Is AgendaSecreta.Form1 Then tope = f
        Next
        Return tope
    End Function

    Private Sub reloj_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles reloj.Tick
        Dim f As Form = Arriba()
        If fallo IsNot Nothing OrElse pasos.Count = 0 OrElse (DateTime.Now - inicio).TotalSeconds > 60 Then
            If f IsNot Nothing Then
                Sobrantes.Add(Texto(f))
                f.Close()
            Else
                reloj.Stop()
            End If
            Return
        End If
        If f Is Nothing Then Return
        ' A form gets a moment to settle after it appears, and after each step.
        If f IsNot ultimo Then
            ultimo = f
            espera = 2
        End If
        If espera > 0 Then
            espera -= 1
            Return
        End If
        espera = 1
        ' Posted rather than run here: a step that opens a modal dialog blocks until it closes, and
        ' the timer does not tick again while its own handler runs.
        Dim accion As Action(Of Form) = pasos.Dequeue()
        f.BeginInvoke(New MethodInvoker(Sub()
                                            Try
                                                accion(f)
                                            Catch ex As Exception
                                                fallo = ex
                                            End Try
                                        End Sub))
    End Sub

    ''' <summary>Fails when a step failed or steps were left undone.</summary>
    Friend Sub Verificar()
        reloj.Stop()
        If fallo IsNot Nothing Then Throw New Exception("A step failed: " & fallo.Message, fallo)
        If pasos.Count > 0 Then Throw New Exception(pasos.Count & " steps left undone; open: " & String.Join(" | ", Sobrantes))
    End Sub
End Class
