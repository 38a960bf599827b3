' Reads account records from a local Access database and either copies one chosen field to the
' clipboard, fills the detail text boxes of a category tab, or reloads a category grid filtered by
' a type value. For the first two, the user picks a row in one of the DataGrids; CopiaDatos and
' DesComNot take column 0 of that grid's current row as the name key, read every row of the
' matching table, and act on each row whose name column equals it. lista_combo refills a grid for
' a filter index and, before that, blanks the same three text boxes that DesComNot fills for that
' grid and disables that tab's buttons. Each of these methods builds its own connection to AS.mdb
' and closes it at the end, so no connection or reader is kept between calls. The menu handlers
' only forward to menuRegistro and CargarDatos.
Imports System.Data.OleDb

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies one field of the selected record to the clipboard: tabla picks the category (1 Webs,
    ''' 2 CHAT, 3 correoe, 4 Programas, 5 listas, 7 FTP, 8 Noticias) and boton picks the column. It
    ''' is declared as a Function without a return type and never assigns a result, so callers get
    ''' nothing back; its whole effect is the clipboard content.
    ''' </summary>
    Public Function CopiaDatos(ByVal tabla As Short, ByVal boton As Short)
        ' Jet 4.0 OLE DB provider with a relative data source, so AS.mdb is looked up relative to
        ' the process's current directory rather than the executable's folder.
        Dim cone As New OleDb.OleDbConnection("PROVIDER=MICROSOFT.JET.OLEDB.4.0;DATA SOURCE=AS.mdb")
        Dim cmd As OleDbCommand
        Dim columna As String
        Dim nombre_elegido As String
        Dim tablacampo As String
        Dim reader As OleDbDataReader

        ' The connection is opened before the Select so that the command chosen below can run
        ' immediately after it on the same connection.
        cone.Open()
        ' Each category branch sets three things that the clipboard block relies on:
        ' nombre_elegido (the key from the grid), tablacampo (the name column to compare against)
        ' and cmd plus columna (the query and the column whose value is copied).
        Select Case tabla

#Region "WEB"
            ' Webs tab: boton 1 copies ID_Usuario, 2 copies Contraseña, 3 copies Respuesta.
            Case 1
                ' Column 0 of the current grid row is taken as the record's name; the later match
                ' is done on this text, so it must hold the same value as the table's name column.
                nombre_elegido = DataGrid1.Item(DataGrid1.CurrentRowIndex, 0)
                tablacampo = "Nombre_Cuenta"
                ' The SELECT has no WHERE clause; it returns every row with only the name and the
                ' wanted column, and the match on the name is done in the loop below.
                Select Case boton
                    Case 1 'Referente a boton Usuario
                        cmd = New OleDbCommand("SELECT Nombre_Cuenta,ID_Usuario FROM Webs", cone)
                        columna = "ID_Usuario"
                    Case 2 'Referente a boton contraseña
                        cmd = New OleDbCommand("SELECT Nombre_Cuenta,Contraseña FROM Webs", cone)
                        columna = "Contraseña"
                    Case 3 'Referente a boton Respuesta
                        cmd = New OleDbCommand("SELECT Nombre_Cuenta,Respuesta FROM Webs", cone)
                        columna = "Respuesta"
                    Case Else
                        reader.Close()
                        cone.Close()
                End Select
#End Region

#Region "CHAT"
            ' CHAT tab has no Respuesta column here; button code 4 copies Alias instead, and code
            ' 3 is not handled for this tab.
            Case 2
                nombre_elegido = DataGrid2.Item(DataGrid2.CurrentRowIndex, 0)
                tablacampo = "Nombre_Chat"
                Select Case boton
                    Case 1 'Referente a boton Usuario
                        cmd = New OleDbCommand("SELECT Nombre_Chat,ID_Usuario FROM CHAT", cone)
                        columna = "ID_Usuario"
                    Case 2 'Referente a boton contraseña
                        cmd = New OleDbCommand("SELECT Nombre_Chat,Contraseña FROM CHAT", cone)
                        columna = "Contraseña"
                    ' Code 4 is used only by the CHAT branch, so the same button number can mean
                    ' different columns in different tabs.
                    Case 4
                        cmd = New OleDbCommand("SELECT Nombre_Chat,Alias FROM CHAT", cone)
                        columna = "Alias"
                    Case Else
                        reader.Close()
                        cone.Close()
                End Select
#End Region

#Region "CORREO"
            ' correoe uses the same three button codes and the same Nombre_Cuenta key column as
            ' the Webs branch, only against a different table and grid.
            Case 3
                nombre_elegido = DataGrid3.Item(DataGrid3.CurrentRowIndex, 0)
                tablacampo = "Nombre_Cuenta"
                Select Case boton
                    Case 1 'Referente a boton Usuario
                        cmd = New OleDbCommand("SELECT Nombre_Cuenta,ID_Usuario FROM correoe", cone)
                        columna = "ID_Usuario"
                    Case 2 'Referente a boton contraseña
                        cmd = New OleDbCommand("SELECT Nombre_Cuenta,Contraseña FROM correoe", cone)
                        columna = "Contraseña"
                    Case 3 'Referente a boton Respuesta
                        cmd = New OleDbCommand("SELECT Nombre_Cuenta,Respuesta FROM correoe", cone)
                        columna = "Respuesta"
                    Case Else
                        reader.Close()
                        cone.Close()
                End Select
#End Region

#Region "PROGRAMAS"
            ' Programas has three separate password columns, reached with button codes 5, 6 and 7;
            ' code 2 is not handled here, so callers for this tab must pass 5–7 for passwords.
            Case 4
                nombre_elegido = DataGrid4.Item(DataGrid4.CurrentRowIndex, 0)
                tablacampo = "Nombre_Programa"
                Select Case boton
                    Case 1 'Referente a boton Usuario
                        cmd = New OleDbCommand("SELECT Nombre_programa,ID_Usuario FROM Programas", cone)
                        columna = "ID_Usuario"
                    ' Code 5 copies Contraseña_registro, 6 copies Contraseña_opciones, 7 copies
                    ' Contraseña_entrada.
                    Case 5 'Referente a boton contraseña
                        cmd = New OleDbCommand("SELECT Nombre_programa,Contraseña_registro FROM Programas", cone)
                        columna = "Contraseña_registro"
                    Case 6
                        cmd = New OleDbCommand("SELECT Nombre_programa,Contraseña_opciones FROM Programas", cone)
                        columna = "Contraseña_opciones"
                    Case 7
                        cmd = New OleDbCommand("SELECT Nombre_programa, Contraseña_entrada FROM Programas", cone)
                        columna = "Contraseña_entrada"
                    Case Else
                        reader.Close()
                        cone.Close()
                End Select
#End Region

#Region "LISTAS"
            ' listas uses Nombre_elista as its key column, with the same 1/2/3 button codes as
            ' Webs.
            Case 5
                nombre_elegido = DataGrid5.Item(DataGrid5.CurrentRowIndex, 0)
                tablacampo = "Nombre_elista"
                Select Case boton
                    Case 1 'Referente a boton Usuario
                        cmd = New OleDbCommand("SELECT Nombre_elista,ID_Usuario FROM listas", cone)
                        columna = "ID_Usuario"
                    Case 2 'Referente a boton contraseña
                        cmd = New OleDbCommand("SELECT Nombre_elista,Contraseña FROM listas", cone)
                        columna = "Contraseña"
                    Case 3 'Referente a boton Respuesta
                        cmd = New OleDbCommand("SELECT Nombre_elista,Respuesta FROM listas", cone)
                        columna = "Respuesta"
                    Case Else
                        reader.Close()
                        cone.Close()

                End Select
#End Region

#Region "FTP"
            ' FTP handles only user (1) and password (2).
            Case 7
                nombre_elegido = DataGrid7.Item(DataGrid7.CurrentRowIndex, 0)
                tablacampo = "Nombre_Cuenta"
                Select Case boton
                    Case 1 'Referente a boton Usuario
                        cmd = New OleDbCommand("SELECT Nombre_Cuenta,ID_Usuario FROM FTP", cone)
                        columna = "ID_Usuario"
                    Case 2 'Referente a boton contraseña
                        cmd = New OleDbCommand("SELECT Nombre_Cuenta,Contraseña FROM FTP", cone)
                        columna = "Contraseña"
                    Case Else
                        reader.Close()
                        cone.Close()
                End Select
#End Region

#Region "NOTICIAS"
            ' tabla 8 is the Noticias tab and reads its key from DataGrid6, not a grid numbered 8;
            ' tabla 6 has no branch.
            Case 8
                ' The key column is spelled Nombre_cuenta here, matching the field list in the
                ' SELECT below.
                nombre_elegido = DataGrid6.Item(DataGrid6.CurrentRowIndex, 0)
                tablacampo = "Nombre_cuenta"
                Select Case boton
                    Case 1 'Referente a boton Usuario
                        cmd = New OleDbCommand("SELECT Nombre_cuenta, ID_Usuario FROM Noticias", cone)
                        columna = "ID_Usuario"
                    Case 2 'Referente a boton contraseña
                        cmd = New OleDbCommand("SELECT Nombre_cuenta, Contraseña FROM Noticias", cone)
                        columna = "Contraseña"
                    Case Else
                        reader.Close()
                        cone.Close()
                End Select
#End Region

            Case Else
                reader.Close()
                cone.Close()
        End Select

#Region "Código de llamada al portapapeles"

        ' Runs whichever query the branches selected on the still-open connection.
        reader = cmd.ExecuteReader

        ' Scans every returned row; the lookup cost grows with the table size since nothing is
        ' filtered in SQL.
        Do While reader.Read
            ' Late-bound Object comparison of the row's name with the grid value; only exact
            ' matches pass. If two rows share a name, both match and each overwrites the
            ' clipboard, so the last one read wins.
            If (reader.Item(tablacampo) = nombre_elegido) Then
                ' Convert.ToString turns a DBNull field into an empty string, so a null column
                ' puts empty text on the clipboard. The False argument means the data is not kept
                ' on the clipboard once the application exits.
                Clipboard.SetDataObject(Convert.ToString(reader.Item(columna)), False)

            End If
        Loop
        ' Reader is closed before the connection; both are released on the normal path so the next
        ' call can open its own connection.
        reader.Close()
        cone.Close()

#End Region

    End Function

    ''' <summary>
    ''' Fills the three detail text boxes (Descripción, Comentarios, Notas) of a tab for the record
    ''' selected in that tab's grid; i uses the same category numbers as CopiaDatos' tabla (1–5, 7,
    ''' 8). Like CopiaDatos it is a Function with no return type and no result assigned.
    ''' </summary>
    Public Function DesComNot(ByVal i As Short)
        Dim cmd As OleDbCommand
        Dim con As OleDbConnection
        Dim reader As OleDbDataReader
        Dim valor As String
        Dim bandera As Boolean = False

        con = New OleDbConnection("PROVIDER=MICROSOFT.JET.OLEDB.4.0;DATA SOURCE=AS.mdb")
        con.Open()

        ' Each branch reads its own grid, queries its own table and writes to its own three text
        ' boxes; these are the same boxes lista_combo blanks when the grid is reloaded.
        Select Case i
#Region "WEBS"
            Case 1
                ' The name key comes from column 0 of the grid's current row, as in CopiaDatos.
                valor = DataGrid1.Item(DataGrid1.CurrentRowIndex, 0)
                ' All rows are read with the name plus the three text columns; matching happens on
                ' the client in the loop.
                cmd = New OleDbCommand("SELECT Nombre_Cuenta,Comentarios,Descripción,Notas FROM Webs", con)
                reader = cmd.ExecuteReader
                Do While reader.Read
                    ' Parsed as (name = valor) = True, which gives the same result as the plain
                    ' equality test. Every matching row rewrites the boxes, so with duplicate
                    ' names the last row read is the one shown.
                    If (reader.Item("Nombre_Cuenta") = valor = True) Then
                        bandera = True
                        ' Descripción goes to the first box, Comentarios to the second, Notas to
                        ' the third; a null field shows as empty text.
                        TextBox1.Text = Convert.ToString(reader.Item("Descripción"))
                        TextBox2.Text = Convert.ToString(reader.Item("Comentarios"))
                        TextBox3.Text = Convert.ToString(reader.Item("Notas"))


                    End If
                Loop
#End Region

#Region "CHATS"
            ' CHAT tab writes in descending box order: TextBox9 gets Descripción, TextBox8
            ' Comentarios, TextBox7 Notas.
            Case 2
                valor = DataGrid2.Item(DataGrid2.CurrentRowIndex, 0)
                cmd = New OleDbCommand("SELECT Nombre_Chat,Comentarios,Descripción,Notas FROM CHAT", con)
                reader = cmd.ExecuteReader
                Do While reader.Read
                    If (reader.Item("Nombre_Chat") = valor = True) Then
                        bandera = True
                        TextBox9.Text = Convert.ToString(reader.Item("Descripción"))
                        TextBox8.Text = Convert.ToString(reader.Item("Comentarios"))
                        TextBox7.Text = Convert.ToString(reader.Item("Notas"))


                    End If
                Loop
#End Region

#Region "CORREO"
            ' correoe uses the same Nombre_Cuenta key column as Webs but writes to TextBox6,
            ' TextBox5, TextBox4.
            Case 3

                valor = DataGrid3.Item(DataGrid3.CurrentRowIndex, 0)
                cmd = New OleDbCommand("SELECT Nombre_Cuenta,Comentarios,Descripción,Notas FROM correoe", con)
                reader = cmd.ExecuteReader()

                Do While reader.Read()
                    ' Same test written with explicit parentheses; behaviour matches the other
                    ' branches.
                    If (reader.Item("Nombre_Cuenta") = valor) = True Then
                        bandera = True
                        Me.TextBox6.Text = Convert.ToString(reader.Item("Descripción"))
                        Me.TextBox5.Text = Convert.ToString(reader.Item("Comentarios"))
                        Me.TextBox4.Text = Convert.ToString(reader.Item("Notas"))
                    End If
                Loop
#End Region

#Region "PROGRAMAS"
            ' Programas rows are matched on Nombre_programa and shown in TextBox15, TextBox14,
            ' TextBox13.
            Case 4
                valor = DataGrid4.Item(DataGrid4.CurrentRowIndex, 0)
                cmd = New OleDbCommand("SELECT Nombre_programa,Comentarios,Descripción,Notas FROM Programas", con)
                reader = cmd.ExecuteReader
                Do While reader.Read
                    If (reader.Item("Nombre_programa") = valor = True) Then
                        bandera = True
                        TextBox15.Text = Convert.ToString(reader.Item("Descripción"))
                        TextBox14.Text = Convert.ToString(reader.Item("Comentarios"))
                        TextBox13.Text = Convert.ToString(reader.Item("Notas"))
                    End If
                Loop
#End Region

#Region "LISTAS"
            ' listas rows go to TextBox12, TextBox11, TextBox10, the same boxes lista_combo clears
            ' for "listas".
            Case 5
                valor = DataGrid5.Item(DataGrid5.CurrentRowIndex, 0)
                cmd = New OleDbCommand("SELECT Nombre_elista,Comentarios,Descripción,Notas FROM listas", con)
                reader = cmd.ExecuteReader
                Do While reader.Read
                    If (reader.Item("Nombre_elista") = valor = True) Then
                        bandera = True
                        TextBox12.Text = Convert.ToString(reader.Item("Descripción"))
                        TextBox11.Text = Convert.ToString(reader.Item("Comentarios"))
                        TextBox10.Text = Convert.ToString(reader.Item("Notas"))

                    End If

                Loop
#End Region

#Region "FTP"
            ' FTP rows go to TextBox18, TextBox17, TextBox16, the boxes lista_combo clears for
            ' "FTP".
            Case 7
                valor = DataGrid7.Item(DataGrid7.CurrentRowIndex, 0)
                cmd = New OleDbCommand("SELECT Nombre_Cuenta,Comentarios,Descripción,Notas FROM FTP", con)
                reader = cmd.ExecuteReader
                Do While reader.Read
                    If (reader.Item("Nombre_Cuenta") = valor = True) Then
                        bandera = True
                        TextBox18.Text = Convert.ToString(reader.Item("Descripción"))
                        TextBox17.Text = Convert.ToString(reader.Item("Comentarios"))
                        TextBox16.Text = Convert.ToString(reader.Item("Notas"))

                    End If
                Loop
#End Region

#Region "NOTICIAS"
            ' Category 8 is Noticias; unlike the other tabs its boxes run in ascending order
            ' (TextBox19 Descripción, TextBox20 Comentarios, TextBox21 Notas).
            Case 8
                ' Reads DataGrid6, the same grid that lista_combo binds for "noticias".
                valor = DataGrid6.Item(DataGrid6.CurrentRowIndex, 0)
                cmd = New OleDbCommand("SELECT Nombre_cuenta,Comentarios,Descripción,Notas FROM Noticias", con)
                reader = cmd.ExecuteReader
                Do While reader.Read
                    ' Matches on the Nombre_cuenta column name used in this table's SELECT.
                    If (reader.Item("Nombre_cuenta") = valor = True) Then

                        bandera = True
                        TextBox19.Text = Convert.ToString(reader.Item("Descripción"))
                        TextBox20.Text = Convert.ToString(reader.Item("Comentarios"))
                        TextBox21.Text = Convert.ToString(reader.Item("Notas"))
                    End If
                Loop
#End Region

            Case Else
                reader.Close()
                con.Close()
        End Select

        ' The reader opened by whichever branch ran is closed here, after the Select, followed by
        ' the connection.
        reader.Close()
        con.Close()
    End Function

    ''' <summary>
    ''' Reloads one category grid with all rows or with the rows of one type: tabla is a tab key
    ''' string ("webs", "correo", "listas", "noticias", "FTP") and indice picks a fixed filter
    ''' value, 0 meaning no filter. For example tabla "webs" with indice 3 loads Webs rows whose
    ''' Tipo is BIBLIOTECA into DataGrid1.
    ''' </summary>
    Public Function lista_combo(ByVal tabla As String, ByVal indice As Short)

        ' The connection is never opened explicitly; OleDbDataAdapter.Fill opens a closed
        ' connection itself and closes it again after filling.
        Dim cone As New OleDb.OleDbConnection("PROVIDER=MICROSOFT.JET.OLEDB.4.0;DATA SOURCE=AS.mdb")
        Dim dat1 As OleDbDataAdapter
        Dim ds1 As DataSet
        Dim dat3 As OleDbDataAdapter
        Dim ds3 As DataSet
        Dim dat4 As OleDbDataAdapter
        Dim ds4 As DataSet
        Dim dat5 As OleDbDataAdapter
        Dim ds5 As DataSet
        Dim dat7 As OleDbDataAdapter
        Dim ds7 As DataSet

        ' The key strings must match exactly as written, including "FTP" in capitals; there are no
        ' branches for CHAT or Programas.
        Select Case tabla
#Region "WEB"
            ' Before reloading, the tab's buttons are disabled and its detail boxes blanked, since
            ' the previously shown record may no longer be in the refreshed grid; DesComNot fills
            ' these same boxes for a selected row.
            Case "webs"
                'deshabilita botones de WEB
                Button4.Enabled = False
                Button5.Enabled = False
                Button6.Enabled = False

                'vacia textos WEB
                TextBox1.Text = ""
                TextBox2.Text = ""
                TextBox3.Text = ""

                ' indice 1–18 each filter on one Tipo value; 0 selects the whole Webs table.
                Select Case indice
                    Case 0
                        dat1 = New OleDbDataAdapter("Select * From Webs", cone)
                    Case 1
                        dat1 = New OleDbDataAdapter("Select * From Webs where (Tipo = 'AFICIÓN')", cone)
                    Case 2
                        dat1 = New OleDbDataAdapter("Select * From Webs where (Tipo = 'ASOCIACIÓN')", cone)
                    Case 3
                        dat1 = New OleDbDataAdapter("Select * From Webs where (Tipo = 'BIBLIOTECA')", cone)
                    Case 4
                        dat1 = New OleDbDataAdapter("Select * From Webs where (Tipo = 'CIENTÍFICA')", cone)
                    Case 5
                        dat1 = New OleDbDataAdapter("Select * From Webs where (Tipo = 'CORPORATIVA')", cone)
                    Case 6
                        dat1 = New OleDbDataAdapter("Select * From Webs where (Tipo = 'DESCARGAS')", cone)
                    Case 7
                        dat1 = New OleDbDataAdapter("Select * From Webs where (Tipo = 'EMPLEO')", cone)
                    Case 8
                        dat1 = New OleDbDataAdapter("Select * From Webs where (Tipo = 'ENSEÑANZA')", cone)
                    Case 9
                        dat1 = New OleDbDataAdapter("Select * From Webs where (Tipo = 'GOBIERNO')", cone)
                    Case 10
                        dat1 = New OleDbDataAdapter("Select * From Webs where (Tipo = 'INSTITUCIÓN')", cone)
                    Case 11
                        dat1 = New OleDbDataAdapter("Select * From Webs where (Tipo = 'INFORMÁTICA')", cone)
                    Case 12
                        dat1 = New OleDbDataAdapter("Select * From Webs where (Tipo = 'INTERNET')", cone)
                    Case 13
                        dat1 = New OleDbDataAdapter("Select * From Webs where (Tipo = 'NOTICIAS')", cone)
                    Case 14
                        dat1 = New OleDbDataAdapter("Select * From Webs where (Tipo = 'OCIO')", cone)
                    Case 15
                        dat1 = New OleDbDataAdapter("Select * From Webs where (Tipo = 'ONG')", cone)
                    Case 16
                        dat1 = New OleDbDataAdapter("Select * From Webs where (Tipo = 'PORTAL WEB')", cone)
                    Case 17
                        dat1 = New OleDbDataAdapter("Select * From Webs where (Tipo = 'TÉCNICA')", cone)
                    Case 18
                        dat1 = New OleDbDataAdapter("Select * From Webs where (Tipo = 'OTRAS')", cone)
                End Select

                'pinta el datagrid con el adaptador cargado
                ds1 = New DataSet()
                ' Fill loads the query result into a table named "Webs", and that same name is
                ' passed to enlaza together with the dataset's DefaultViewManager.
                dat1.Fill(ds1, "Webs")
                enlaza(DataGrid1, ds1.DefaultViewManager, "Webs")
                ds1.Tables.Clear()
                ds1.Clear()
#End Region

#Region "CORREO"
            ' The correo tab filters on the Uso column instead of Tipo, with indices 1–7.
            Case "correo"
                'deshabilita botones de CORREO
                Button12.Enabled = False
                Button11.Enabled = False
                Button10.Enabled = False

                'vacia textos CORREO
                TextBox6.Text = ""
                TextBox5.Text = ""
                TextBox4.Text = ""

                ' indice 0 loads all correoe rows; 1–7 each select one Uso value, e.g. 4 keeps
                ' only rows with Uso = 'TRABAJO'.
                Select Case indice
                    Case 0
                        dat3 = New OleDbDataAdapter("Select * From correoe", cone)
                    Case 1
                        dat3 = New OleDbDataAdapter("Select * From correoe where (Uso = 'PERSONAL')", cone)
                    Case 2
                        dat3 = New OleDbDataAdapter("Select * From correoe where (Uso = 'FAMILIAR')", cone)
                    Case 3
                        dat3 = New OleDbDataAdapter("Select * From correoe where (Uso = 'PRIVADO')", cone)
                    Case 4
                        dat3 = New OleDbDataAdapter("Select * From correoe where (Uso = 'TRABAJO')", cone)
                    Case 5
                        dat3 = New OleDbDataAdapter("Select * From correoe where (Uso = 'EMPLEO')", cone)
                    Case 6
                        dat3 = New OleDbDataAdapter("Select * From correoe where (Uso = 'HOSTING')", cone)
                    Case 7
                        dat3 = New OleDbDataAdapter("Select * From correoe where (Uso = 'OTROS')", cone)

                End Select

                'pinta el datagrid con el adaptador cargado
                ds3 = New DataSet()
                dat3.Fill(ds3, "correoe")
                enlaza(DataGrid3, ds3.DefaultViewManager, "correoe")
                ds3.Tables.Clear()
                ds3.Clear()
#End Region

#Region "LISTAS"
            ' The listas tab has its own Tipo list with 20 filter values, so the same index means
            ' a different type than in the Webs branch (index 2 is AMIGOS here but ASOCIACIÓN for
            ' Webs).
            Case "listas"
                'deshabilita botones de LISTAS
                Button13.Enabled = False
                Button14.Enabled = False
                Button15.Enabled = False

                'vacia textos LISTAS
                TextBox12.Text = ""
                TextBox11.Text = ""
                TextBox10.Text = ""

                ' indice 0 loads all rows of listas; 1–20 select one Tipo value each.
                Select Case indice
                    Case 0
                        dat4 = New OleDbDataAdapter("Select * From listas", cone)
                    Case 1
                        dat4 = New OleDbDataAdapter("Select * From listas where (Tipo = 'AFICIÓN')", cone)
                    Case 2
                        dat4 = New OleDbDataAdapter("Select * From listas where (Tipo = 'AMIGOS')", cone)
                    Case 3
                        dat4 = New OleDbDataAdapter("Select * From listas where (Tipo = 'ASOCIACIÓN')", cone)
                    Case 4
                        dat4 = New OleDbDataAdapter("Select * From listas where (Tipo = 'CIENTÍFICA')", cone)
                    Case 5
                        dat4 = New OleDbDataAdapter("Select * From listas where (Tipo = 'CULTURAL')", cone)
                    Case 6
                        dat4 = New OleDbDataAdapter("Select * From listas where (Tipo = 'CORPORATIVA')", cone)
                    Case 7
                        dat4 = New OleDbDataAdapter("Select * From listas where (Tipo = 'DESCARGAS')", cone)
                    Case 8
                        dat4 = New OleDbDataAdapter("Select * From listas where (Tipo = 'EMPLEO')", cone)
                    Case 9
                        dat4 = New OleDbDataAdapter("Select * From listas where (Tipo = 'EDUCACIÓN')", cone)
                    Case 10
                        dat4 = New OleDbDataAdapter("Select * From listas where (Tipo = 'FAMILIAR')", cone)
                    Case 11
                        dat4 = New OleDbDataAdapter("Select * From listas where (Tipo = 'HOSTING')", cone)
                    Case 12
                        dat4 = New OleDbDataAdapter("Select * From listas where (Tipo = 'INSTITUCIÓN')", cone)
                    Case 13
                        dat4 = New OleDbDataAdapter("Select * From listas where (Tipo = 'INFORMÁTICA')", cone)
                    Case 14
                        dat4 = New OleDbDataAdapter("Select * From listas where (Tipo = 'INTERNET')", cone)
                    Case 15
                        dat4 = New OleDbDataAdapter("Select * From listas where (Tipo = 'NOTICIAS')", cone)
                    Case 16
                        dat4 = New OleDbDataAdapter("Select * From listas where (Tipo = 'OCIO')", cone)
                    Case 17
                        dat4 = New OleDbDataAdapter("Select * From listas where (Tipo = 'ONG')", cone)
                    Case 18
                        dat4 = New OleDbDataAdapter("Select * From listas where (Tipo = 'PORTAL WEB')", cone)
                    Case 19
                        dat4 = New OleDbDataAdapter("Select * From listas where (Tipo = 'TÉCNICA')", cone)
                    Case 20
                        dat4 = New OleDbDataAdapter("Select * From listas where (Tipo = 'OTRAS')", cone)
                End Select

                'pinta el datagrid con el adaptador cargado
                ds4 = New DataSet()
                dat4.Fill(ds4, "listas")
                ' Binds DataGrid5, the grid DesComNot reads for category 5.
                enlaza(DataGrid5, ds4.DefaultViewManager, "Listas")
                ds4.Tables.Clear()
                ds4.Clear()
#End Region

#Region "NOTICIAS"
            ' Only two buttons are disabled for Noticias, while all three detail boxes are
            ' cleared.
            Case "noticias"
                'deshabilita botones de NOTICIAS
                Button2.Enabled = False
                Button1.Enabled = False

                'vacia textos NOTICIAS
                TextBox19.Text = ""
                TextBox20.Text = ""
                TextBox21.Text = ""

                ' News is filtered by Tema.
                Select Case indice
                    ' indice 0 loads every Noticias row; 1–18 each select one Tema value, e.g. 6
                    ' keeps rows with Tema = 'ECONOMÍA'.
                    Case 0
                        dat5 = New OleDbDataAdapter("Select * From Noticias", cone)
                    Case 1
                        dat5 = New OleDbDataAdapter("Select * From Noticias where (Tema = 'AFICIÓN')", cone)
                    Case 2
                        dat5 = New OleDbDataAdapter("Select * From Noticias where (Tema = 'ASOCIACIÓN')", cone)
                    Case 3
                        dat5 = New OleDbDataAdapter("Select * From Noticias where (Tema = 'CIENCIAS')", cone)
                    Case 4
                        dat5 = New OleDbDataAdapter("Select * From Noticias where (Tema = 'CULTURA')", cone)
                    Case 5
                        dat5 = New OleDbDataAdapter("Select * From Noticias where (Tema = 'EMPRESA')", cone)
                    Case 6
                        dat5 = New OleDbDataAdapter("Select * From Noticias where (Tema = 'ECONOMÍA')", cone)
                    Case 7
                        dat5 = New OleDbDataAdapter("Select * From Noticias where (Tema = 'EMPLEO')", cone)
                    Case 8
                        dat5 = New OleDbDataAdapter("Select * From Noticias where (Tema = 'EDUCACIÓN')", cone)
                    Case 9
                        dat5 = New OleDbDataAdapter("Select * From Noticias where (Tema = 'GENERAL')", cone)
                    Case 10
                        dat5 = New OleDbDataAdapter("Select * From Noticias where (Tema = 'HOSTING')", cone)
                    Case 11
                        dat5 = New OleDbDataAdapter("Select * From Noticias where (Tema = 'INSTITUCIÓN')", cone)
                    Case 12
                        dat5 = New OleDbDataAdapter("Select * From Noticias where (Tema = 'INFORMÁTICA')", cone)
                    Case 13
                        dat5 = New OleDbDataAdapter("Select * From Noticias where (Tema = 'INTERNET')", cone)
                    Case 14
                        dat5 = New OleDbDataAdapter("Select * From Noticias where (Tema = 'OCIO')", cone)
                    Case 15
                        dat5 = New OleDbDataAdapter("Select * From Noticias where (Tema = 'ONG')", cone)
                    Case 16
                        dat5 = New OleDbDataAdapter("Select * From Noticias where (Tema = 'POLÍTICA')", cone)
                    Case 17
                        dat5 = New OleDbDataAdapter("Select * From Noticias where (Tema = 'TECNOLOGÍA')", cone)
                    Case 18
                        dat5 = New OleDbDataAdapter("Select * From Noticias where (Tema = 'OTRAS')", cone)
                End Select

                'pinta el datagrid con el adaptador cargado
                ds5 = New DataSet()
                dat5.Fill(ds5, "Noticias")
                enlaza(DataGrid6, ds5.DefaultViewManager, "Noticias")
                ds5.Tables.Clear()
                ds5.Clear()
#End Region

#Region "FTP"
            ' FTP also disables two buttons and clears its three boxes, then filters on the Tema
            ' column.
            Case "FTP"
                'deshabilita botones de FTP
                Button21.Enabled = False
                Button20.Enabled = False

                'vacia textos FTP
                TextBox16.Text = ""
                TextBox17.Text = ""
                TextBox18.Text = ""

                ' indice 0 loads all FTP rows; 1–13 select one Tema value, e.g. 10 keeps rows with
                ' Tema = 'SERVICIOS On-Line'.
                Select Case indice
                    Case 0
                        dat7 = New OleDbDataAdapter("Select * From FTP", cone)
                    Case 1
                        dat7 = New OleDbDataAdapter("Select * From FTP where (Tema = 'ANTIVIRUS')", cone)
                    Case 2
                        dat7 = New OleDbDataAdapter("Select * From FTP where (Tema = 'ARCHIVOS Y ESPEJOS')", cone)
                    Case 3
                        dat7 = New OleDbDataAdapter("Select * From FTP where (Tema = 'CORPORATIVA')", cone)
                    Case 4
                        dat7 = New OleDbDataAdapter("Select * From FTP where (Tema = 'GUBERNAMENTAL')", cone)
                    Case 5
                        dat7 = New OleDbDataAdapter("Select * From FTP where (Tema = 'HARDWARE')", cone)
                    Case 6
                        dat7 = New OleDbDataAdapter("Select * From FTP where (Tema = 'JUEGOS')", cone)
                    Case 7
                        dat7 = New OleDbDataAdapter("Select * From FTP where (Tema = 'MIS SITIOS')", cone)
                    Case 8
                        dat7 = New OleDbDataAdapter("Select * From FTP where (Tema = 'OCIO')", cone)
                    Case 9
                        dat7 = New OleDbDataAdapter("Select * From FTP where (Tema = 'ORGANIZACIONES')", cone)
                    Case 10
                        dat7 = New OleDbDataAdapter("Select * From FTP where (Tema = 'SERVICIOS On-Line')", cone)
                    Case 11
                        dat7 = New OleDbDataAdapter("Select * From FTP where (Tema = 'SOFTWARE')", cone)
                    Case 12
                        dat7 = New OleDbDataAdapter("Select * From FTP where (Tema = 'TRABAJO')", cone)
                    Case 13
                        dat7 = New OleDbDataAdapter("Select * From FTP where (Tema = 'OTROS')", cone)
                End Select

                'pinta el datagrid con el adaptador cargado
                ds7 = New DataSet()
                ' Fills a table named "FTP", and that name is handed to enlaza with DataGrid7, the
                ' grid DesComNot and CopiaDatos read for category 7.
                dat7.Fill(ds7, "FTP")
                enlaza(DataGrid7, ds7.DefaultViewManager, "FTP")
                ds7.Tables.Clear()
                ds7.Clear()
#End Region
        End Select
        ' Closing here covers every branch; Fill has already released the connection, so this call
        ' leaves it closed.
        cone.Close()

    End Function

    ''' <summary>
    ''' Menu entry that passes the code "a" to menuRegistro.
    ''' </summary>
    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click


        menuRegistro("a")

    End Sub

    ''' <summary>
    ''' Menu entry that passes the code "m" to menuRegistro.
    ''' </summary>
    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
        menuRegistro("m")

    End Sub

    ''' <summary>
    ''' Menu entry that passes the code "p" to menuRegistro.
    ''' </summary>
    Private Sub MenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem4.Click
        menuRegistro("p")
    End Sub

    ''' <summary>
    ''' Menu entry that calls CargarDatos with no arguments.
    ''' </summary>
    Private Sub menuitem12_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem12.Click

        CargarDatos()

    End Sub


End Class
