Imports System.Configuration
Imports System.Reflection

''' <summary>
''' Base of the tests: each test gets its own service stand-in on a free loopback port, pointed
''' at through the settings, and runs its steps on a UI thread of its own. Dialogs are answered
''' by steps queued with Quando/Responde, which a timer applies as the dialogs open.
''' </summary>
Public MustInherit Class Tela
    Implements IDisposable

    Private ReadOnly mServidor As Process
    Private ReadOnly mPassos As New Queue(Of Tuple(Of Func(Of Form, Boolean), Action(Of Form)))
    Private ReadOnly mTratados As New HashSet(Of Form)
    Protected ReadOnly Mensagens As New List(Of String)

    Protected Sub New()
        Dim porta As Integer = PortaLivre()
        mServidor = Process.Start(New ProcessStartInfo("mono", "ProvasServidor.exe " & porta) With {.UseShellExecute = False, .RedirectStandardOutput = True, .WorkingDirectory = AppDomain.CurrentDomain.BaseDirectory})
        mServidor.StandardOutput.ReadLine()
        Configura("provas", "http://127.0.0.1:" & porta & "/provas/")
        Configura("sca", "http://127.0.0.1:" & porta & "/sca/")
        Configura("TeltalixLogado", "False")
    End Sub

    Private Shared Function PortaLivre() As Integer
        Dim ouvinte As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        ouvinte.Start()
        PortaLivre = CType(ouvinte.LocalEndpoint, Net.IPEndPoint).Port
        ouvinte.Stop()
    End Function

    Protected Shared Sub Configura(ByVal chave As String, ByVal valor As String)
        Dim mapa As New ExeConfigurationFileMap With {.ExeConfigFilename = AppDomain.CurrentDomain.SetupInformation.ConfigurationFile}
        Dim cfg As Configuration = ConfigurationManager.OpenMappedExeConfiguration(mapa, ConfigurationUserLevel.None)
        cfg.AppSettings.Settings.Remove(chave)
        cfg.AppSettings.Settings.Add(chave, valor)
        cfg.Save()
        ConfigurationManager.RefreshSection("appSettings")
    End Sub

    ''' <summary>Runs the steps on a UI thread, then waits for every queued dialog step.</summary>
    Protected Sub Executa(ByVal acao As Action)
        Dim erro As Exception = Nothing
        Dim fio As New Threading.Thread(
            Sub()
                Dim relogio As New Timer With {.Interval = 50}
                AddHandler relogio.Tick, AddressOf Tique
                relogio.Start()
                Try
                    acao()
                    Aguarda(Function() mPassos.Count = 0, "diálogos esperados")
                Catch ex As Exception
                    erro = ex
                Finally
                    relogio.Stop()
                    For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                        f.Dispose()
                    Next
                End Try
            End Sub)
        fio.SetApartmentState(Threading.ApartmentState.STA)
        fio.Start()
        If Not fio.Join(120000) Then Throw New TimeoutException("a tela não terminou")
        If erro IsNot Nothing Then Throw New Exception(erro.ToString(), erro)
    End Sub

    ''' <summary>Pumps messages until the condition holds.</summary>
    Protected Shared Sub Aguarda(ByVal condicao As Func(Of Boolean), ByVal oQue As String)
        Dim limite As Date = Now.AddSeconds(30)
        Do Until condicao()
            If Now > limite Then Throw New TimeoutException("esperando " & oQue)
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>Queues a step for the next form of type T that opens.</summary>
    Protected Sub Quando(Of T As Form)(ByVal passo As Action(Of T))
        mPassos.Enqueue(Tuple.Create(Of Func(Of Form, Boolean), Action(Of Form))(Function(f) TypeOf f Is T, Sub(f) passo(CType(f, T))))
    End Sub

    ''' <summary>Queues the answer to the next message box; its text goes to Mensagens.</summary>
    Protected Sub Responde(Optional ByVal resposta As DialogResult = DialogResult.OK)
        mPassos.Enqueue(Tuple.Create(Of Func(Of Form, Boolean), Action(Of Form))(
            Function(f) f.GetType().Name = "MessageBoxForm",
            Sub(f)
                Mensagens.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                f.DialogResult = resposta
            End Sub))
    End Sub

    Private Sub Tique(ByVal sender As Object, ByVal e As EventArgs)
        If mPassos.Count = 0 Then Return
        For Each f As Form In Application.OpenForms.Cast(Of Form).Reverse().ToList()
            If f.Visible AndAlso Not mTratados.Contains(f) AndAlso mPassos.Peek().Item1.Invoke(f) Then
                mTratados.Add(f)
                mPassos.Dequeue().Item2.Invoke(f)
                Return
            End If
        Next
    End Sub

    ''' <summary>The control named so among the form's (or control's) descendants.</summary>
    Protected Shared Function Controle(Of T As Control)(ByVal pai As Control, ByVal nome As String) As T
        Return CType(pai.Controls.Find(nome, True).First(), T)
    End Function

    ''' <summary>The grid inside a list control.</summary>
    Protected Shared Function Grade(ByVal lista As PRInfraStr.Controls.Listas.prDataGrid) As DataGridView
        Return lista.Controls.OfType(Of DataGridView)().First()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        If Not mServidor.HasExited Then mServidor.Kill()
    End Sub
End Class
