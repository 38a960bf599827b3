' This partial Form1 routes record actions on the active tab to a per-tab edit form, then reloads
' that tab's grid and restores selection and button state. Menu items, a menu handler and grid
' double-clicks all end in menuRegistro, where the tab index picks the grid, form, loader and
' saved-row field, and a mode letter decides whether the grid is reloaded and how selection is
' restored. Three menu items are shared by all tabs. Those items are switched on or off by the tab
' page Paint handlers through pinta_item and ReturnVisibleRows, and menuRegistro also switches
' them off when a delete empties a grid. The manual item opens an HTML page kept beside the
' executable through COM automation of Internet Explorer.
Imports System.Data.OleDb  'para la base de datos en ACCESS

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Código generado por el Diseñador de Windows Forms "

    ' MENU ABOUT

    Private Sub menuitem13_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem13.Click
        ' The about box is shown modally with this form as owner, and its title is set before it
        ' is displayed.
        Dim frm As New Form11
        frm.Text = "Acerca de este programa"
        frm.ShowDialog(Me)
    End Sub

    ' MENU MANUAL

    Private Sub menuitem14_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem14.Click

        Dim pos_ejecutable As Integer
        ' Declared as Object so that every Internet Explorer member used below is resolved at run
        ' time through COM, which needs Option Strict Off.
        Dim objIE As Object
        Dim ruta_manual As String


        ' The manual must sit in the same folder as the executable: the path is built from the
        ' executable's own full path, not from the current directory.
        ruta_manual = Application.ExecutablePath

        ' The executable must be named exactly AgendaSecreta.exe (the match is case-sensitive),
        ' and 17 is that name's length, so Remove cuts off only the file name and keeps the
        ' trailing separator; for example X:\dir\AgendaSecreta.exe becomes X:\dir\ and then
        ' X:\dir\index.html.
        pos_ejecutable = ruta_manual.LastIndexOf("AgendaSecreta.exe")
        ruta_manual = ruta_manual.Remove(pos_ejecutable, 17)
        ruta_manual = ruta_manual + "index.html"

        ' Creamos el Objeto InternetExplorer
        objIE = CreateObject("InternetExplorer.Application")

        ' Para poder modificar las características del InternetExplorer
        ' creado en memoria, necesitamos mostrarlo, por lo que 
        ' usaremos la propiedad Navigate(), que también nos servirá 
        ' para indicarle la página (URL) que se ha de visualizar
        With objIE
            ' CreateObject needs the InternetExplorer.Application class to be registered on the
            ' machine; the bars are set while the window is still hidden.
            .StatusBar = False
            .AddressBar = False
            .ToolBar = True
            .Navigate(ruta_manual)
            ' The window is made visible only after its bars are set and navigation has started,
            ' so it appears already configured.
            .Visible = True
        End With

        ' Hacemos visible el Objeto IE
    End Sub

#End Region

    ' Esta rutina activa el formulario en forma modal o no
    ' dependiendo de la variable "modo" que será "m" para
    ' modificar, o "p" para preguntar que es la consulta 
    ' que se efectuará en 
    Public Function menuRegistro(ByVal modo As String) As Object
        ' key carries the first-column value of the current row as text; in mode "a" no row is
        ' read and the Integer 0 is implicitly converted to "0".
        Dim key As String
        Dim indice As String
        ' The index becomes text while the Case labels are numbers, so each comparison converts it
        ' back to a number at run time; "0" matches Case 0, and an index of -1, with no tab
        ' selected, falls to Case Else.
        indice = Convert.ToString(TabControl1.SelectedIndex)
        ' The tab index picks the grid, the edit form, the reload routine and the saved row field:
        ' 0 DataGrid1/Form2/fila_webs, 1 DataGrid2/Form4/fila_chats, 2 DataGrid5/Form3/fila_listas,
        ' 3 DataGrid3/Form5/fila_correo, 4 DataGrid7/Form7/fila_ftp, 5 DataGrid6/Form8/fila_noticias,
        ' 6 DataGrid4/Form6/fila_programas. A new tab needs its own Case, or Case Else silently does
        ' nothing.
        Select Case indice
            Case 0
                ' The form is held as Object, so the call to its Form2(key, modo) method is bound
                ' at run time and needs Option Strict Off.
                Dim frm2 As Object = New Form2
                ' Only mode "a" skips reading a row; every other mode reads column 0 of the
                ' current row, so these modes rely on the grid having a current row.
                If modo <> "a" Then
                    key = Convert.ToString(DataGrid1.Item(DataGrid1.CurrentRowIndex, 0))
                Else
                    key = 0
                End If
                ' Key and mode are handed to the form's method; nothing is read back from the
                ' form, and the reload below starts only after this call returns.
                frm2.Form2(key, modo)
                ' Mode "p" only views the record, so the grid is left untouched; every other mode,
                ' "a" included, reloads it.
                If modo <> "p" Then
                    ' The loader is given the shared objConexion, which is closed right after the
                    ' reload, so it is not left open between actions; every Case keeps this
                    ' reload-then-close order.
                    carga_webs(objConexion)
                    objConexion.Close()
                    If modo = "m" Then
                        ' The reload rebinds the grid, so the row saved in fila_webs is selected
                        ' again.
                        ' The MouseUp handler is then called directly to recompute the menu state;
                        ' it gets a string as sender and Nothing as event arguments, so it must
                        ' not rely on either.
                        DataGrid1.CurrentRowIndex() = fila_webs
                        DataGrid1.Select(fila_webs)
                        DataGrid1_MouseUp("System.Windows.Forms.DataGrid", Nothing)
                    ElseIf modo = "b" Then
                        ' After a delete the reload makes the first row current again, and the field
                        ' follows it; the visible row count decides below whether anything is left
                        ' to change, view or delete.
                        fila_webs = DataGrid1.CurrentRowIndex
                        ' When the delete removed the last row, the action buttons get blue
                        ' regular text and are disabled, and the three shared menu items are
                        ' switched off; otherwise only the buttons are re-enabled and the menu
                        ' items keep their state.
                        If DataGrid1.VisibleRowCount < 1 Then
                            Me.Button4.ForeColor = System.Drawing.Color.Blue
                            Me.Button4.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                            Me.Button5.ForeColor = System.Drawing.Color.Blue
                            Me.Button5.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                            Me.Button6.ForeColor = System.Drawing.Color.Blue
                            Me.Button6.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                            Me.Button4.Enabled = False
                            Me.Button5.Enabled = False
                            Me.Button6.Enabled = False
                            Me.MenuItem3.Enabled = False
                            Me.MenuItem4.Enabled = False
                            Me.MenuItem11.Enabled = False
                        Else
                            Me.Button4.Enabled = True
                            Me.Button5.Enabled = True
                            Me.Button6.Enabled = True
                        End If
                    End If
                End If
            ' Same steps as Case 0, applied to DataGrid5, Form3, carga_listas and fila_listas.
            Case 2
                Dim frm3 As Object = New Form3
                If modo <> "a" Then
                    key = Convert.ToString(DataGrid5.Item(DataGrid5.CurrentRowIndex, 0))
                Else
                    key = 0
                End If
                frm3.Form3(key, modo)
                If modo <> "p" Then
                    carga_listas(objConexion)
                    objConexion.Close()
                    If modo = "m" Then
                        DataGrid5.CurrentRowIndex() = fila_listas
                        DataGrid5.Select(fila_listas)
                        DataGrid5_MouseUp("System.Windows.Forms.DataGrid", Nothing)
                    ElseIf modo = "b" Then
                        fila_listas = DataGrid5.CurrentRowIndex
                        ' The empty check uses the visible row count, as in every Case, so
                        ' reaching zero is what disables Button15, Button14, Button13 and the
                        ' shared items.
                        If DataGrid5.VisibleRowCount < 1 Then
                            Me.Button15.ForeColor = System.Drawing.Color.Blue
                            Me.Button15.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                            Me.Button14.ForeColor = System.Drawing.Color.Blue
                            Me.Button14.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                            Me.Button13.ForeColor = System.Drawing.Color.Blue
                            Me.Button13.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                            Me.Button15.Enabled = False
                            Me.Button14.Enabled = False
                            Me.Button13.Enabled = False
                            Me.MenuItem3.Enabled = False
                            Me.MenuItem4.Enabled = False
                            Me.MenuItem11.Enabled = False
                        Else
                            Me.Button15.Enabled = True
                            Me.Button14.Enabled = True
                            Me.Button13.Enabled = True
                        End If
                    End If
                End If
            ' Same steps as Case 0, applied to DataGrid2, Form4, carga_chats and fila_chats.
            Case 1
                Dim frm4 As Object = New Form4
                If modo <> "a" Then
                    key = Convert.ToString(DataGrid2.Item(DataGrid2.CurrentRowIndex, 0))
                Else
                    key = 0
                End If
                frm4.Form4(key, modo)
                If modo <> "p" Then
                    carga_chats(objConexion)
                    objConexion.Close()
                    If modo = "m" Then
                        DataGrid2.CurrentRowIndex() = fila_chats
                        DataGrid2.Select(fila_chats)
                        DataGrid2_MouseUp("System.Windows.Forms.DataGrid", Nothing)
                    ElseIf modo = "b" Then
                        fila_chats = DataGrid2.CurrentRowIndex
                        If DataGrid2.VisibleRowCount < 1 Then
                            Me.Button9.ForeColor = System.Drawing.Color.Blue
                            Me.Button9.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                            Me.Button8.ForeColor = System.Drawing.Color.Blue
                            Me.Button8.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                            Me.Button7.ForeColor = System.Drawing.Color.Blue
                            Me.Button7.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                            Me.Button9.Enabled = False
                            Me.Button8.Enabled = False
                            Me.Button7.Enabled = False
                            Me.MenuItem3.Enabled = False
                            Me.MenuItem4.Enabled = False
                            Me.MenuItem11.Enabled = False
                        Else
                            Me.Button9.Enabled = True
                            Me.Button8.Enabled = True
                            Me.Button7.Enabled = True
                        End If
                    End If
                End If
            ' Same steps as Case 0, applied to DataGrid3, Form5, carga_correo and fila_correo.
            Case 3
                Dim frm5 As Object = New Form5
                If modo <> "a" Then
                    key = Convert.ToString(DataGrid3.Item(DataGrid3.CurrentRowIndex, 0))
                Else
                    key = 0
                End If
                frm5.Form5(key, modo)
                If modo <> "p" Then
                    carga_correo(objConexion)
                    objConexion.Close()
                    If modo = "m" Then
                        DataGrid3.CurrentRowIndex() = fila_correo
                        DataGrid3.Select(fila_correo)
                        DataGrid3_MouseUp("System.Windows.Forms.DataGrid", Nothing)
                    ElseIf modo = "b" Then
                        fila_correo = DataGrid3.CurrentRowIndex
                        If DataGrid3.VisibleRowCount < 1 Then
                            Me.Button12.ForeColor = System.Drawing.Color.Blue
                            Me.Button12.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                            Me.Button11.ForeColor = System.Drawing.Color.Blue
                            Me.Button11.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                            Me.Button10.ForeColor = System.Drawing.Color.Blue
                            Me.Button10.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                            Me.Button12.Enabled = False
                            Me.Button11.Enabled = False
                            Me.Button10.Enabled = False
                            Me.MenuItem3.Enabled = False
                            Me.MenuItem4.Enabled = False
                            Me.MenuItem11.Enabled = False
                        Else
                            Me.Button12.Enabled = True
                            Me.Button11.Enabled = True
                            Me.Button10.Enabled = True
                        End If
                    End If
                End If
            ' Here the key is read before the form is created; the order does not matter because
            ' creating the form does not use the key.
            Case 6
                If modo <> "a" Then
                    key = Convert.ToString(DataGrid4.Item(DataGrid4.CurrentRowIndex, 0))
                Else
                    key = 0
                End If
                Dim frm6 As Object = New Form6
                frm6.Form6(key, modo)
                If modo <> "p" Then
                    carga_programas(objConexion)
                    objConexion.Close()
                    If modo = "m" Then
                        DataGrid4.CurrentRowIndex() = fila_programas
                        DataGrid4.Select(fila_programas)
                        DataGrid4_MouseUp("System.Windows.Forms.DataGrid", Nothing)
                    ElseIf modo = "b" Then
                        fila_programas = DataGrid4.CurrentRowIndex
                        ' This tab has four action buttons, Button3, Button16, Button17 and
                        ' Button18, and all four are disabled or re-enabled together.
                        If DataGrid4.VisibleRowCount < 1 Then
                            Me.Button3.ForeColor = System.Drawing.Color.Blue
                            Me.Button3.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                            Me.Button16.ForeColor = System.Drawing.Color.Blue
                            Me.Button16.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                            Me.Button17.ForeColor = System.Drawing.Color.Blue
                            Me.Button17.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                            Me.Button18.ForeColor = System.Drawing.Color.Blue
                            Me.Button18.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                            Me.Button3.Enabled = False
                            Me.Button16.Enabled = False
                            Me.Button17.Enabled = False
                            Me.Button18.Enabled = False
                            Me.MenuItem3.Enabled = False
                            Me.MenuItem4.Enabled = False
                            Me.MenuItem11.Enabled = False
                        Else
                            Me.Button3.Enabled = True
                            Me.Button16.Enabled = True
                            Me.Button17.Enabled = True
                            Me.Button18.Enabled = True
                        End If
                    End If
                End If
            ' Like Case 6, the key is read before the form is created, and the rest follows Case 0
            ' with DataGrid7, Form7, carga_ftp and fila_ftp.
            Case 4
                If modo <> "a" Then
                    key = Convert.ToString(DataGrid7.Item(DataGrid7.CurrentRowIndex, 0))
                Else
                    key = 0
                End If
                Dim frm7 As Object = New Form7
                frm7.Form7(key, modo)
                If modo <> "p" Then
                    carga_ftp(objConexion)
                    objConexion.Close()
                    If modo = "m" Then
                        DataGrid7.CurrentRowIndex() = fila_ftp
                        DataGrid7.Select(fila_ftp)
                        DataGrid7_MouseUp("System.Windows.Forms.DataGrid", Nothing)
                    ElseIf modo = "b" Then
                        fila_ftp = DataGrid7.CurrentRowIndex
                        ' Only two action buttons, Button20 and Button21, belong to this tab, so
                        ' only they are changed besides the shared menu items.
                        If DataGrid7.VisibleRowCount < 1 Then
                            Me.Button20.ForeColor = System.Drawing.Color.Blue
                            Me.Button20.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                            Me.Button21.ForeColor = System.Drawing.Color.Blue
                            Me.Button21.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                            Me.Button20.Enabled = False
                            Me.Button21.Enabled = False
                            Me.MenuItem3.Enabled = False
                            Me.MenuItem4.Enabled = False
                            Me.MenuItem11.Enabled = False
                        Else
                            Me.Button20.Enabled = True
                            Me.Button21.Enabled = True
                        End If
                    End If
                End If
            ' Same steps as Case 0, applied to DataGrid6, Form8, carga_noticias and fila_noticias.
            Case 5
                Dim frm8 As Object = New Form8
                If modo <> "a" Then
                    key = Convert.ToString(DataGrid6.Item(DataGrid6.CurrentRowIndex, 0))
                Else
                    key = 0
                End If
                frm8.Form8(key, modo)
                If modo <> "p" Then
                    carga_noticias(objConexion)
                    objConexion.Close()
                    If modo = "m" Then
                        DataGrid6.CurrentRowIndex() = fila_noticias
                        DataGrid6.Select(fila_noticias)
                        DataGrid6_MouseUp("System.Windows.Forms.DataGrid", Nothing)
                    ElseIf modo = "b" Then
                        fila_noticias = DataGrid6.CurrentRowIndex
                        ' As with the FTP tab, only two buttons, Button2 and Button1, are updated
                        ' here.
                        If DataGrid6.VisibleRowCount < 1 Then
                            Me.Button2.ForeColor = System.Drawing.Color.Blue
                            Me.Button2.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                            Me.Button1.ForeColor = System.Drawing.Color.Blue
                            Me.Button1.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                            Me.Button2.Enabled = False
                            Me.Button1.Enabled = False
                            Me.MenuItem3.Enabled = False
                            Me.MenuItem4.Enabled = False
                            Me.MenuItem11.Enabled = False
                        Else
                            Me.Button2.Enabled = True
                            Me.Button1.Enabled = True
                        End If
                    End If
                End If
            ' Any index without its own Case does nothing: no form is shown and no grid is
            ' reloaded.
            Case Else
        End Select
        ' Every path returns Nothing, so callers get no sign of whether a form was shown or what
        ' changed.
        Return Nothing
    End Function


    'rutina que fija las opciones de pegar, mandar e imprimir mediante 
    'los menús flotante 
    Private Sub pinta_item(ByVal activar As Boolean)
        ' A Select Case on a Boolean works as an if/else here; MenuItem3, MenuItem4 and MenuItem11
        ' are always switched together, and they are the same three items that menuRegistro
        ' disables when a delete empties a grid.
        Select Case activar
            Case True
                Me.MenuItem3.Enabled = True
                Me.MenuItem4.Enabled = True
                Me.MenuItem11.Enabled = True
            Case False
                Me.MenuItem3.Enabled = False
                Me.MenuItem4.Enabled = False
                Me.MenuItem11.Enabled = False
        End Select
    End Sub

    ''' <summary>
    ''' Each tab page's Paint re-checks the shared menu items against its own grid, so showing a
    ''' page, which repaints it, brings them in line with that page; because Paint can fire often,
    ''' the work done here stays small.
    ''' </summary>
    Private Sub TabPage1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles TabPage1.Paint

        If ReturnVisibleRows(Me.DataGrid1) = 0 Then
            pinta_item(False)
        Else
            pinta_item(True)
        End If
    End Sub


    Private Sub TabPage2_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles TabPage2.Paint

        ' The page-to-grid pairing here differs from the index pairing in menuRegistro: TabPage2
        ' checks DataGrid3, TabPage3 DataGrid5, TabPage4 DataGrid7, TabPage5 DataGrid2, TabPage6
        ' DataGrid4 and TabPage7 DataGrid6.
        If ReturnVisibleRows(Me.DataGrid3) = 0 Then
            pinta_item(False)
        Else
            pinta_item(True)
        End If

    End Sub


    Private Sub TabPage3_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles TabPage3.Paint

        If ReturnVisibleRows(Me.DataGrid5) = 0 Then
            pinta_item(False)
        Else
            pinta_item(True)
        End If

    End Sub


    Private Sub TabPage4_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles TabPage4.Paint

        If ReturnVisibleRows(Me.DataGrid7) = 0 Then
            pinta_item(False)
        Else
            pinta_item(True)
        End If
    End Sub


    Private Sub TabPage5_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles TabPage5.Paint


        ' Zero visible rows switches the shared items off, and any row switches them on, even if
        ' they were disabled after an earlier delete on another tab.
        If ReturnVisibleRows(Me.DataGrid2) = 0 Then
            pinta_item(False)
        Else
            pinta_item(True)
        End If

    End Sub


    Private Sub TabPage6_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles TabPage6.Paint

        If ReturnVisibleRows(Me.DataGrid4) = 0 Then
            pinta_item(False)
        Else
            pinta_item(True)
        End If

    End Sub


    Private Sub TabPage7_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles TabPage7.Paint


        If ReturnVisibleRows(Me.DataGrid6) = 0 Then
            pinta_item(False)
        Else
            pinta_item(True)
        End If

    End Sub

    'devuelve el Nubemro de filas visibles en el datagrid antes de borrarlo 
    'de la base de datos 
    Private Function ReturnVisibleRows(ByVal myGrid As DataGrid) As Integer
        ' VisibleRowCount counts only the rows that fit in the grid's visible area, not every
        ' bound row, so it is 0 for an empty grid and can be lower than the table's row count;
        ' callers only test it for zero.
        Return myGrid.VisibleRowCount()
    End Function


    Private Sub MenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem11.Click
        ' MenuItem11 starts the "b" path, which reloads the grid and can switch this same menu
        ' item off if no row is left.
        menuRegistro("b")
    End Sub

    ''' <summary>
    ''' Switching tabs does nothing here; the menu state follows from the new page's Paint handler
    ''' instead.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged

    End Sub


    ''' <summary>
    ''' A double-click on any grid opens the record of the active tab in mode "p"; the tab index,
    ''' not the sender, chooses the grid, and since only the selected page's grid can be clicked
    ''' both agree; the grid is not reloaded afterward.
    ''' </summary>
    Private Sub DataGrid1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGrid1.DoubleClick
        menuRegistro("p")
    End Sub

    Private Sub DataGrid2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGrid2.DoubleClick
        menuRegistro("p")
    End Sub

    Private Sub DataGrid3_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGrid3.DoubleClick
        menuRegistro("p")
    End Sub

    Private Sub DataGrid4_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGrid4.DoubleClick
        menuRegistro("p")
    End Sub

    Private Sub DataGrid5_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGrid5.DoubleClick
        menuRegistro("p")
    End Sub

    Private Sub DataGrid6_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGrid6.DoubleClick
        menuRegistro("p")
    End Sub

    Private Sub DataGrid7_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGrid7.DoubleClick
        menuRegistro("p")
    End Sub
End Class
