''' <summary>
''' Holds the station's settings in shared public fields and loads them before the main form runs.
''' The settings persist as a seven-line text file beside the executable, with one value per line in
''' a fixed order: server, station number, refresh time, two flags, TCP port and password. LeArqCfg
''' and GravaArqCfg must keep that same order. When the file is absent, loading returns at once and
''' the field defaults stay. SoNumeros filters keystrokes down to digits and backspace.
''' </summary>
Module Module1

    Public strServidor As String = ""
    Public iGuiche As Integer
    Public iRefreshTela As Integer
    Public flagAvaliacao As Boolean
    Public flagAlertaSenha As Boolean
    Public PortaRemota As Integer = 8000
    Public strSenha As String = ""

    ' Arquivo de configuração ao lado do executável, um valor por linha.
    Public ReadOnly ArqCfg As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Guiche.cfg")

    Public Sub Main()
        LeArqCfg()
        Application.Run(frmPrincipal)
    End Sub

    Public Sub LeArqCfg()
        If Not IO.File.Exists(ArqCfg) Then Exit Sub

        Dim linhas() As String = IO.File.ReadAllLines(ArqCfg)

        strServidor = linhas(0)
        iGuiche = CInt(linhas(1))
        iRefreshTela = CInt(linhas(2))
        flagAvaliacao = CBool(linhas(3))
        flagAlertaSenha = CBool(linhas(4))
        PortaRemota = CInt(linhas(5))
        strSenha = linhas(6)
    End Sub

    Public Sub GravaArqCfg()
        IO.File.WriteAllLines(ArqCfg, New String() {strServidor, iGuiche.ToString, iRefreshTela.ToString, _
            flagAvaliacao.ToString, flagAlertaSenha.ToString, PortaRemota.ToString, strSenha})
    End Sub

    ' Devolve a tecla para os dígitos de 0 a 9 e para o backspace (8); 0 para qualquer outra.
    Public Function SoNumeros(ByVal Key As Int16) As Int16
        If Key = 8 Or (Key >= Asc("0") And Key <= Asc("9")) Then
            Return Key
        End If
        Return 0
    End Function

End Module
