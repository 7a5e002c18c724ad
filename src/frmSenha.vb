''' <summary>
''' Password-change dialog. On OK it stores the new password in the shared field and writes the
''' config file, but only when both boxes match. Otherwise it warns and returns focus to the
''' confirmation box. Loading clears both boxes.
''' </summary>
Public Class frmSenha

    Private Sub btCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCancelar.Click
        Me.Close()
    End Sub

    Private Sub btOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btOk.Click
        If txtSenha.Text = txtConfirma.Text Then
            strSenha = txtSenha.Text
            GravaArqCfg()
            Me.Close()

        Else
            MsgBox("Senhas não conferem !!!", MsgBoxStyle.Information)
            txtConfirma.Focus()
        End If
    End Sub

    Private Sub frmSenha_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtSenha.Text = ""
        txtConfirma.Text = ""
    End Sub
End Class
