Option Strict On

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region


    ''' <summary>
    ''' Close raises FormClosing before anything is torn down, so any handler on that event can
    ''' still cancel the exit.
    ''' </summary>
    Private Sub Salir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalir.Click
        Me.Close()
    End Sub


    Private Sub Restaurar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NotifyIcon1.DoubleClick
        ' Show must come first: a form hidden to the tray stays invisible whatever its
        ' WindowState, and Activate only gives focus to a visible, non-minimized window, so this
        ' call order is required.
        ' Under Mono, Show raises Resize while the window still reads Minimized, so Form1_Resize
        ' would hide it again: it is off until the restore has been asked for.
        RemoveHandler MyBase.Resize, AddressOf Form1_Resize
        Me.Show()
        ' Setting Normal undoes a minimize; Show alone would leave a minimized window on the
        ' taskbar instead of on screen.
        Me.WindowState = FormWindowState.Normal
        AddHandler MyBase.Resize, AddressOf Form1_Resize
        ' Called last so focus goes to the window after it is visible and restored; earlier it
        ' would have no visible effect.
        Me.Activate()
    End Sub
    ''' <summary>
    ''' This method has no Handles clause, so it runs only if it is wired to an event elsewhere.
    ''' </summary>
    Private Sub AcercaDe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The text is the product name, then " Version:" and the version with no space after the
        ' colon. Both values come from the assembly attributes.
        MessageBox.Show(Application.ProductName & " Version:" & Application.ProductVersion, "Acerca de AgendaSecreta")
    End Sub

    Private Sub Form1_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
    End Sub

End Class
