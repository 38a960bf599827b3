' When a row is clicked in either of two list grids, the handlers open the Access database AS.mdb,
' scan the Remites or Alias table for the record matching a cell of that row, and copy its
' description, comments and notes into three text boxes. The row index and record id chosen there
' are kept in fields for the other handlers. The tab paint handler refreshes the row index and
' shows or hides buttons. In mode "p", a double-click hands the stored Id_remite to Form12 and
' reselects the row. The string modo_2 decides which buttons are enabled or shown.
Imports System.Data.OleDb
Imports System.Drawing.Printing


Partial Public Class Form5
    Inherits System.Windows.Forms.Form

#Region " Código generado por el Diseñador de Windows Forms "


    ''' <summary>
    ''' Set from the matched Remites record on a DataGrid2 click and passed to Form12 by ver_Remite,
    ''' so it reflects the last row clicked, not the row repainted.
    ''' </summary>
    Private Id_remite As String
    ''' <summary>
    ''' Compared against "m", which enables and shows the edit buttons, and "p", which lets a
    ''' double-click open Form12.
    ''' </summary>
    Private modo_2 As String
    Private id_al As String
    ''' <summary>
    ''' Row index of the last alias row clicked in DataGrid11.
    ''' </summary>
    Private fila As Short
    ''' <summary>
    ''' Row index in DataGrid2, set on click and on tab repaint, and used by ver_Remite to reselect
    ''' the row.
    ''' </summary>
    Private fila_r As Short

    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox

#End Region
    Private Sub DataGrid2_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGrid2.MouseUp
        If DataGrid2.VisibleRowCount = 0 Then
            MsgBox("No existen más Identificaciones para esta cuenta de Correo.", MsgBoxStyle.Critical)
        Else
            DataGrid2.Select(DataGrid2.CurrentRowIndex)
            If DataGrid2.CurrentRowIndex > -1 Then
                Dim found As Boolean = False
                TextBox28.Enabled = True
                TextBox29.Enabled = True
                TextBox30.Enabled = True
                If modo_2 = "m" Then
                    Button17.Enabled = True
                    Button16.Enabled = True
                    Button12.Enabled = True
                End If
                Dim myConnection3 As New OleDbConnection("PROVIDER=MICROSOFT.JET.OLEDB.4.0;DATA SOURCE=AS.mdb")
                myConnection3.Open()
                Dim remite_elegido As String
                ' Column 6 of the selected row holds the Id_remite value compared against each
                ' record.
                remite_elegido = DataGrid2.Item(DataGrid2.CurrentRowIndex, 6)
                fila_r = DataGrid2.CurrentRowIndex
                ' The whole table is read without a filter, and the match is found in the loop
                ' below.
                Dim myCommand3 As New OleDbCommand("SELECT Id_remite, Descripción,Comentarios, Notas FROM Remites", myConnection3)
                Dim myReader3 As OleDbDataReader = myCommand3.ExecuteReader()
                ' And does not short-circuit, so after a match Read is still called once more
                ' before the loop ends. If no record matches, the text boxes keep their previous
                ' contents.
                Do While myReader3.Read() And found = False
                    If myReader3("Id_remite") = remite_elegido Then
                        found = True
                        Id_remite = Convert.ToString(myReader3("Id_remite"))
                        TextBox28.Text = Convert.ToString(myReader3("Descripción"))
                        TextBox29.Text = Convert.ToString(myReader3("Comentarios"))
                        TextBox30.Text = Convert.ToString(myReader3("Notas"))
                    End If
                Loop
                myReader3.Close()
                myConnection3.Close()
            Else
                TextBox28.Enabled = False
                TextBox29.Enabled = False
                TextBox30.Enabled = False
            End If
        End If
    End Sub
    Private Sub DataGrid11_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGrid11.MouseUp
        If DataGrid11.VisibleRowCount = 0 Then
            MsgBox("No existen Alias para esta cuenta de Correo.", MsgBoxStyle.Critical)
        Else
            DataGrid11.Select(DataGrid11.CurrentRowIndex)
            If DataGrid11.CurrentRowIndex > -1 Then
                Dim found As Boolean = False
                TextBox22.Enabled = True
                TextBox23.Enabled = True
                TextBox24.Enabled = True
                ' Unlike the remitter grid, these buttons are enabled whatever modo_2 holds.
                Button7.Enabled = True
                Button8.Enabled = True
                Dim myConnection3 As New OleDbConnection("PROVIDER=MICROSOFT.JET.OLEDB.4.0;DATA SOURCE=AS.mdb")
                myConnection3.Open()
                Dim alias_elegido As String
                ' Column 1 holds the alias text. Records are matched by that text rather than by
                ' id, so if names repeat, the first record read wins.
                alias_elegido = DataGrid11.Item(DataGrid11.CurrentRowIndex, 1)
                fila = DataGrid11.CurrentRowIndex
                Dim myCommand3 As New OleDbCommand("SELECT Id_alias, alias, Descripción,Comentarios, Notas FROM Alias", myConnection3)
                Dim myReader3 As OleDbDataReader = myCommand3.ExecuteReader()
                Do While myReader3.Read() And found = False
                    If myReader3("alias") = alias_elegido Then
                        found = True
                        id_al = Convert.ToString(myReader3("Id_alias"))
                        TextBox22.Text = Convert.ToString(myReader3("Descripción"))
                        TextBox23.Text = Convert.ToString(myReader3("Comentarios"))
                        TextBox24.Text = Convert.ToString(myReader3("Notas"))
                    End If
                Loop
                myReader3.Close()
                myConnection3.Close()
            Else
                TextBox22.Enabled = False
                TextBox23.Enabled = False
                TextBox24.Enabled = False
            End If
        End If
    End Sub
    Private Sub TabPage7_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles TabPage7.Paint

    End Sub
    Private Sub TabPage12_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles TabPage12.Paint
        ' Paint fires on every redraw, so this visibility state is recomputed each time the tab is
        ' drawn. Button12 is hidden for an empty grid in any mode but shown again only in mode
        ' "m".
        If DataGrid2.VisibleRowCount = 0 Then
            DataGrid2.Enabled = False
            If modo_2 = "m" Then
                Button16.Visible = False
                Button17.Visible = False
            End If
            Button12.Visible = False
        Else
            fila_r = DataGrid2.CurrentRowIndex
            DataGrid2.Enabled = True
            If modo_2 = "m" Then
                Button16.Visible = True
                Button17.Visible = True
                Button12.Visible = True
            End If
        End If
    End Sub
    Private Sub DataGrid2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGrid2.DoubleClick
        ' Double-click acts only in mode "p". It relies on Id_remite and fila_r set by the
        ' preceding MouseUp.
        If modo_2 = "p" Then
            ver_Remite()
        End If
    End Sub
    Private Sub ver_Remite()
        Dim frm As Object
        ' Form12 is created through an Object variable, so its Form12 member is called late-bound
        ' with the stored id and mode "p".
        frm = New Form12
        frm.Form12(Id_remite, "p")
        ' Reselects the row remembered in fila_r so the grid highlight is restored.
        DataGrid2.Select(fila_r)
    End Sub

End Class
