''' <summary>
''' Password gate that compares the typed text with strSenha, then either opens frmConfig modally or
''' shows an "invalid password" message and refocuses the box; the box is cleared on load.
''' </summary>
Public Class frmLogin

    Private Sub btCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCancelar.Click
        Me.Close()
    End Sub

    Private Sub btOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btOk.Click
        If txtSenha.Text = strSenha Then
            Me.Hide()
            frmConfig.ShowDialog()
            ' ShowDialog blocks, so this form closes only after the configuration dialog is
            ' dismissed.
            Me.Close()

        Else
            MsgBox("Senha inválida !!!", MsgBoxStyle.Information)
            txtSenha.Focus()
        End If
    End Sub

    Private Sub frmLogin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtSenha.Text = ""
    End Sub
End Class
