Public Class Form1Tests

    Private Shared Function Nombres(ByVal f As Form, ByVal grid As DataGrid) As List(Of String)
        Dim lista As New List(Of String)
        For i As Integer = 0 To f.BindingContext(grid.DataSource, grid.DataMember).Count - 1
            lista.Add(CStr(grid(i, 0)))
        Next
        Return lista
    End Function

    <Fact>
    Public Sub LaVentanaAbreConLasFilasDeCadaTabla()
        NuevaBase()
        Sql("INSERT INTO Webs (Nombre_Cuenta, Nombre_Web, Tipo, Fecha) VALUES ('banco', 'www.banco.es', 'BANCA', '01/02/2020')")
        Sql("INSERT INTO CHAT (Nombre_Chat, web) VALUES ('charla', 'irc.es')")
        Sql("INSERT INTO listas (Nombre_elista, Tipo) VALUES ('lista', 'OCIO')")
        Sql("INSERT INTO correoe (Nombre_Cuenta, email, Uso) VALUES ('correo', 'yo@correo.es', 'PERSONAL')")
        Sql("INSERT INTO FTP (Nombre_Cuenta, Nombre_host, Tema) VALUES ('sitio', 'ftp.sitio.es', 'OCIO')")
        Sql("INSERT INTO Noticias (Nombre_cuenta, servidor_NNTP, Tema) VALUES ('grupo', 'news.es', 'OCIO')")
        Sql("INSERT INTO Programas (Nombre_programa, ID_Usuario) VALUES ('editor', 'yo')")
        EnVentana(Sub()
                      Dim f As New AgendaSecreta.Form1
                      f.Show()
                      Application.DoEvents()
                      Assert.Equal({"banco"}, Nombres(f, f.DataGrid1))
                      Assert.Equal({"charla"}, Nombres(f, f.DataGrid2))
                      Assert.Equal({"correo"}, Nombres(f, f.DataGrid3))
                      Assert.Equal({"editor"}, Nombres(f, f.DataGrid4))
                      Assert.Equal({"lista"}, Nombres(f, f.DataGrid5))
                      Assert.Equal({"grupo"}, Nombres(f, f.DataGrid6))
                      Assert.Equal({"sitio"}, Nombres(f, f.DataGrid7))
                  End Sub)
    End Sub

End Class
