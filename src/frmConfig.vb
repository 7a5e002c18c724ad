' Settings dialog: on load it copies shared settings (server, station number, refresh interval,
' two flags, TCP port) into the controls; OK writes them back, calls GravaArqCfg, updates the main
' form's station label and closes, while Cancel closes without writing anything.
Imports System.Convert
Public Class frmConfig

    Private Sub btCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCancelar.Click
        Me.Close()
    End Sub

    Private Sub btSenha_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSenha.Click
        frmSenha.ShowDialog()
    End Sub

    Private Sub frmConfig_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        txtServidor.Text = strServidor

        cbGuiche.Items.Clear()
        For i = 1 To 99
            cbGuiche.Items.Add(Trim(i))
        Next

        If iGuiche > 0 Then
            ' The list holds 1 to 99 in order, so station n sits at index n-1; a station of 0 or
            ' less leaves nothing selected.
            cbGuiche.SelectedIndex = iGuiche - 1
        End If

        txtRefresh.Text = Trim(iRefreshTela)

        ckAvaliacao.Checked = flagAvaliacao

        ckAlertaSenhas.Checked = flagAlertaSenha

        txtPortTcp.Text = PortaRemota.ToString.Trim

    End Sub

    Private Sub btOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btOk.Click

        strServidor = txtServidor.Text

        ' With no selection SelectedIndex is -1, giving station 0.
        iGuiche = cbGuiche.SelectedIndex + 1

        ' Val reads only the leading number, so an empty box gives 0.
        iRefreshTela = ToInt32(Val(txtRefresh.Text))

        flagAvaliacao = ckAvaliacao.Checked

        flagAlertaSenha = ckAlertaSenhas.Checked

        ' CInt throws on text it cannot convert; an empty box is refilled with 8000 when it loses
        ' focus.
        PortaRemota = CInt(txtPortTcp.Text.Trim)

        GravaArqCfg()

        frmPrincipal.Label1.Text = "Estação no. " & iGuiche.ToString.Trim

        Me.Close()

    End Sub

    Private Sub txtRefresh_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRefresh.KeyPress
        If SoNumeros(Asc(e.KeyChar)) = 0 Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtPortTcp_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPortTcp.KeyPress

        Dim asci As Integer = Asc(e.KeyChar)

        ' Code 8 is Backspace, let through so digits can still be deleted.
        If (asci = 8) Then Exit Sub

        If (asci < Asc("0") Or asci > Asc("9")) Then e.Handled = True
    End Sub

    Private Sub txtPortTcp_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPortTcp.LostFocus

        If txtPortTcp.Text.Trim = "" Then
            txtPortTcp.Text = "8000"
        End If

    End Sub
End Class
