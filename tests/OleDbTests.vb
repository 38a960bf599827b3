Public Class OleDbTests

    ' The stand-in's types carry System.Data's names: they are reached through the program's assembly.
    Private Shared Function Nuevo(ByVal tipo As String, ByVal ParamArray args() As Object) As Object
        Return Activator.CreateInstance(GetType(AgendaSecreta.Form1).Assembly.GetType("System.Data.OleDb." & tipo), args)
    End Function

    <Fact>
    Public Sub UnNombreRepetidoHaceFallarElAlta()
        NuevaBase()
        Dim con As Object = Nuevo("OleDbConnection", "PROVIDER=MICROSOFT.JET.OLEDB.4.0;DATA SOURCE=AS.mdb")
        Dim alta As String = "INSERT INTO Programas (Nombre_programa) VALUES ('editor')"
        Nuevo("OleDbDataAdapter", alta, con).Fill(New DataSet, "Programas")
        Assert.ThrowsAny(Of Exception)(Sub() Nuevo("OleDbDataAdapter", alta, con).Fill(New DataSet, "Programas"))
        Assert.Equal(1, Filas("SELECT * FROM Programas").Count)
    End Sub

End Class
