''' <summary>
''' Shows the running executable's full path in Label5 when the window loads, and closes itself when
''' Button1 is clicked.
''' </summary>
Public Class Form11

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub Form11_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label5.Text = Application.ExecutablePath
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

End Class
