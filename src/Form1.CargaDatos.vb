' A tray-resident form that shows seven tables of the AS.mdb Access database, read through the Jet
' OLE DB provider, in read-only grids. On Load, one shared connection is handed to the carga_
' loaders in turn. Each loader fills a fresh DataSet with one table and passes its
' DefaultViewManager to enlaza, which rebinds one grid. ProcessCmdKey runs keys the form leaves
' unhandled through tecla_en_lista, which decides which of them a grid never receives. Minimizing
' hides the form, the NotifyIcon menu built in Load stays as its way back, and Closing takes that
' icon down.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private WithEvents btnSalir As New System.Windows.Forms.MenuItem
    Private WithEvents NotifyIcon1 As New System.Windows.Forms.NotifyIcon
    ''' <summary>
    ''' Tray menu, filled once in Load and given to NotifyIcon1; Closing drops it along with the
    ''' icon.
    ''' </summary>
    Dim ContextMenu1 As New System.Windows.Forms.ContextMenu

#Region " Código generado por el Diseñador de Windows Forms "

    ''' <summary>
    ''' Hiding a minimized form also takes it off the taskbar, so only the tray icon's menu still
    ''' reaches it.
    ''' </summary>
    Private Sub Form1_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        If WindowState = FormWindowState.Minimized Then
            Visible = False
        End If
    End Sub
    Private Sub Form1_Closing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' Passing False for copy means the empty string is not kept on the clipboard once the
        ' process ends.
        Clipboard.SetDataObject(String.Empty, False)
        ' The icon is hidden before the reference is dropped, so it leaves the notification area
        ' together with the form.
        Me.NotifyIcon1.Visible = False
        Me.NotifyIcon1 = Nothing
        ContextMenu1 = Nothing
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        boton_pulsado = 0
        MenuItem6.Visible = False

        Dim mnuTmp As System.Windows.Forms.MenuItem
        'Se redefine el icono en la barra de tareas:
        objConexion = New System.Data.OleDb.OleDbConnection("PROVIDER=MICROSOFT.JET.OLEDB.4.0;DATA SOURCE=AS.mdb")
        ' None of these loaders opens the connection. Each adapter's Fill opens it and closes it
        ' again because it found it closed. The Close below ends the connection if it was left
        ' open. Each loader writes only its own grid, so their order decides nothing on screen.
        carga_webs(objConexion)
        carga_chats(objConexion)
        carga_correo(objConexion)
        carga_listas(objConexion)
        carga_programas(objConexion)
        carga_ftp(objConexion)
        carga_noticias(objConexion)
        objConexion.Close()

        ' DefaultItem shows Restaurar in bold as the menu's main entry.
        mnuTmp = New System.Windows.Forms.MenuItem("&Restaurar", AddressOf Restaurar_Click)
        mnuTmp.DefaultItem = True
        ContextMenu1.MenuItems.Add(mnuTmp)
        ' A caption of "-" gives a separator line rather than a clickable item.
        ContextMenu1.MenuItems.Add("-")
        ContextMenu1.MenuItems.Add("&Acerca de...", AddressOf AcercaDe_Click)
        ContextMenu1.MenuItems.Add("-")
        ContextMenu1.MenuItems.Add("&Salir", AddressOf Salir_Click)
        With Me.NotifyIcon1
            .Icon = Me.Icon
            .ContextMenu = ContextMenu1
            .Text = Application.ProductName
            .Visible = True
        End With
    End Sub
    ''' <summary>
    ''' Loads the same seven tables as the carga_ methods, each into its own DataSet, but through a
    ''' connection of its own. It also takes every column of Webs, where carga_webs takes four.
    ''' </summary>
    Private Sub CargarDatos()
        Dim objConexion1 As System.Data.OleDb.OleDbConnection




        Dim objAdaptador1 As System.Data.OleDb.OleDbDataAdapter
        Dim objAdaptador2 As System.Data.OleDb.OleDbDataAdapter
        Dim objAdaptador3 As System.Data.OleDb.OleDbDataAdapter
        Dim objAdaptador4 As System.Data.OleDb.OleDbDataAdapter
        Dim objAdaptador5 As System.Data.OleDb.OleDbDataAdapter
        Dim objAdaptador6 As System.Data.OleDb.OleDbDataAdapter
        Dim objAdaptador7 As System.Data.OleDb.OleDbDataAdapter

        objConexion1 = New System.Data.OleDb.OleDbConnection("PROVIDER=MICROSOFT.JET.OLEDB.4.0;DATA SOURCE=AS.mdb")

        objAdaptador1 = New OleDb.OleDbDataAdapter("Select * From Webs", objConexion1)
        objAdaptador2 = New OleDb.OleDbDataAdapter("Select * From CHAT", objConexion1)
        objAdaptador3 = New OleDb.OleDbDataAdapter("Select * From correoe", objConexion1)
        objAdaptador4 = New OleDb.OleDbDataAdapter("Select * From Programas", objConexion1)
        objAdaptador5 = New OleDb.OleDbDataAdapter("Select * From listas", objConexion1)
        objAdaptador6 = New OleDb.OleDbDataAdapter("Select * From FTP", objConexion1)
        objAdaptador7 = New OleDb.OleDbDataAdapter("Select * From Noticias", objConexion1)

        Dim objData1 As New DataSet
        Dim objData2 As New DataSet
        Dim objData3 As New DataSet
        Dim objData4 As New DataSet
        Dim objData5 As New DataSet
        Dim objData6 As New DataSet
        Dim objData7 As New DataSet

        objAdaptador1.Fill(objData1, "Webs")
        objAdaptador2.Fill(objData2, "CHAT")
        objAdaptador3.Fill(objData3, "correoe")
        objAdaptador4.Fill(objData4, "Programas")
        objAdaptador5.Fill(objData5, "listas")
        objAdaptador6.Fill(objData6, "FTP")
        objAdaptador7.Fill(objData7, "Noticias")

        enlaza(Me.DataGrid1, objData1.DefaultViewManager, "Webs")

        enlaza(Me.DataGrid2, objData2.DefaultViewManager, "Chat")

        enlaza(Me.DataGrid3, objData3.DefaultViewManager, "correoe")

        enlaza(Me.DataGrid4, objData4.DefaultViewManager, "Programas")

        enlaza(Me.DataGrid5, objData5.DefaultViewManager, "Listas")

        ' FTP goes to DataGrid7 and Noticias to DataGrid6, crossing the numbering exactly as
        ' carga_ftp and carga_noticias do.
        enlaza(Me.DataGrid7, objData6.DefaultViewManager, "FTP")

        enlaza(Me.DataGrid6, objData7.DefaultViewManager, "Noticias")

        ' Tables.Clear runs first, so the Clear after it finds no tables left in the set and
        ' deletes no rows. Swapping the two lines would empty the tables the grids were just bound
        ' to.
        objData1.Tables.Clear()
        objData1.Clear()

        objData2.Tables.Clear()
        objData2.Clear()

        objData3.Tables.Clear()
        objData3.Clear()

        objData4.Tables.Clear()
        objData4.Clear()

        objData5.Tables.Clear()
        objData5.Clear()

        objData6.Tables.Clear()
        objData6.Clear()

        objData7.Tables.Clear()
        objData7.Clear()

        ' Fill has already closed this connection after each query, so this Close only covers the
        ' case where it was still open.
        objConexion1.Close()


    End Sub


    Private Sub carga_webs(ByVal objConexion As System.Data.OleDb.OleDbConnection)
        Dim objAdaptador1 As System.Data.OleDb.OleDbDataAdapter

        ' Only these four named columns reach DataGrid1; every other loader selects all columns.
        objAdaptador1 = New OleDb.OleDbDataAdapter("Select Nombre_Cuenta, Nombre_Web,Tipo, Fecha From Webs", objConexion)

        Dim objData1 As New DataSet

        ' Fill names the new table "Webs" in the set, and the member string given to enlaza is
        ' what the binding looks up.
        objAdaptador1.Fill(objData1, "Webs")

        enlaza(Me.DataGrid1, objData1.DefaultViewManager, "Webs")

        ' Same order as in CargarDatos: with the tables detached first, Clear removes no rows from
        ' the table DataGrid1 still shows.
        objData1.Tables.Clear()
        objData1.Clear()



    End Sub
    Private Sub carga_chats(ByVal objConexion As System.Data.OleDb.OleDbConnection)
        Dim objAdaptador1 As System.Data.OleDb.OleDbDataAdapter

        objAdaptador1 = New OleDb.OleDbDataAdapter("Select * From CHAT", objConexion)

        Dim objData2 As New DataSet

        objAdaptador1.Fill(objData2, "CHAT")

        ' "CHAT" matches the name Fill gave the table, whereas CargarDatos passes "Chat".
        enlaza(Me.DataGrid2, objData2.DefaultViewManager, "CHAT")

        objData2.Tables.Clear()
        objData2.Clear()


    End Sub
    Private Sub carga_correo(ByVal objConexion As System.Data.OleDb.OleDbConnection)
        Dim objAdaptador1 As System.Data.OleDb.OleDbDataAdapter

        objAdaptador1 = New OleDb.OleDbDataAdapter("Select * From correoe", objConexion)

        Dim objData3 As New DataSet

        objAdaptador1.Fill(objData3, "correoe")

        enlaza(Me.DataGrid3, objData3.DefaultViewManager, "correoe")

        objData3.Tables.Clear()
        objData3.Clear()


    End Sub
    Private Sub carga_programas(ByVal objConexion As System.Data.OleDb.OleDbConnection)
        Dim objAdaptador1 As System.Data.OleDb.OleDbDataAdapter

        objAdaptador1 = New OleDb.OleDbDataAdapter("Select * From Programas", objConexion)

        Dim objData4 As New DataSet

        objAdaptador1.Fill(objData4, "Programas")

        enlaza(Me.DataGrid4, objData4.DefaultViewManager, "Programas")

        objData4.Tables.Clear()
        objData4.Clear()

    End Sub
    Private Sub carga_listas(ByVal objConexion As System.Data.OleDb.OleDbConnection)
        Dim objAdaptador1 As System.Data.OleDb.OleDbDataAdapter

        objAdaptador1 = New OleDb.OleDbDataAdapter("Select * From listas", objConexion)

        Dim objData5 As New DataSet

        objAdaptador1.Fill(objData5, "listas")

        ' The member "listas" is the same name Fill used one line earlier.
        enlaza(Me.DataGrid5, objData5.DefaultViewManager, "listas")

        objData5.Tables.Clear()
        objData5.Clear()

    End Sub
    Private Sub carga_ftp(ByVal objConexion As System.Data.OleDb.OleDbConnection)
        Dim objAdaptador1 As System.Data.OleDb.OleDbDataAdapter

        objAdaptador1 = New OleDb.OleDbDataAdapter("Select * From FTP", objConexion)

        Dim objData6 As New DataSet

        objAdaptador1.Fill(objData6, "FTP")

        enlaza(Me.DataGrid7, objData6.DefaultViewManager, "FTP")

        objData6.Tables.Clear()
        objData6.Clear()

    End Sub
    Private Sub carga_noticias(ByVal objConexion As System.Data.OleDb.OleDbConnection)
        Dim objAdaptador1 As System.Data.OleDb.OleDbDataAdapter

        objAdaptador1 = New OleDb.OleDbDataAdapter("Select * From Noticias", objConexion)

        Dim objData7 As New DataSet

        objAdaptador1.Fill(objData7, "Noticias")

        enlaza(Me.DataGrid6, objData7.DefaultViewManager, "Noticias")

        objData7.Tables.Clear()
        objData7.Clear()

    End Sub

    ''' <summary>
    ''' Binds a grid to a table as SetDataBinding does, with two steps that Mono's DataGrid needs:
    ''' it keeps the rows that Select marked across a rebind and later clears them by number, so
    ''' they are unmarked while those rows still stand; and an empty grid that takes the focus
    ''' edits its row 0 unless its list takes no new rows, which these read-only lists don't.
    ''' </summary>
    Friend Shared Sub enlaza(ByVal grid As DataGrid, ByVal origen As Object, ByVal tabla As String)
        ' On the first bind the grid has no source, so there are no old marks to undo. Later, rows
        ' are counted through the old binding's manager, before SetDataBinding replaces that list.
        If Not grid.DataSource Is Nothing Then
            For fila As Integer = 0 To grid.BindingContext(grid.DataSource, grid.DataMember).Count - 1
                If grid.IsSelected(fila) Then grid.UnSelect(fila)
            Next
        End If
        ' The manager is fetched from the grid's own BindingContext for the same source and
        ' member, so SetDataBinding reuses it with AllowNew already off. The casts rely on a
        ' DataViewManager member resolving to a DataView.
        CType(CType(grid.BindingContext(origen, tabla), CurrencyManager).List, DataView).AllowNew = False
        grid.SetDataBinding(origen, tabla)
    End Sub

    Protected Overrides Function ProcessCmdKey(ByRef msg As Message, ByVal keyData As Keys) As Boolean
        ' Menus, shortcuts and Tab are handled by the base first. Only a key it leaves unhandled
        ' reaches tecla_en_lista, and True from there swallows the key before the focused control
        ' sees it.
        Return MyBase.ProcessCmdKey(msg, keyData) OrElse tecla_en_lista(ActiveControl, keyData)
    End Function

    ''' <summary>
    ''' Whether a key that the menus and tabs leave alone is kept from the grid that has the focus.
    ''' Mono's DataGrid with no rows fails on most keys, moving to or editing a row that is not
    ''' there, so an empty grid gets none; and Delete, which Mono's grid does not refuse when it is
    ''' read-only, takes the marked rows out of its view.
    ''' </summary>
    Friend Shared Function tecla_en_lista(ByVal activo As Control, ByVal keyData As Keys) As Boolean
        ' A grid edits its current cell in a text box of its own, which then holds the focus.
        If TypeOf activo Is DataGridTextBox Then activo = activo.Parent
        ' Any focus that is neither a grid nor its edit box gives Nothing here, and then every key
        ' passes.
        Dim grid As DataGrid = TryCast(activo, DataGrid)
        ' keyData carries modifiers, so only a bare Delete matches: Shift+Delete is a different
        ' value and still reaches a read-only grid. Examples: a grid with 0 visible rows loses
        ' every key; a read-only grid with rows loses only Delete; an editable grid with rows
        ' loses none.
        Return Not grid Is Nothing AndAlso (grid.VisibleRowCount = 0 OrElse grid.ReadOnly AndAlso keyData = Keys.Delete)
    End Function

    ''' <summary>
    ''' InitializeComponent creates the designer's controls, including the grids. They stay empty
    ''' until Load runs the loaders.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()

        'Agregar cualquier inicialización después de la llamada a InitializeComponent()

    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components is released only on an explicit Dispose, not from the finalizer; the base
        ' always gets the call.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms

#End Region

End Class
