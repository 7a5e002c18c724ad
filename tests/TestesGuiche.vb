<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class TestesGuiche

    ''' <summary>
    ''' Type names of the modal forms closed by FecharModais, in closing order. The login and
    ''' password tests compare this list against the expected sequence.
    ''' </summary>
    Private vistos As New List(Of String)

    ' Fecha, por um Timer, cada janela modal (ShowDialog ou MsgBox) que se abrir, anotando o tipo dela.
    Private Function FecharModais() As Timer
        ' Each tick runs inside the modal loop that blocks PerformClick, so it can close that
        ' dialog. Only the first modal form found is closed per tick, and a nested one waits for
        ' the next tick.
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms
                                   If f.Modal Then
                                       vistos.Add(f.GetType.Name)
                                       f.Close()
                                       Exit For
                                   End If
                               Next
                           End Sub
        t.Start()
        ' The timer is returned so the caller's Using block disposes it, which ends the closing
        ' once the checks are done.
        Return t
    End Function

    ' Levanta o evento da caixa pelo seu método On... protegido, como o Windows Forms faz.
    Private Shared Sub Dispara(txt As TextBox, metodo As String, e As EventArgs)
        ' Control's On... methods are protected, so reaching them from outside needs reflection
        ' with NonPublic and Instance.
        GetType(Control).GetMethod(metodo, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(txt, {e})
    End Sub

    ' Passa a tecla pelo KeyPress da caixa; True quando ela é recusada.
    Private Shared Function Recusa(txt As TextBox, c As Char) As Boolean
        Dim e As New KeyPressEventArgs(c)
        Dispara(txt, "OnKeyPress", e)
        ' The box's handler sets Handled when it rejects the key.
        Return e.Handled
    End Function

    Private Shared Function Valores() As Object()
        ' The values follow the config file's line order, so the array can be compared after a
        ' save and a reload.
        Return {strServidor, iGuiche, iRefreshTela, flagAvaliacao, flagAlertaSenha, PortaRemota, strSenha}
    End Function

    <Fact>
    Public Sub Inicio_MostraAEstacaoDoArquivo()
        ' With the file removed, the first read takes the missing-file early exit.
        IO.File.Delete(ArqCfg)
        LeArqCfg() ' estação nova, ainda sem arquivo: nada a ler
        IO.File.WriteAllLines(ArqCfg, {"srv", "12", "5", "False", "True", "9000", "x"})
        Dim texto As String = Nothing
        ' Main blocks in Application.Run, so this timer reads the label and closes the form from
        ' inside the message loop. It stops first so it never fires twice.
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               t.Stop()
                               texto = MyProject.Forms.frmPrincipal.Label1.Text
                               MyProject.Forms.frmPrincipal.Close()
                           End Sub
        t.Start()
        Main()
        ' "12" comes from the second line of the file.
        Assert.Equal("Estação no. 12", texto)
    End Sub

    <Fact>
    Public Sub Login_SoASenhaCertaAbreAsConfiguracoes()
        strSenha = "1234"
        Dim f = MyProject.Forms.frmLogin
        f.Show()
        Using FecharModais()
            f.txtSenha.Text = "abc"
            f.btOk.PerformClick()
            ' A wrong password only shows a message box.
            Assert.Equal({"MessageBoxForm"}, vistos)

            f.txtSenha.Text = "1234"
            f.btOk.PerformClick()
            ' The right password opens frmConfig as a modal form.
            Assert.Equal({"MessageBoxForm", "frmConfig"}, vistos)
        End Using
    End Sub

    <Fact>
    Public Sub Configuracoes_MostramEGravamOsValores()
        strServidor = "srv1" : iGuiche = 3 : iRefreshTela = 10 : flagAvaliacao = True : flagAlertaSenha = False : PortaRemota = 8100
        Dim f = MyProject.Forms.frmConfig
        f.Show()
        ' The station combo is expected to hold 99 entries.
        Assert.Equal(99, f.cbGuiche.Items.Count)
        Assert.Equal({"srv1", "3", "10", "8100"}, {f.txtServidor.Text, f.cbGuiche.Text, f.txtRefresh.Text, f.txtPortTcp.Text})
        Assert.True(f.ckAvaliacao.Checked And Not f.ckAlertaSenhas.Checked)

        ' Index 41 is expected to save station 42, so the entries start at 1.
        f.txtServidor.Text = "srv2" : f.cbGuiche.SelectedIndex = 41 : f.txtRefresh.Text = "30"
        f.ckAvaliacao.Checked = False : f.ckAlertaSenhas.Checked = True : f.txtPortTcp.Text = "9001"
        f.btOk.PerformClick()
        Dim gravados = Valores()
        Assert.Equal({"srv2", 42, 30, False, True, 9001}, gravados.Take(6))
        ' Saving also refreshes the main form's label.
        Assert.Equal("Estação no. 42", MyProject.Forms.frmPrincipal.Label1.Text)

        ' flagAvaliacao is already False from the save, so the reload must restore every value
        ' from the file.
        strServidor = "" : iGuiche = 0 : iRefreshTela = 0 : flagAlertaSenha = False : PortaRemota = 0 : strSenha = ""
        LeArqCfg()
        Assert.Equal(gravados, Valores())

        f = MyProject.Forms.frmConfig : f.Show()
        ' An empty refresh box is expected to save 0.
        f.txtRefresh.Text = "" : f.btOk.PerformClick() ' tempo apagado grava 0
        Assert.Equal(0, iRefreshTela)
    End Sub

    <Fact>
    Public Sub FiltrosDeTecla_SoDeixamPassarDigitos()
        Dim f = MyProject.Forms.frmConfig
        f.Show()
        Assert.True(Recusa(f.txtRefresh, "a"c))
        Assert.False(Recusa(f.txtRefresh, "7"c) Or Recusa(f.txtRefresh, ChrW(8)))
        Assert.True(Recusa(f.txtPortTcp, "a"c))
        Assert.False(Recusa(f.txtPortTcp, "5"c))

        ' A blank port box that loses focus is expected to fall back to 8000.
        f.txtPortTcp.Text = " "
        Dispara(f.txtPortTcp, "OnLostFocus", EventArgs.Empty)
        Assert.Equal("8000", f.txtPortTcp.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub AlterarSenha_ExigeConfirmacaoIgual()
        strSenha = "velha"
        Dim f = MyProject.Forms.frmSenha
        f.Show()
        Using FecharModais()
            f.txtSenha.Text = "nova" : f.txtConfirma.Text = "outra"
            f.btOk.PerformClick()
            Assert.Equal({"MessageBoxForm"}, vistos)
        End Using
        ' On a mismatch the password is unchanged and the dialog stays open.
        Assert.Equal("velha", strSenha)
        Assert.True(f.Visible)

        f.txtConfirma.Text = "nova"
        f.btOk.PerformClick()
        Assert.False(f.Visible)
        ' Clearing the field first shows that the reload reads the new password from the file.
        strSenha = ""
        LeArqCfg()
        Assert.Equal("nova", strSenha)
    End Sub
End Class
