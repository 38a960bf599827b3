' Handles row selection, list filtering and button presses for seven account lists shown in
' DataGrid1 to DataGrid7, which use list numbers 1 to 5, 7 and 8. A mouse-up on a grid stores that
' grid's current row in its own fila_ field, enables the list's buttons and calls DesComNot with
' the list number. A combo change calls lista_combo with a list key, then sets MenuItem3,
' MenuItem4 and MenuItem11 from the grid's visible row count. Each button click calls cambia_color
' with the previous and the new button numbers, stores the new one in boton_pulsado, then calls
' CopiaDatos with a list number and a second number. The menu items and boton_pulsado are shared
' by every list, so whichever handler runs last decides their state.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region


    ''' <summary>
    ''' Web accounts grid: records the current row in fila_webs and enables copy buttons 4, 5 and 6
    ''' for it.
    ''' </summary>
    Private Sub DataGrid1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGrid1.MouseUp
        ' An empty grid only shows the message and returns. fila_webs, the buttons and the menus
        ' keep whatever state an earlier selection left them in, and the message appears again on
        ' every mouse-up over the empty grid.
        If DataGrid1.VisibleRowCount = 0 Then
            MsgBox("No existen Cuentas Web registradas.", MsgBoxStyle.Critical)
            Exit Sub
        End If

        ' Highlights the whole row of the current cell, so the row that the buttons will act on is
        ' visible before its index is stored.
        DataGrid1.Select(DataGrid1.CurrentRowIndex)

        ' The other grids store their rows in fila_chats, fila_correo, fila_programas,
        ' fila_listas, fila_ftp and fila_noticias, so each list keeps its own selected row.
        fila_webs = DataGrid1.CurrentRowIndex

        If DataGrid1.CurrentRowIndex > -1 Then
            Button4.Enabled = True
            Button5.Enabled = True
            Button6.Enabled = True
            ' List number 1 is the web list, and Button4, Button5 and Button6 pass the same 1 as
            ' the first CopiaDatos argument.
            DesComNot(1)
            ' The web grid is the only grid that turns these menu items on when a row is selected.
            ' The other grids leave MenuItem2, MenuItem3 and MenuItem4 as they are.
            MenuItem2.Enabled = True
            MenuItem3.Enabled = True
            MenuItem4.Enabled = True
        Else
            ' This branch only turns the three buttons off. The menu items stay as they are and
            ' DesComNot is not called.
            Button4.Enabled = False
            Button5.Enabled = False
            Button6.Enabled = False
        End If

    End Sub

    Private Sub DataGrid2_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGrid2.MouseUp
        ' Chat list, number 2. Button9, Button8 and Button7 call CopiaDatos with second numbers 1,
        ' 2 and 4, so there is no 3 in this list.
        If DataGrid2.VisibleRowCount = 0 Then
            MsgBox("No existen Cuentas de CHAT registradas.", MsgBoxStyle.Critical)
            Exit Sub
        End If

        DataGrid2.Select(DataGrid2.CurrentRowIndex)

        fila_chats = DataGrid2.CurrentRowIndex

        If DataGrid2.CurrentRowIndex > -1 Then
            Button9.Enabled = True
            Button8.Enabled = True
            Button7.Enabled = True
            ' Passes list number 2. Unlike the web grid, no menu items change here.
            DesComNot(2)

        Else

            Button9.Enabled = False
            Button8.Enabled = False
            Button7.Enabled = False
        End If
    End Sub

    Private Sub DataGrid3_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGrid3.MouseUp
        If DataGrid3.VisibleRowCount = 0 Then
            MsgBox("No existen Cuentas de Correo-e registradas.", MsgBoxStyle.Critical)
            Exit Sub
        End If

        DataGrid3.Select(DataGrid3.CurrentRowIndex)

        ' Mail list, number 3. Button12, Button11 and Button10 pass second numbers 1, 2 and 3, the
        ' reverse of their button order.
        fila_correo = DataGrid3.CurrentRowIndex

        If DataGrid3.CurrentRowIndex > -1 Then
            Button12.Enabled = True
            Button11.Enabled = True
            Button10.Enabled = True
            DesComNot(3)
        Else

            Button12.Enabled = False
            Button11.Enabled = False
            Button10.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Programs list, number 4, is the only list with four buttons. Button18, Button17, Button16
    ''' and Button3 map to second numbers 1, 5, 6 and 7.
    ''' </summary>
    Private Sub DataGrid4_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGrid4.MouseUp
        If DataGrid4.VisibleRowCount = 0 Then
            MsgBox("No existen Programas registrados.", MsgBoxStyle.Critical)
            Exit Sub
        End If

        DataGrid4.Select(DataGrid4.CurrentRowIndex)

        fila_programas = DataGrid4.CurrentRowIndex

        If DataGrid4.CurrentRowIndex > -1 Then
            Button18.Enabled = True
            Button17.Enabled = True
            Button16.Enabled = True
            ' Button3 belongs to the programs list even though its number sits among the lower
            ' buttons. It is enabled and disabled together with Button16 to Button18.
            Button3.Enabled = True
            DesComNot(4)
        Else

            Button18.Enabled = False
            Button17.Enabled = False
            Button16.Enabled = False
            Button3.Enabled = False
        End If
    End Sub

    Private Sub DataGrid5_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGrid5.MouseUp
        ' Mailing lists, number 5. Button15, Button14 and Button13 pass second numbers 1, 2 and 3.
        If DataGrid5.VisibleRowCount = 0 Then
            MsgBox("No existen Cuentas de Listas registradas.", MsgBoxStyle.Critical)
            Exit Sub
        End If

        ' Storing fila_listas before calling Select instead of after it gives the same value,
        ' because both steps read the same CurrentRowIndex.
        fila_listas = DataGrid5.CurrentRowIndex
        DataGrid5.Select(DataGrid5.CurrentRowIndex)

        If DataGrid5.CurrentRowIndex > -1 Then
            Button14.Enabled = True
            Button15.Enabled = True
            Button13.Enabled = True
            DesComNot(5)
        Else
            Button14.Enabled = False
            Button15.Enabled = False
            Button13.Enabled = False
        End If
    End Sub

    Private Sub DataGrid7_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGrid7.MouseUp
        ' FTP list, number 7, has two buttons. Button21 passes second number 1 and Button20 passes
        ' 2.
        If DataGrid7.VisibleRowCount = 0 Then
            MsgBox("No existen Cuentas de FTP registradas.", MsgBoxStyle.Critical)
            Exit Sub
        End If

        DataGrid7.Select(DataGrid7.CurrentRowIndex)

        fila_ftp = DataGrid7.CurrentRowIndex
        If DataGrid7.CurrentRowIndex > -1 Then
            Button20.Enabled = True
            Button21.Enabled = True
            DesComNot(7)
        Else
            Button20.Enabled = False
            Button21.Enabled = False
        End If
    End Sub

    'Afecta a datagrid6
    Private Sub DataGrid6_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGrid6.MouseUp
        If DataGrid6.VisibleRowCount = 0 Then
            MsgBox("No existen Cuentas de Noticias registradas.", MsgBoxStyle.Critical)
            Exit Sub
        End If

        DataGrid6.Select(DataGrid6.CurrentRowIndex)

        ' For CopiaDatos(8, ...), Button2 passes second number 1 and Button1 passes 2.
        fila_noticias = DataGrid6.CurrentRowIndex

        If DataGrid6.CurrentRowIndex > -1 Then
            Button2.Enabled = True
            Button1.Enabled = True
            ' The news grid is DataGrid6 and its row goes to fila_noticias, but its list number is
            ' 8, which matches CopiaDatos(8, ...) in Button1 and Button2. Keep 6 and 8 apart when
            ' adding code for this list.
            DesComNot(8)
        Else
            Button2.Enabled = False
            Button1.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' All five combo handlers follow one pattern. lista_combo gets a list key and the selected
    ''' index, then ReturnVisibleRows counts the matching grid. The keys used are "webs", "correo",
    ''' "listas", "FTP" and "noticias", and "FTP" is the only one in upper case.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        '-- Mostramos la cuenta correspondiente. WEB ------------------------
        lista_combo("webs", ComboBox1.SelectedIndex)

        '-- Activamos los menus de opcion si hay elementos a mostrar --
        If ReturnVisibleRows(DataGrid1) = 0 Then
            ' MenuItem3, MenuItem4 and MenuItem11 are shared by all five combos. An empty result
            ' in one list disables them even if another list still has rows, until a later handler
            ' enables them again.
            MenuItem3.Enabled = False
            MenuItem4.Enabled = False
            MenuItem11.Enabled = False
        Else
            MenuItem3.Enabled = True
            MenuItem4.Enabled = True
            MenuItem11.Enabled = True
            ' If ComboBox1 was disabled when its index was changed from code, a non-empty result
            ' enables it again. An empty result leaves its Enabled state unchanged.
            ComboBox1.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' The "correo" key is checked against DataGrid3, the same grid the mail MouseUp handler reads.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        '-- Mostramos la cuenta correspondiente. Correo ------------------------
        lista_combo("correo", ComboBox2.SelectedIndex)

        '-- Activamos los menus de opcion si hay elementos a mostrar --
        If ReturnVisibleRows(DataGrid3) = 0 Then
            MenuItem3.Enabled = False
            MenuItem4.Enabled = False
            MenuItem11.Enabled = False
        Else
            MenuItem3.Enabled = True
            MenuItem4.Enabled = True
            MenuItem11.Enabled = True
            ComboBox2.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' The "listas" key is counted on DataGrid5, which the grid handler reports as list number 5.
    ''' </summary>
    Private Sub ComboBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox4.SelectedIndexChanged
        '-- Mostramos la cuenta correspondiente. Listas ------------------------
        lista_combo("listas", ComboBox4.SelectedIndex)

        '-- Activamos los menus de opcion si hay elementos a mostrar --
        If ReturnVisibleRows(DataGrid5) = 0 Then
            MenuItem3.Enabled = False
            MenuItem4.Enabled = False
            MenuItem11.Enabled = False
        Else
            MenuItem3.Enabled = True
            MenuItem4.Enabled = True
            MenuItem11.Enabled = True
            ComboBox4.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' The "FTP" key pairs with DataGrid7, list number 7.
    ''' </summary>
    Private Sub ComboBox5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox5.SelectedIndexChanged
        '-- Mostramos la cuenta correspondiente. FTP ------------------------
        lista_combo("FTP", ComboBox5.SelectedIndex)

        '-- Activamos los menus de opcion si hay elementos a mostrar --
        If ReturnVisibleRows(DataGrid7) = 0 Then
            MenuItem3.Enabled = False
            MenuItem4.Enabled = False
            MenuItem11.Enabled = False
        Else
            MenuItem3.Enabled = True
            MenuItem4.Enabled = True
            MenuItem11.Enabled = True
            ComboBox5.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' The "noticias" key pairs with DataGrid6, which its grid handler reports as list number 8
    ''' rather than 6.
    ''' </summary>
    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged
        '-- Mostramos la cuenta correspondiente. Noticias -----------------
        lista_combo("noticias", ComboBox3.SelectedIndex)

        '-- Activamos los menus de opcion si hay elementos a mostrar --
        If ReturnVisibleRows(DataGrid6) = 0 Then
            MenuItem3.Enabled = False
            MenuItem4.Enabled = False
            MenuItem11.Enabled = False
        Else
            MenuItem3.Enabled = True
            MenuItem4.Enabled = True
            MenuItem11.Enabled = True
            ComboBox3.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Gives button ant its normal look and gives button pul the pressed look. Both Select blocks
    ''' map a number straight to the button with that number. If callers always pass the stored
    ''' previous number as ant, at most one button looks pressed.
    ''' </summary>
    Public Sub cambia_color(ByVal ant As Int16, ByVal pul As Int16)

        ' First pass: the previous button goes back to blue, 8.25 point, regular Microsoft Sans
        ' Serif. A value with no case, such as 0 or 19, matches nothing and changes no button. In
        ' that case only pul is restyled.
        Select Case ant
            Case 1
                Button1.ForeColor = Color.Blue
                Button1.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            Case 2
                Button2.ForeColor = Color.Blue
                Button2.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            Case 3
                Button3.ForeColor = Color.Blue
                Button3.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            Case 4
                Button4.ForeColor = Color.Blue
                Button4.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            Case 5
                Button5.ForeColor = Color.Blue
                Button5.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            Case 6
                Button6.ForeColor = Color.Blue
                Button6.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            Case 7
                Button7.ForeColor = Color.Blue
                Button7.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            Case 8
                Button8.ForeColor = Color.Blue
                Button8.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            Case 9
                Button9.ForeColor = Color.Blue
                Button9.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            Case 10
                Button10.ForeColor = Color.Blue
                Button10.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            Case 11
                Button11.ForeColor = Color.Blue
                Button11.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            Case 12
                Button12.ForeColor = Color.Blue
                Button12.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            Case 13
                Button13.ForeColor = Color.Blue
                Button13.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            Case 14
                Button14.ForeColor = Color.Blue
                Button14.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            Case 15
                Button15.ForeColor = Color.Blue
                Button15.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            Case 16
                Button16.ForeColor = Color.Blue
                Button16.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            Case 17
                Button17.ForeColor = Color.Blue
                Button17.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            Case 18
                Button18.ForeColor = Color.Blue
                Button18.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            Case 20
                Button20.ForeColor = Color.Blue
                Button20.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            Case 21
                Button21.ForeColor = Color.Blue
                Button21.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        End Select

        ' The second pass runs after the first. When ant equals pul, the button therefore ends up
        ' red and bold: clicking Button5 twice gives cambia_color(5, 5), and Button5 stays
        ' highlighted.
        Select Case pul
            Case 1
                Button1.ForeColor = Color.Red
                Button1.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
            Case 2
                Button2.ForeColor = Color.Red
                Button2.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
            Case 3
                Button3.ForeColor = Color.Red
                Button3.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
            Case 4
                Button4.ForeColor = Color.Red
                Button4.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
            Case 5
                Button5.ForeColor = Color.Red
                Button5.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
            Case 6
                Button6.ForeColor = Color.Red
                Button6.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
            Case 7
                Button7.ForeColor = Color.Red
                Button7.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
            Case 8
                Button8.ForeColor = Color.Red
                Button8.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
            Case 9
                Button9.ForeColor = Color.Red
                Button9.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
            Case 10
                Button10.ForeColor = Color.Red
                Button10.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
            Case 11
                Button11.ForeColor = Color.Red
                Button11.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
            Case 12
                Button12.ForeColor = Color.Red
                Button12.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
            Case 13
                Button13.ForeColor = Color.Red
                Button13.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
            Case 14
                Button14.ForeColor = Color.Red
                Button14.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
            Case 15
                Button15.ForeColor = Color.Red
                Button15.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
            Case 16
                Button16.ForeColor = Color.Red
                Button16.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
            Case 17
                Button17.ForeColor = Color.Red
                Button17.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
            Case 18
                Button18.ForeColor = Color.Red
                Button18.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
            Case 20
                Button20.ForeColor = Color.Red
                Button20.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
            Case 21
                Button21.ForeColor = Color.Red
                Button21.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        End Select
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Every click handler does three steps in this order. It calls cambia_color while
        ' boton_pulsado still holds the previous button, updates boton_pulsado, and then calls
        ' CopiaDatos. If the first two steps were swapped, the new number would be passed as ant
        ' and the old button would stay red.
        cambia_color(boton_pulsado, 1)
        ' Example: clicking Button4 and then Button1 gives cambia_color(4, 1). Button4 turns blue
        ' and regular, Button1 turns red and bold, and boton_pulsado becomes 1.
        boton_pulsado = 1

        ' News list 8 with second number 2. Button2 below uses second number 1.
        CopiaDatos(8, 2)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        cambia_color(boton_pulsado, 2)
        boton_pulsado = 2

        CopiaDatos(8, 1)
    End Sub

    ''' <summary>
    ''' The web buttons pass second numbers in button order: Button4 passes 1, Button5 passes 2 and
    ''' Button6 passes 3.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        cambia_color(boton_pulsado, 4)
        boton_pulsado = 4

        CopiaDatos(1, 1)
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        cambia_color(boton_pulsado, 5)
        boton_pulsado = 5

        CopiaDatos(1, 2)
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        cambia_color(boton_pulsado, 6)
        boton_pulsado = 6

        CopiaDatos(1, 3)
    End Sub

    ''' <summary>
    ''' The mail buttons count down: Button10 passes 3, and Button12 further on passes 1.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        cambia_color(boton_pulsado, 10)
        boton_pulsado = 10

        CopiaDatos(3, 3)
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        cambia_color(boton_pulsado, 11)
        boton_pulsado = 11

        CopiaDatos(3, 2)
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        cambia_color(boton_pulsado, 12)
        boton_pulsado = 12

        CopiaDatos(3, 1)
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        cambia_color(boton_pulsado, 7)
        boton_pulsado = 7

        ' Button7 passes second number 4. None of the chat buttons passes 3.
        CopiaDatos(2, 4)

    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        cambia_color(boton_pulsado, 8)
        boton_pulsado = 8

        CopiaDatos(2, 2)

    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        cambia_color(boton_pulsado, 9)
        boton_pulsado = 9

        CopiaDatos(2, 1)

    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        cambia_color(boton_pulsado, 13)
        boton_pulsado = 13

        ' Button13 passes 3, the highest second number in the mailing-list list, even though it
        ' has the lowest button number there.
        CopiaDatos(5, 3)
    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        cambia_color(boton_pulsado, 14)
        boton_pulsado = 14

        CopiaDatos(5, 2)
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        cambia_color(boton_pulsado, 15)
        boton_pulsado = 15

        CopiaDatos(5, 1)

    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        cambia_color(boton_pulsado, 16)
        boton_pulsado = 16

        ' Button16 passes 6 and Button17 passes 5, so the program buttons' second numbers do not
        ' follow button order.
        CopiaDatos(4, 6)
    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        cambia_color(boton_pulsado, 17)
        boton_pulsado = 17

        CopiaDatos(4, 5)
    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        cambia_color(boton_pulsado, 18)
        boton_pulsado = 18

        CopiaDatos(4, 1)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        cambia_color(boton_pulsado, 3)
        boton_pulsado = 3

        ' Button3 is the fourth program button and passes second number 7. Its highlight follows
        ' the same boton_pulsado steps as the other buttons.
        CopiaDatos(4, 7)
    End Sub

    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        cambia_color(boton_pulsado, 20)
        boton_pulsado = 20

        ' FTP Button20 passes second number 2, and Button21 below passes 1.
        CopiaDatos(7, 2)
    End Sub

    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        cambia_color(boton_pulsado, 21)
        boton_pulsado = 21

        ' Button21 is the highest number that cambia_color handles, so its highlight is restored
        ' the next time any handled button is pressed.
        CopiaDatos(7, 1)
    End Sub
End Class
