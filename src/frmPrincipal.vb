''' <summary>
''' Main window that shows the station number from the loaded settings and opens the login dialog
''' modally from the settings button.
''' </summary>
Public Class frmPrincipal

    Private Sub btConfig_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btConfig.Click
        frmLogin.ShowDialog()
    End Sub

    Private Sub frmPrincipal_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label1.Text = "Estação no. " & iGuiche.ToString.Trim
    End Sub
End Class
