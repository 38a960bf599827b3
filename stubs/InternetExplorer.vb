' Stand-in for Internet Explorer's automation object, "InternetExplorer.Application", which
' Form1's Ayuda > Funcionamiento makes with CreateObject to show the manual. There is no COM
' here, and a browser is a host program that is not rebuilt: CreateObject makes this class, which
' keeps what it is told and, once made visible, hands the page to the desktop's opener (xdg-open).
Imports System.Runtime.InteropServices

<ProgId("InternetExplorer.Application")>
Public Class InternetExplorer
    Public Property StatusBar As Boolean
    Public Property AddressBar As Boolean
    Public Property ToolBar As Boolean
    Private Pagina As String
    Private mostrado As Boolean

    Public Sub Navigate(ByVal url As String)
        Pagina = url
    End Sub

    Public Property Visible As Boolean
        Get
            Return mostrado
        End Get
        Set(ByVal value As Boolean)
            mostrado = value
            If value Then Process.Start("xdg-open", """" & Pagina & """")
        End Set
    End Property
End Class
